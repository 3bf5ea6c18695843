Partial Module Module1_General

#Region " Variable Initialization"


    Public NumRand As New Random
    Public NumberRandom(1000001) As Single

    Public SessionStartBal(1000001) As Double
    Public SessionBal(1000001) As Double
    Public SessionResult(1000001) As Double
    Public SessionEndBal(1000001) As Double
    Public MaxSessionGain(1000001) As Double
    Public MaxSessionLoss(1000001) As Double

    Public ChartBalance(1000001) As Double
    Public GainsInRun(1150) As Double
    Public TotalGainsInRunsOf(1150) As Double
    Public TotalGainsInRunsOfDisp(1150) As String
    Public LossesInRun(1150) As Double
    Public TotalLossesInRunsOf(1150) As Double
    Public TotalLossesInRunsOfDisp(1150) As String
    Public LossRunQtyCount(1150) As Integer
    Public GainRunQtyCount(1150) As Integer

    Public CardRankShuffling(500) As Integer
    Public CardRankShuffled(500) As Integer
    Public CardShuffling(500) As String
    Public CardShuffled(500) As String
    Public CardSuitShuffled(500) As Integer
    Public CardNumShuffled(500) As Integer

    Public LineLossHorizVis(40) As String
    Public LineLossHorizEnd(40) As String
    Public ArrowRedLeftVis(40) As String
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
    Public PreSetStrategySavedColor(1700) As String

    Public StrategyColor(2000) As Color
    Public InStrategyColor(2000) As Color
    Public InInsurColor(50) As Color
    Public SavedFileDescription(50) As String

    Public PlayStrategy(1200) As String
    Public BetStrategy(800) As String
    Public LongRunPresetsVisible(800) As String
#End Region

#Region " Error Trapping"

    Public CriticalError As String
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
            MsgBox("Sub Folder - C:\BlackjackAnalyst\Dealt_Hand_Data - cannot be found. Program cannot continue. Run program again to automatically generate the folder.", MsgBoxStyle.Critical, "Blackjack Systems Analyst")
        End Try

    End Sub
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
    Public DECKS As Double
    Public CardsPerDeck As Integer
    Public CARDRANK As Integer

    Public ShufflesRandomized As String
    Public HANDNU As Integer
    Public NumSeed As Integer
    Public SeedNumberRandom As Single

    Public Sub CARDShuffle()
Top:
        Dim A, B, C, D, E, F, G, H, I, J, K, L, M, UA As Integer

        If ShufflesRandomized = "Yes" Then

            ' NextDouble lies in [0,1), so Int(N * x + 1) gives a rank from 1 to N.
            CARDRANK = Int((DECKS * CardsPerDeck * NumRand.NextDouble) + 1)
            A = 0
            B = 0
            C = 0
            CardRankShuffled(0) = CARDRANK
            D = (CardsPerDeck * DECKS) - 1
            ' Rejection shuffle: each slot keeps redrawing until its rank differs from every rank
            ' already placed, so CardRankShuffled(0 to N-1) ends as a permutation of 1 to N. With
            ' 6 decks of 52, N is 312; arrays sized 500 cap N at 501.
            For A = 1 To D
143:
                CARDRANK = Int((DECKS * CardsPerDeck * NumRand.NextDouble) + 1)
                CardRankShuffling(A) = CARDRANK
                C = A - 1
                For B = 0 To C
                    ' A match jumps back to redraw for the same slot; the slot is filled only once
                    ' the last comparison passes.
                    If CardRankShuffling(A) = CardRankShuffled(B) Then GoTo 143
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
                NumberRandom(UA) = Rnd()
            Next UA

            NumSeed = 0

        End If


        If ShufflesRandomized = "No" Then
            E = 0
            F = 0
            G = 0
            ' Each seeded shuffle reseeds from the next table entry and NumSeed then advances, so
            ' shuffle k of the run uses NumberRandom(k); past 1,000,001 shuffles the index runs
            ' beyond the array.
            Randomize(NumberRandom(NumSeed + 1))
            CARDRANK = Int((DECKS * CardsPerDeck * (Rnd()) + 1))
            CardRankShuffled(0) = CARDRANK
            H = (CardsPerDeck * DECKS) - 1
            For E = 1 To H
363:
                CARDRANK = Int((DECKS * CardsPerDeck * (Rnd()) + 1))
                CardRankShuffling(E) = CARDRANK
                F = E - 1
                For G = 0 To F
                    If CardRankShuffling(E) = CardRankShuffled(G) Then GoTo 363
                    If G = F Then CardRankShuffled(E) = CardRankShuffling(E)
                Next G
            Next E
            NumSeed = NumSeed + 1
        Else : End If

    End Sub
#End Region

End Module
