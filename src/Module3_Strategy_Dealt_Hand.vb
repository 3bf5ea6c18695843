' Holds the player's first two-card hand, the preset cards and per-dealer-card strategy cells as
' public module fields, and turns some of them into decisions. INSURANCEbet checks the first
' hand's card values and totals against the insurance cells and writes "Yes" or "No" to
' InsurStrategy. SPLITorHITAces checks the dealer card value in VDCARDA against the ace-pair row
' and writes "H" or "P" to STRATEGY. A split can be overridden by a hit under bet-level settings
' read from Form14, Form20 and Form21. Both routines work only on shared state, so the hand fields
' and strategy cells must be filled before either is called, and each call overwrites its result
' field.
Partial Module Module3_Strategy_Dealt_Hand

    ''' <summary>
    ''' First hand of the player: card values (ace 1, ten-valued 10), low and high totals and hard
    ''' total.
    ''' </summary>
    Public VH1CARD1 As Integer
    Public VH1CARD2 As Integer
    Public H1LOCOUNT As Integer
    Public H1HICOUNT As Integer
    Public H1HARDCOUNT As Integer
    ''' <summary>
    ''' Result of INSURANCEbet, either "Yes" or "No"; it keeps its last value until the next call.
    ''' </summary>
    Public InsurStrategy As String

    ''' <summary>
    ''' Preset cards of the game rules page; 0 means no preset card.
    ''' </summary>
    Public PlayerCard1Index As Integer
    Public PlayerCard1Rank As Integer
    Public PlayerCard2Index As Integer
    Public PlayerCard2Rank As Integer
    Public DealerUpCardIndex As Integer
    Public DealerUpCardRank As Integer

    ''' <summary>
    ''' Play strategy cells P(hand)D(dealer card): "H", "S", "D", "P" or "R".
    ''' </summary>
    Public P5D2 As String
    Public P5D3 As String
    Public P5D4 As String
    Public P5D5 As String
    Public P5D6 As String
    Public P5D7 As String
    Public P5D8 As String
    Public P5D9 As String
    Public P5DT As String
    Public P5DA As String

    Public P6D2 As String
    Public P6D3 As String
    Public P6D4 As String
    Public P6D5 As String
    Public P6D6 As String
    Public P6D7 As String
    Public P6D8 As String
    Public P6D9 As String
    Public P6DT As String
    Public P6DA As String

    Public P7D2 As String
    Public P7D3 As String
    Public P7D4 As String
    Public P7D5 As String
    Public P7D6 As String
    Public P7D7 As String
    Public P7D8 As String
    Public P7D9 As String
    Public P7DT As String
    Public P7DA As String

    Public P12D2 As String
    Public P12D3 As String
    Public P12D4 As String
    Public P12D5 As String
    Public P12D6 As String
    Public P12D7 As String
    Public P12D8 As String
    Public P12D9 As String
    Public P12DT As String
    Public P12DA As String

    Public P13D2 As String
    Public P13D3 As String
    Public P13D4 As String
    Public P13D5 As String
    Public P13D6 As String
    Public P13D7 As String
    Public P13D8 As String
    Public P13D9 As String
    Public P13DT As String
    Public P13DA As String

    Public P14D2 As String
    Public P14D3 As String
    Public P14D4 As String
    Public P14D5 As String
    Public P14D6 As String
    Public P14D7 As String
    Public P14D8 As String
    Public P14D9 As String
    Public P14DT As String
    Public P14DA As String

    Public P15D2 As String
    Public P15D3 As String
    Public P15D4 As String
    Public P15D5 As String
    Public P15D6 As String
    Public P15D7 As String
    Public P15D8 As String
    Public P15D9 As String
    Public P15DT As String
    Public P15DA As String

    Public P16D2 As String
    Public P16D3 As String
    Public P16D4 As String
    Public P16D5 As String
    Public P16D6 As String
    Public P16D7 As String
    Public P16D8 As String
    Public P16D9 As String
    Public P16DT As String
    Public P16DA As String

    Public P17D2 As String
    Public P17D3 As String
    Public P17D4 As String
    Public P17D5 As String
    Public P17D6 As String
    Public P17D7 As String
    Public P17D8 As String
    Public P17D9 As String
    Public P17DT As String
    Public P17DA As String

    Public P55D2 As String
    Public P55D3 As String
    Public P55D4 As String
    Public P55D5 As String
    Public P55D6 As String
    Public P55D7 As String
    Public P55D8 As String
    Public P55D9 As String
    Public P55DT As String
    Public P55DA As String

    ''' <summary>
    ''' Ace-pair row read by SPLITorHITAces, indexed by the dealer value, with 1 for an ace and 10
    ''' for ten-valued cards; only "H" and "P" are acted on, and any other value ends in a hit.
    ''' </summary>
    Public PAAD2 As String
    Public PAAD3 As String
    Public PAAD4 As String
    Public PAAD5 As String
    Public PAAD6 As String
    Public PAAD7 As String
    Public PAAD8 As String
    Public PAAD9 As String
    Public PAADT As String
    Public PAADA As String

    ''' <summary>
    ''' Insurance strategy cells against a dealer ace: "I" takes insurance, "-" does not.
    ''' </summary>
    Public IP5DA As String
    Public IP6DA As String
    Public IP7DA As String
    Public IP8DA As String
    Public IP9DA As String
    Public IP10DA As String
    Public IP11DA As String
    Public IP12DA As String
    Public IP13DA As String
    Public IP14DA As String
    Public IP15DA As String
    Public IP16DA As String
    Public IP17DA As String
    Public IP18DA As String
    Public IP19DA As String

    ''' <summary>
    ''' Pair cells; in INSURANCEbet a pair whose cell is not "I" keeps searching and can still match
    ''' a total cell further down.
    ''' </summary>
    Public IP22DA As String
    Public IP33DA As String
    Public IP44DA As String
    Public IP55DA As String
    Public IP66DA As String
    Public IP77DA As String
    Public IP88DA As String
    Public IP99DA As String
    Public IPTTDA As String
    Public IPAADA As String

    ''' <summary>
    ''' Each ace-with-card cell serves both card orders, so ace then 7 and 7 then ace both read
    ''' IPA7DA.
    ''' </summary>
    Public IPA2DA As String
    Public IPA3DA As String
    Public IPA4DA As String
    Public IPA5DA As String
    Public IPA6DA As String
    Public IPA7DA As String
    Public IPA8DA As String
    Public IPA9DA As String
    Public IPATDA As String


    ''' <summary>
    ''' Every branch except the final Else is empty, and an empty branch means "take insurance": a
    ''' matching condition leaves the If chain and falls through to the assignment of "Yes".
    ''' Conditions are tried in this order: pairs, then an ace with another card in either order,
    ''' then totals from 5 to 19, where the low and high totals must be equal.
    ''' </summary>
    Public Sub INSURANCEbet()
        ' A condition whose cell is not "I" fails instead of ending the search. For example, 8 and
        ' 8 with IP88DA set to "-" still gets "Yes" if H1LOCOUNT and H1HICOUNT both equal 16 and
        ' IP16DA is "I".
        If (VH1CARD1 = 2 And VH1CARD2 = 2) And IP22DA = "I" Then
        ElseIf (VH1CARD1 = 3 And VH1CARD2 = 3) And IP33DA = "I" Then
        ElseIf (VH1CARD1 = 4 And VH1CARD2 = 4) And IP44DA = "I" Then
        ElseIf (VH1CARD1 = 5 And VH1CARD2 = 5) And IP55DA = "I" Then
        ElseIf (VH1CARD1 = 6 And VH1CARD2 = 6) And IP66DA = "I" Then
        ElseIf (VH1CARD1 = 7 And VH1CARD2 = 7) And IP77DA = "I" Then
        ElseIf (VH1CARD1 = 8 And VH1CARD2 = 8) And IP88DA = "I" Then
        ElseIf (VH1CARD1 = 9 And VH1CARD2 = 9) And IP99DA = "I" Then
        ElseIf (VH1CARD1 = 10 And VH1CARD2 = 10) And IPTTDA = "I" Then
        ElseIf (VH1CARD1 = 1 And VH1CARD2 = 1) And IPAADA = "I" Then
        ElseIf (VH1CARD1 = 1 And VH1CARD2 = 2) And IPA2DA = "I" Then
        ElseIf (VH1CARD1 = 1 And VH1CARD2 = 3) And IPA3DA = "I" Then
        ElseIf (VH1CARD1 = 1 And VH1CARD2 = 4) And IPA4DA = "I" Then
        ElseIf (VH1CARD1 = 1 And VH1CARD2 = 5) And IPA5DA = "I" Then
        ElseIf (VH1CARD1 = 1 And VH1CARD2 = 6) And IPA6DA = "I" Then
        ElseIf (VH1CARD1 = 1 And VH1CARD2 = 7) And IPA7DA = "I" Then
        ElseIf (VH1CARD1 = 1 And VH1CARD2 = 8) And IPA8DA = "I" Then
        ElseIf (VH1CARD1 = 1 And VH1CARD2 = 9) And IPA9DA = "I" Then
        ElseIf (VH1CARD1 = 1 And VH1CARD2 = 10) And IPATDA = "I" Then

        ElseIf (VH1CARD1 = 2 And VH1CARD2 = 1) And IPA2DA = "I" Then
        ElseIf (VH1CARD1 = 3 And VH1CARD2 = 1) And IPA3DA = "I" Then
        ElseIf (VH1CARD1 = 4 And VH1CARD2 = 1) And IPA4DA = "I" Then
        ElseIf (VH1CARD1 = 5 And VH1CARD2 = 1) And IPA5DA = "I" Then
        ElseIf (VH1CARD1 = 6 And VH1CARD2 = 1) And IPA6DA = "I" Then
        ElseIf (VH1CARD1 = 7 And VH1CARD2 = 1) And IPA7DA = "I" Then
        ElseIf (VH1CARD1 = 8 And VH1CARD2 = 1) And IPA8DA = "I" Then
        ElseIf (VH1CARD1 = 9 And VH1CARD2 = 1) And IPA9DA = "I" Then
        ElseIf (VH1CARD1 = 10 And VH1CARD2 = 1) And IPATDA = "I" Then

        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 5) And IP5DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 6) And IP6DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 7) And IP7DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 8) And IP8DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 9) And IP9DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 10) And IP10DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 11) And IP11DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 12) And IP12DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 13) And IP13DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 14) And IP14DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 15) And IP15DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 16) And IP16DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 17) And IP17DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 18) And IP18DA = "I" Then
        ElseIf (H1LOCOUNT = H1HICOUNT And H1LOCOUNT = 19) And IP19DA = "I" Then


        Else
            ' Reached when nothing matched, which includes equal totals of 20 or more or below 5
            ' that are not covered by a pair or ace cell.
            InsurStrategy = "No"
            ' Without this exit, control would fall through to the "Yes" assignment and overwrite
            ' the "No".
            Exit Sub
        End If
        ' Only reached through one of the empty branches above.
        InsurStrategy = "Yes"
    End Sub


    ''' <summary>
    ''' Decides whether a pair of aces is hit or split against the dealer value in VDCARDA. The
    ''' decision is made in two passes over the PAA cells, then followed by bet-level checks that
    ''' can turn a split into a hit.
    ''' </summary>
    Public Sub SPLITorHITAces()
        ' First pass: an "H" cell for the dealer value leaves the chain and goes straight to the
        ' final "H" assignment.
        If (VDCARDA = 2) And PAAD2 = "H" Then
        ElseIf (VDCARDA = 3) And PAAD3 = "H" Then
        ElseIf (VDCARDA = 4) And PAAD4 = "H" Then
        ElseIf (VDCARDA = 5) And PAAD5 = "H" Then
        ElseIf (VDCARDA = 6) And PAAD6 = "H" Then
        ElseIf (VDCARDA = 7) And PAAD7 = "H" Then
        ElseIf (VDCARDA = 8) And PAAD8 = "H" Then
        ElseIf (VDCARDA = 9) And PAAD9 = "H" Then
        ElseIf (VDCARDA = 10) And PAADT = "H" Then
        ElseIf (VDCARDA = 1) And PAADA = "H" Then

        Else
            ' Second pass runs only when the cell is not "H". A "P" cell goes on to the bet
            ' checks. Any other value falls to the Else and hits, including "S", "D", "R", an
            ' unset cell, or a VDCARDA outside 1 to 10.
            If (VDCARDA = 2) And PAAD2 = "P" Then
            ElseIf (VDCARDA = 3) And PAAD3 = "P" Then
            ElseIf (VDCARDA = 4) And PAAD4 = "P" Then
            ElseIf (VDCARDA = 5) And PAAD5 = "P" Then
            ElseIf (VDCARDA = 6) And PAAD6 = "P" Then
            ElseIf (VDCARDA = 7) And PAAD7 = "P" Then
            ElseIf (VDCARDA = 8) And PAAD8 = "P" Then
            ElseIf (VDCARDA = 9) And PAAD9 = "P" Then
            ElseIf (VDCARDA = 10) And PAADT = "P" Then
            ElseIf (VDCARDA = 1) And PAADA = "P" Then

            Else
                STRATEGY = "H"
                Exit Sub
            End If
            ' The first of four conditions that holds replaces the split with a hit; all the level
            ' ranges are strict. Example: with the gain/loss radio checked, CurrentBetLevel at
            ' 120, the losses checkbox on and BetNoSplitDuringLosses at 50, a BETHAND1 of 60 hits
            ' while a BETHAND1 of 50 splits. A level of exactly 100, 150 or 200 matches no range.
            If Form14.GainLossRunStratRadioButton.Checked = True And CurrentBetLevel > 100 And CurrentBetLevel < 150 And
                Form20.NoSplitDuringLossesCheckBox.Checked = True And BETHAND1 > Form20.BetNoSplitDuringLosses.Value Then
                STRATEGY = "H"
            ElseIf Form14.GainLossRunStratRadioButton.Checked = True And CurrentBetLevel > 200 And
              Form20.NoSplitDuringGainsCheckBox.Checked = True And BETHAND1 > Form20.BetNoSplitDuringGains.Value Then
                STRATEGY = "H"
            ElseIf Form14.LongRunPreSetBetStrategy.Checked = True And PresetPositionLR > 200 And
               Form21.NoSplitDuringLossesCheckBox.Checked = True And BETHAND1 > Form21.BetNoSplitDuringLosses.Value Then
                ' The long-run branches use PresetPositionLR and Form21's settings in place of
                ' CurrentBetLevel and Form20. Here the losses option pairs with positions above
                ' 200 and the gains option with 101 to 149, whereas the gain/loss-run branches
                ' pair losses with 101 to 149 and gains with levels above 200.
                STRATEGY = "H"
            ElseIf Form14.LongRunPreSetBetStrategy.Checked = True And PresetPositionLR > 100 And PresetPositionLR < 150 And
          Form21.NoSplitDuringGainsCheckBox.Checked = True And BETHAND1 > Form21.BetNoSplitDuringGains.Value Then
                STRATEGY = "H"
            Else
                ' No override condition held, so the "P" from the table stands.
                STRATEGY = "P"
                Exit Sub
            End If
            ' Keeps the override branches from reaching the final assignment, so that assignment
            ' is reached only when the first pass found an "H" cell.
            Exit Sub
        End If
        STRATEGY = "H"
    End Sub


End Module
