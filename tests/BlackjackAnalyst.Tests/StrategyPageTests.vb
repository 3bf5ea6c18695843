Imports System.Windows.Forms
Imports Blackjack_Analyst
Imports Xunit

Public Class StrategyPageTests

    ' Runs a test, then puts the default table back through Set Basic Strategy.
    Private Shared Sub KeepingTable(ByVal test As Action(Of Form14))
        Dim main = ProgramStart.Run()
        Dim current = PlayStrategyCurrent
        Try
            test(main)
        Finally
            main.SetBasicStrategyMenu.PerformClick()
            PlayStrategyCurrent = current
            main.Label37.Text = "CURRENT SETUP: " & current
        End Try
    End Sub

    ' Dealt hand: hard 16 against a ten goes from surrender to hit, and the cell the dealt-hand
    ' routine reads follows on Finished.
    <Fact>
    Public Sub DealtHandPageChangesWhatTheSimulationPlays()
        KeepingTable(Sub(main)
                         Assert.Equal("R", P16DT)
                         ProgramStart.OpenClickLeave(main.DealtHandMenu, Forms.Form3, Forms.Form3.ButtonFinished, 118)

                         Assert.Equal("H", PlayStrategy(118))
                         Assert.Equal(Drawing.Color.LimeGreen, StrategyColor(118))
                         Assert.Equal("H", P16DT)
                         Assert.True(main.Enabled)
                     End Sub)
    End Sub

    ' Cancel puts back the letter and the colour as they were when the page was last shown (here
    ' after a Finished change), for a strategy cell and an insurance cell; the played cell stays.
    <Fact>
    Public Sub CancelPutsBackTheTable()
        KeepingTable(Sub(main)
                         ProgramStart.OpenClickLeave(main.DealtHandMenu, Forms.Form3, Forms.Form3.ButtonFinished, 118)
                         ProgramStart.OpenClickLeave(main.DealtHandMenu, Forms.Form3, Forms.Form3.ButtonCancel, 118, 1126)
                         Assert.Equal("H", PlayStrategy(118))
                         Assert.Equal(Drawing.Color.LimeGreen, StrategyColor(118))
                         Assert.Equal("H", P16DT)
                         Assert.Equal("-", PlayStrategy(1126))
                         Assert.Equal(Drawing.Color.Beige, StrategyColor(1126))
                         Assert.Equal("No", ResetSimulation)
                     End Sub)
    End Sub

    ' Each page shows its own block from its menu, and a click steps only through the letters its
    ' row allows; display-only rows do not change.
    <Fact>
    Public Sub EachPageStepsItsRowsLetters()
        KeepingTable(Sub(main)
                         ProgramStart.OpenClickLeave(main.DealtHandAfterHitMenu, Forms.Form4, Forms.Form4.ButtonFinished, 483, 400)
                         Assert.Equal("H", PlayStrategy(483))                'soft 13 vs 5 after hit: D, H
                         Assert.Equal("S", PlayStrategyRun(400))             'hard 12 vs 2 after hit: H, S

                         ProgramStart.OpenClickLeave(main.SplitHandMenu, Forms.Form5, Forms.Form5.ButtonFinished, 630)
                         Assert.Equal("S", PlayStrategyRun(630))

                         ProgramStart.OpenClickLeave(main.SplitHandAfterHitMenu, Forms.Form9, Forms.Form9.ButtonFinished, 950, 1154)
                         Assert.Equal("S", PlayStrategyRun(950))
                         Assert.Equal("R", PlayStrategy(1154))               'doubled split hand vs 2: S, R
                         Assert.Equal(Drawing.Color.Wheat, StrategyColor(1154))

                         ProgramStart.OpenClickLeave(main.DealtHandMenu, Forms.Form3, Forms.Form3.ButtonFinished, 130, 1110)
                         Assert.Equal("S", PlayStrategy(130))                'hard 18 vs 2, display only
                         Assert.Equal("I", PlayStrategy(1110))               'insurance, hard 5 vs A: -, I
                         Assert.Equal(Drawing.Color.Yellow, StrategyColor(1110))
                     End Sub)
    End Sub

    ' Set Basic Strategy puts the default file's table back, insurance off, from the program's
    ' folder whatever folder it was started in.
    <Fact>
    Public Sub SetBasicStrategyMenuRestoresTheDefault()
        KeepingTable(Sub(main)
                         ProgramStart.OpenClickLeave(main.DealtHandMenu, Forms.Form3, Forms.Form3.ButtonFinished, 118, 1110)
                         Assert.Equal("H", P16DT)

                         Environment.CurrentDirectory = IO.Path.GetTempPath()
                         Try
                             main.SetBasicStrategyMenu.PerformClick()
                         Finally
                             ProgramStart.Run()
                         End Try

                         Assert.Equal("R", PlayStrategy(118))
                         Assert.Equal("R", P16DT)
                         Assert.Equal("-", IP5DA)
                         Assert.Equal("CURRENT SETUP: Basic Play Strategy", main.Label37.Text)
                     End Sub)
    End Sub

End Class
