Partial Module Module1_General

#Region " Variable Initialization"


    ''' <summary>
    ''' Shared System.Random used only by the randomized branch of CARDShuffle. The seeded branch
    ''' draws from Rnd instead.
    ''' </summary>
    Public NumRand As New Random
    ''' <summary>
    ''' Holds the seeded table that CARDShuffle fills at indexes 1 to 1000001 on the first hand.
    ''' Index 0 is never written or read there, and the seeded branch reads index NumSeed + 1.
    ''' </summary>
    Public NumberRandom(1000001) As Single

    ''' <summary>
    ''' VB array bounds are upper indexes, so each of these session arrays holds 1,000,002 elements,
    ''' 0 to 1000001, the same bound as NumberRandom.
    ''' </summary>
    Public SessionStartBal(1000001) As Double
    Public SessionBal(1000001) As Double
    Public SessionResult(1000001) As Double
    Public SessionEndBal(1000001) As Double
    Public MaxSessionGain(1000001) As Double
    Public MaxSessionLoss(1000001) As Double

    Public ChartBalance(1000001) As Double
    ''' <summary>
    ''' The run-tally arrays share an upper bound of 1150, so any index used into them must stay at
    ''' or below 1150.
    ''' </summary>
    Public GainsInRun(1150) As Double
    Public TotalGainsInRunsOf(1150) As Double
    Public TotalGainsInRunsOfDisp(1150) As String
    Public LossesInRun(1150) As Double
    Public TotalLossesInRunsOf(1150) As Double
    Public TotalLossesInRunsOfDisp(1150) As String
    Public LossRunQtyCount(1150) As Integer
    Public GainRunQtyCount(1150) As Integer

    ''' <summary>
    ''' Scratch slot for each draw in CARDShuffle. A draw is copied into CardRankShuffled only after
    ''' it has been compared with every rank already placed.
    ''' </summary>
    Public CardRankShuffling(500) As Integer
    ''' <summary>
    ''' After CARDShuffle, indexes 0 to N-1 hold the shuffled deck as a permutation of 1 to N, where
    ''' N is DECKS * CardsPerDeck. The upper bound of 500 limits N to 501.
    ''' </summary>
    Public CardRankShuffled(500) As Integer
    Public CardShuffling(500) As String
    Public CardShuffled(500) As String
    Public CardSuitShuffled(500) As Integer
    Public CardNumShuffled(500) As Integer

    Public LineLossHorizVis(40) As String
    Public LineLossHorizEnd(40) As String
    Public ArrowRedLeftVis(40) As String
    ''' <summary>
    ''' The line, arrow and preset arrays come in pairs. The In-prefixed copies have the same bounds
    ''' as their partners: 40 or 1700, and 2000 for the strategy colors.
    ''' </summary>
    Public LineLossDownVis(1700) As String
    Public LineHorizontalRed(40) As String
    Public ArrowRedAtSides(40) As String
    Public LineVerticalToStart(40) As String
    Public LineDownVis(1700) As String
    Public ArrowRedUpVis(1700) As String
    Public ArrowBlackRightVis(1700) As String
    Public PreSetStrategy(1700) As String
    Public PreSetStrategyVis(1700) As String
    Public PreSetStrategyColor(1700) As Color
    Public LineHorizontalRedStartX(40) As String
    Public LineHorizontalRedStartY(40) As String
    Public LineHorizontalRedEndX(40) As String
    Public InLineHorizontalRedStartX(40) As String
    Public InLineHorizontalRedStartY(40) As String
    Public InLineHorizontalRedEndX(40) As String
    Public InLineHorizontalRed(40) As String
    Public InArrowRedAtSides(40) As String
    Public InLineVerticalToStart(40) As String
    Public InLineDownVis(1700) As String
    Public InArrowRedUpVis(1700) As String
    Public InArrowBlackRightVis(1700) As String
    Public InPreSetStrategy(1700) As String
    Public InPreSetStrategyVis(1700) As String
    Public InPreSetStrategyColor(1700) As Color
    ''' <summary>
    ''' Unlike PreSetStrategyColor, this saved copy holds its colors as text.
    ''' </summary>
    Public PreSetStrategySavedColor(1700) As String

    ''' <summary>
    ''' StrategyColor and InStrategyColor share an upper bound of 2000, larger than the 1700 of the
    ''' preset arrays.
    ''' </summary>
    Public StrategyColor(2000) As Color
    Public InStrategyColor(2000) As Color
    Public InInsurColor(50) As Color
    Public SavedFileDescription(50) As String

    Public PlayStrategy(1200) As String
    Public BetStrategy(800) As String
    Public LongRunPresetsVisible(800) As String
#End Region

#Region " Game Rules Page Settings"

    ''' <summary>
    ''' Saved settings of the game rules page (Form2), which Cancel puts back into its controls.
    ''' </summary>
    Public NumOfDecksSelectIn As String
    Public DeckPenetrateSelectIn As String
    Public PlayerCard1SelectIn As String
    Public PlayerCard2SelectIn As String
    Public DealerUpCardSelectIn As String

    Public PermittedAfterSplitCheckIn As Boolean
    Public OnlyOnHardCountCheckIn As Boolean
    Public OnAnyNumCardsCheckIn As Boolean
    Public OnlyOn1011CheckIn As Boolean
    Public OnlyOn91011CheckIn As Boolean
    Public NoDoubleCheckIn As Boolean
    Public StandSoft17CheckIn As Boolean
    Public DrawSoft17CheckIn As Boolean
    Public FiveCard21CheckIn As Boolean
    Public SixCard20CheckIn As Boolean
    Public TiesLost17CheckIn As Boolean
    Public TiesLost18CheckIn As Boolean
    Public TiesLost19CheckIn As Boolean
    Public TiesLost20CheckIn As Boolean
    Public TiesLost21CheckIn As Boolean
    Public ZeroSplitCheckIn As Boolean
    Public OneSplitCheckIn As Boolean
    Public TwoSplitCheckIn As Boolean
    Public ThreeSplitCheckIn As Boolean
    Public ResplitAcesCheckIn As Boolean
    Public DrawToSplitAcesCheckIn As Boolean
    Public BJ32CheckIn As Boolean
    Public BJ21CheckIn As Boolean
    Public BJ31CheckIn As Boolean
    Public BJ11CheckIn As Boolean
    Public BJ65CheckIn As Boolean
    Public BJ75CheckIn As Boolean
    Public NoSplitAcesCheckIn As Boolean
    Public WinWith5CardsCheckIn As Boolean
    Public Count21AutoWinCheckIn As Boolean
    Public BonusPaysSplitsCheckIn As Boolean
    Public SixCard21WinCheckIn As Boolean
    Public SevenCard21WinCheckIn As Boolean
    Public SevensMixWinCheckIn As Boolean
    Public Six78WinCheckIn As Boolean
    Public SurrAfterDoubleCheckIn As Boolean
    Public P21vsBJPushCheckIn As Boolean
    Public BJTiePushCheckIn As Boolean
    Public BJTiePlayerWinsCheckIn As Boolean
    Public BJTieDealerWinsCheckIn As Boolean
    Public PeekAor10CheckIn As Boolean
    Public PeekAOnlyCheckIn As Boolean
    Public PeekOn10onlyCheckIn As Boolean
    Public NoPeekLoseOriginalCheckIn As Boolean
    Public NoPeekLoseAllCheckIn As Boolean
    Public NoSurrenderCheckIn As Boolean
    Public SurrPermittedCheckIn As Boolean
    Public SurrEarlyCheckIn As Boolean
    Public SurrLateCheckIn As Boolean
    Public SurrAfterSplitCheckIn As Boolean
    Public SurrOnAnyCheckIn As Boolean
    Public InsurAllowedCheckIn As Boolean
    Public SpanishDeckCheckIn As Boolean
    Public Dealer22CheckIn As Boolean
    Public Ace10SplitBJCheckIn As Boolean

    Public DeckPenetrateEnableIn As Boolean
    Public SurrAfterDoubleEnabledIn As Boolean
    Public P21vsBJPushEnabledIn As Boolean
    Public Count21AutoWinEnabledIn As Boolean
    Public BonusPaysSplitsEnabledIn As Boolean
    Public SixCard20EnabledIn As Boolean
    Public WinWith5CardsEnabledIn As Boolean
    Public FiveCard21EnabledIn As Boolean
    Public SixCard21WinEnabledIn As Boolean
    Public SevenCard21WinEnabledIn As Boolean
    Public SevensMixWinEnabledIn As Boolean
    Public Six78WinEnabledIn As Boolean
    Public SurrEarlyEnableIn As Boolean
    Public SurrLateEnableIn As Boolean
    Public SurrAfterSplitEnableIn As Boolean
    Public SurrOnAnyEnableIn As Boolean

    ''' <summary>
    ''' Rule flags and the rule summary lines shown on the pages. Flags hold "Yes" or "No".
    ''' </summary>
    Public Surrender As String
    Public InsuranceAll As String
    ''' <summary>
    ''' Integer split limit, kept apart from the Boolean snapshots above that restore the split
    ''' check boxes.
    ''' </summary>
    Public MaxNumberSplits As Integer
    ''' <summary>
    ''' The twelve rule summary lines are plain text, one field each.
    ''' </summary>
    Public BasicRule1 As String
    Public BasicRule2 As String
    Public BasicRule3 As String
    Public BasicRule4 As String
    Public BasicRule5 As String
    Public BasicRule6 As String
    Public BasicRule7 As String
    Public BasicRule8 As String
    Public BasicRule9 As String
    Public BasicRule10 As String
    Public BasicRule11 As String
    Public BasicRule12 As String

#End Region

#Region " Bet Strategy Page Settings"

    ''' <summary>
    ''' Snapshot of the bet strategy page (Form19) taken when it is shown. Cancel puts these back.
    ''' </summary>
    Public InRadioButton1Set As Boolean
    Public InRadioButton2Set As Boolean
    Public InRadioButton3Set As Boolean
    Public InRadioButton4Set As Boolean
    Public InBankForm19 As Decimal
    Public InStartBetForm19 As Decimal

    ''' <summary>
    ''' The bet page keeps eight positive and eight negative initial bets. It keeps fifteen
    ''' deviations on each side, each with a Min and a Max, all as Decimal.
    ''' </summary>
    Public InInitialBetPos1 As Decimal
    Public InInitialBetPos2 As Decimal
    Public InInitialBetPos3 As Decimal
    Public InInitialBetPos4 As Decimal
    Public InInitialBetPos5 As Decimal
    Public InInitialBetPos6 As Decimal
    Public InInitialBetPos7 As Decimal
    Public InInitialBetPos8 As Decimal

    Public InInitialBetNeg1 As Decimal
    Public InInitialBetNeg2 As Decimal
    Public InInitialBetNeg3 As Decimal
    Public InInitialBetNeg4 As Decimal
    Public InInitialBetNeg5 As Decimal
    Public InInitialBetNeg6 As Decimal
    Public InInitialBetNeg7 As Decimal
    Public InInitialBetNeg8 As Decimal

    Public InDeviationPos1 As Decimal
    Public InDeviationPos2 As Decimal
    Public InDeviationPos3 As Decimal
    Public InDeviationPos4 As Decimal
    Public InDeviationPos5 As Decimal
    Public InDeviationPos6 As Decimal
    Public InDeviationPos7 As Decimal
    Public InDeviationPos8 As Decimal
    Public InDeviationPos9 As Decimal
    Public InDeviationPos10 As Decimal
    Public InDeviationPos11 As Decimal
    Public InDeviationPos12 As Decimal
    Public InDeviationPos13 As Decimal
    Public InDeviationPos14 As Decimal
    Public InDeviationPos15 As Decimal

    Public InDeviationPos1Min As Decimal
    Public InDeviationPos2Min As Decimal
    Public InDeviationPos3Min As Decimal
    Public InDeviationPos4Min As Decimal
    Public InDeviationPos5Min As Decimal
    Public InDeviationPos6Min As Decimal
    Public InDeviationPos7Min As Decimal
    Public InDeviationPos8Min As Decimal
    Public InDeviationPos9Min As Decimal
    Public InDeviationPos10Min As Decimal
    Public InDeviationPos11Min As Decimal
    Public InDeviationPos12Min As Decimal
    Public InDeviationPos13Min As Decimal
    Public InDeviationPos14Min As Decimal
    Public InDeviationPos15Min As Decimal

    Public InDeviationPos1Max As Decimal
    Public InDeviationPos2Max As Decimal
    Public InDeviationPos3Max As Decimal
    Public InDeviationPos4Max As Decimal
    Public InDeviationPos5Max As Decimal
    Public InDeviationPos6Max As Decimal
    Public InDeviationPos7Max As Decimal
    Public InDeviationPos8Max As Decimal
    Public InDeviationPos9Max As Decimal
    Public InDeviationPos10Max As Decimal
    Public InDeviationPos11Max As Decimal
    Public InDeviationPos12Max As Decimal
    Public InDeviationPos13Max As Decimal
    Public InDeviationPos14Max As Decimal
    Public InDeviationPos15Max As Decimal

    Public InDeviationNeg1 As Decimal
    Public InDeviationNeg2 As Decimal
    Public InDeviationNeg3 As Decimal
    Public InDeviationNeg4 As Decimal
    Public InDeviationNeg5 As Decimal
    Public InDeviationNeg6 As Decimal
    Public InDeviationNeg7 As Decimal
    Public InDeviationNeg8 As Decimal
    Public InDeviationNeg9 As Decimal
    Public InDeviationNeg10 As Decimal
    Public InDeviationNeg11 As Decimal
    Public InDeviationNeg12 As Decimal
    Public InDeviationNeg13 As Decimal
    Public InDeviationNeg14 As Decimal
    Public InDeviationNeg15 As Decimal

    Public InDeviationNeg1Min As Decimal
    Public InDeviationNeg2Min As Decimal
    Public InDeviationNeg3Min As Decimal
    Public InDeviationNeg4Min As Decimal
    Public InDeviationNeg5Min As Decimal
    Public InDeviationNeg6Min As Decimal
    Public InDeviationNeg7Min As Decimal
    Public InDeviationNeg8Min As Decimal
    Public InDeviationNeg9Min As Decimal
    Public InDeviationNeg10Min As Decimal
    Public InDeviationNeg11Min As Decimal
    Public InDeviationNeg12Min As Decimal
    Public InDeviationNeg13Min As Decimal
    Public InDeviationNeg14Min As Decimal
    Public InDeviationNeg15Min As Decimal

    Public InDeviationNeg1Max As Decimal
    Public InDeviationNeg2Max As Decimal
    Public InDeviationNeg3Max As Decimal
    Public InDeviationNeg4Max As Decimal
    Public InDeviationNeg5Max As Decimal
    Public InDeviationNeg6Max As Decimal
    Public InDeviationNeg7Max As Decimal
    Public InDeviationNeg8Max As Decimal
    Public InDeviationNeg9Max As Decimal
    Public InDeviationNeg10Max As Decimal
    Public InDeviationNeg11Max As Decimal
    Public InDeviationNeg12Max As Decimal
    Public InDeviationNeg13Max As Decimal
    Public InDeviationNeg14Max As Decimal
    Public InDeviationNeg15Max As Decimal

    ''' <summary>
    ''' Values that the preset bet strategy page (Form6) restores from on Cancel.
    ''' </summary>
    Public InPrimaryProgression As String
    ''' <summary>
    ''' PreSetStrategy bank amount kept as Decimal alongside the two text settings.
    ''' </summary>
    Public InAfterWinLoss As String
    Public InPreSetStrategyBank As Decimal

#End Region

#Region " Options and Export Page Settings"

    ''' <summary>
    ''' Snapshot of the shuffle options page (Form17) taken when it is shown. Cancel puts these
    ''' back.
    ''' </summary>
    Public SeedNumberRandomIn As Decimal
    Public ShuffleRandomButtonIn As Boolean
    Public ShuffleRepeatButtonIn As Boolean
    ''' <summary>
    ''' Text flag kept with the shuffle snapshot, beside the Decimal seed and the two button states.
    ''' </summary>
    Public ShuffleOptionOKd As String

    ''' <summary>
    ''' Snapshots of the export page (Form16). The button states are kept as "True"/"False" text.
    ''' </summary>
    Public OpenDealtHandResultsIn As String
    Public OpenSessionResultsIn As String
    Public UseGnumericSSIn As String
    Public UseOtherSSIn As String
    ''' <summary>
    ''' GnumericInstalled and GnumericWindowTitle are text, like the other export fields, and are
    ''' not part of the Cancel snapshot pairs.
    ''' </summary>
    Public GnumericInstalled As String
    Public GnumericWindowTitle As String

#End Region

#Region " Dialog Responses and Page Navigation"

    ''' <summary>
    ''' Dialog responses ("OK", "Cancel", "No") and the "Save"/"Import" choice made on Form8.
    ''' </summary>
    Public MessageResponse As String
    ''' <summary>
    ''' Four separate response slots let one dialog's answer be kept while another dialog is
    ''' answered.
    ''' </summary>
    Public MessageResponse2 As String
    Public MessageResponse3 As String
    Public MessageResponse4 As String
    Public SaveOrImport As String

    ''' <summary>
    ''' Pages open at NextFormLocation, where the previous page stood.
    ''' </summary>
    Public NextFormLocation As System.Drawing.Point
    ''' <summary>
    ''' Navigation flags are text, while ShowForm6Sequence and InitialStart are counters.
    ''' </summary>
    Public ToSimulationFrom As String
    Public ToStrategyPageFirstTime As String
    Public UserGuideOpened As String
    Public SimFormShownFirstTime As String
    Public Form6VisibilityChanged As String
    Public ShowForm6Sequence As Integer
    Public InitialStart As Integer
    Public PlayStrategyCurrent As String

#End Region

#Region " Simulation Run and Session State"

    ''' <summary>
    ''' Run flags hold "Yes" or "No".
    ''' </summary>
    Public SimStop As String
    Public SimComplete As String
    Public ForceStop As String
    Public NewHand As String
    Public ResetSimulation As String
    Public CardSimulation As String
    Public HandStepThru As String

    ''' <summary>
    ''' Hand and simulation counters are Integer, while TickInterval is Double.
    ''' </summary>
    Public HandCount As Integer
    Public SimulationCount As Integer
    Public SimulationLimit As Integer
    Public SimStopCount As Integer
    Public TickInterval As Double

    ''' <summary>
    ''' Session counters; HandsPerSessionMax, MaxGRunCnt and MaxLRunCnt are kept as Integer.
    ''' </summary>
    Public SessionCurrent As Integer
    Public SessionsNextPlot As Integer
    Public SessionsNextPlotRunning As Integer
    Public HandsPerSessionMax As Integer
    Public MaxGRunCnt As Integer
    Public MaxLRunCnt As Integer

    ''' <summary>
    ''' Result file writers, closed when a run ends.
    ''' </summary>
    Public DealtHandResultsWriter As System.IO.StreamWriter
    ''' <summary>
    ''' Both writers are shared module fields, so any code holding one can write to or close it.
    ''' </summary>
    Public SessionResultsWriter As System.IO.StreamWriter

#End Region

#Region " Error Trapping"

    ''' <summary>
    ''' Set to "Yes" by either file check below. Neither check resets it, so a single failure leaves
    ''' it "Yes" for the caller to test.
    ''' </summary>
    Public CriticalError As String
    ''' <summary>
    ''' Checks the dealt-hand results file by opening it exclusively and closing it again. FreeFile
    ''' supplies an unused file number, so this check does not collide with other open files.
    ''' </summary>
    Public Sub FileOpenErrorHands()

        Try
            Dim BlackJackFile As Short = FreeFile()
            ' Opening with an exclusive lock and closing at once checks that the file can be
            ' opened; no handle is kept.
            FileOpen(BlackJackFile, "C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results.csv", OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
            FileClose(BlackJackFile)
        Catch ex As Exception
            ' Any exception sets the flag, not only a missing folder, such as the file being held
            ' by another program.
            CriticalError = "Yes"
            ' The message names a missing folder, yet it appears for whatever exception the open
            ' raised.
            MsgBox("Sub Folder - C:\BlackjackAnalyst\Dealt_Hand_Data - cannot be found. Program cannot continue. Run program again to automatically generate the folder.", MsgBoxStyle.Critical, "Blackjack Systems Analyst")
        End Try

    End Sub
    ''' <summary>
    ''' Same check as FileOpenErrorHands, but for the session results file. It also sets
    ''' CriticalError on any exception.
    ''' </summary>
    Public Sub FileOpenErrorSessions()
        Try
            Dim BlackJackSessionsFile As Short = FreeFile()
            FileOpen(BlackJackSessionsFile, "C:\BlackjackAnalyst\Session_Data\Session_Results.csv", OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
            FileClose(BlackJackSessionsFile)
        Catch ex As Exception
            CriticalError = "Yes"
            MsgBox("Sub Folder - C:\BlackjackAnalyst\Session_Data - cannot be found. Program cannot continue. Run program again to automatically generate the folder.", MsgBoxStyle.Critical, "Blackjack Systems Analyst")

        End Try

    End Sub
#End Region

#Region " Randomized Random Number Generator"
    ''' <summary>
    ''' DECKS is Double, so DECKS * CardsPerDeck * NextDouble stays fractional until Int truncates
    ''' it.
    ''' </summary>
    Public DECKS As Double
    Public CardsPerDeck As Integer
    ''' <summary>
    ''' Latest rank drawn by CARDShuffle. Each draw overwrites it, whichever branch runs.
    ''' </summary>
    Public CARDRANK As Integer

    ''' <summary>
    ''' "Yes" selects the System.Random branch and "No" the seeded Rnd branch. Any other value runs
    ''' neither branch and leaves the last shuffle in place.
    ''' </summary>
    Public ShufflesRandomized As String
    ''' <summary>
    ''' When this is 1 and shuffles are seeded, CARDShuffle rebuilds the NumberRandom table and
    ''' resets NumSeed.
    ''' </summary>
    Public HANDNU As Integer
    ''' <summary>
    ''' Counts seeded shuffles since the table was built. The next seeded shuffle reseeds from
    ''' NumberRandom(NumSeed + 1).
    ''' </summary>
    Public NumSeed As Integer
    ''' <summary>
    ''' Single seed that Rnd(-x) and Randomize(x) use to restart the generator on the first hand.
    ''' </summary>
    Public SeedNumberRandom As Single

    ''' <summary>
    ''' Builds one shuffled deck in CardRankShuffled(0 to N-1) as ranks 1 to N. It uses
    ''' System.Random when ShufflesRandomized is "Yes", and a seeded Rnd series when it is "No". The
    ''' seeded series can be repeated from SeedNumberRandom. Callers must set DECKS, CardsPerDeck,
    ''' HANDNU and, for seeded play, SeedNumberRandom first.
    ''' </summary>
    Public Sub CARDShuffle()
Top:
        ' Locals are redeclared on each call and start at zero. A to D drive the randomized loop,
        ' E to H the seeded loop and UA the table fill.
        Dim A, B, C, D, E, F, G, H, I, J, K, L, M, UA As Integer

        If ShufflesRandomized = "Yes" Then

            ' NextDouble lies in [0,1), so Int(N * x + 1) gives a rank from 1 to N.
            CARDRANK = Int((DECKS * CardsPerDeck * NumRand.NextDouble) + 1)
            A = 0
            B = 0
            C = 0
            ' The first slot has nothing to clash with, so it is stored without a check.
            CardRankShuffled(0) = CARDRANK
            ' D is the last index N-1. For example, with 6 decks of 52, D is 311.
            D = (CardsPerDeck * DECKS) - 1
            ' Rejection shuffle: each slot keeps redrawing until its rank differs from every rank
            ' already placed, so CardRankShuffled(0 to N-1) ends as a permutation of 1 to N. With
            ' 6 decks of 52, N is 312; arrays sized 500 cap N at 501.
            For A = 1 To D
143:
                ' Draws grow more frequent as the deck fills: with k slots filled a slot needs
                ' about N/(N-k) draws. For N = 312 that is about 312 * 6.3, or near 1,970 draws,
                ' in total. Each draw is also compared with every slot already filled.
                CARDRANK = Int((DECKS * CardsPerDeck * NumRand.NextDouble) + 1)
                CardRankShuffling(A) = CARDRANK
                ' C is the last filled index, so the inner loop compares the draw with slots 0 to
                ' A-1.
                C = A - 1
                For B = 0 To C
                    ' A match jumps back to redraw for the same slot; the slot is filled only once
                    ' the last comparison passes.
                    If CardRankShuffling(A) = CardRankShuffled(B) Then GoTo 143
                    ' B reaches C only when every earlier comparison passed, because a match jumps
                    ' away first.
                    If B = C Then CardRankShuffled(A) = CardRankShuffling(A)
                Next B
            Next A
        End If

        'Repeatable Random Seed
        If HANDNU = 1 And ShufflesRandomized = "No" Then
            ' A negative Rnd argument followed by Randomize with the same value restarts the
            ' generator, so one SeedNumberRandom always rebuilds the same table.
            Rnd(-SeedNumberRandom)
            Randomize(SeedNumberRandom)

            ' The table is built only on the first hand, so later shuffles keep stepping through
            ' it instead of restarting it.
            For UA = 1 To 1000001
                ' Rnd returns a Single in [0,1), so every table entry is a fraction that later
                ' serves as a seed.
                NumberRandom(UA) = Rnd()
            Next UA

            ' Resetting to 0 makes the first seeded shuffle after the table is built use
            ' NumberRandom(1).
            NumSeed = 0

        End If


        ' The seeded path mirrors the randomized loop, with Rnd in place of NumRand.NextDouble.
        If ShufflesRandomized = "No" Then
            E = 0
            F = 0
            G = 0
            ' Each seeded shuffle reseeds from the next table entry and NumSeed then advances, so
            ' shuffle k of the run uses NumberRandom(k); past 1,000,001 shuffles the index runs
            ' beyond the array.
            Randomize(NumberRandom(NumSeed + 1))
            ' Randomize with a number, not preceded by a negative Rnd call, does not restart the
            ' series by itself. The shuffle repeats only because the whole series starts from the
            ' same state on hand 1 and runs in the same order, as long as nothing else draws from
            ' Rnd between shuffles.
            CARDRANK = Int((DECKS * CardsPerDeck * (Rnd()) + 1))
            CardRankShuffled(0) = CARDRANK
            ' As in the randomized branch, H is N-1, the last slot to fill.
            H = (CardsPerDeck * DECKS) - 1
            For E = 1 To H
363:
                CARDRANK = Int((DECKS * CardsPerDeck * (Rnd()) + 1))
                CardRankShuffling(E) = CARDRANK
                F = E - 1
                For G = 0 To F
                    ' A clash redraws for the same slot E, so slot E is filled only by a rank not
                    ' yet placed.
                    If CardRankShuffling(E) = CardRankShuffled(G) Then GoTo 363
                    If G = F Then CardRankShuffled(E) = CardRankShuffling(E)
                Next G
            Next E
            ' NumSeed advances only after a seeded shuffle, so randomized shuffles do not use up
            ' table entries.
            NumSeed = NumSeed + 1
        Else : End If

    End Sub
#End Region

End Module
