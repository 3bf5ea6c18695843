Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports Blackjack_Analyst
Imports Xunit

' User Guide, Shuffle Options and Export Results, run through the program's own handlers.
Public Class HelpExportTests

    ' Runs body once the (modal) dialog is up, inside its message loop.
    Private Shared Sub WhileShown(ByVal dialog As Form, ByVal body As Action)
        Dim shown As EventHandler = Nothing
        shown = Sub(s, e)
                    If Not dialog.Visible Then Return
                    RemoveHandler dialog.VisibleChanged, shown
                    dialog.BeginInvoke(body)
                End Sub
        AddHandler dialog.VisibleChanged, shown
    End Sub

    ' The guide opened with a page's Guide button sits on that page and stays open when the page
    ' closes. A page opened from the main window hides it first and shows it again, and it is back
    ' on the main window when that page closes.
    <Fact>
    Public Sub GuideOpensFromAPageAndComesBackAfterThePageCloses()
        Dim main As Form14 = ProgramStart.Run()
        Dim guide = Blackjack_Analyst.My.MyProject.Forms.Form10
        Dim page = Blackjack_Analyst.My.MyProject.Forms.Form13
        guide.Visible = False

        Dim openedOnPage As Boolean
        WhileShown(page, Sub()
                             ProgramStart.Handler(page, "ButtonGuide_Click")
                             openedOnPage = guide.Visible AndAlso guide.Location = page.Location + New Drawing.Size(25, 31)
                             ProgramStart.Handler(page, "ButtonCancel_Click")
                         End Sub)
        ProgramStart.Handler(main, "CalcWagersMenu_Click")
        Assert.True(openedOnPage)
        Assert.True(guide.Visible)
        Assert.Contains("SHUFFLE OPTIONS", guide.TextBox1.Text)

        Dim shownWithPage As Boolean
        WhileShown(page, Sub()
                             shownWithPage = guide.Visible
                             ProgramStart.Handler(page, "ButtonCancel_Click")
                         End Sub)
        ProgramStart.Handler(main, "CalcWagersMenu_Click")
        Assert.Equal("Yes", UserGuideOpened)
        Assert.True(shownWithPage)
        Assert.True(guide.Visible)

        ProgramStart.Handler(guide, "ButtonClose_Click")
        Assert.False(guide.Visible)
        Assert.False(guide.IsDisposed)
    End Sub

    ' Shuffle Options: with Repeated in Sequence and one seed, each run of the simulation deals the
    ' same series of shuffles; with Shuffles Randomized, runs differ. Every shuffle is a whole shoe,
    ' and the main window is usable again once the dialog is gone.
    <Fact>
    Public Sub SeededShufflesRepeatAndRandomShufflesDiffer()
        Dim main As Form14 = ProgramStart.Run()
        Dim options = Blackjack_Analyst.My.MyProject.Forms.Form17
        Dim savedDecks = DECKS, savedCards = CardsPerDeck, savedHand = HANDNU
        DECKS = 4
        CardsPerDeck = 52
        Try
            options.ShuffleRandomButton.Checked = False
            options.ShuffleRepeatButton.Checked = True
            options.SequenceSeedNumUpDown.Value = 42
            ProgramStart.WhenShown(options, "ButtonOK_Click")
            ProgramStart.Handler(main, "RepeatSequenceCards_Click")
            Assert.Equal("Shuffle Sequence 42", main.ShuffleOptionSetLabel2.Text)
            Assert.True(main.Enabled)

            Dim run1 = DealTwoShuffles(), run2 = DealTwoShuffles()
            Assert.Equal(run1(0), run2(0))
            Assert.Equal(run1(1), run2(1))
            Assert.NotEqual(run1(0), run1(1))

            options.ShuffleRepeatButton.Checked = False
            options.ShuffleRandomButton.Checked = True
            ProgramStart.WhenShown(options, "ButtonOK_Click")
            ProgramStart.Handler(main, "RepeatSequenceCards_Click")
            Assert.Equal("Yes", ShufflesRandomized)

            Dim random1 = DealTwoShuffles(), random2 = DealTwoShuffles()
            Assert.NotEqual(random1(0), random2(0))
            For Each shoe In {run1(0), run1(1), random1(0), random2(0)}
                Assert.Equal(Enumerable.Range(1, 208), shoe.OrderBy(Function(c) c))
            Next
        Finally
            DECKS = savedDecks
            CardsPerDeck = savedCards
            HANDNU = savedHand
        End Try
    End Sub

    ' A run of the simulation from its first hand: the shoes of its first two shuffles.
    Private Shared Function DealTwoShuffles() As Integer()()
        Dim shoes(1)() As Integer
        For hand = 1 To 2
            HANDNU = hand
            CARDShuffle()
            shoes(hand - 1) = CardRankShuffled.Take(208).ToArray()
        Next
        Return shoes
    End Function

    ' Export Results after a Test run: the writers are closed so that every row reaches the files,
    ' and the copies keep the header and at most 100,000 rows; the full results are not shortened.
    ' Cancel opens nothing and leaves the main window usable.
    <Fact>
    Public Sub ExportCopiesAndTrimsBothResultFiles()
        Dim main As Form14 = ProgramStart.Run()
        Const Hands = "C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results.csv"
        Const Sessions = "C:\BlackjackAnalyst\Session_Data\Session_Results.csv"
        Dim savedTest = main.RadioButton1.Checked
        Try
            DealtHandResultsWriter = New StreamWriter(Hands, False)
            SessionResultsWriter = New StreamWriter(Sessions, False)
            DealtHandResultsWriter.WriteLine("HAND,BALANCE")
            For i = 1 To 100005
                DealtHandResultsWriter.WriteLine(i & ",1000")
            Next
            SessionResultsWriter.WriteLine("SESSION,RESULT")
            SessionResultsWriter.WriteLine("1,-10")
            SessionResultsWriter.WriteLine("2,15")
            main.RadioButton1.Checked = True

            ProgramStart.WhenShown(Blackjack_Analyst.My.MyProject.Forms.Form16, "ButtonCancel_Click")
            ProgramStart.Handler(main, "ExportDataButton_Click")

            Dim handsCopy = File.ReadAllLines("C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results_Gnumeric.csv")
            Assert.Equal(100001, handsCopy.Length)
            Assert.Equal("HAND,BALANCE", handsCopy(0))
            Assert.Equal("100000,1000", handsCopy(100000))
            Assert.Equal(100006, File.ReadAllLines(Hands).Length)
            Assert.Equal({"SESSION,RESULT", "1,-10", "2,15"}, File.ReadAllLines("C:\BlackjackAnalyst\Session_Data\Session_Results_Gnumeric.csv"))
            Assert.Equal("Cancel", MessageResponse3)
            Assert.True(main.Enabled)
        Finally
            main.RadioButton1.Checked = savedTest
            main.RadioButton2.Checked = Not savedTest
            File.WriteAllText(Hands, "")
            File.WriteAllText(Sessions, "")
        End Try
    End Sub

End Class
