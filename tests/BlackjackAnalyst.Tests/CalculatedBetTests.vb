Imports Blackjack_Analyst
Imports Xunit

Public Class CalculatedBetTests

    Private Shared ReadOnly Forms As Blackjack_Analyst.My.MyProject.MyForms = Blackjack_Analyst.My.MyProject.Forms

    ' One dealt hand's result as the engine reports it to the strategy, then the strategy's next bet.
    Private Shared Function NextBet(ByVal net As Double, ByVal sessionProgress As Double) As Double
        WLAmountNet = net
        BALANCE = BALANCE + net
        Progress = sessionProgress
        BETstrategyNEXT()
        Return BETHAND1
    End Function

    ' Martingale on Form13: Finished selects Calculated on Result; the bet doubles after each loss
    ' and goes back to the START BET after a gain.
    <Fact>
    Public Sub ResultPageFinishedSelectsItAndBetsFollowMartingale()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form13
        Dim reset = ResetSimulation
        main.Enabled = True                 'as when its menu opens the page; a dialog left by Hide alone can leave it off under Mono
        main.RadioButton5.Checked = True
        page.Show()
        Try
            page.RadioButton1.Checked = True
            page.NumericUpDown7c.Value = 1000
            page.NumericUpDown8.Value = 100
            page.NumericUpDown9.Value = 5
            ProgramStart.Handler(page, "ButtonFinished_Click")

            Assert.False(page.Visible)
            Assert.True(main.RadioButton3.Checked)
            Assert.True(main.CalcWagersToolStrip.Checked)
            Assert.False(main.BalanceDepenentToolStrip.Checked)
            Assert.True(main.Label57.Enabled)
            Assert.Equal("Yes", ResetSimulation)
            BetStrategyToUse = SELECTEDbetSTRATEGY()
            Assert.Equal(1000, BETstrategyBANKROLL())
            BALANCE = 1000
            BETstrategySTART()
            Assert.Equal(5, BETHAND1)
            Assert.Equal(10, NextBet(-5, -5))
            Assert.Equal(20, NextBet(-10, -15))
            Assert.Equal(5, NextBet(20, 5))
            Assert.Equal("", BetSessionEnd)
        Finally
            ProgramStart.Handler(page, "ButtonReset_Click")
            page.Hide()
            main.RadioButton3.Checked = True
            ResetSimulation = reset
        End Try
    End Sub

    ' Form18: Finished selects Calculated on Balance; the bet is 1 x the session loss + 2 while behind
    ' and 0.5 x the session gain + 1 while ahead.
    <Fact>
    Public Sub BalancePageFinishedSelectsItAndBetsFollowProgress()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form18
        Dim reset = ResetSimulation
        page.Show()
        Try
            page.BankrollForm18UpDown.Value = 500
            page.MaxBetForm18UpDown.Value = 50
            page.StartBetForm18UpDown.Value = 2
            page.DeficitMultUpDown.Value = 1
            page.DeficitIncrementUpDown.Value = 2
            page.GainMultUpDown.Value = 0.5D
            ProgramStart.Handler(page, "ButtonFinished_Click")

            Assert.False(page.Visible)
            Assert.True(main.RadioButton5.Checked)
            Assert.Equal("Yes", ResetSimulation)
            BetStrategyToUse = SELECTEDbetSTRATEGY()
            Assert.Equal(500, BETstrategyBANKROLL())
            BALANCE = 500
            BETstrategySTART()
            Assert.Equal(2, BETHAND1)
            Assert.Equal(4, NextBet(-2, -2))
            Assert.Equal(2, NextBet(4, 2))
            Assert.Equal("", BetSessionEnd)
        Finally
            ProgramStart.Handler(page, "ButtonReset_Click")
            page.Hide()
            main.RadioButton3.Checked = True
            ResetSimulation = reset
        End Try
    End Sub

    ' Cancel puts back what Form13 held when shown, also after bet bounds and a preset that rewrote
    ' the formulas and pushed the other bets along.
    <Fact>
    Public Sub ResultPageCancelRestoresTheSnapshot()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form13
        page.NumericUpDown7c.Value = 400
        page.NumericUpDown8.Value = 40
        page.NumericUpDown9.Value = 4
        page.NumericUpDown62.Value = 2
        page.NumericUpDown3.Value = 1.5D
        page.Show()
        Try
            page.RadioButton3.Checked = True
            page.NumericUpDown62.Value = 50
            Assert.Equal(50, page.NumericUpDown9.Value)
            Assert.Equal(50, page.NumericUpDown5.Value)
            page.NumericUpDown8.Value = 300
            page.NumericUpDown7c.Value = 100
            Assert.Equal(100, page.NumericUpDown8.Value)
            page.CheckBox4.Checked = True
            page.RadioButton7.Checked = True
            Assert.Equal(Drawing.Color.Transparent, page.NumericUpDown12.ForeColor)
            ProgramStart.Handler(page, "ButtonCancel_Click")

            Assert.False(page.Visible)
            Assert.Equal("No", ResetSimulation)
            Assert.True(page.RadioButton5.Checked)
            Assert.Equal(400, page.NumericUpDown7c.Value)
            Assert.Equal(40, page.NumericUpDown8.Value)
            Assert.Equal(4, page.NumericUpDown9.Value)
            Assert.Equal(2, page.NumericUpDown62.Value)
            Assert.Equal(1.5D, page.NumericUpDown3.Value)
            Assert.Equal(0, page.NumericUpDown5.Value)
            Assert.Equal(0, page.NumericUpDown6.Value)
            Assert.False(page.CheckBox4.Checked)
            Assert.True(page.RadioButton6.Checked)
            Assert.Equal(Drawing.SystemColors.ControlText, page.NumericUpDown12.ForeColor)
            Assert.Equal(Drawing.Color.Transparent, page.NumericUpDown3.ForeColor)
        Finally
            ProgramStart.Handler(page, "ButtonReset_Click")
            page.Hide()
        End Try
    End Sub

    ' Above the MAXIMUM BET the session ends (next hand START BET) unless the maximum is to be kept
    ' until the awaited result; then it is kept through further losses and left on a gain.
    <Fact>
    Public Sub ResultBetAboveMaximumEndsSessionOrIsHeld()
        ProgramStart.Run()
        Dim page = Forms.Form13
        Try
            page.RadioButton1.Checked = True
            page.NumericUpDown8.Value = 30
            page.NumericUpDown9.Value = 10
            BetStrategyToUse = "CalcOnResult"
            BETstrategySTART()
            Assert.Equal(20, NextBet(-10, -10))
            Assert.Equal(10, NextBet(-20, -30))
            Assert.Equal("END OF SESSION. CALC BET > MAX BET", BetSessionEnd)

            page.MaxBetTilGainCheckBox.Checked = True
            BETstrategySTART()
            NextBet(-10, -10)
            Assert.Equal(30, NextBet(-20, -30))
            Assert.Equal(30, NextBet(-30, -60))
            Assert.Equal("", BetSessionEnd)
            Assert.Equal(30, NextBet(0, -60))
            Assert.Equal(10, NextBet(30, -30))
        Finally
            ProgramStart.Handler(page, "ButtonReset_Click")
        End Try
    End Sub

    ' Below the MINIMUM BET the START BET is wagered, or the MINIMUM BET until the next loss.
    <Fact>
    Public Sub ResultBetBelowMinimumGoesToStartOrIsHeld()
        ProgramStart.Run()
        Dim page = Forms.Form13
        Try
            page.NumericUpDown8.Value = 100
            page.NumericUpDown62.Value = 5
            page.NumericUpDown9.Value = 8
            page.RadioButton3.Checked = True          'D'Alembert: 8 less 8 after a gain
            BetStrategyToUse = "CalcOnResult"
            BETstrategySTART()
            Assert.Equal(8, NextBet(8, 8))
            Assert.Equal(16, NextBet(-8, 0))

            page.MinBetTilLossCheckBox.Checked = True
            BETstrategySTART()
            Assert.Equal(5, NextBet(8, 8))
            Assert.Equal(5, NextBet(5, 13))
            Assert.Equal(13, NextBet(-5, 8))
        Finally
            ProgramStart.Handler(page, "ButtonReset_Click")
        End Try
    End Sub

    ' The loss limit caps the bet after a loss and the profit goal after a gain; rounding comes last.
    <Fact>
    Public Sub ResultCapsThenRounding()
        ProgramStart.Run()
        Dim page = Forms.Form13
        Dim limit = LOSSLIMITINCR, goal = INCRGOAL
        Try
            page.NumericUpDown8.Value = 100
            page.NumericUpDown12.Value = 2.5D
            page.NumericUpDown4.Value = 2
            page.CheckBox1.Checked = True
            page.CheckBox2.Checked = True
            page.CheckBox3.Checked = True
            LOSSLIMITINCR = 20
            INCRGOAL = 12.5
            BetStrategyToUse = "CalcOnResult"
            BETstrategySTART()
            BETHAND1 = 3
            Assert.Equal(8, NextBet(-3, -3))          '2.5 x 3 = 7.5, rounded up
            Assert.Equal(9, NextBet(-8, -11))         '20 would pass the loss limit: -11 + 20 = 9
            Assert.Equal(15, NextBet(9, -2))          '18 would pass the goal: 12.5 + 2 = 14.5, rounded up
            page.CheckBox4.Checked = True
            Assert.False(page.CheckBox3.Checked)
            BETHAND1 = 3
            Assert.Equal(7, NextBet(-3, -3))          '7.5 rounded down
        Finally
            ProgramStart.Handler(page, "ButtonReset_Click")
            LOSSLIMITINCR = limit
            INCRGOAL = goal
        End Try
    End Sub

    ' Oscar's Grind keeps the bet after a loss, adds a START BET after a gain and starts again once
    ' the series is up one START BET.
    <Fact>
    Public Sub ResultOscarsGrindRestartsWhenSeriesIsUp()
        ProgramStart.Run()
        Dim page = Forms.Form13
        Try
            page.NumericUpDown9.Value = 2
            page.RadioButton4.Checked = True
            BetStrategyToUse = "CalcOnResult"
            BETstrategySTART()
            Assert.Equal(2, NextBet(-2, -2))
            Assert.Equal(4, NextBet(2, 0))
            Assert.Equal(2, NextBet(4, 4))
        Finally
            ProgramStart.Handler(page, "ButtonReset_Click")
        End Try
    End Sub

    ' Form18: a bet the loss limit cap puts below the MINIMUM BET is raised to it (the sub floors
    ' only when rounding); a bet above the MAXIMUM BET ends the session.
    <Fact>
    Public Sub BalanceCappedBetFloorsAtMinimumAndAboveMaximumEndsSession()
        ProgramStart.Run()
        Dim page = Forms.Form18
        Dim limit = LOSSLIMITINCR
        Try
            page.MaxBetForm18UpDown.Value = 20
            page.MinBetForm18UpDown.Value = 5
            page.DeficitMultUpDown.Value = 1
            page.DeficitIncrementUpDown.Value = 0
            page.CheckBox1.Checked = True
            LOSSLIMITINCR = 30
            BetStrategyToUse = "CalcOnBalance"
            BETstrategySTART()
            Assert.Equal(5, BETHAND1)
            Assert.Equal(12, NextBet(-5, -12))
            Assert.Equal(5, NextBet(-12, -27))         'capped to -27 + 30 = 3
            page.CheckBox1.Checked = False
            Assert.Equal(5, NextBet(-5, -25))
            Assert.Equal("END OF SESSION. CALC BET > MAX BET", BetSessionEnd)
        Finally
            ProgramStart.Handler(page, "ButtonReset_Click")
            LOSSLIMITINCR = limit
        End Try
    End Sub

End Class
