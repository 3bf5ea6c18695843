Imports System.Globalization

Partial Class Form14
    Inherits System.Windows.Forms.Form

    ' The dealt hand: player hand 0 is the DEALT HAND, hands 1 to 3 the SPLIT HANDs, and the
    ' dealer's cards are kept as hand 4 (Dealer). Card values are 1 for an ace and 10 for a
    ' ten-valued card; the texts are what the card labels show.
    Private Const MaxCards As Integer = 21
    Private Const Dealer As Integer = 4
    Private NumHands As Integer
    Private HandN(Dealer) As Integer
    Private HandCards(Dealer, MaxCards) As Integer
    Private HandText(Dealer, MaxCards) As String
    Private HandBet(3) As Double
    Private HandNet(3) As Double
    Private HandDoubled(3) As Boolean
    Private HandSplitAces(3) As Boolean
    Private HandPlay(3) As String       'first decision: H, S, D, P, R, or BJ for a natural
    Private HandEnd(3) As String        'STAND, BUST, SURRENDER or BLACKJACK
    Private InitialBet, TotalBet, InsBet, InsNet As Double
    Private PlayerNatural, DealerNatural, DealerPeeked, Shuffled As Boolean

    ' The shoe: CardPos is the next card of CardShuffled / CardNumShuffled.
    Private ShoeSize, CardPos As Integer
    Private ShuffleNext As Boolean

    ' Statistics since Reset. Hands played count the dealt and the split hands.
    Private StDealt, StPlayed, StSplitHands, StDoubled, StDoubledWon, StWon, StLost, StPushed As Integer
    Private StPlayerBJ, StDealerBJ, StPlayerBust, StDealerBust, StSurrender, StNetGains, StNetLosses As Integer
    Private StGoalMet, StLossLimit, StSessWon, StSessLost As Integer
    Private StTotalGains, StTotalLosses, StTotalBets, StTotalInitial As Double
    Private RunPBJ, MaxRunPBJ, RunDBJ, MaxRunDBJ, RunPBust, MaxRunPBust, RunDBust, MaxRunDBust As Integer
    Private RunLen, RunSign, MaxGainRun, MaxLossRun As Integer
    Private SessHands, SessGainRun, SessLossRun As Integer
    Private SessMaxGain, SessMaxLoss As Double

    ''' <summary>
    ''' Plays one dealt hand: the shoe, the deal, insurance, the dealer's peek, surrender, the
    ''' player's hands (splits, doubles, hits), the dealer, the settlement, then statistics,
    ''' session, bet strategy and result files. NewHand = "Yes" comes last: Timer1_Tick checks
    ''' the stop points only then.
    ''' </summary>
    Private Sub SIMULATIONstepTHRU()
        Dim h As Integer
        Dim Strat0 As String = ""

        InfoLab64.Text = ""
        InfoLab66.Text = ""
        NewHand = "No"

        InitialBet = BETHAND1
        If MAXBET > 0 And BETHAND1 >= MAXBET Then
            InfoLab66.Text = "MAXIMUM BET WAGERED"
        ElseIf MINBET > 0 And BETHAND1 <= MINBET Then
            InfoLab66.Text = "MINIMUM BET WAGERED"
        End If

        ' A new simulation or session, no penetration (0), preset cards or a dealt penetration
        ' shuffle the shoe. The seeded shuffle builds its table when HANDNU is 1.
        ShoeSize = CInt(Int(DECKS * CardsPerDeck))
        Shuffled = False
        If ShuffleNext Or HANDNU = 1 Or DeckPenetration = 0 Or PlayerCard1Rank > 0 Or PlayerCard2Rank > 0 Or DealerUpCardRank > 0 Or
            CardPos >= ShoeSize * DeckPenetration / 100 Then
            SHUFFLEshoe()
        End If

        ' Deal: player, dealer up card, player, dealer hole card. A preset card of the rules
        ' replaces the card dealt in its place.
        NumHands = 1
        HandN(Dealer) = 0
        For h = 0 To 3
            HandN(h) = 0
            HandBet(h) = 0
            HandNet(h) = 0
            HandDoubled(h) = False
            HandSplitAces(h) = False
            HandPlay(h) = ""
            HandEnd(h) = ""
        Next
        HandBet(0) = BETHAND1
        ADDcard(0)
        ADDcard(Dealer)
        ADDcard(0)
        ADDcard(Dealer)
        If PlayerCard1Rank > 0 Then PRESETcard(HandCards(0, 0), HandText(0, 0), PlayerCard1Rank)
        If PlayerCard2Rank > 0 Then PRESETcard(HandCards(0, 1), HandText(0, 1), PlayerCard2Rank)
        If DealerUpCardRank > 0 Then PRESETcard(HandCards(Dealer, 0), HandText(Dealer, 0), DealerUpCardRank)

        VDCARDA = HandCards(Dealer, 0)
        VDCARDB = HandCards(Dealer, 1)
        VH1CARD1 = HandCards(0, 0)
        VH1CARD2 = HandCards(0, 1)
        H1LOCOUNT = VH1CARD1 + VH1CARD2
        H1HARDCOUNT = H1LOCOUNT
        If VH1CARD1 = 1 Or VH1CARD2 = 1 Then H1HICOUNT = H1LOCOUNT + 10 Else H1HICOUNT = H1LOCOUNT
        PlayerNatural = (H1HICOUNT = 21)
        DealerNatural = (VDCARDA + VDCARDB = 11) And (VDCARDA = 1 Or VDCARDB = 1)

        ' Insurance against a dealer ace, as the table's insurance column says: half the bet,
        ' paid 2 to 1 when the dealer has a natural.
        InsBet = 0
        If VDCARDA = 1 And InsuranceAllowed = "Yes" Then
            INSURANCEbet()
            If InsurStrategy = "Yes" Then InsBet = BETHAND1 / 2
        End If
        If DealerNatural Then InsNet = 2 * InsBet Else InsNet = -InsBet

        ' The dealt hand's first decision. An early surrender comes before the dealer's peek, a
        ' late one after it.
        If PlayerNatural Then
            HandPlay(0) = "BJ"
            HandEnd(0) = "BLACKJACK"
        Else
            Strat0 = DEALTdecision()
            If Strat0 = "R" And SurrenderEarly = "Yes" Then
                HandPlay(0) = "R"
                HandEnd(0) = "SURRENDER"
            End If
        End If

        DealerPeeked = ((VDCARDA = 1 And DealerPeek <> "With10only") Or (VDCARDA = 10 And DealerPeek <> "WithAonly")) And DealerPeek <> "No"
        If DealerPeeked And DealerNatural Then
            ' A natural seen at the peek ends the hand before the player plays.
            If HandEnd(0) = "" Then
                HandPlay(0) = "S"
                HandEnd(0) = "STAND"
            End If
        ElseIf HandEnd(0) = "" Then
            If Strat0 = "R" Then
                HandPlay(0) = "R"
                HandEnd(0) = "SURRENDER"
            Else
                PLAYhands(Strat0)
            End If
        End If

        DEALERplay()

        TotalBet = InsBet
        WLAmountNet = InsNet
        For h = 0 To NumHands - 1
            SETTLEhand(h)
            TotalBet = TotalBet + HandBet(h)
            WLAmountNet = WLAmountNet + HandNet(h)
        Next
        WLAmountNet = Math.Round(WLAmountNet, 2)
        BALANCE = Math.Round(BALANCE + WLAmountNet, 2)
        Progress = Math.Round(BALANCE - SessionStartBal(SessionCurrent), 2)

        STATISTICS()
        BETstrategyNEXT()
        WRITEhandROW()
        SESSIONcheck()
        SHOWstatistics()
        If RadioButton2.Checked = True Then SHOWcards()

        HandCount = HandCount + 1
        HANDNU = HANDNU + 1
        NewHand = "Yes"
    End Sub

#Region " Cards"

    Private Sub SHUFFLEshoe()
        Dim i, c, PerSuit, Face As Integer
        CARDShuffle()
        PerSuit = CardsPerDeck \ 4
        For i = 0 To ShoeSize - 1
            c = (CardRankShuffled(i) - 1) Mod CardsPerDeck
            Face = c Mod PerSuit + 1
            If CardsPerDeck = 48 And Face > 9 Then Face = Face + 1      'the Spanish deck has no 10s
            CardNumShuffled(i) = Math.Min(Face, 10)
            CardSuitShuffled(i) = c \ PerSuit
            CardShuffled(i) = "A 2 3 4 5 6 7 8 9 10 J Q K".Split(" "c)(Face - 1) & ChrW(&H2660 + {0, 5, 6, 3}(CardSuitShuffled(i)))
        Next
        CardPos = 0
        ShuffleNext = False
        Shuffled = True
    End Sub

    Private Function DRAWcard(ByRef Text As String) As Integer
        If CardPos >= ShoeSize Then SHUFFLEshoe()
        Text = CardShuffled(CardPos)
        CardPos = CardPos + 1
        Return CardNumShuffled(CardPos - 1)
    End Function

    Private Sub ADDcard(ByVal h As Integer)
        HandCards(h, HandN(h)) = DRAWcard(HandText(h, HandN(h)))
        HandN(h) = HandN(h) + 1
    End Sub

    ''' <summary>
    ''' A preset card (rank 1 = ace, 10 = ten) keeps the suit of the card it replaces.
    ''' </summary>
    Private Sub PRESETcard(ByRef Value As Integer, ByRef Text As String, ByVal Rank As Integer)
        Value = Rank
        Text = "A 2 3 4 5 6 7 8 9 10".Split(" "c)(Rank - 1) & Text.Substring(Text.Length - 1)
    End Sub

    Private Function LOWcount(ByVal h As Integer) As Integer
        Dim i, Sum As Integer
        For i = 0 To HandN(h) - 1
            Sum = Sum + HandCards(h, i)
        Next
        Return Sum
    End Function

    ''' <summary>
    ''' The hand's total with an ace counted as 11 when that does not bust it.
    ''' </summary>
    Private Function BESTcount(ByVal h As Integer) As Integer
        Dim i As Integer
        BESTcount = LOWcount(h)
        For i = 0 To HandN(h) - 1
            If HandCards(h, i) = 1 And BESTcount < 12 Then Return BESTcount + 10
        Next
    End Function

#End Region

#Region " Player"

    ''' <summary>
    ''' The dealt hand's first decision through the Module3_Strategy_Dealt_Hand routines.
    ''' </summary>
    Private Function DEALTdecision() As String
        If VH1CARD1 = 1 And VH1CARD2 = 1 Then
            SPLITorHITAces()
        ElseIf VH1CARD1 = 5 And VH1CARD2 = 5 Then
            HITorDDorSPLITpair55()
        ElseIf VH1CARD1 = VH1CARD2 Or H1LOCOUNT <> H1HICOUNT Or (H1HARDCOUNT > 7 And H1HARDCOUNT < 12) Then
            TWOcardTABLEstrategy(0, VH1CARD1, VH1CARD2)
        ElseIf H1HARDCOUNT < 8 Then
            HITorSURhard567()
        ElseIf H1HARDCOUNT < 18 Then
            HITorSTANDorSURhard121314151617NoPairs()
        Else
            STRATEGY = "S"
        End If
        Return RULEcheck(STRATEGY, 0, 0)
    End Function

    ''' <summary>
    ''' A split hand's first decision from the split hand table. A+10 is 21 there. Split aces
    ''' take one card each unless the rules let them draw.
    ''' </summary>
    Private Function SPLITdecision(ByVal h As Integer) As String
        Dim Strat As String
        If HandCards(h, 0) + HandCards(h, 1) = 11 And (HandCards(h, 0) = 1 Or HandCards(h, 1) = 1) Then Return "S"
        TWOcardTABLEstrategy(560, HandCards(h, 0), HandCards(h, 1))
        Strat = RULEcheck(STRATEGY, 560, h)
        If HandSplitAces(h) = True And DrawToSplitAces <> "Yes" And Strat <> "P" Then Strat = "S"
        Return Strat
    End Function

    ''' <summary>
    ''' What the table cannot know: the number of splits so far, resplitting aces and the
    ''' Form20 / Form21 limits on the initial bet. A pair that cannot be split plays as its hard
    ''' total (aces as a soft 12, which hits); a double that is not allowed hits, or stands on a
    ''' soft 18 or 19.
    ''' </summary>
    Private Function RULEcheck(ByVal Strat As String, ByVal Block As Integer, ByVal h As Integer) As String
        Dim Card As Integer = HandCards(h, 0)
        If Strat = "P" And (NumHands > MaxNumberSplits Or (HandSplitAces(h) = True And ResplitAces <> "Yes") Or INITIALbetOVERlimit(True)) Then
            If Card < 3 Then
                Strat = "H"
            ElseIf Card = 10 Then
                Strat = "S"
            Else
                TWOcardTABLEstrategy(Block, Card - 1, Card + 1)     'the same hard total, not a pair
                Strat = STRATEGY
            End If
        End If
        If Strat = "D" And INITIALbetOVERlimit(False) Then
            If LOWcount(h) <> BESTcount(h) And BESTcount(h) > 17 Then Strat = "S" Else Strat = "H"
        End If
        Return Strat
    End Function

    ''' <summary>
    ''' Plays the dealt hand and any split hands in turn. A split hand gets its second card when
    ''' its turn comes.
    ''' </summary>
    Private Sub PLAYhands(ByVal Strat0 As String)
        Dim h As Integer = 0
        Dim Strat As String = Strat0
        Do While h < NumHands
            If HandN(h) = 1 Then ADDcard(h)
            If NumHands > 1 Then Strat = SPLITdecision(h)
            If HandPlay(h) = "" Then HandPlay(h) = Strat
            If Strat = "P" Then
                HandCards(NumHands, 0) = HandCards(h, 1)
                HandText(NumHands, 0) = HandText(h, 1)
                HandN(NumHands) = 1
                HandN(h) = 1
                HandBet(NumHands) = BETHAND1
                HandSplitAces(h) = (HandCards(h, 0) = 1)
                HandSplitAces(NumHands) = HandSplitAces(h)
                NumHands = NumHands + 1
                StSplitHands = StSplitHands + 1
            Else
                If Strat = "S" Then
                    HandEnd(h) = "STAND"
                ElseIf Strat = "R" Then
                    HandEnd(h) = "SURRENDER"
                ElseIf Strat = "D" Then
                    DOUBLEhand(h)
                Else
                    HIThand(h)
                End If
                h = h + 1
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Sets the counts the after-hit routines read. HXHARDCOUNT is set here because the routines
    ''' set it only for a soft hand counted hard.
    ''' </summary>
    Private Sub SETcounts(ByVal h As Integer)
        HXLOCOUNT = LOWcount(h)
        HXHARDCOUNT = HXLOCOUNT
        If HASace(h) Then HXHICOUNT = HXLOCOUNT + 10 Else HXHICOUNT = HXLOCOUNT
        If HandN(h) > 5 Then VHXCARD6 = HandCards(h, 5) Else VHXCARD6 = 0
    End Sub

    Private Function HASace(ByVal h As Integer) As Boolean
        Dim i As Integer
        For i = 0 To HandN(h) - 1
            If HandCards(h, i) = 1 Then Return True
        Next
        Return False
    End Function

    Private Sub HIThand(ByVal h As Integer)
        Do
            ADDcard(h)
            SETcounts(h)
            If NumHands > 1 Then SPLIThandPLAYERdrawDECIDEafterHIT() Else PLAYERdrawDECIDEafterHIT()
            If DECISION = "DOUBLED" And INITIALbetOVERlimit(False) Then
                If HXHICOUNT = 18 Or HXHICOUNT = 19 Then DECISION = "STAND" Else DECISION = "HIT"
            End If
            If DECISION = "DOUBLED" Then
                DOUBLEhand(h)
                Exit Do
            ElseIf DECISION <> "HIT" Or HandN(h) = MaxCards Then
                If DECISION = "HIT" Then DECISION = "STAND"
                HandEnd(h) = DECISION
                Exit Do
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Doubles the hand's bet and deals one card. STRATEGY = "S" first, so that a doubled total
    ''' under 9, which the routine does not look up, stands.
    ''' </summary>
    Private Sub DOUBLEhand(ByVal h As Integer)
        HandBet(h) = HandBet(h) * 2
        HandDoubled(h) = True
        ADDcard(h)
        SETcounts(h)
        STRATEGY = "S"
        If NumHands > 1 Then SURRENDERdoubleDECIDEsplitHAND() Else SURRENDERdoubleDECIDEdealtHAND()
        HandEnd(h) = DECISION
    End Sub

#End Region

#Region " Dealer and settlement"

    ''' <summary>
    ''' The dealer draws while DEALERdrawDECISION says DRAW, also when every player hand is
    ''' done, so that DEALER BUST % counts every dealt hand. A natural seen at the peek does not
    ''' draw.
    ''' </summary>
    Private Sub DEALERplay()
        If DealerPeeked And DealerNatural Then
            ResultDealer = "BLACKJACK"
            DCOUNT = 21
            Exit Sub
        End If
        Do
            DCOUNT1 = LOWcount(Dealer)
            If HASace(Dealer) Then DCOUNT2 = DCOUNT1 + 10 Else DCOUNT2 = DCOUNT1
            DEALERdrawDECISION()
            If ResultDealer <> "DRAW" Or HandN(Dealer) = MaxCards Then Exit Do
            ADDcard(Dealer)
        Loop
        If ResultDealer = "BLACKJACK" Then DCOUNT = 21     'some of its exits leave DCOUNT as it was
    End Sub

    Private Sub SETTLEhand(ByVal h As Integer)
        Dim Total As Integer = BESTcount(h)
        Dim Pay As Double = BONUSpay(h)
        If HandEnd(h) = "SURRENDER" Then
            HandNet(h) = -HandBet(h) / 2
        ElseIf HandEnd(h) = "BUST" Then
            HandNet(h) = -HandBet(h)
        ElseIf HandEnd(h) = "BLACKJACK" Or (NumHands > 1 And Total = 21 And HandN(h) = 2 And Ace10SplitBJ = "Yes") Then
            If DealerNatural = False Or BJTie = "PlayerWins" Then
                HandNet(h) = BJPayout * HandBet(h)
            ElseIf BJTie = "DealerWins" Then
                HandNet(h) = -HandBet(h)
            Else
                HandNet(h) = 0
            End If
        ElseIf DealerNatural Then
            ' A natural the dealer could not peek at takes all bets, or only the original bet.
            If Total = 21 And P21vsBJPush = "Yes" Then
                HandNet(h) = 0
            ElseIf NoPeekLoseAll = "Yes" Then
                HandNet(h) = -HandBet(h)
            ElseIf h = 0 Then
                HandNet(h) = -InitialBet
            Else
                HandNet(h) = 0
            End If
        ElseIf Pay > 0 Then
            HandNet(h) = Pay * HandBet(h)
        ElseIf (Total = 21 And Count21AutoWin = "Yes") Or (HandN(h) > 4 And Total < 21 And WinWith5Cards = "Yes") Or ResultDealer = "BUST" Or Total > DCOUNT Then
            HandNet(h) = HandBet(h)
        ElseIf ResultDealer = "STAND ON 22" Then
            HandNet(h) = 0
        ElseIf Total < DCOUNT Or (Total = 17 And TiesLost17 = "Yes") Or (Total = 18 And TiesLost18 = "Yes") Or
            (Total = 19 And TiesLost19 = "Yes") Or (Total = 20 And TiesLost20 = "Yes") Or (Total = 21 And TiesLost21 = "Yes") Then
            HandNet(h) = -HandBet(h)
        Else
            HandNet(h) = 0
        End If
    End Sub

    ''' <summary>
    ''' The bonus payout of a 21 (0 = none): 6-7-8 and 7-7-7 pay 3 to 2, five cards 3 to 2, six
    ''' cards 2 to 1, seven or more 3 to 1. Not on a doubled hand, nor on split hands unless the
    ''' rules pay bonuses after a split.
    ''' </summary>
    Private Function BONUSpay(ByVal h As Integer) As Double
        Dim n As Integer = HandN(h)
        If BESTcount(h) <> 21 Or HandDoubled(h) = True Or (NumHands > 1 And BonusPaysSplits <> "Yes") Or HandEnd(h) <> "STAND" Then Return 0
        If n = 3 And Math.Abs(HandCards(h, 0) - 7) < 2 And Math.Abs(HandCards(h, 1) - 7) < 2 And Math.Abs(HandCards(h, 2) - 7) < 2 Then
            If HandCards(h, 0) = 7 And HandCards(h, 1) = 7 Then
                If SevensMixWin = "Yes" Then Return 1.5
            ElseIf Six78Win = "Yes" Then
                Return 1.5
            End If
        End If
        If n > 6 And SevenCard21Win = "Yes" Then Return 3
        If n = 6 And SixCard21Win = "Yes" Then Return 2
        If n = 5 And FiveCard21 = "Yes" Then Return 1.5
        Return 0
    End Function

#End Region

#Region " Statistics, runs and sessions"

    Private Sub STATISTICS()
        Dim h As Integer
        StDealt = StDealt + 1
        StPlayed = StPlayed + NumHands
        StTotalInitial = StTotalInitial + InitialBet
        StTotalBets = StTotalBets + TotalBet
        For h = 0 To NumHands - 1
            If HandNet(h) > 0 Then
                StWon = StWon + 1
                If HandDoubled(h) Then StDoubledWon = StDoubledWon + 1
            ElseIf HandNet(h) < 0 Then
                StLost = StLost + 1
            Else
                StPushed = StPushed + 1
            End If
            If HandDoubled(h) Then StDoubled = StDoubled + 1
            If HandEnd(h) = "BUST" Then StPlayerBust = StPlayerBust + 1
            If HandEnd(h) = "SURRENDER" Then StSurrender = StSurrender + 1
        Next
        If PlayerNatural Then StPlayerBJ = StPlayerBJ + 1 : RunPBJ = RunPBJ + 1 Else RunPBJ = 0
        If DealerNatural Then StDealerBJ = StDealerBJ + 1 : RunDBJ = RunDBJ + 1 Else RunDBJ = 0
        If ResultDealer = "BUST" Then StDealerBust = StDealerBust + 1 : RunDBust = RunDBust + 1 Else RunDBust = 0
        If NumHands = 1 And HandEnd(0) = "BUST" Then RunPBust = RunPBust + 1 Else RunPBust = 0
        MaxRunPBJ = Math.Max(MaxRunPBJ, RunPBJ)
        MaxRunDBJ = Math.Max(MaxRunDBJ, RunDBJ)
        MaxRunDBust = Math.Max(MaxRunDBust, RunDBust)
        MaxRunPBust = Math.Max(MaxRunPBust, RunPBust)

        ' Runs of dealt hands with a net gain, or a net loss; a push neither ends nor extends one.
        If WLAmountNet <> 0 Then
            If WLAmountNet > 0 Then
                StNetGains = StNetGains + 1
                StTotalGains = StTotalGains + WLAmountNet
                SessGainRun = SessGainRun + 1
                SessLossRun = 0
            Else
                StNetLosses = StNetLosses + 1
                StTotalLosses = StTotalLosses + WLAmountNet
                SessLossRun = SessLossRun + 1
                SessGainRun = 0
            End If
            If Math.Sign(WLAmountNet) <> RunSign Then ENDrun()
            RunSign = Math.Sign(WLAmountNet)
            RunLen = RunLen + 1
            If RunSign > 0 Then
                GainsInRun(Math.Min(RunLen, 1150)) = GainsInRun(Math.Min(RunLen, 1150)) + WLAmountNet
                MaxGainRun = Math.Max(MaxGainRun, RunLen)
            Else
                LossesInRun(Math.Min(RunLen, 1150)) = LossesInRun(Math.Min(RunLen, 1150)) + WLAmountNet
                MaxLossRun = Math.Max(MaxLossRun, RunLen)
            End If
        End If

        SessHands = SessHands + 1
        SessMaxGain = Math.Max(SessMaxGain, Progress)
        SessMaxLoss = Math.Min(SessMaxLoss, Progress)
    End Sub

    ''' <summary>
    ''' Adds the run that just ended (its amounts are in GainsInRun or LossesInRun) to the runs
    ''' of its length, and shows the Gain / Loss Runs table.
    ''' </summary>
    Private Sub ENDrun()
        Dim i, n As Integer
        Dim Sum As Double
        If RunLen = 0 Then Exit Sub
        n = Math.Min(RunLen, 1150)
        For i = 1 To n
            If RunSign > 0 Then Sum = Sum + GainsInRun(i) : GainsInRun(i) = 0 Else Sum = Sum + LossesInRun(i) : LossesInRun(i) = 0
        Next
        If RunSign > 0 Then
            GainRunQtyCount(n) = GainRunQtyCount(n) + 1
            TotalGainsInRunsOf(n) = TotalGainsInRunsOf(n) + Sum
            TotalGainsInRunsOfDisp(n) = Format(TotalGainsInRunsOf(n), "0.00")
        Else
            LossRunQtyCount(n) = LossRunQtyCount(n) + 1
            TotalLossesInRunsOf(n) = TotalLossesInRunsOf(n) + Sum
            TotalLossesInRunsOfDisp(n) = Format(TotalLossesInRunsOf(n), "0.00")
        End If
        RunLen = 0
        SHOWruns()
    End Sub

    ''' <summary>
    ''' Ends the session on the first stop reason met (its status text goes to InfoLab64), then
    ''' starts the next one: new start balance, start bet, shuffle.
    ''' </summary>
    Private Sub SESSIONcheck()
        Dim Status As String = ""
        If BetSessionEnd <> "" Then
            Status = BetSessionEnd
        ElseIf Progress >= INCRGOAL Then
            Status = "PROFIT GOAL REACHED"
        ElseIf Progress <= -LOSSLIMITINCR Then
            Status = "LOSS LIMIT REACHED"
        ElseIf SessLossRun >= MaxLRunCnt Then
            Status = "MAXIMUM RUN COUNT OF LOSSES"
        ElseIf SessGainRun >= MaxGRunCnt Then
            Status = "MAXIMUM RUN COUNT OF GAINS"
        ElseIf SessHands >= HandsPerSessionMax Then
            Status = "END OF SESSION. MAX HANDS DEALT"
        End If
        If Status = "" Then Exit Sub

        InfoLab64.Text = Status
        SessionEndBal(SessionCurrent) = BALANCE
        SessionBal(SessionCurrent) = BALANCE
        SessionResult(SessionCurrent) = Progress
        MaxSessionGain(SessionCurrent) = SessMaxGain
        MaxSessionLoss(SessionCurrent) = SessMaxLoss
        If Progress > 0 Then StSessWon = StSessWon + 1
        If Progress < 0 Then StSessLost = StSessLost + 1
        If Progress >= INCRGOAL Then StGoalMet = StGoalMet + 1
        If Progress <= -LOSSLIMITINCR Then StLossLimit = StLossLimit + 1
        If RadioButton1.Checked = True Then
            SessionResultsWriter.WriteLine(String.Join(",", SessionCurrent, SessHands, CSVnum(SessionStartBal(SessionCurrent)), CSVnum(BALANCE),
                CSVnum(Progress), CSVnum(SessMaxGain), CSVnum(SessMaxLoss), Status))
        End If

        SessionCurrent = SessionCurrent + 1
        SessionStartBal(SessionCurrent) = BALANCE
        SessHands = 0
        SessGainRun = 0
        SessLossRun = 0
        SessMaxGain = 0
        SessMaxLoss = 0
        ShuffleNext = True
        BETstrategySTART()
        InfoLab83.Text = Format(BETINITL, "0.00")
    End Sub

    Private Function CSVnum(ByVal X As Double) As String
        Return X.ToString("0.00", CultureInfo.InvariantCulture)
    End Function

    Private Function CARDvalues(ByVal h As Integer) As String
        Dim i As Integer
        Dim s As String = ""
        For i = 0 To HandN(h) - 1
            s = s & " " & "A23456789T".Substring(HandCards(h, i) - 1, 1)
        Next
        Return s.Trim()
    End Function

    ''' <summary>
    ''' One CSV row per dealt hand (Test mode). Hands of a split are separated by "|".
    ''' </summary>
    Private Sub WRITEhandROW()
        Dim h As Integer
        Dim Cards, Counts, Plays, Results As String
        If RadioButton1.Checked = False Then Exit Sub
        Cards = CARDvalues(0)
        Counts = CStr(BESTcount(0))
        Plays = HandPlay(0)
        Results = HandEnd(0) & " " & CSVnum(HandNet(0))
        For h = 1 To NumHands - 1
            Cards = Cards & " | " & CARDvalues(h)
            Counts = Counts & " | " & BESTcount(h)
            Plays = Plays & " | " & HandPlay(h)
            Results = Results & " | " & HandEnd(h) & " " & CSVnum(HandNet(h))
        Next
        DealtHandResultsWriter.WriteLine(String.Join(",", HANDNU, SessionCurrent, CSVnum(InitialBet), CSVnum(TotalBet), CSVnum(WLAmountNet),
            CSVnum(BALANCE), CSVnum(Progress), Cards, Counts, Plays, Results, CARDvalues(Dealer), BESTcount(Dealer), ResultDealer, CSVnum(InsNet)))
    End Sub

#End Region

End Class
