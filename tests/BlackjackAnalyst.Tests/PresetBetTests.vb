Imports System.Windows.Forms
Imports Blackjack_Analyst
Imports Xunit

Public Class PresetBetTests

    ' Chooses an amount (or "To Start") on one of Form6's step selectors.
    Private Shared Sub SetStep(ByVal k As Integer, ByVal choice As String)
        Dim box = CType(Forms.Form6.Controls.Find("NumericUpDown" & k, True)(0), DomainUpDown)
        box.SelectedIndex = box.Items.IndexOf(choice)
    End Sub

    ' Form6 with a loss column 5, 10, 20, gain rows 7, 9 after 5 and 12 after 10, and Advance to
    ' Next Bet: Finished selects Preset for Short Runs; losses go down the column, gains along a
    ' row, To Start back to the Start bet, and a loss in a row to the next column step.
    <Fact>
    Public Sub ShortRunsPageFinishedSelectsItAndBetsFollowTheGrid()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form6
        Dim drawn As Boolean
        main.CheckBox4.Checked = True
        Try
            ProgramStart.Visit(page, main.PreSetWagersMenu,
                Sub()
                    page.NumericUpDown7.Value = 500
                    SetStep(101, "5")
                    SetStep(102, "10")
                    SetStep(103, "20")
                    SetStep(111, "7")
                    SetStep(112, "9")
                    SetStep(121, "12")
                    page.RadioButton2.Checked = True
                    drawn = page.NumericUpDown104.Visible And Not page.NumericUpDown105.Visible And page.PanelLoss1.Visible
                End Sub, "ButtonFinished")

            Assert.True(drawn, "104 shown after the bet at 103, 105 hidden after To Start, row 1 leads back to the column")
            Assert.True(main.RadioButton4.Checked)
            Assert.True(main.PreSetWagersToolStrip.Checked)
            Assert.False(main.CheckBox4.Enabled, "no minimum bet to stop on")
            Assert.Equal(500, BALANCE)
            Assert.Equal(5, BETHAND1)
            Dim results = {-5, 10, -10, 20, -20, 5, 5, 7, 7, 9, 9, 5, 5, 7, -7, 10, 10, 12, -12, 20, -20, 5}
            For i = 0 To results.Length - 1 Step 2          'each result, then the bet that follows it
                Assert.Equal(results(i + 1), ProgramStart.NextBet(results(i), 0))
            Next
        Finally
            main.CheckBox4.Checked = False
            ProgramStart.ResetPage(page, main.PreSetWagersMenu)
        End Try
    End Sub

    ' Form6: Gain as the primary run shows the Gain captions; Cancel puts back the steps and the
    ' choices the page held when it was shown, and the next showing draws them again.
    <Fact>
    Public Sub ShortRunsCaptionsAndCancelRestoresThePageAsShown()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form6
        Dim start = page.NumericUpDown101.Text
        Dim gainCaptions, drawnAgain As Boolean
        ProgramStart.Visit(page, main.PreSetWagersMenu,
            Sub()
                page.RadioButton4.Checked = True
                gainCaptions = page.Label5.Visible And page.Label16.Visible And page.Label17.Visible And page.Label18.Visible
                SetStep(101, "50")
                SetStep(111, "7")
                page.RadioButton2.Checked = True
            End Sub, "ButtonCancel")

        Assert.True(gainCaptions)
        Assert.True(main.Enabled)
        Assert.Equal("No", ResetSimulation)
        Assert.Equal(start, page.NumericUpDown101.Text)
        Assert.Equal("To Start", page.NumericUpDown111.Text)
        Assert.Equal("StartBet", AfterWinLoss)
        Assert.True(page.RadioButton3.Checked)
        Assert.False(page.Label5.Visible)
        ProgramStart.Visit(page, main.PreSetWagersMenu, Sub() drawnAgain = Not page.PanelLoss1.Visible And Not page.NumericUpDown112.Visible, "ButtonCancel")
        Assert.True(drawnAgain)
    End Sub

    ' Form19 with ranges 0-10 and 10-20 each side: Finished selects Preset on Balance, and the bet is
    ' the one of the range the session balance is in; a balance of 0 wagers the START BET, and one
    ' beyond the ranges ends the session. With RadioButton2 a negative range's bet is kept while
    ' the balance recovers, until it turns positive.
    <Fact>
    Public Sub BalancePageFinishedSelectsItAndBetsFollowTheDeviation()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form19
        Dim nextRange As Boolean
        Try
            ProgramStart.Visit(page, main.BalanceDeviationsMenu,
                Sub()
                    page.BankrollForm19UpDown.Value = 300
                    page.StartBetForm19UpDown.Value = 2
                    page.DeviationUpDown1.Value = 10
                    page.DeviationUpDown3.Value = 20
                    page.InitialBetUpDown1.Value = 3
                    page.InitialBetUpDown2.Value = 6
                    page.DeviationUpDownNeg1.Value = -10
                    page.DeviationUpDownNeg3.Value = -20
                    page.InitialBetUpDownNeg1.Value = 4
                    page.InitialBetUpDownNeg2.Value = 8
                    nextRange = Not page.NewSessionNeg2.Visible And page.InitialBetUpDownNeg3.Enabled
                End Sub, "ButtonFinished")

            Assert.True(nextRange, "a bet hides NEW SESSION and enables the next range's bet")
            Assert.True(main.BalanceDevStratRadioButton.Checked)
            Assert.Equal(300, BALANCE)
            Assert.Equal(2, BETHAND1)
            Assert.Equal(3, ProgramStart.NextBet(5, 5))
            Assert.Equal(6, ProgramStart.NextBet(10, 15))
            Assert.Equal(2, ProgramStart.NextBet(-15, 0))
            Assert.Equal(4, ProgramStart.NextBet(-10, -10))
            Assert.Equal(8, ProgramStart.NextBet(-5, -15))
            Assert.Equal("", BetSessionEnd)
            ProgramStart.NextBet(40, 25)
            Assert.Equal("SESSION END. BALANCE OUTSIDE RANGE", BetSessionEnd)

            ProgramStart.Visit(page, main.BalanceDeviationsMenu, Sub() page.RadioButton2.Checked = True, "ButtonFinished")
            Assert.Equal(8, ProgramStart.NextBet(-15, -15))
            Assert.Equal(8, ProgramStart.NextBet(10, -5))
            Assert.Equal(3, ProgramStart.NextBet(6, 1))
            Assert.Equal(4, ProgramStart.NextBet(-6, -5))
        Finally
            ProgramStart.ResetPage(page, main.BalanceDeviationsMenu)
        End Try
    End Sub

    ' Form20 with loss level A (bet 5, two losses, then B) and B (bet 10, one loss, then A): Finished
    ' selects Flat Bets During Runs; the first loss enters A, the run count reached at A moves to B,
    ' B's count sends the run back to A, and a gain ends the loss run at the START BET, or, as
    ' Panel2 may say, at the same letter in gain runs. Clearing B clears C too, and no go-to
    ' level is left to choose; clearing gain F or G while later levels are on leaves the go-to
    ' floor that F or G sets.
    <Fact>
    Public Sub FlatRunsPageFinishedSelectsItAndLevelsFollowTheRunCounts()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form20
        Try
            ProgramStart.Visit(page, main.GainLossRunsPreSetMenu,
                Sub()
                    page.StartPresetFlatDuringRuns.Value = 2
                    page.BetAtLossLevelA.Value = 5
                    page.BetAtLossLevelB.Value = 10
                    page.LossesNumAtLevelA.Value = 2
                    page.LossesGoToAtLevelA.Value = 12
                    page.BetAtGainLevelA.Value = 3
                End Sub, "ButtonFinished")

            Assert.True(main.GainLossRunStratRadioButton.Checked)
            Assert.Equal(2, MINBET)
            Assert.Equal(10, MAXBET)
            Assert.Equal(2, BETHAND1)
            Assert.Equal(5, ProgramStart.NextBet(-2, -2))
            Assert.Equal(5, ProgramStart.NextBet(-5, -7))
            Assert.Equal(10, ProgramStart.NextBet(-5, -12))
            Assert.Equal(102, CurrentBetLevel)
            Assert.Equal(5, ProgramStart.NextBet(-10, -22))
            Assert.Equal(5, ProgramStart.NextBet(0, -22))
            Assert.Equal(2, ProgramStart.NextBet(5, -17))
            Assert.Equal(3, ProgramStart.NextBet(2, -15))
            Assert.Equal(201, CurrentBetLevel)

            ProgramStart.Visit(page, main.GainLossRunsPreSetMenu,
                Sub()
                    page.BetAtGainLevelB.Value = 6
                    page.OnGainToSameLevelButton.Checked = True
                End Sub, "ButtonFinished")
            ProgramStart.NextBet(-2, -2)
            ProgramStart.NextBet(-5, -7)
            Assert.Equal(10, ProgramStart.NextBet(-5, -12))
            Assert.Equal(6, ProgramStart.NextBet(10, -2))
            Assert.Equal(202, CurrentBetLevel)

            ProgramStart.Visit(page, main.GainLossRunsPreSetMenu,
                Sub()
                    page.BetAtLossLevelC.Value = 7
                    page.BetAtLossLevelB.Value = 0
                    Assert.Equal(13, page.LossesGoToAtLevelA.Minimum)
                    page.BetAtGainLevelC.Value = 7
                    page.BetAtGainLevelB.Value = 0
                    Assert.Equal(13, page.GainsGoToAtLevelA.Minimum)
                    page.BetAtGainLevelF.Value = 7
                    page.BetAtGainLevelG.Value = 7
                    page.BetAtGainLevelH.Value = 7
                    page.BetAtGainLevelF.Value = 0
                    Assert.Equal(9, page.GainsGoToAtLevelA.Minimum)
                    page.BetAtGainLevelG.Value = 7
                    page.BetAtGainLevelH.Value = 7
                    page.BetAtGainLevelG.Value = 0
                    Assert.Equal(8, page.GainsGoToAtLevelA.Minimum)
                End Sub, "ButtonCancel")
        Finally
            ProgramStart.ResetPage(page, main.GainLossRunsPreSetMenu)
        End Try
    End Sub

    ' Form21 with gain steps 4, 6, 8 and loss steps 3, 5 and "go back 2 levels" on a loss in a run of
    ' gains: Finished selects Preset for Long Runs; gains step along A, a loss goes back two levels
    ' (below the first: START BET), losses step along the loss progression, and its first 0 step
    ' ("START") gives the START BET.
    <Fact>
    Public Sub LongRunsPageFinishedSelectsItAndPositionsGoBack()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form21
        Try
            ProgramStart.Visit(page, main.PresetForLongRunsMenu,
                Sub()
                    page.StartPresetBetLongRuns.Value = 2
                    page.WinProgAbet01.Value = 4
                    page.WinProgAbet02.Value = 6
                    page.WinProgAbet03.Value = 8
                    page.LossProgAbet01.Value = 3
                    page.LossProgAbet02.Value = 5
                    page.OnLossGoBackButton.Checked = True
                    page.GoBackNumberOfLevelsInGains.Value = 2
                End Sub, "ButtonFinished")

            Assert.True(main.LongRunPreSetBetStrategy.Checked)
            Assert.Equal(2, BETHAND1)
            Assert.Equal(4, ProgramStart.NextBet(2, 2))
            Assert.Equal(6, ProgramStart.NextBet(4, 6))
            Assert.Equal(8, ProgramStart.NextBet(6, 12))
            Assert.Equal(4, ProgramStart.NextBet(-8, 4))
            Assert.Equal(101, PresetPositionLR)
            Assert.Equal(2, ProgramStart.NextBet(-4, 0))
            Assert.Equal(3, ProgramStart.NextBet(-2, -2))
            Assert.Equal(5, ProgramStart.NextBet(-3, -5))
            Assert.Equal(2, ProgramStart.NextBet(-5, -10))
            Assert.Equal(100, PresetPositionLR)
        Finally
            ProgramStart.ResetPage(page, main.PresetForLongRunsMenu)
        End Try
    End Sub

End Class
