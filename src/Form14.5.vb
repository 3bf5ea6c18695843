' Runs the blackjack simulation from Timer1 in one of two modes: batch runs counted by
' SimulationCount when RadioButton1 is checked, or a paced hand-by-hand mode counted by HandCount.
' Each tick either advances the game through SIMULATIONstepTHRU or, once a stop condition or the
' limit is reached, ends the run. Ending the run stops the timer, restores the counter and
' re-enables the menus and controls. Button9 stops a run early by saving the current count in
' SimStopCount, pushing the counter to SimulationLimit and setting SimStop, so the next tick takes
' the end-of-run path. Shared state such as BALANCE, HANDNU, NewHand and the InfoLab64/InfoLab66
' status texts links the ticks to the stepping routine.
Imports System.Windows.Forms.DataVisualization.Charting
Partial Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick either ends the run or steps it once, so at most one step of SIMULATIONstepTHRU
    ''' runs per timer interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim x, y As Integer
        ' Both branches follow the same shape: stop checks, then an end-of-run block, then an Else
        ' that steps the simulation.
        If RadioButton1.Checked = True Then 'user selected simulation run by hand count
            ' Stop conditions are only tested between hands, when NewHand is "Yes"; any match sets
            ' NewHand to "No" and jumps straight into the end-of-run block, even if the count is
            ' below SimulationLimit.
            If NewHand = "Yes" Then
                ' With CheckBox3 checked, a balance of zero or less ends the run and writes the
                ' status text that later keeps Button1 disabled.
                If CheckBox3.Checked = True And BALANCE <= 0 Then
                    NewHand = "No"
                    InfoLab64.Text = "BANKROLL DEPLETED"
                    InfoLab64.ForeColor = Color.Red
                    GoTo STOPTIME
                End If
                ' These checks read status texts written outside this handler, so each string must
                ' match the one that writer uses exactly, or the stop is missed.
                If SessionEndStopCheckBox.Checked = True And InfoLab64.Text = "END OF SESSION. CALC BET > MAX BET" Then
                    NewHand = "No"
                    GoTo STOPTIME
                End If
                If SessionEndStopCheckBox.Checked = True And InfoLab64.Text = "END OF SESSION. MAX HANDS DEALT" Then
                    NewHand = "No"
                    GoTo STOPTIME
                End If
                If CheckBox2.Checked = True And InfoLab64.Text = "LOSS LIMIT REACHED" Then
                    NewHand = "No"
                    GoTo STOPTIME
                End If
                If CheckBox5.Checked = True And InfoLab64.Text = "PROFIT GOAL REACHED" Then
                    NewHand = "No"
                    GoTo STOPTIME
                End If
                If RunCntReachedCheckBox.Checked = True And InfoLab64.Text = "MAXIMUM RUN COUNT OF LOSSES" Then
                    NewHand = "No"
                    GoTo STOPTIME
                End If
                If RunCntReachedCheckBox.Checked = True And InfoLab64.Text = "MAXIMUM RUN COUNT OF GAINS" Then
                    NewHand = "No"
                    GoTo STOPTIME
                End If
                If SessionEndStopCheckBox.Checked = True And InfoLab64.Text = "SESSION END. BALANCE OUTSIDE RANGE" Then
                    NewHand = "No"
                    GoTo STOPTIME
                End If
                ' The minimum and maximum bet checks read InfoLab66 rather than InfoLab64.
                If CheckBox4.Checked = True And InfoLab66.Text = "MINIMUM BET WAGERED" Then
                    NewHand = "No"
                    GoTo STOPTIME
                End If
                If CheckBox6.Checked = True And InfoLab66.Text = "MAXIMUM BET WAGERED" Then
                    NewHand = "No"
                    GoTo STOPTIME
                End If
            End If
            ' Reached either when the count hits SimulationLimit or by a GoTo from the checks
            ' above; Button9 forces this case by setting SimulationCount to SimulationLimit.
            If SimulationCount >= SimulationLimit Then
STOPTIME:       '############ END OF SIMULATION #############################################
                ' Disabling the timer first keeps further ticks from stepping the simulation while
                ' the form is reset.
                Timer1.Enabled = False
                Button9.Enabled = False
                Button9.BackColor = Color.PaleGoldenrod
                SimComplete = "Yes"
                ExportDataButton.Enabled = True
                ' In this mode the hand and session result writers are closed here, at the end of
                ' the run.
                If RadioButton1.Checked = True Then
                    DealtHandResultsWriter.Close()
                    SessionResultsWriter.Close()
                End If
                GainLossExportMenu.Enabled = True
                BetStrategyQuestion.Enabled = True
                DelayQuestion.Enabled = True
                ModeQuestion.Enabled = True
                SessionQuestion.Enabled = True
                GraphOptionsQuestion.Enabled = True
                ExportQuestion.Enabled = True
                RepeatSequenceCards.Enabled = True
                GameRulesMenu.Enabled = True
                GameRulesToolStrip.Enabled = True
                DealtHandMenu.Enabled = True
                DealtHandToolStrip1.Enabled = True
                DealtHandAfterHitMenu.Enabled = True
                DealtHandAfterHitToolStrip1.Enabled = True
                ' The split-hand menus stay disabled when RadioButton8 on Form2 is checked and are
                ' enabled otherwise; the same rule is repeated in the other branch and in
                ' Button9_Click.
                If Form2.RadioButton8.Checked = True Then
                    SplitHandMenu.Enabled = False
                    SplitHandToolStrip1.Enabled = False
                    SplitHandAfterHitMenu.Enabled = False
                    SplitHandAfterHitToolStrip1.Enabled = False
                Else
                    SplitHandMenu.Enabled = True
                    SplitHandToolStrip1.Enabled = True
                    SplitHandAfterHitMenu.Enabled = True
                    SplitHandAfterHitToolStrip1.Enabled = True
                End If
                ImportMenu.Enabled = True
                ImportToolStrip.Enabled = True
                SaveMenu.Enabled = True
                SaveToolStrip.Enabled = True
                AdjustBettingToolStrip.Enabled = True
                AdjustPlayToolStrip1.Enabled = True
                BasicStrategyToolStrip1.Enabled = True
                SetBasicStrategyMenu.Enabled = True
                BettingStrategyMenu.Enabled = True
                PlayStrategyMenu.Enabled = True
                ' After a Button9 stop the counter goes back to the count reached before the stop;
                ' after a normal finish it restarts at 0.
                If SimStop = "Yes" Then
                    SimulationCount = SimStopCount
                Else
                    SimulationCount = 0
                End If
                Button6.Enabled = True
                RadioButton1.Enabled = True
                RadioButton2.Enabled = True
                RadioButton3.Enabled = True
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                BalanceDevStratRadioButton.Enabled = True
                GainLossRunStratRadioButton.Enabled = True
                LongRunPreSetBetStrategy.Enabled = True
                ' Button1 stays disabled after a forced stop, a depleted bankroll, or once HANDNU
                ' exceeds 1,000,000 with GraphAfterRun checked or 100,000 without it.
                If ForceStop = "Yes" Or InfoLab64.Text = "BANKROLL DEPLETED" Or (HANDNU > 1000000 And GraphAfterRun.Checked = True) Or (HANDNU > 100000 And GraphAfterRun.Checked = False) Then
                    Button1.Enabled = False
                Else
                    Button1.Enabled = True
                End If
                ' With GraphAfterRun checked, the balances are only buffered during the run and
                ' drawn here in one pass; after a Button9 stop the plot is skipped.
                If GraphAfterRun.Checked = True Then
                    If SimStop = "No" Then
                        ' Plots the last SimulationLimit buffered balances ending at HANDNU - 1;
                        ' for example, with SimulationLimit 100 and HANDNU 1100 it adds
                        ' ChartBalance(1000) through ChartBalance(1099).
                        For x = HANDNU - SimulationLimit To HANDNU - 1
                            Chart2.Series("Series2").Points.AddY(ChartBalance(x))
                        Next
                        'update session end balances chart 
                        For y = SessionsNextPlot To SessionCurrent - 1
                            SessionBalancesChart.Series("Series2").Points.AddY(SessionEndBal(y))
                        Next
                        ' Records where the next batch of session plots must start, so later runs
                        ' don't plot the same sessions twice.
                        SessionsNextPlot = SessionCurrent
                    End If
                End If
            Else
                SIMULATIONstepTHRU()
                ' SimulationCount only advances once HandCount is above zero.
                If HandCount > 0 Then
                    SimulationCount = SimulationCount + 1
                    If GraphAfterRun.Checked = False Then
                        ' Without GraphAfterRun the chart is drawn live, one point per counted
                        ' tick.
                        Chart2.Series("Series2").Points.AddY(BALANCE)
                        ' A new session has begun when SessionCurrent reaches
                        ' SessionsNextPlotRunning, so the previous session's end balance is
                        ' plotted and the marker moves on by one.
                        If SessionCurrent > 1 And SessionsNextPlotRunning = SessionCurrent Then
                            SessionBalancesChart.Series("Series2").Points.AddY(SessionEndBal(SessionCurrent - 1))
                            SessionsNextPlotRunning = SessionsNextPlotRunning + 1
                        End If
                    Else
                        ' Only HANDNU values up to 1,000,001 are buffered, storing at index HANDNU
                        ' - 1; for example, hand 5 goes to ChartBalance(4).
                        If HANDNU < 1000002 Then
                            ChartBalance(HANDNU - 1) = BALANCE
                        End If
                    End If
                End If
            End If
        Else
            ' Maps the track bar to a delay in seconds; value 0 gives about 5.833 s (5833 ms) and
            ' value 60 gives 5.833167 - 4.99896 = 0.834207 s, which becomes 834 ms.
            TickInterval = 5.833167 - (0.083316 * TrackBar1.Value)
            Timer1.Interval = CInt(TickInterval * 1000)
            If NewHand = "Yes" Then
                If CheckBox3.Checked = True And BALANCE <= 0 Then
                    NewHand = "No"
                    InfoLab64.Text = "BANKROLL DEPLETED"
                    InfoLab64.ForeColor = Color.Red
                    GoTo STOPTIMEModeHand
                End If
                If SessionEndStopCheckBox.Checked = True And InfoLab64.Text = "END OF SESSION. CALC BET > MAX BET" Then
                    NewHand = "No"
                    GoTo STOPTIMEModeHand
                End If
                If SessionEndStopCheckBox.Checked = True And InfoLab64.Text = "END OF SESSION. MAX HANDS DEALT" Then
                    NewHand = "No"
                    GoTo STOPTIMEModeHand
                End If
                If CheckBox2.Checked = True And InfoLab64.Text = "LOSS LIMIT REACHED" Then
                    NewHand = "No"
                    GoTo STOPTIMEModeHand
                End If
                If CheckBox5.Checked = True And InfoLab64.Text = "PROFIT GOAL REACHED" Then
                    NewHand = "No"
                    GoTo STOPTIMEModeHand
                End If
                If RunCntReachedCheckBox.Checked = True And InfoLab64.Text = "MAXIMUM RUN COUNT OF LOSSES" Then
                    NewHand = "No"
                    GoTo STOPTIMEModeHand
                End If
                If RunCntReachedCheckBox.Checked = True And InfoLab64.Text = "MAXIMUM RUN COUNT OF GAINS" Then
                    NewHand = "No"
                    GoTo STOPTIMEModeHand
                End If
                If SessionEndStopCheckBox.Checked = True And InfoLab64.Text = "SESSION END. BALANCE OUTSIDE RANGE" Then
                    NewHand = "No"
                    GoTo STOPTIMEModeHand
                End If
                If CheckBox4.Checked = True And InfoLab66.Text = "MINIMUM BET WAGERED" Then
                    NewHand = "No"
                    GoTo STOPTIMEModeHand
                End If
                If CheckBox6.Checked = True And InfoLab66.Text = "MAXIMUM BET WAGERED" Then
                    NewHand = "No"
                    GoTo STOPTIMEModeHand
                End If
                ' This extra check, present only in this mode, pauses after each dealt hand when
                ' StopAfterDealtHandCheckbox is checked.
                If HandCount > 0 And StopAfterDealtHandCheckbox.Checked = True Then
                    NewHand = "No"
                    GoTo STOPTIMEModeHand
                End If
            End If
            ' Counts hands rather than simulation steps; Button9 forces this case by setting
            ' HandCount to SimulationLimit.
            If HandCount >= SimulationLimit Then
STOPTIMEModeHand:       '############ END OF SIMULATION #############################################
                Timer1.Enabled = False
                Button9.Enabled = False
                Button9.BackColor = Color.PaleGoldenrod
                SimComplete = "Yes"
                BetStrategyQuestion.Enabled = True
                DelayQuestion.Enabled = True
                ModeQuestion.Enabled = True
                SessionQuestion.Enabled = True
                GraphOptionsQuestion.Enabled = True
                ExportQuestion.Enabled = True
                RepeatSequenceCards.Enabled = True
                GameRulesMenu.Enabled = True
                GameRulesToolStrip.Enabled = True
                DealtHandMenu.Enabled = True
                DealtHandToolStrip1.Enabled = True
                DealtHandAfterHitMenu.Enabled = True
                DealtHandAfterHitToolStrip1.Enabled = True
                If Form2.RadioButton8.Checked = True Then
                    SplitHandMenu.Enabled = False
                    SplitHandToolStrip1.Enabled = False
                    SplitHandAfterHitMenu.Enabled = False
                    SplitHandAfterHitToolStrip1.Enabled = False
                Else
                    SplitHandMenu.Enabled = True
                    SplitHandToolStrip1.Enabled = True
                    SplitHandAfterHitMenu.Enabled = True
                    SplitHandAfterHitToolStrip1.Enabled = True
                End If
                ImportMenu.Enabled = True
                ImportToolStrip.Enabled = True
                SaveMenu.Enabled = True
                SaveToolStrip.Enabled = True
                AdjustBettingToolStrip.Enabled = True
                AdjustPlayToolStrip1.Enabled = True
                BasicStrategyToolStrip1.Enabled = True
                SetBasicStrategyMenu.Enabled = True
                BettingStrategyMenu.Enabled = True
                PlayStrategyMenu.Enabled = True
                ' HandCount is restored or reset the same way SimulationCount is in the batch
                ' branch.
                If SimStop = "Yes" Then
                    HandCount = SimStopCount
                Else
                    HandCount = 0
                End If
                Button6.Enabled = True
                RadioButton1.Enabled = True
                RadioButton2.Enabled = True
                RadioButton3.Enabled = True
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                BalanceDevStratRadioButton.Enabled = True
                GainLossRunStratRadioButton.Enabled = True
                LongRunPreSetBetStrategy.Enabled = True
                ' Unlike the batch branch, this mode closes no writers, enables no export controls
                ' and has a single HANDNU limit of 100,000 for Button1.
                If ForceStop = "Yes" Or InfoLab64.Text = "BANKROLL DEPLETED" Or HANDNU > 100000 Then
                    Button1.Enabled = False
                Else
                    Button1.Enabled = True
                End If
            Else
                ' In this mode every tick that does not end the run steps the game once, with no
                ' chart update here.
                SIMULATIONstepTHRU()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stops a run without disabling Timer1 itself; the next tick sees the counter at
    ''' SimulationLimit and runs the end-of-run block.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        BetStrategyQuestion.Enabled = True
        DelayQuestion.Enabled = True
        ModeQuestion.Enabled = True
        SessionQuestion.Enabled = True
        GraphOptionsQuestion.Enabled = True
        ExportQuestion.Enabled = True
        ' Copies the chosen strategy into BetStrategyUsing and sets CardSimulation from
        ' HandStepThru: "No" stays "No" and any other value gives "Yes".
        BetStrategyUsing = BetStrategyToUse
        If HandStepThru = "No" Then
            CardSimulation = "No"
        Else
            CardSimulation = "Yes"
        End If
        If RadioButton1.Checked = True Then
            ' Focus moves off Button9 before it is disabled below.
            Label10.Focus()
            ' The count reached is saved in SimStopCount so the end-of-run block can restore it,
            ' and the counter is set to the limit to trigger that block.
            SimStopCount = SimulationCount
            SimulationCount = SimulationLimit
        Else
            TrackBar1.Focus()
            SimStopCount = HandCount
            HandCount = SimulationLimit
        End If
        ' SimStop set to "Yes" makes the tick restore the saved count and skip the buffered chart
        ' plot.
        SimStop = "Yes"
        RepeatSequenceCards.Enabled = True
        GameRulesMenu.Enabled = True
        GameRulesToolStrip.Enabled = True
        DealtHandMenu.Enabled = True
        DealtHandToolStrip1.Enabled = True
        DealtHandAfterHitMenu.Enabled = True
        DealtHandAfterHitToolStrip1.Enabled = True
        If Form2.RadioButton8.Checked = True Then
            SplitHandMenu.Enabled = False
            SplitHandToolStrip1.Enabled = False
            SplitHandAfterHitMenu.Enabled = False
            SplitHandAfterHitToolStrip1.Enabled = False
        Else
            SplitHandMenu.Enabled = True
            SplitHandToolStrip1.Enabled = True
            SplitHandAfterHitMenu.Enabled = True
            SplitHandAfterHitToolStrip1.Enabled = True
        End If
        ImportMenu.Enabled = True
        ImportToolStrip.Enabled = True
        SaveMenu.Enabled = True
        SaveToolStrip.Enabled = True
        AdjustBettingToolStrip.Enabled = True
        AdjustPlayToolStrip1.Enabled = True
        BasicStrategyToolStrip1.Enabled = True
        SetBasicStrategyMenu.Enabled = True
        BettingStrategyMenu.Enabled = True
        PlayStrategyMenu.Enabled = True
        Button9.Enabled = False
        Button9.BackColor = Color.PaleGoldenrod
        Button6.Enabled = True
        ' Button1 is enabled here, but the end-of-run block on the next tick may disable it again
        ' under its own conditions.
        Button1.Enabled = True
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        RadioButton3.Enabled = True
        RadioButton4.Enabled = True
        RadioButton5.Enabled = True
        BalanceDevStratRadioButton.Enabled = True
        GainLossRunStratRadioButton.Enabled = True
        LongRunPreSetBetStrategy.Enabled = True
        ' Export controls are disabled here, but in batch mode the end-of-run block that follows
        ' re-enables them.
        ExportDataButton.Enabled = False
        GainLossExportMenu.Enabled = False
    End Sub

End Class
