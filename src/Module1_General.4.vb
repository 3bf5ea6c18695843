Partial Module Module1_General

#Region " Game Rules"

    ''' <summary>
    ''' Rule fields set from the Game Rules page (Form2) by SETplayOPTIONSperRULES. Flags are "Yes"
    ''' or "No".
    ''' </summary>
    Public DeckPenetration As Double        'percent of the shoe dealt before a reshuffle; 0 shuffles every hand
    ''' <summary>
    ''' Set by SETplayOPTIONSperRULES to 1.5 unless another payout is chosen. The values 1.2 and 1.4
    ''' are the only ones that BasicRule1 names as fractions of 5.
    ''' </summary>
    Public BJPayout As Double               'blackjack pays this many times the bet
    Public BJTie As String                  '"Push", "PlayerWins" or "DealerWins" when both have blackjack
    Public NoPeekLoseAll As String          'without a peek, a dealer natural takes all bets, not only the original
    ''' <summary>
    ''' In the summary, any one of these five flags being "Yes" gives "Player loses some ties",
    ''' unless a dealer 22 push is set.
    ''' </summary>
    Public TiesLost17 As String
    Public TiesLost18 As String
    Public TiesLost19 As String
    Public TiesLost20 As String
    Public TiesLost21 As String
    ''' <summary>
    ''' SETplaySTRATEGYperRULES reads these together with Surrender to decide whether an R cell may
    ''' stay R or must become H or S.
    ''' </summary>
    Public SurrenderEarly As String
    Public SurrenderAfterSplit As String
    Public SurrenderOnAnyCards As String
    Public SurrenderAfterDouble As String
    ''' <summary>
    ''' SETplaySTRATEGYperRULES reads these to decide whether a D cell stays D. NoDouble overrides
    ''' all the others, both there and in BasicRule3 and BasicRule10.
    ''' </summary>
    Public DoubleAfterSplit As String
    Public DoubleOnAnyCards As String
    Public DoubleHardOnly As String
    Public DoubleOn1011Only As String
    Public DoubleOn91011Only As String
    Public NoDouble As String
    Public ResplitAces As String
    Public DrawToSplitAces As String
    Public NoSplitAces As String
    Public Ace10SplitBJ As String
    Public InsuranceAllowed As String
    ''' <summary>
    ''' These bonus flags are copied straight from their check boxes and have no part in the
    ''' one-line summaries.
    ''' </summary>
    Public FiveCard21 As String
    Public SixCard21Win As String
    Public SevenCard21Win As String
    Public SevensMixWin As String
    Public Six78Win As String
    Public BonusPaysSplits As String
    Public WinWith5Cards As String
    Public Count21AutoWin As String
    Public P21vsBJPush As String

    ''' <summary>
    ''' Turns a check box state into the "Yes"/"No" string form that every rule flag uses, so
    ''' comparisons elsewhere are against those two strings.
    ''' </summary>
    Private Function YesNo(ByVal Checked As Boolean) As String
        If Checked = True Then Return "Yes" Else Return "No"
    End Function

    ''' <summary>
    ''' Sets the rule fields and the summaries BasicRule1 to BasicRule12 from Form2's controls.
    ''' </summary>
    Public Sub SETplayOPTIONSperRULES()

        ' Val reads the leading number of the combo text. "6" gives 6, and text with no leading
        ' number gives 0.
        DECKS = Val(Form2.ComboBox1.Text)
        If Form2.CardsCheckBox.Checked = True Then CardsPerDeck = 48 Else CardsPerDeck = 52
        ' A penetration of 0 is reported in BasicRule12 as a shuffle after each hand.
        DeckPenetration = Val(Form2.ComboBox2.Text)

        ' RadioButton18 checked means the dealer hits soft 17, which BasicRule7 shows as "Dealer
        ' hits soft 17".
        If Form2.RadioButton18.Checked = True Then DealerStand17 = "No" Else DealerStand17 = "Yes"
        ' With 22, BasicRule8 reports "Dealer 22 pushes", and this takes priority over any
        ' ties-lost flag.
        If Form2.Dealer22CheckBox.Checked = True Then DealerPushCount = 22 Else DealerPushCount = 21

        ' The 10-only check box is tested first, so when it is checked the peek radio buttons are
        ' ignored.
        If Form2.PeekOn10onlyCheckBox.Checked = True Then
            DealerPeek = "With10only"
        ElseIf Form2.RadioButton2.Checked = True Then
            DealerPeek = "WithAonly"
        ElseIf Form2.RadioButton1.Checked = True Then
            DealerPeek = "AorT"
        Else
            DealerPeek = "No"
        End If
        ' NoPeekLoseAll only changes the summary when DealerPeek ends up "No". Any peek setting
        ' wins in BasicRule5.
        NoPeekLoseAll = YesNo(Form2.RadioButton4.Checked)

        Surrender = YesNo(Form2.RadioButton6.Checked)
        SurrenderEarly = YesNo(Form2.CheckBox1.Checked)
        SurrenderAfterSplit = YesNo(Form2.CheckBox2.Checked)
        SurrenderOnAnyCards = YesNo(Form2.CheckBox4.Checked)
        SurrenderAfterDouble = YesNo(Form2.SurrAfterDoubleCheckBox.Checked)

        DoubleAfterSplit = YesNo(Form2.CheckBox6.Checked)
        DoubleHardOnly = YesNo(Form2.CheckBox7.Checked)
        DoubleOn1011Only = YesNo(Form2.CheckBox8.Checked)
        DoubleOn91011Only = YesNo(Form2.CheckBox9.Checked)
        DoubleOnAnyCards = YesNo(Form2.CheckBox10.Checked)
        NoDouble = YesNo(Form2.NoDoubleCheckBox.Checked)

        ' None of the three radio buttons checked gives 0 splits. SETplaySTRATEGYperRULES then
        ' replaces every P cell, and BasicRule9 reads "Split to 1 hands".
        If Form2.RadioButton9.Checked = True Then
            MaxNumberSplits = 1
        ElseIf Form2.RadioButton10.Checked = True Then
            MaxNumberSplits = 2
        ElseIf Form2.RadioButton11.Checked = True Then
            MaxNumberSplits = 3
        Else
            MaxNumberSplits = 0
        End If
        ResplitAces = YesNo(Form2.CheckBox5.Checked)
        DrawToSplitAces = YesNo(Form2.CheckBox16.Checked)
        NoSplitAces = YesNo(Form2.SplitAcesNotCheck.Checked)
        Ace10SplitBJ = YesNo(Form2.Ace10SplitBJCheckBox.Checked)

        ' The 7-to-5 check box wins over the radio buttons. With nothing chosen the payout is 1.5,
        ' shown as 3 to 2.
        If Form2.BJPays75Check.Checked = True Then
            BJPayout = 1.4
        ElseIf Form2.RadioButton14.Checked = True Then
            BJPayout = 2
        ElseIf Form2.RadioButton15.Checked = True Then
            BJPayout = 3
        ElseIf Form2.RadioButton5.Checked = True Then
            BJPayout = 1
        ElseIf Form2.RadioButton19.Checked = True Then
            BJPayout = 1.2
        Else
            BJPayout = 1.5
        End If
        ' Anything other than the two win options is a push.
        If Form2.RadioButton13.Checked = True Then
            BJTie = "PlayerWins"
        ElseIf Form2.RadioButton20.Checked = True Then
            BJTie = "DealerWins"
        Else
            BJTie = "Push"
        End If

        TiesLost17 = YesNo(Form2.TiesLost17CheckBox.Checked)
        TiesLost18 = YesNo(Form2.TiesLost18CheckBox.Checked)
        TiesLost19 = YesNo(Form2.TiesLost19CheckBox.Checked)
        TiesLost20 = YesNo(Form2.TiesLost20CheckBox.Checked)
        TiesLost21 = YesNo(Form2.TiesLost21CheckBox.Checked)
        InsuranceAllowed = YesNo(Form2.CheckBox17.Checked)

        FiveCard21 = YesNo(Form2.FiveCard21CheckBox.Checked)
        SixCard21Win = YesNo(Form2.SixCard21WinCheckBox.Checked)
        SevenCard21Win = YesNo(Form2.SevenCard21WinCheckBox.Checked)
        SevensMixWin = YesNo(Form2.SevensMixWinCheckBox.Checked)
        Six78Win = YesNo(Form2.Six78WinCheckBox.Checked)
        BonusPaysSplits = YesNo(Form2.BonusPaysSplitsCheckBox.Checked)
        WinWith5Cards = YesNo(Form2.WinWith5CardsCheckBox.Checked)
        SixCard20 = YesNo(Form2.SixCard20CheckBox.Checked)
        Count21AutoWin = YesNo(Form2.Count21AutoWinCheckBox.Checked)
        P21vsBJPush = YesNo(Form2.P21vsBJPushCheckBox.Checked)

        ' The card boxes list NO, A, 2 to 9, T: the index is the rank (ace 1, ten 10).
        PlayerCard1Index = Form2.PlayerCard1SelectBox.SelectedIndex
        PlayerCard1Rank = PlayerCard1Index
        PlayerCard2Index = Form2.PlayerCard2SelectBox.SelectedIndex
        PlayerCard2Rank = PlayerCard2Index
        DealerUpCardIndex = Form2.DealerUpCardSelectBox.SelectedIndex
        DealerUpCardRank = DealerUpCardIndex

        'ONE-LINE SUMMARIES FOR THE RULES PANELS

        BasicRule1 = "Blackjack pays " & BJPayout * 2 & " to 2"
        ' The general form doubles the payout: 1.5 gives "3 to 2" and 2 gives "4 to 2". Since 1.2
        ' would print "2.4 to 2", the 6-to-5 and 7-to-5 cases overwrite it. The exact Double
        ' comparisons hold because these values come from the same literals.
        If BJPayout = 1.2 Then BasicRule1 = "Blackjack pays 6 to 5"
        If BJPayout = 1.4 Then BasicRule1 = "Blackjack pays 7 to 5"
        If InsuranceAllowed = "Yes" Then BasicRule2 = "Insurance offered" Else BasicRule2 = "No insurance"
        ' The tests run from most to least restrictive, so "No doubling" wins over any "only"
        ' rule, and 10-or-11 wins over 9-10-11.
        If NoDouble = "Yes" Then
            BasicRule3 = "No doubling"
        ElseIf DoubleOn1011Only = "Yes" Then
            BasicRule3 = "Double on 10 or 11 only"
        ElseIf DoubleOn91011Only = "Yes" Then
            BasicRule3 = "Double on 9, 10 or 11 only"
        ElseIf DoubleHardOnly = "Yes" Then
            BasicRule3 = "Double on hard totals only"
        Else
            BasicRule3 = "Double on any first 2 cards"
        End If
        ' The " +" marks doubling on more than two cards, and is left off when doubling is barred
        ' altogether.
        If DoubleOnAnyCards = "Yes" And NoDouble = "No" Then BasicRule3 = BasicRule3 & " +"
        If BJTie = "PlayerWins" Then
            BasicRule4 = "Player BJ beats dealer BJ"
        ElseIf BJTie = "DealerWins" Then
            BasicRule4 = "Dealer BJ beats player BJ"
        Else
            BasicRule4 = "Blackjacks tie (push)"
        End If
        If DealerPeek = "With10only" Then
            BasicRule5 = "Dealer peeks with 10 only"
        ElseIf DealerPeek = "WithAonly" Then
            BasicRule5 = "Dealer peeks with A only"
        ElseIf DealerPeek = "AorT" Then
            BasicRule5 = "Dealer peeks with A or 10"
        ElseIf NoPeekLoseAll = "Yes" Then
            BasicRule5 = "No peek, lose all bets"
        Else
            BasicRule5 = "No peek, lose original bet"
        End If
        ' For example, 6 decks with the 48-card check box give "6 Spanish decks".
        If CardsPerDeck = 48 Then BasicRule6 = DECKS & " Spanish decks" Else BasicRule6 = DECKS & " decks"
        If DealerStand17 = "No" Then BasicRule7 = "Dealer hits soft 17" Else BasicRule7 = "Dealer stands on soft 17"
        If DealerPushCount = 22 Then
            BasicRule8 = "Dealer 22 pushes"
        ElseIf TiesLost17 = "Yes" Or TiesLost18 = "Yes" Or TiesLost19 = "Yes" Or TiesLost20 = "Yes" Or TiesLost21 = "Yes" Then
            BasicRule8 = "Player loses some ties"
        Else
            BasicRule8 = "Ties push"
        End If
        ' In VB, + binds tighter than &, so the split count is added first. MaxNumberSplits 3
        ' gives "Split to 4 hands".
        BasicRule9 = "Split to " & MaxNumberSplits + 1 & " hands"
        If NoSplitAces = "Yes" Then BasicRule9 = BasicRule9 & ", no aces"
        ' Double after split is only reported when doubling itself is allowed.
        If DoubleAfterSplit = "Yes" And NoDouble = "No" Then BasicRule10 = "Double after split" Else BasicRule10 = "No double after split"
        If SurrenderEarly = "Yes" Then BasicRule11 = "Early surrender" Else BasicRule11 = "Late surrender"
        ' A SelectedIndex above 0 is a preset card, since index 0 is NO. Preset cards take
        ' priority over the penetration setting in the summary.
        If PlayerCard1Index > 0 Or PlayerCard2Index > 0 Or DealerUpCardIndex > 0 Then
            BasicRule12 = "Preset cards, shuffle each hand"
        ElseIf DeckPenetration = 0 Then
            BasicRule12 = "Shuffle after each hand"
        Else
            BasicRule12 = "Deck penetration " & DeckPenetration & "%"
        End If

    End Sub

#End Region

#Region " Play Strategy Table"

    ''' <summary>
    ''' The play strategy table as the simulation plays it: PlayStrategy less what the rules
    ''' forbid. The strategy pages keep showing PlayStrategy, the user's own letters.
    ''' </summary>
    Public PlayStrategyRun(1200) As String

    ''' <summary>
    ''' Column of the dealer up card in a table row: 2 to 9, T, A (VDCARDA 1 is an ace).
    ''' </summary>
    Public Function DealerColumn() As Integer
        ' Each table row is ten cells, ordered by dealer card 2 to 9, T, A. Card 2 gives column 0,
        ' a ten (10) gives column 8, and an ace gives column 9. A cell's index is therefore the
        ' row's first index plus this column, as in P5D2 at 0 and P5DA at 9.
        If VDCARDA = 1 Then Return 9
        Return VDCARDA - 2
    End Function

    ''' <summary>
    ''' Gives the insurance cells their codes and colours; SETplaySTRATEGYperRULES then hands the
    ''' table to the simulation.
    ''' </summary>
    Public Sub PLAYstrategyTOarray()

        ' Cells 1110 to 1143 are 34 insurance cells, one per hand, each holding a single value
        ' against an ace.
        Dim SR As Integer
        ' The insurance cells are not in the strategy file: anything but "I" is no insurance.
        For SR = 1110 To 1143
            If PlayStrategy(SR) <> "I" Then PlayStrategy(SR) = "-"
            ' STRATEGYcolorCODE works through shared state. ColorCode must be set before the call,
            ' and ColorChange is read back after it.
            ColorCode = PlayStrategy(SR)
            STRATEGYcolorCODE()
            StrategyColor(SR) = ColorChange
        Next

    End Sub

    ''' <summary>
    ''' Plays the user's table by the rules: starts again from PlayStrategy each time, so a second
    ''' call neither compounds nor loses the user's choices.
    ''' </summary>
    Public Sub SETplaySTRATEGYperRULES()

        Dim SR, Block, Total As Integer
        Dim Soft, Pair As Boolean

        ' Copies the 1164 cells 0 to 1163 fresh from PlayStrategy on each call, so the edits below
        ' always start from the user's letters.
        Array.Copy(PlayStrategy, PlayStrategyRun, 1164)

        ' Indices 0 to 1109 are the four hand blocks that TABLEcellHAND decodes. The insurance and
        ' doubled-hand cells are handled after this loop.
        For SR = 0 To 1109
            TABLEcellHAND(SR, Block, Total, Soft, Pair)

            ' No splits: a pair plays as its hard total; aces that may not be split hit.
            If PlayStrategyRun(SR) = "P" And (MaxNumberSplits = 0 Or (Total = 12 And Soft = True And NoSplitAces = "Yes")) Then
                If Soft = True Then
                    PlayStrategyRun(SR) = "H"
                ElseIf Total > 19 Then
                    PlayStrategyRun(SR) = "S"
                ElseIf Total < 5 Then
                    PlayStrategyRun(SR) = "H"
                Else
                    PlayStrategyRun(SR) = PlayStrategy(Block + 10 * (Total - 5) + SR Mod 10)
                End If
            End If

            ' In VB, And binds tighter than Or, so R is dropped in three cases: surrender is off;
            ' the hand is in an after-hit block (340 or 890) without surrender on any cards; or it
            ' is in a split block (560 or 890) without surrender after split. A dropped R on hard
            ' 17 stands; every other total hits.
            If PlayStrategyRun(SR) = "R" And (Surrender <> "Yes" Or (Block = 340 Or Block = 890) And SurrenderOnAnyCards <> "Yes" Or Block > 340 And SurrenderAfterSplit <> "Yes") Then
                If Total = 17 Then PlayStrategyRun(SR) = "S" Else PlayStrategyRun(SR) = "H"
            End If

            ' The same precedence applies here. The conditions are: no doubling at all; split
            ' blocks without double after split; after-hit blocks without double on any cards;
            ' soft hands under hard-only; and totals outside 10–11 or 9–11 under those rules. For
            ' example, hard 9 under 10-or-11-only becomes H.
            If PlayStrategyRun(SR) = "D" And (NoDouble = "Yes" Or Block > 340 And DoubleAfterSplit <> "Yes" Or (Block = 340 Or Block = 890) And DoubleOnAnyCards <> "Yes" Or Soft = True And DoubleHardOnly = "Yes" Or
                DoubleOn1011Only = "Yes" And (Soft = True Or Total < 10 Or Total > 11) Or DoubleOn91011Only = "Yes" And (Soft = True Or Total < 9 Or Total > 11)) Then
                ' Soft 18 and 19 stand when the double is barred. Every other barred double hits.
                If Soft = True And (Total = 18 Or Total = 19) Then PlayStrategyRun(SR) = "S" Else PlayStrategyRun(SR) = "H"
            End If
        Next

        For SR = 1110 To 1143
            ' Without insurance every insurance cell becomes "-", whatever the user entered.
            If InsuranceAllowed <> "Yes" Then PlayStrategyRun(SR) = "-"
        Next
        For SR = 1144 To 1163
            ' Cells 1144 to 1163 hold two doubled-hand rows, all forced to S when surrender after
            ' a double is unavailable. The second row, from 1154, is the split-hand Doubled row,
            ' and it also needs surrender after split.
            If Surrender <> "Yes" Or SurrenderAfterDouble <> "Yes" Or SR > 1153 And SurrenderAfterSplit <> "Yes" Then PlayStrategyRun(SR) = "S"
        Next

        ' The simulation reads the named cells, so they must be refilled after every change to
        ' PlayStrategyRun.
        STRATEGYcellsFROMrun()

    End Sub

    ''' <summary>
    ''' The hand of a cell of blocks 0 to 1109 (rules-strategy layout): the block's first index, the
    ''' total (soft hands counting the ace as 11, a pair as both cards), and whether it is soft or a pair.
    ''' </summary>
    Private Sub TABLEcellHAND(ByVal SR As Integer, ByRef Block As Integer, ByRef Total As Integer, ByRef Soft As Boolean, ByRef Pair As Boolean)

        Dim Row, FirstPair As Integer

        ' Block sizes are 34 rows (0), 22 rows (340), 33 rows (560) and 22 rows (890). These
        ' bounds must match the layout used by the strategy pages.
        If SR < 340 Then
            Block = 0
        ElseIf SR < 560 Then
            Block = 340
        ElseIf SR < 890 Then
            Block = 560
        Else
            Block = 890
        End If
        Row = (SR - Block) \ 10
        Soft = False
        Pair = False

        ' Rows 0 to 13 are hard 6 to 19 and rows 14 to 21 are soft 13 to 20. For example, row 14
        ' gives Total 13, soft.
        If Block = 340 Or Block = 890 Then          'after hit: hard 6 to 19, soft 13 to 20
            If Row < 14 Then
                Total = Row + 6
            Else
                Total = Row - 1
                Soft = True
            End If
        Else                                        'two cards: hard 5 to 19, soft A2 up, pairs 22 to TT, AA
            ' Block 0 has one more soft row (A2 to AT, rows 15 to 23) than block 560 (A2 to A9,
            ' rows 15 to 22). Because of this, its pairs start a row later.
            If Block = 0 Then FirstPair = 24 Else FirstPair = 23
            If Row < 15 Then
                Total = Row + 5
            ElseIf Row < FirstPair Then
                Total = Row - 2
                Soft = True
            ElseIf Row < FirstPair + 9 Then
                ' Pairs 22 to TT have a total of twice the card. In block 0, row 27 gives 2 × (27
                ' − 24 + 2) = 10, which is 55 at index 270.
                Total = 2 * (Row - FirstPair + 2)
                Pair = True
            Else
                ' AA is the last row of the block (row 33 in block 0, row 32 in block 560). It
                ' counts as soft 12, so the P replacement makes it hit.
                Total = 12
                Soft = True
                Pair = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the named cells that the strategy routines read from PlayStrategyRun.
    ''' </summary>
    Private Sub STRATEGYcellsFROMrun()

        ' Only some rows are copied into named cells here: hard 5 to 7, hard 12 to 17, 55 and AA
        ' from block 0, plus the insurance cells. The index is the row times ten plus the
        ' DealerColumn order.
        P5D2 = PlayStrategyRun(0)
        P5D3 = PlayStrategyRun(1)
        P5D4 = PlayStrategyRun(2)
        P5D5 = PlayStrategyRun(3)
        P5D6 = PlayStrategyRun(4)
        P5D7 = PlayStrategyRun(5)
        P5D8 = PlayStrategyRun(6)
        P5D9 = PlayStrategyRun(7)
        P5DT = PlayStrategyRun(8)
        P5DA = PlayStrategyRun(9)

        P6D2 = PlayStrategyRun(10)
        P6D3 = PlayStrategyRun(11)
        P6D4 = PlayStrategyRun(12)
        P6D5 = PlayStrategyRun(13)
        P6D6 = PlayStrategyRun(14)
        P6D7 = PlayStrategyRun(15)
        P6D8 = PlayStrategyRun(16)
        P6D9 = PlayStrategyRun(17)
        P6DT = PlayStrategyRun(18)
        P6DA = PlayStrategyRun(19)

        P7D2 = PlayStrategyRun(20)
        P7D3 = PlayStrategyRun(21)
        P7D4 = PlayStrategyRun(22)
        P7D5 = PlayStrategyRun(23)
        P7D6 = PlayStrategyRun(24)
        P7D7 = PlayStrategyRun(25)
        P7D8 = PlayStrategyRun(26)
        P7D9 = PlayStrategyRun(27)
        P7DT = PlayStrategyRun(28)
        P7DA = PlayStrategyRun(29)

        P12D2 = PlayStrategyRun(70)
        P12D3 = PlayStrategyRun(71)
        P12D4 = PlayStrategyRun(72)
        P12D5 = PlayStrategyRun(73)
        P12D6 = PlayStrategyRun(74)
        P12D7 = PlayStrategyRun(75)
        P12D8 = PlayStrategyRun(76)
        P12D9 = PlayStrategyRun(77)
        P12DT = PlayStrategyRun(78)
        P12DA = PlayStrategyRun(79)

        P13D2 = PlayStrategyRun(80)
        P13D3 = PlayStrategyRun(81)
        P13D4 = PlayStrategyRun(82)
        P13D5 = PlayStrategyRun(83)
        P13D6 = PlayStrategyRun(84)
        P13D7 = PlayStrategyRun(85)
        P13D8 = PlayStrategyRun(86)
        P13D9 = PlayStrategyRun(87)
        P13DT = PlayStrategyRun(88)
        P13DA = PlayStrategyRun(89)

        P14D2 = PlayStrategyRun(90)
        P14D3 = PlayStrategyRun(91)
        P14D4 = PlayStrategyRun(92)
        P14D5 = PlayStrategyRun(93)
        P14D6 = PlayStrategyRun(94)
        P14D7 = PlayStrategyRun(95)
        P14D8 = PlayStrategyRun(96)
        P14D9 = PlayStrategyRun(97)
        P14DT = PlayStrategyRun(98)
        P14DA = PlayStrategyRun(99)

        P15D2 = PlayStrategyRun(100)
        P15D3 = PlayStrategyRun(101)
        P15D4 = PlayStrategyRun(102)
        P15D5 = PlayStrategyRun(103)
        P15D6 = PlayStrategyRun(104)
        P15D7 = PlayStrategyRun(105)
        P15D8 = PlayStrategyRun(106)
        P15D9 = PlayStrategyRun(107)
        P15DT = PlayStrategyRun(108)
        P15DA = PlayStrategyRun(109)

        P16D2 = PlayStrategyRun(110)
        P16D3 = PlayStrategyRun(111)
        P16D4 = PlayStrategyRun(112)
        P16D5 = PlayStrategyRun(113)
        P16D6 = PlayStrategyRun(114)
        P16D7 = PlayStrategyRun(115)
        P16D8 = PlayStrategyRun(116)
        P16D9 = PlayStrategyRun(117)
        P16DT = PlayStrategyRun(118)
        P16DA = PlayStrategyRun(119)

        P17D2 = PlayStrategyRun(120)
        P17D3 = PlayStrategyRun(121)
        P17D4 = PlayStrategyRun(122)
        P17D5 = PlayStrategyRun(123)
        P17D6 = PlayStrategyRun(124)
        P17D7 = PlayStrategyRun(125)
        P17D8 = PlayStrategyRun(126)
        P17D9 = PlayStrategyRun(127)
        P17DT = PlayStrategyRun(128)
        P17DA = PlayStrategyRun(129)

        P55D2 = PlayStrategyRun(270)
        P55D3 = PlayStrategyRun(271)
        P55D4 = PlayStrategyRun(272)
        P55D5 = PlayStrategyRun(273)
        P55D6 = PlayStrategyRun(274)
        P55D7 = PlayStrategyRun(275)
        P55D8 = PlayStrategyRun(276)
        P55D9 = PlayStrategyRun(277)
        P55DT = PlayStrategyRun(278)
        P55DA = PlayStrategyRun(279)

        PAAD2 = PlayStrategyRun(330)
        PAAD3 = PlayStrategyRun(331)
        PAAD4 = PlayStrategyRun(332)
        PAAD5 = PlayStrategyRun(333)
        PAAD6 = PlayStrategyRun(334)
        PAAD7 = PlayStrategyRun(335)
        PAAD8 = PlayStrategyRun(336)
        PAAD9 = PlayStrategyRun(337)
        PAADT = PlayStrategyRun(338)
        PAADA = PlayStrategyRun(339)

        ' The insurance cells follow the hand order: hard 5 to 19 at 1110 to 1124, A2 to AT at
        ' 1125 to 1133, 22 to TT at 1134 to 1142, and AA at 1143.
        IP5DA = PlayStrategyRun(1110)
        IP6DA = PlayStrategyRun(1111)
        IP7DA = PlayStrategyRun(1112)
        IP8DA = PlayStrategyRun(1113)
        IP9DA = PlayStrategyRun(1114)
        IP10DA = PlayStrategyRun(1115)
        IP11DA = PlayStrategyRun(1116)
        IP12DA = PlayStrategyRun(1117)
        IP13DA = PlayStrategyRun(1118)
        IP14DA = PlayStrategyRun(1119)
        IP15DA = PlayStrategyRun(1120)
        IP16DA = PlayStrategyRun(1121)
        IP17DA = PlayStrategyRun(1122)
        IP18DA = PlayStrategyRun(1123)
        IP19DA = PlayStrategyRun(1124)
        IPA2DA = PlayStrategyRun(1125)
        IPA3DA = PlayStrategyRun(1126)
        IPA4DA = PlayStrategyRun(1127)
        IPA5DA = PlayStrategyRun(1128)
        IPA6DA = PlayStrategyRun(1129)
        IPA7DA = PlayStrategyRun(1130)
        IPA8DA = PlayStrategyRun(1131)
        IPA9DA = PlayStrategyRun(1132)
        IPATDA = PlayStrategyRun(1133)
        IP22DA = PlayStrategyRun(1134)
        IP33DA = PlayStrategyRun(1135)
        IP44DA = PlayStrategyRun(1136)
        IP55DA = PlayStrategyRun(1137)
        IP66DA = PlayStrategyRun(1138)
        IP77DA = PlayStrategyRun(1139)
        IP88DA = PlayStrategyRun(1140)
        IP99DA = PlayStrategyRun(1141)
        IPTTDA = PlayStrategyRun(1142)
        IPAADA = PlayStrategyRun(1143)

    End Sub

#End Region

End Module
