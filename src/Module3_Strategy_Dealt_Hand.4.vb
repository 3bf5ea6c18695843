' Chooses the play for a hand whose first two cards are equal and whose hard count is 10, based on
' the dealer value in VDCARDA, and writes a one-letter code to the shared STRATEGY field. The
' letter comes from one of ten per-dealer-value entries, P55D2 through P55DA. A double or split
' chosen there can still be turned into a hit by settings on Form14, Form20 and Form21, together
' with CurrentBetLevel, PresetPositionLR and BETHAND1.
Partial Module Module3_Strategy_Dealt_Hand
    Public Sub HITorDDorSPLITpair55()
        ' Each branch needs hard count 10 and equal first two cards, then reads the entry for the
        ' dealer value: 2 to 9 use P55D2 to P55D9, 10 uses P55DT and 1 uses P55DA. The entry's
        ' letter alone then decides which label is taken.
        If H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P55D2 = "H" Then
            GoTo HitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P55D3 = "H" Then
            GoTo HitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P55D4 = "H" Then
            GoTo HitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P55D5 = "H" Then
            GoTo HitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P55D6 = "H" Then
            GoTo HitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P55D7 = "H" Then
            GoTo HitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P55D8 = "H" Then
            GoTo HitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P55D9 = "H" Then
            GoTo HitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P55DT = "H" Then
            GoTo HitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P55DA = "H" Then
            GoTo HitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P55D2 = "D" Then
            GoTo DoubleDownHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P55D3 = "D" Then
            GoTo DoubleDownHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P55D4 = "D" Then
            GoTo DoubleDownHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P55D5 = "D" Then
            GoTo DoubleDownHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P55D6 = "D" Then
            GoTo DoubleDownHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P55D7 = "D" Then
            GoTo DoubleDownHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P55D8 = "D" Then
            GoTo DoubleDownHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P55D9 = "D" Then
            GoTo DoubleDownHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P55DT = "D" Then
            GoTo DoubleDownHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P55DA = "D" Then
            GoTo DoubleDownHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P55D2 = "P" Then
            GoTo SplitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P55D3 = "P" Then
            GoTo SplitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P55D4 = "P" Then
            GoTo SplitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P55D5 = "P" Then
            GoTo SplitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P55D6 = "P" Then
            GoTo SplitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P55D7 = "P" Then
            GoTo SplitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P55D8 = "P" Then
            GoTo SplitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P55D9 = "P" Then
            GoTo SplitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P55DT = "P" Then
            GoTo SplitHand
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P55DA = "P" Then
            GoTo SplitHand
        End If

' Control also falls into this label when no branch matched, such as unequal cards, a VDCARDA
' outside 1 to 10, or an entry other than H, D or P. The default answer is therefore a hit.
HitHand:
        STRATEGY = "H"
        Return

DoubleDownHand:
        ' Four vetoes follow, and the first whose mode, position range, checkbox and bet limit all
        ' hold turns the double into a hit. The ranges are strict. With CurrentBetLevel 120, the
        ' box checked, BETHAND1 50 and a limit of 25, the result is H. A CurrentBetLevel of 100 or
        ' 150 skips this check.
        If Form14.GainLossRunStratRadioButton.Checked = True And CurrentBetLevel > 100 And CurrentBetLevel < 150 And Form20.NoDDduringLossesCheckBox.Checked = True And BETHAND1 > Form20.BetNoDDduringLosses.Value Then
            STRATEGY = "H"
            Return
        End If

        ' Open-ended above 200, so a level of exactly 200 never triggers it, and a BETHAND1 equal
        ' to the limit does not either.
        If Form14.GainLossRunStratRadioButton.Checked = True And CurrentBetLevel > 200 And Form20.NoDDduringGainsCheckBox.Checked = True And BETHAND1 > Form20.BetNoDDduringGains.Value Then
            STRATEGY = "H"
            Return
        End If

        ' These two checks use PresetPositionLR and the Form21 settings, and apply only when
        ' LongRunPreSetBetStrategy is checked.
        If Form14.LongRunPreSetBetStrategy.Checked = True And PresetPositionLR > 200 And Form21.NoDDduringLossesCheckBox.Checked = True And BETHAND1 > Form21.BetNoDDduringLosses.Value Then
            STRATEGY = "H"
            Return
        End If

        If Form14.LongRunPreSetBetStrategy.Checked = True And PresetPositionLR > 100 And PresetPositionLR < 150 And Form21.NoDDduringGainsCheckBox.Checked = True And BETHAND1 > Form21.BetNoDDduringGains.Value Then
            STRATEGY = "H"
            Return
        End If

        ' No veto matched, so the table's double stands.
        STRATEGY = "D"
        Return

SplitHand:
        ' Same four vetoes as for doubling, but using the split checkboxes and limits; a vetoed
        ' split becomes a hit, not a double.
        If Form14.GainLossRunStratRadioButton.Checked = True And CurrentBetLevel > 100 And CurrentBetLevel < 150 And Form20.NoSplitDuringLossesCheckBox.Checked = True And BETHAND1 > Form20.BetNoSplitDuringLosses.Value Then
            STRATEGY = "H"
            Return
        End If

        If Form14.GainLossRunStratRadioButton.Checked = True And CurrentBetLevel > 200 And Form20.NoSplitDuringGainsCheckBox.Checked = True And BETHAND1 > Form20.BetNoSplitDuringGains.Value Then
            STRATEGY = "H"
            Return
        End If

        If Form14.LongRunPreSetBetStrategy.Checked = True And PresetPositionLR > 200 And Form21.NoSplitDuringLossesCheckBox.Checked = True And BETHAND1 > Form21.BetNoSplitDuringLosses.Value Then
            STRATEGY = "H"
            Return
        End If

        If Form14.LongRunPreSetBetStrategy.Checked = True And PresetPositionLR > 100 And PresetPositionLR < 150 And Form21.NoSplitDuringGainsCheckBox.Checked = True And BETHAND1 > Form21.BetNoSplitDuringGains.Value Then
            STRATEGY = "H"
            Return
        End If
        ' The split stands, and the method ends here by reaching End Sub.
        STRATEGY = "P"

    End Sub
End Module
