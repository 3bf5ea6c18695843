Imports System.Linq
Imports Blackjack_Analyst
Imports Xunit

Public Class CalculatedBetTests

    ' Form13's choices, then Finished: a new simulation with Calculated on Result.
    Private Shared Sub ResultRules(ByVal choose As Action)
        ProgramStart.Visit(Forms.Form13, ProgramStart.Run().CalcWagersMenu, choose, "ButtonFinished")
        Assert.Equal("CalcOnResult", BetStrategyToUse)
    End Sub

    Private Shared Sub Restore()
        Dim main = ProgramStart.Run()
        ProgramStart.ResetPage(Forms.Form13, main.CalcWagersMenu)
        main.SessionLLNumUpDown.Value = 10
        main.SessionPGNumUpDown.Value = 10
    End Sub

    ' Martingale on Form13: Finished selects Calculated on Result for a new simulation, and a run
    ' doubles the bet after each loss and goes back to the START BET after a gain.
    <Fact>
    Public Sub ResultPageFinishedSelectsItAndBetsFollowMartingale()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form13
        main.RadioButton5.Checked = True
        Try
            ProgramStart.Visit(page, main.CalcWagersMenu,
                Sub()
                    page.RadioButton1.Checked = True
                    page.NumericUpDown7c.Value = 1000
                    page.NumericUpDown8.Value = 100
                    page.NumericUpDown9.Value = 5
                End Sub, "ButtonFinished")

            Assert.True(main.Enabled)
            Assert.True(main.RadioButton3.Checked)
            Assert.True(main.CalcWagersToolStrip.Checked)
            Assert.False(main.BalanceDepenentToolStrip.Checked)
            Assert.Equal(1000, BALANCE)
            Assert.Equal(5, BETHAND1)

            main.RadioButton1.Checked = True
            main.NumericUpDown2.Value = 40
            ProgramStart.Start()
            Dim rows = ProgramStart.HandRows()
            Assert.Equal(5, Val(rows(0)(2)))
            For i = 1 To rows.Length - 1
                If rows(i)(1) <> rows(i - 1)(1) Then Continue For      'a new session starts at the START BET
                Dim net = Val(rows(i - 1)(4)), bet = Val(rows(i - 1)(2))
                Assert.Equal(If(net < 0, 2 * bet, If(net > 0, 5, bet)), Val(rows(i)(2)))
            Next
        Finally
            Restore()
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
        Dim pushed As Boolean, hidden As Boolean
        Try
            ProgramStart.Visit(page, main.CalcWagersMenu,
                Sub()
                    page.RadioButton3.Checked = True
                    page.NumericUpDown62.Value = 50
                    pushed = page.NumericUpDown9.Value = 50 And page.NumericUpDown5.Value = 50
                    page.NumericUpDown8.Value = 300
                    page.NumericUpDown7c.Value = 100
                    pushed = pushed And page.NumericUpDown8.Value = 100
                    page.CheckBox4.Checked = True
                    page.RadioButton7.Checked = True
                    hidden = page.NumericUpDown12.ForeColor = Drawing.Color.Transparent
                End Sub, "ButtonCancel")

            Assert.True(pushed)
            Assert.True(hidden)
            Assert.True(main.Enabled)
            Assert.Equal("No", ResetSimulation)
            Assert.True(page.RadioButton5.Checked)
            Assert.Equal(400, page.NumericUpDown7c.Value)
            Assert.Equal(40, page.NumericUpDown8.Value)
            Assert.Equal(4, page.NumericUpDown9.Value)
            Assert.Equal(2, page.NumericUpDown62.Value)
            Assert.Equal(1.5D, page.NumericUpDown3.Value)
            Assert.False(page.CheckBox4.Checked)
            Assert.True(page.RadioButton6.Checked)
            Assert.Equal(Drawing.SystemColors.ControlText, page.NumericUpDown12.ForeColor)
        Finally
            Restore()
        End Try
    End Sub

    ' A formula changed by the user, an Add/Subtract box by its arrows or a net-result amount
    ' included, is no longer the preset: the page switches to User Setup.
    <Fact>
    Public Sub ResultFormulaChangesSwitchToUserSetup()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form13
        Dim bySign, byAmount As Boolean
        ProgramStart.Visit(page, main.CalcWagersMenu,
            Sub()
                page.RadioButton4.Checked = True
                page.DomainUpDown1.DownButton()
                bySign = page.RadioButton5.Checked And page.DomainUpDown1.Text = "Subtract"
                page.RadioButton4.Checked = True
                page.NumericUpDown2.Value = 3
                byAmount = page.RadioButton5.Checked
            End Sub, "ButtonCancel")
        Assert.True(bySign)
        Assert.True(byAmount)
    End Sub

    ' Above the MAXIMUM BET the session ends (next hand START BET) unless the maximum is to be kept
    ' until the awaited result; then it is kept through further losses and left on a gain.
    <Fact>
    Public Sub ResultBetAboveMaximumEndsSessionOrIsHeld()
        Dim page = Forms.Form13
        Try
            ResultRules(Sub()
                            page.RadioButton1.Checked = True
                            page.NumericUpDown8.Value = 30
                            page.NumericUpDown9.Value = 10
                        End Sub)
            Assert.Equal(20, ProgramStart.NextBet(-10, -10))
            Assert.Equal(10, ProgramStart.NextBet(-20, -30))
            Assert.Equal("END OF SESSION. CALC BET > MAX BET", BetSessionEnd)

            ResultRules(Sub() page.MaxBetTilGainCheckBox.Checked = True)
            ProgramStart.NextBet(-10, -10)
            Assert.Equal(30, ProgramStart.NextBet(-20, -30))
            Assert.Equal(30, ProgramStart.NextBet(-30, -60))
            Assert.Equal("", BetSessionEnd)
            Assert.Equal(10, ProgramStart.NextBet(30, -30))
        Finally
            Restore()
        End Try
    End Sub

    ' Below the MINIMUM BET the START BET is wagered, or the MINIMUM BET until the next loss.
    <Fact>
    Public Sub ResultBetBelowMinimumGoesToStartOrIsHeld()
        Dim page = Forms.Form13
        Try
            ResultRules(Sub()
                            page.NumericUpDown8.Value = 100
                            page.NumericUpDown62.Value = 5
                            page.NumericUpDown9.Value = 8
                            page.RadioButton3.Checked = True          'D'Alembert: 8 less 8 after a gain
                        End Sub)
            Assert.Equal(8, ProgramStart.NextBet(8, 8))

            ResultRules(Sub() page.MinBetTilLossCheckBox.Checked = True)
            Assert.Equal(5, ProgramStart.NextBet(8, 8))
            Assert.Equal(5, ProgramStart.NextBet(5, 13))
            Assert.Equal(13, ProgramStart.NextBet(-5, 8))
        Finally
            Restore()
        End Try
    End Sub

    ' The loss limit and profit goal caps hold every next bet, whatever the last result, a held
    ' MAXIMUM BET included, so that its result cannot take the session past either; rounding
    ' comes after the caps.
    <Fact>
    Public Sub ResultCapsEveryNextBetThenRounding()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form13
        Try
            main.SessionLLNumUpDown.Value = 60
            main.SessionPGNumUpDown.Value = 15
            ResultRules(Sub()
                            page.RadioButton1.Checked = True          'Martingale, then 2 x bet after a gain
                            page.NumericUpDown4.Value = 2
                            page.NumericUpDown6.Value = 0
                            page.NumericUpDown8.Value = 25
                            page.NumericUpDown9.Value = 15
                            page.MaxBetTilGainCheckBox.Checked = True
                            page.CheckBox1.Checked = True
                            page.CheckBox2.Checked = True
                            page.CheckBox3.Checked = True
                        End Sub)
            Assert.Equal(25, ProgramStart.NextBet(-15, -15))          '30 is held at the maximum
            Assert.Equal(20, ProgramStart.NextBet(-25, -40))          'losing 25 would pass -60

            ResultRules(Sub() page.MaxBetTilGainCheckBox.Checked = False)
            Assert.Equal(3, ProgramStart.NextBet(-15, 12))            'after a loss, winning 30 would pass 15
            Assert.Equal(3, ProgramStart.NextBet(3, -57.5))           'after a gain, 6 is capped to 2.5, rounded up
            page.CheckBox4.Checked = True
            Assert.False(page.CheckBox3.Checked)
            Assert.Equal(2, ProgramStart.NextBet(3, -57.5))           'rounded down
        Finally
            Restore()
        End Try
    End Sub

    ' Oscar's Grind keeps the bet after a loss, adds a START BET after a gain and starts again once
    ' the series is up one START BET.
    <Fact>
    Public Sub ResultOscarsGrindRestartsWhenSeriesIsUp()
        Dim page = Forms.Form13
        Try
            ResultRules(Sub()
                            page.NumericUpDown9.Value = 2
                            page.RadioButton4.Checked = True
                        End Sub)
            Assert.Equal(2, ProgramStart.NextBet(-2, -2))
            Assert.Equal(4, ProgramStart.NextBet(2, 0))
            Assert.Equal(2, ProgramStart.NextBet(4, 4))
        Finally
            Restore()
        End Try
    End Sub

    ' Form18: Finished selects Calculated on Balance for a new simulation; the bet is 1 x the session
    ' loss + 2 while behind and 0.5 x the session gain + 1 while ahead.
    <Fact>
    Public Sub BalancePageFinishedSelectsItAndBetsFollowProgress()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form18
        Try
            ProgramStart.Visit(page, main.BalanceDependentMenu,
                Sub()
                    page.BankrollForm18UpDown.Value = 500
                    page.MaxBetForm18UpDown.Value = 50
                    page.StartBetForm18UpDown.Value = 2
                    page.DeficitMultUpDown.Value = 1
                    page.DeficitIncrementUpDown.Value = 2
                    page.GainMultUpDown.Value = 0.5D
                End Sub, "ButtonFinished")

            Assert.True(main.RadioButton5.Checked)
            Assert.Equal("CalcOnBalance", BetStrategyToUse)
            Assert.Equal(500, BALANCE)
            Assert.Equal(2, BETHAND1)
            Assert.Equal(4, ProgramStart.NextBet(-2, -2))
            Assert.Equal(2, ProgramStart.NextBet(4, 2))
            Assert.Equal("", BetSessionEnd)
        Finally
            ProgramStart.ResetPage(page, main.BalanceDependentMenu)
        End Try
    End Sub

    ' Form18: with neither rounding box ticked, a bet the loss limit caps below the MINIMUM BET
    ' stands; a bet above the MAXIMUM BET ends the session.
    <Fact>
    Public Sub BalanceCappedBetStandsBelowMinimumAndAboveMaximumEndsSession()
        Dim main = ProgramStart.Run()
        Dim page = Forms.Form18
        Try
            main.SessionLLNumUpDown.Value = 30
            ProgramStart.Visit(page, main.BalanceDependentMenu,
                Sub()
                    page.MaxBetForm18UpDown.Value = 20
                    page.StartBetForm18UpDown.Value = 5
                    page.MinBetForm18UpDown.Value = 5
                    page.DeficitMultUpDown.Value = 1
                    page.DeficitIncrementUpDown.Value = 0
                    page.CheckBox1.Checked = True
                End Sub, "ButtonFinished")
            Assert.Equal(5, BETHAND1)
            Assert.Equal(12, ProgramStart.NextBet(-5, -12))
            Assert.Equal(3, ProgramStart.NextBet(-12, -27))      'capped to -27 + 30 = 3
            page.CheckBox1.Checked = False
            Assert.Equal(5, ProgramStart.NextBet(-5, -25))
            Assert.Equal("END OF SESSION. CALC BET > MAX BET", BetSessionEnd)
        Finally
            main.SessionLLNumUpDown.Value = 10
            ProgramStart.ResetPage(page, main.BalanceDependentMenu)
        End Try
    End Sub

End Class
