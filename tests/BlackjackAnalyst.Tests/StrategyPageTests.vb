Imports System.Reflection
Imports System.Windows.Forms
Imports Blackjack_Analyst
Imports Xunit

Public Class StrategyPageTests

    Private Shared ReadOnly Property Forms As Blackjack_Analyst.My.MyProject.MyForms
        Get
            Return Blackjack_Analyst.My.MyProject.Forms
        End Get
    End Property

    ' Opens a page through Form14's own menu handler; once it is up, clicks one cell through the
    ' page's own cell handler and leaves by the page's Finished or Cancel handler.
    Private Shared Sub OpenClickLeave(ByVal menu As String, ByVal page As Form, ByVal index As Integer, ByVal leave As String)
        Dim main As Form14 = ProgramStart.Run()
        Dim shown As EventHandler = Nothing
        shown = Sub(s, e)
                    If Not page.Visible Then Return
                    RemoveHandler page.VisibleChanged, shown
                    page.BeginInvoke(New Action(Sub()
                                                    ClickCell(page, index)
                                                    ProgramStart.Handler(page, leave)
                                                End Sub))
                End Sub
        AddHandler page.VisibleChanged, shown
        ProgramStart.Handler(main, menu)
    End Sub

    Private Shared Sub ClickCell(ByVal page As Form, ByVal index As Integer)
        Dim grid = CType(page.Controls("GridPanel"), Panel)
        Dim cell = grid.Controls.OfType(Of StrategyCell)().First(Function(c) c.Index = index)
        page.GetType().GetMethod("Cell_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(page, New Object() {cell, EventArgs.Empty})
    End Sub

    ' Runs a test and puts the default table back, letters, colours and the played cells.
    Private Shared Sub KeepingTable(ByVal test As Action)
        ProgramStart.Run()
        Dim letters = CType(PlayStrategy.Clone(), String())
        Dim colours = CType(StrategyColor.Clone(), Drawing.Color())
        Try
            test()
        Finally
            Array.Copy(letters, PlayStrategy, letters.Length)
            Array.Copy(colours, StrategyColor, colours.Length)
            PLAYstrategyTOarray()
            SETplaySTRATEGYperRULES()
        End Try
    End Sub

    ' Dealt hand: hard 16 against a ten goes from surrender to hit, and the cell the dealt-hand
    ' routine reads follows on Finished.
    <Fact>
    Public Sub DealtHandPageChangesWhatTheSimulationPlays()
        KeepingTable(Sub()
                         Assert.Equal("R", P16DT)
                         OpenClickLeave("DealtHandMenu_Click", Forms.Form3, 118, "ButtonFinished_Click")

                         Assert.False(Forms.Form3.Visible)
                         Assert.Equal("H", PlayStrategy(118))
                         Assert.Equal(Drawing.Color.LimeGreen, StrategyColor(118))
                         Assert.Equal("H", P16DT)
                         Assert.Equal("Yes", ResetSimulation)
                         Assert.True(Forms.Form14.Label57.Enabled)
                     End Sub)
    End Sub

    ' The other three pages show their own blocks: hard 12 against a 2 (hit) becomes stand in the
    ' table the simulation plays.
    <Theory>
    <InlineData("DealtHandAfterHitMenu_Click", "Form4", 400)>
    <InlineData("SplitHandMenu_Click", "Form5", 630)>
    <InlineData("SplitHandAfterHitMenu_Click", "Form9", 950)>
    Public Sub OtherPagesChangeTheirBlock(ByVal menu As String, ByVal name As String, ByVal index As Integer)
        KeepingTable(Sub()
                         Dim page = CType(CallByName(Forms, name, CallType.Get), Form)
                         Assert.Equal("H", PlayStrategyRun(index))
                         OpenClickLeave(menu, page, index, "ButtonFinished_Click")

                         Assert.False(page.Visible)
                         Assert.Equal("S", PlayStrategyRun(index))
                     End Sub)
    End Sub

    ' Cancel puts back the letter and the colour as they were when the page was last shown (here
    ' after a Finished change), for a strategy cell and an insurance cell; the played cell stays.
    <Fact>
    Public Sub CancelPutsBackTheTable()
        KeepingTable(Sub()
                         OpenClickLeave("DealtHandMenu_Click", Forms.Form3, 118, "ButtonFinished_Click")
                         OpenClickLeave("DealtHandMenu_Click", Forms.Form3, 118, "ButtonCancel_Click")
                         Assert.Equal("H", PlayStrategy(118))
                         Assert.Equal(Drawing.Color.LimeGreen, StrategyColor(118))
                         Assert.Equal("H", P16DT)
                         Assert.Equal("No", ResetSimulation)

                         OpenClickLeave("DealtHandMenu_Click", Forms.Form3, 1126, "ButtonCancel_Click")
                         Assert.Equal("-", PlayStrategy(1126))
                         Assert.Equal(Drawing.Color.Beige, StrategyColor(1126))
                     End Sub)
    End Sub

    ' A click steps only through the letters its row allows, and display-only rows do not change.
    <Fact>
    Public Sub ClicksFollowTheRowsLetters()
        KeepingTable(Sub()
                         ClickCell(Forms.Form3, 130)                 'hard 18 vs 2, display only
                         Assert.Equal("S", PlayStrategy(130))

                         ClickCell(Forms.Form4, 483)                 'soft 13 vs 5 after hit: D, H, D
                         Assert.Equal("H", PlayStrategy(483))
                         ClickCell(Forms.Form4, 483)
                         Assert.Equal("D", PlayStrategy(483))

                         ClickCell(Forms.Form9, 1154)                'doubled split hand vs 2: S, R
                         Assert.Equal("R", PlayStrategy(1154))
                         Assert.Equal(Drawing.Color.Wheat, StrategyColor(1154))

                         ClickCell(Forms.Form3, 1110)                'insurance, hard 5 vs A: -, I
                         Assert.Equal("I", PlayStrategy(1110))
                         Assert.Equal(Drawing.Color.Yellow, StrategyColor(1110))
                     End Sub)
    End Sub

End Class
