Imports System.Windows.Forms
Imports Blackjack_Analyst
Imports Xunit

Public Class PresetBetTests

    Private Shared ReadOnly Forms As Blackjack_Analyst.My.MyProject.MyForms = Blackjack_Analyst.My.MyProject.Forms

    ' One dealt hand's result as the engine reports it to the strategy, then the strategy's next bet.
    Private Shared Function NextBet(ByVal net As Double, ByVal sessionProgress As Double) As Double
        WLAmountNet = net
        BALANCE = BALANCE + net
        Progress = sessionProgress
        BETstrategyNEXT()
        Return BETHAND1
    End Function

    ' Chooses an amount (or "To Start") on one of Form6's step selectors.
    Private Shared Sub SetStep(ByVal k As Integer, ByVal choice As String)
        Dim box = CType(Forms.Form6.Controls.Find("NumericUpDown" & k, True)(0), DomainUpDown)
        box.SelectedIndex = box.Items.IndexOf(choice)
    End Sub

    ' Runs the page's Finished, then the strategy it selected from a new session.
    Private Shared Sub FinishAndStart(ByVal page As Form)
        ProgramStart.Handler(page, "ButtonFinished_Click")
        Assert.False(page.Visible)
        Assert.Equal("Yes", ResetSimulation)
        BetStrategyToUse = SELECTEDbetSTRATEGY()
        BALANCE = BETstrategyBANKROLL()
        BETstrategySTART()
    End Sub

    Private Shared Sub PutBack(ByVal page As Form, ByVal reset As String)
        ProgramStart.Handler(page, "ButtonReset_Click")
        page.Hide()
        Forms.Form14.RadioButton3.Checked = True
        ResetSimulation = reset
    End Sub

    ' Form6 with a loss column 5, 10, 20, To Start and a gain row 7, To Start: Finished selects
    ' Preset for Short Runs, the bets go down the column on losses and along the row on a gain, and
    ' the page draws the steps that can be reached.
    <Fact>
    Public Sub ShortRunsPageFinishedSelectsItAndBetsFollowTheGrid()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form6
        Dim reset = ResetSimulation
        page.Show()
        Try
            page.NumericUpDown7.Value = 500
            SetStep(101, "5")
            SetStep(102, "10")
            SetStep(103, "20")
            SetStep(111, "7")
            Assert.True(page.NumericUpDown104.Visible, "104 shown after the bet at 103")
            Assert.False(page.NumericUpDown105.Visible, "105 hidden after To Start at 104")
            Assert.True(page.ArrowUp112.Visible, "loss at 111 goes up into To Start at 112")
            main.CheckBox4.Checked = True
            FinishAndStart(page)

            Assert.True(main.RadioButton4.Checked)
            Assert.True(main.PreSetWagersToolStrip.Checked)
            Assert.False(main.CheckBox4.Checked Or main.CheckBox4.Enabled, "no minimum bet to stop on")
            Assert.Equal(500, BALANCE)
            Assert.Equal(5, BETHAND1)
            Assert.Equal(10, NextBet(-5, -5))
            Assert.Equal(20, NextBet(-10, -15))
            Assert.Equal(5, NextBet(-20, -35))
            Assert.Equal(7, NextBet(5, -30))
            Assert.Equal(5, NextBet(7, -23))
        Finally
            PutBack(page, reset)
        End Try
    End Sub

    ' Form19 with ranges 0-10 and 10-20 each side: Finished selects Preset on Balance, and the bet is
    ' the one of the range the session balance is in; a balance of 0 wagers the START BET.
    <Fact>
    Public Sub BalancePageFinishedSelectsItAndBetsFollowTheDeviation()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form19
        Dim reset = ResetSimulation
        page.Show()
        Try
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
            Assert.False(page.NewSessionNeg2.Visible, "a bet hides NEW SESSION")
            Assert.True(page.InitialBetUpDownNeg3.Enabled, "and enables the next range's bet")
            FinishAndStart(page)

            Assert.True(main.BalanceDevStratRadioButton.Checked)
            Assert.Equal(300, BALANCE)
            Assert.Equal(2, BETHAND1)
            Assert.Equal(3, NextBet(5, 5))
            Assert.Equal(6, NextBet(10, 15))
            Assert.Equal(2, NextBet(-15, 0))
            Assert.Equal(4, NextBet(-10, -10))
            Assert.Equal(8, NextBet(-5, -15))
            Assert.Equal("", BetSessionEnd)
        Finally
            PutBack(page, reset)
        End Try
    End Sub

    ' Form20 with loss level A (bet 5, two losses, then B) and B (bet 10, one loss, then A): Finished
    ' selects Flat Bets During Runs; the first loss enters A, the run count reached at A moves to B,
    ' B's count sends the run back to A, and a gain ends the loss run at the START BET.
    <Fact>
    Public Sub FlatRunsPageFinishedSelectsItAndLevelsFollowTheRunCounts()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form20
        Dim reset = ResetSimulation
        page.Show()
        Try
            page.StartPresetFlatDuringRuns.Value = 2
            page.BetAtLossLevelA.Value = 5
            page.BetAtLossLevelB.Value = 10
            page.LossesNumAtLevelA.Value = 2
            page.LossesGoToAtLevelA.Value = 12
            page.BetAtGainLevelA.Value = 3
            FinishAndStart(page)

            Assert.True(main.GainLossRunStratRadioButton.Checked)
            Assert.Equal(2, MINBET)
            Assert.Equal(10, MAXBET)
            Assert.Equal(2, BETHAND1)
            Assert.Equal(5, NextBet(-2, -2))
            Assert.Equal(5, NextBet(-5, -7))
            Assert.Equal(10, NextBet(-5, -12))
            Assert.Equal(102, CurrentBetLevel)
            Assert.Equal(5, NextBet(-10, -22))
            Assert.Equal(5, NextBet(0, -22))
            Assert.Equal(2, NextBet(5, -17))
            Assert.Equal(3, NextBet(2, -15))
            Assert.Equal(201, CurrentBetLevel)
        Finally
            PutBack(page, reset)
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
        Dim reset = ResetSimulation
        page.Show()
        Try
            page.StartPresetBetLongRuns.Value = 2
            page.WinProgAbet01.Value = 4
            page.WinProgAbet02.Value = 6
            page.WinProgAbet03.Value = 8
            page.LossProgAbet01.Value = 3
            page.LossProgAbet02.Value = 5
            page.OnLossGoBackButton.Checked = True
            page.GoBackNumberOfLevelsInGains.Value = 2
            FinishAndStart(page)

            Assert.True(main.LongRunPreSetBetStrategy.Checked)
            Assert.Equal(2, BETHAND1)
            Assert.Equal(4, NextBet(2, 2))
            Assert.Equal(6, NextBet(4, 6))
            Assert.Equal(8, NextBet(6, 12))
            Assert.Equal(4, NextBet(-8, 4))
            Assert.Equal(101, PresetPositionLR)
            Assert.Equal(2, NextBet(-4, 0))
            Assert.Equal(3, NextBet(-2, -2))
            Assert.Equal(5, NextBet(-3, -5))
            Assert.Equal(2, NextBet(-5, -10))
            Assert.Equal(100, PresetPositionLR)
        Finally
            PutBack(page, reset)
        End Try
    End Sub

    ' A gain that ends a Form20 loss run goes where Panel2 says: BET LEVEL A in GAIN RUNS, or the
    ' same letter in gain runs, which falls back to the last gain level in use when that letter is
    ' unused.
    <Fact>
    Public Sub FlatRunsGainInLossRunGoesWherePanel2Says()
        ProgramStart.Run()
        Dim page = Forms.Form20
        Dim reset = ResetSimulation
        page.Show()
        Try
            page.BetAtLossLevelA.Value = 5
            page.BetAtLossLevelB.Value = 10
            page.LossesGoToAtLevelA.Value = 12
            page.BetAtGainLevelA.Value = 3
            page.BetAtGainLevelB.Value = 6
            page.BetAtGainLevelC.Value = 9
            page.OnGainToSameLevelButton.Checked = True
            FinishAndStart(page)
            NextBet(-1, -1)
            Assert.Equal(10, NextBet(-5, -6))
            Assert.Equal(6, NextBet(10, 4))
            Assert.Equal(202, CurrentBetLevel)

            page.BetAtGainLevelB.Value = 0
            BETstrategySTART()
            NextBet(-1, -1)
            NextBet(-5, -6)
            Assert.Equal(3, NextBet(10, 4))

            page.OnGainToBetLevelAButton.Checked = True
            BETstrategySTART()
            NextBet(-1, -1)
            Assert.Equal(3, NextBet(5, 4))
        Finally
            PutBack(page, reset)
        End Try
    End Sub

    ' A Form19 session balance beyond the last range, or in a range whose bet is 0 ("NEW SESSION"),
    ' ends the session with the status Form14 stops on.
    <Fact>
    Public Sub BalanceOutsideEveryRangeEndsTheSession()
        ProgramStart.Run()
        Dim page = Forms.Form19
        Dim reset = ResetSimulation
        page.Show()
        Try
            page.DeviationUpDown1.Value = 10
            page.InitialBetUpDown1.Value = 3
            FinishAndStart(page)
            Assert.Equal(3, NextBet(10, 10))
            Assert.Equal("", BetSessionEnd)
            NextBet(1, 11)
            Assert.Equal("SESSION END. BALANCE OUTSIDE RANGE", BetSessionEnd)
            NextBet(-200, -200)
            Assert.Equal("SESSION END. BALANCE OUTSIDE RANGE", BetSessionEnd)
        Finally
            PutBack(page, reset)
        End Try
    End Sub

    ' Form19's RadioButton2 keeps a negative range's bet while the balance recovers, until it turns
    ' positive, unless it moves to a further range.
    <Fact>
    Public Sub BalanceKeepsTheFurthestNegativeRangeUntilPositive()
        ProgramStart.Run()
        Dim page = Forms.Form19
        Dim reset = ResetSimulation
        page.Show()
        Try
            page.DeviationUpDownNeg1.Value = -10
            page.DeviationUpDownNeg3.Value = -20
            page.InitialBetUpDownNeg1.Value = 4
            page.InitialBetUpDownNeg2.Value = 8
            page.InitialBetUpDown1.Value = 3
            page.RadioButton2.Checked = True
            FinishAndStart(page)
            Assert.Equal(8, NextBet(-15, -15))
            Assert.Equal(8, NextBet(10, -5))
            Assert.Equal(3, NextBet(6, 1))
            Assert.Equal(4, NextBet(-6, -5))
        Finally
            PutBack(page, reset)
        End Try
    End Sub

    ' Form6 ends of runs: a "To Start" step in a row and the end of the column return to the Start
    ' bet; with Advance to Next Bet, a loss that interrupts a gain row goes to the next column step.
    <Fact>
    Public Sub ShortRunsToStartAndInterruptedRowsGoWhereThePageSays()
        ProgramStart.Run()
        Dim page = Forms.Form6
        Dim reset = ResetSimulation
        page.Show()
        Try
            SetStep(101, "5")
            SetStep(102, "10")
            SetStep(111, "7")
            SetStep(112, "9")
            SetStep(121, "12")
            page.RadioButton2.Checked = True
            Assert.True(page.PanelLoss1.Visible, "row 1 leads back to the column")
            FinishAndStart(page)
            Assert.Equal(7, NextBet(5, 5))
            Assert.Equal(9, NextBet(7, 12))
            Assert.Equal(5, NextBet(9, 21))
            Assert.Equal(7, NextBet(5, 26))
            Assert.Equal(10, NextBet(-7, 19))
            Assert.Equal(12, NextBet(10, 29))
            Assert.Equal(5, NextBet(-12, 17))
        Finally
            PutBack(page, reset)
        End Try
    End Sub

    ' Form6 Cancel puts back the steps and the return choice the page held when it was shown, and
    ' the next showing draws them again (Cancel leaves the loss panels shown for its snapshot).
    <Fact>
    Public Sub ShortRunsCancelRestoresThePageAsShown()
        ProgramStart.Run()
        Dim page = Forms.Form6
        Dim reset = ResetSimulation
        page.Show()
        Dim start = page.NumericUpDown101.Text
        Try
            SetStep(101, "50")
            SetStep(111, "7")
            page.RadioButton2.Checked = True
            ProgramStart.Handler(page, "ButtonCancel_Click")

            Assert.False(page.Visible)
            Assert.Equal("No", ResetSimulation)
            Assert.Equal(start, page.NumericUpDown101.Text)
            Assert.Equal("To Start", page.NumericUpDown111.Text)
            Assert.Equal("StartBet", AfterWinLoss)
            page.Show()
            Assert.False(page.PanelLoss1.Visible)
            Assert.False(page.NumericUpDown112.Visible)
        Finally
            PutBack(page, reset)
        End Try
    End Sub

End Class
