Partial Module Module2_Simulation_Code

    ''' <summary>
    ''' The result files of a Test run: a row per dealt hand and a row per session.
    ''' </summary>
    Public Const DealtHandResultsFile As String = "C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results.csv"
    Public Const SessionResultsFile As String = "C:\BlackjackAnalyst\Session_Data\Session_Results.csv"

    ''' <summary>
    ''' True when the Form20 / Form21 "No DOUBLE DOWN" (SplitBet False) or "No SPLIT" (SplitBet
    ''' True) on Initial Bet > limit applies to the hand: the same test as HITorDDorSPLITpair55 and
    ''' SPLITorHITAces make (loss band 101-149 and gain band above 200 for Form20; for Form21 the
    ''' losses setting above 200 and the gains setting 101-149).
    ''' </summary>
    Public Function INITIALbetOVERlimit(ByVal SplitBet As Boolean) As Boolean
        If Form14.GainLossRunStratRadioButton.Checked = True Then
            If SplitBet = True Then
                Return (CurrentBetLevel > 100 And CurrentBetLevel < 150 And Form20.NoSplitDuringLossesCheckBox.Checked = True And BETHAND1 > Form20.BetNoSplitDuringLosses.Value) Or
                    (CurrentBetLevel > 200 And Form20.NoSplitDuringGainsCheckBox.Checked = True And BETHAND1 > Form20.BetNoSplitDuringGains.Value)
            Else
                Return (CurrentBetLevel > 100 And CurrentBetLevel < 150 And Form20.NoDDduringLossesCheckBox.Checked = True And BETHAND1 > Form20.BetNoDDduringLosses.Value) Or
                    (CurrentBetLevel > 200 And Form20.NoDDduringGainsCheckBox.Checked = True And BETHAND1 > Form20.BetNoDDduringGains.Value)
            End If
        ElseIf Form14.LongRunPreSetBetStrategy.Checked = True Then
            If SplitBet = True Then
                Return (PresetPositionLR > 200 And Form21.NoSplitDuringLossesCheckBox.Checked = True And BETHAND1 > Form21.BetNoSplitDuringLosses.Value) Or
                    (PresetPositionLR > 100 And PresetPositionLR < 150 And Form21.NoSplitDuringGainsCheckBox.Checked = True And BETHAND1 > Form21.BetNoSplitDuringGains.Value)
            Else
                Return (PresetPositionLR > 200 And Form21.NoDDduringLossesCheckBox.Checked = True And BETHAND1 > Form21.BetNoDDduringLosses.Value) Or
                    (PresetPositionLR > 100 And PresetPositionLR < 150 And Form21.NoDDduringGainsCheckBox.Checked = True And BETHAND1 > Form21.BetNoDDduringGains.Value)
            End If
        End If
        Return False
    End Function

End Module
