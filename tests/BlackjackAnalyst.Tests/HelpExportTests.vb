Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports Blackjack_Analyst
Imports Xunit

' User Guide, help panels, Shuffle Options, Export Results and Upgrade, through the program's own
' controls.
Public Class HelpExportTests

    ' What the test opener (see tests/run) recorded when click made the program start it.
    Private Shared Function OpenerRecord(ByVal click As Action) As String
        File.Delete("opener.log")
        click()
        ProgramStart.Pump(Function() File.Exists("opener.log") AndAlso File.ReadAllText("opener.log").Contains(vbLf))
        Return File.ReadAllText("opener.log")
    End Function

    ' The guide opened with a page's Guide button sits on that page, shows its text and stays open
    ' when the page closes. A page opened from the main window hides it first and shows it again,
    ' and it is back on the main window when that page closes; its Close hides it.
    <Fact>
    Public Sub GuideOpensFromAPageAndComesBackAfterThePageCloses()
        Dim main As Form14 = ProgramStart.Run()
        Dim guide = Forms.Form10
        Dim page = Forms.Form13
        guide.Visible = False

        Dim openedOnPage, shownWithPage As Boolean
        ProgramStart.Visit(page, main.CalcWagersMenu,
            Sub()
                page.ButtonGuide.PerformClick()
                openedOnPage = guide.Visible AndAlso guide.Location = page.Location + New Drawing.Size(25, 31)
            End Sub, "ButtonCancel")
        Assert.True(openedOnPage)
        Assert.True(guide.Visible)
        Assert.NotEqual("", guide.TextBox1.Text)

        ProgramStart.Visit(page, main.CalcWagersMenu, Sub() shownWithPage = guide.Visible, "ButtonCancel")
        Assert.Equal("Yes", UserGuideOpened)
        Assert.True(shownWithPage)
        Assert.True(guide.Visible)

        guide.ButtonClose.PerformClick()
        Assert.False(guide.Visible)
    End Sub

    ' A "?" beside a section of the main window opens its help once the run has ended; Close hides it.
    <Fact>
    Public Sub QuestionMarkOpensTheSectionHelp()
        Dim main As Form14 = ProgramStart.Run()
        ProgramStart.TestRun(5)

        main.SessionQuestion.PerformClick()
        Assert.True(main.SessionsHelpPanel.Visible And main.Panel4.Visible)
        ProgramStart.Click(main.SessionsHelpClose)
        Assert.False(main.SessionsHelpPanel.Visible Or main.Panel4.Visible)
    End Sub

    ' Shuffle Options: with Repeated in Sequence and one seed, each run of the simulation deals the
    ' same series of shuffles; with Shuffles Randomized, runs differ. Every shuffle is a whole shoe,
    ' and the main window is usable again once the dialog is gone.
    <Fact>
    Public Sub SeededShufflesRepeatAndRandomShufflesDiffer()
        Dim main As Form14 = ProgramStart.Run()
        Dim options = Forms.Form17
        Dim savedHand = HANDNU
        Try
            ProgramStart.Open(options, AddressOf main.RepeatSequenceCards.PerformClick,
                Sub()
                    options.ShuffleRepeatButton.Checked = True
                    options.SequenceSeedNumUpDown.Value = 42
                    options.ButtonOK.PerformClick()
                End Sub)
            Assert.Equal("Shuffle Sequence 42", main.ShuffleOptionSetLabel2.Text)
            Assert.True(main.Enabled)

            Dim run1 = DealTwoShuffles(), run2 = DealTwoShuffles()
            Assert.Equal(run1(0), run2(0))
            Assert.Equal(run1(1), run2(1))
            Assert.NotEqual(run1(0), run1(1))

            ProgramStart.Open(options, AddressOf main.RepeatSequenceCards.PerformClick,
                Sub()
                    options.ShuffleRandomButton.Checked = True
                    options.ButtonOK.PerformClick()
                End Sub)
            Assert.Equal("Yes", ShufflesRandomized)

            Dim random1 = DealTwoShuffles(), random2 = DealTwoShuffles()
            Assert.NotEqual(random1(0), random2(0))
            For Each shoe In {run1(0), run1(1), random1(0), random2(0)}
                Assert.Equal(Enumerable.Range(1, 208), shoe.OrderBy(Function(c) c))
            Next
        Finally
            HANDNU = savedHand
        End Try
    End Sub

    ' A run of the simulation from its first hand (4 decks): the shoes of its first two shuffles.
    Private Shared Function DealTwoShuffles() As Integer()()
        Dim shoes(1)() As Integer
        For hand = 1 To 2
            HANDNU = hand
            CARDShuffle()
            shoes(hand - 1) = CardRankShuffled.Take(208).ToArray()
        Next
        Return shoes
    End Function

    ' Export Results after a Test run (here with 100,000 more rows), OK with Gnumeric: the copy
    ' keeps the header and at most 100,000 rows (the full results are not shortened), and Gnumeric
    ' is started with it. With the other program, Explorer is started with the results folder.
    ' Cancel opens nothing.
    <Fact>
    Public Sub ExportCopiesTheResultsAndOpensThemInTheChosenProgram()
        Dim main As Form14 = ProgramStart.Run()
        Dim export = Forms.Form16
        Try
            ProgramStart.TestRun(5)
            File.AppendAllLines(DealtHandResultsFile, Enumerable.Range(1, 100000).Select(Function(i) CStr(i)))
            Dim recorded = OpenerRecord(Sub() ProgramStart.Open(export, AddressOf main.ExportDataButton.PerformClick,
                Sub()
                    export.UseGnumericSS.Checked = True
                    export.OpenDealtHandResults.Checked = True
                    export.ButtonOK.PerformClick()
                End Sub))
            Assert.Contains("gnumeric.exe", recorded)
            Assert.Contains("Dealt_Hand_Results_Gnumeric.csv", recorded)
            Dim copy = File.ReadAllLines("C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results_Gnumeric.csv")
            Assert.Equal(100001, copy.Length)
            Assert.StartsWith("Dealt Hand,", copy(0))
            Assert.Equal("99995", copy(100000))
            Assert.Equal(100006, File.ReadAllLines(DealtHandResultsFile).Length)
            main.Timer2.Enabled = False         'Under Mono it never finds Gnumeric's window (README)
            main.ExportDataButton.Enabled = True

            recorded = OpenerRecord(Sub() ProgramStart.Open(export, AddressOf main.ExportDataButton.PerformClick,
                Sub()
                    export.UseOtherSS.Checked = True
                    export.ButtonOK.PerformClick()
                End Sub))
            Assert.Contains("Explorer.exe", recorded)
            Assert.Contains("Dealt_Hand_Data", recorded)

            File.Delete("opener.log")
            ProgramStart.Open(export, AddressOf main.ExportDataButton.PerformClick, AddressOf export.ButtonCancel.PerformClick)
            Assert.Equal("Cancel", MessageResponse3)
            Assert.True(main.Enabled)
            Assert.False(File.Exists("opener.log"))
        Finally
            main.Timer2.Enabled = False
            main.ExportDataButton.Enabled = True
            export.UseGnumericSS.Checked = True
            main.Button6.PerformClick()
        End Try
    End Sub

    ' Upgrade hands the maker's page to the program that opens addresses.
    <Fact>
    Public Sub UpgradeOpensTheMakersPage()
        Dim main As Form14 = ProgramStart.Run()
        Assert.Contains("www.simvendor.example/analyze.htm", OpenerRecord(AddressOf main.UpgradeToolStripMenu.PerformClick))
    End Sub

End Class
