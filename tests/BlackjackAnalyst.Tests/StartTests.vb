Imports System.Windows.Forms
Imports Blackjack_Analyst
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ' The program's start: the startup form shows Form14, whose Load reads the default strategy
    ' into the table, its colours and the cells the simulation plays.
    <Fact>
    Public Sub StartShowsForm14WithDefaultStrategy()
        Dim main As Form14 = ProgramStart.Run()

        Assert.True(main.Visible)
        Assert.False(Forms.Form12.Visible)
        Assert.Equal("CURRENT SETUP: Default Rules and Basic Play Strategy", main.Label37.Text)
        Dim file = IO.File.ReadAllLines("4Deck-DS17-Peek-LateSurr.txt")
        For i = 0 To 1109
            Assert.Equal(file(i), PlayStrategy(i))
        Next
        Assert.Equal(Drawing.Color.Orchid, StrategyColor(330))
        Assert.Equal("S", PlayStrategy(1163))
        Assert.Equal("R", P16DT)
        Assert.Equal("P", PlayStrategyRun(308))
    End Sub

End Class
