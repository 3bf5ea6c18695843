' A WinForms settings page for a betting strategy built around numbered deviation steps. It holds
' radio buttons, a bankroll and start bet, fifteen positive and fifteen negative deviation
' spinners, and eight initial-bet spinners on each side. Each time the page is shown, it copies
' every spinner's value, plus the deviation spinners' Minimum and Maximum, into In-prefixed
' variables declared outside this class. Reset restores fixed defaults. Finished sets string flags
' read elsewhere, remembers the window position for the next opening, hides the page and selects
' the matching strategy option on Form14.
Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Shown event, not only the first, because Finished hides this form rather than
    ''' closing it. The snapshot below is therefore retaken each time the page reappears.
    ''' </summary>
    Private Sub Form19_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' The program's flags are the strings "Yes" and "No", not Booleans. When the user guide
        ' was opened earlier, Form10 is made visible again and focus is then handed back to this
        ' form so it stays the active window.
        If UserGuideOpened = "Yes" Then
            Form10.Visible = True
            Me.Focus()
        End If

        ' ToStrategyPageFirstTime is set to "No" and NextFormLocation is saved by
        ' ButtonFinished_Click. From the second showing on, the page reopens where the user last
        ' left it; on the first showing the form keeps its own starting position.
        If ToStrategyPageFirstTime = "No" Then
            Me.Location = NextFormLocation
        End If
        ' Records the current choices as they stand on entry, starting with the four radio
        ' buttons, bankroll and start bet.
        InRadioButton1Set = Me.RadioButton1.Checked
        InRadioButton2Set = Me.RadioButton2.Checked
        InRadioButton3Set = Me.RadioButton3.Checked
        InRadioButton4Set = Me.RadioButton4.Checked
        InBankForm19 = Me.BankrollForm19UpDown.Value
        InStartBetForm19 = Me.StartBetForm19UpDown.Value

        ' The deviation spinners' bounds are recorded as well as their values, because
        ' ButtonReset_Click changes Minimum on the positive spinners and Maximum on the negative
        ' ones. A value snapshot without its bounds would not describe the page fully.
        InDeviationPos1Min = Me.DeviationUpDown1.Minimum
        InDeviationPos2Min = Me.DeviationUpDown2.Minimum
        InDeviationPos3Min = Me.DeviationUpDown3.Minimum
        InDeviationPos4Min = Me.DeviationUpDown4.Minimum
        InDeviationPos5Min = Me.DeviationUpDown5.Minimum
        InDeviationPos6Min = Me.DeviationUpDown6.Minimum
        InDeviationPos7Min = Me.DeviationUpDown7.Minimum
        InDeviationPos8Min = Me.DeviationUpDown8.Minimum
        InDeviationPos9Min = Me.DeviationUpDown9.Minimum
        InDeviationPos10Min = Me.DeviationUpDown10.Minimum
        InDeviationPos11Min = Me.DeviationUpDown11.Minimum
        InDeviationPos12Min = Me.DeviationUpDown12.Minimum
        InDeviationPos13Min = Me.DeviationUpDown13.Minimum
        InDeviationPos14Min = Me.DeviationUpDown14.Minimum
        InDeviationPos15Min = Me.DeviationUpDown15.Minimum


        InDeviationPos1Max = Me.DeviationUpDown1.Maximum
        InDeviationPos2Max = Me.DeviationUpDown2.Maximum
        InDeviationPos3Max = Me.DeviationUpDown3.Maximum
        InDeviationPos4Max = Me.DeviationUpDown4.Maximum
        InDeviationPos5Max = Me.DeviationUpDown5.Maximum
        InDeviationPos6Max = Me.DeviationUpDown6.Maximum
        InDeviationPos7Max = Me.DeviationUpDown7.Maximum
        InDeviationPos8Max = Me.DeviationUpDown8.Maximum
        InDeviationPos9Max = Me.DeviationUpDown9.Maximum
        InDeviationPos10Max = Me.DeviationUpDown10.Maximum
        InDeviationPos11Max = Me.DeviationUpDown11.Maximum
        InDeviationPos12Max = Me.DeviationUpDown12.Maximum
        InDeviationPos13Max = Me.DeviationUpDown13.Maximum
        InDeviationPos14Max = Me.DeviationUpDown14.Maximum
        InDeviationPos15Max = Me.DeviationUpDown15.Maximum

        ' Positive deviation values and the eight positive initial bets are recorded. There are
        ' fifteen deviation steps but only eight initial-bet spinners.
        InDeviationPos1 = Me.DeviationUpDown1.Value
        InDeviationPos2 = Me.DeviationUpDown2.Value
        InDeviationPos3 = Me.DeviationUpDown3.Value
        InDeviationPos4 = Me.DeviationUpDown4.Value
        InDeviationPos5 = Me.DeviationUpDown5.Value
        InDeviationPos6 = Me.DeviationUpDown6.Value
        InDeviationPos7 = Me.DeviationUpDown7.Value
        InDeviationPos8 = Me.DeviationUpDown8.Value
        InDeviationPos9 = Me.DeviationUpDown9.Value
        InDeviationPos10 = Me.DeviationUpDown10.Value
        InDeviationPos11 = Me.DeviationUpDown11.Value
        InDeviationPos12 = Me.DeviationUpDown12.Value
        InDeviationPos13 = Me.DeviationUpDown13.Value
        InDeviationPos14 = Me.DeviationUpDown14.Value
        InDeviationPos15 = Me.DeviationUpDown15.Value
        InInitialBetPos1 = Me.InitialBetUpDown1.Value
        InInitialBetPos2 = Me.InitialBetUpDown2.Value
        InInitialBetPos3 = Me.InitialBetUpDown3.Value
        InInitialBetPos4 = Me.InitialBetUpDown4.Value
        InInitialBetPos5 = Me.InitialBetUpDown5.Value
        InInitialBetPos6 = Me.InitialBetUpDown6.Value
        InInitialBetPos7 = Me.InitialBetUpDown7.Value
        InInitialBetPos8 = Me.InitialBetUpDown8.Value

        ' The negative side mirrors the positive side, recording its Minimum, Maximum and Value
        ' for each of the fifteen spinners.
        InDeviationNeg1Min = Me.DeviationUpDownNeg1.Minimum
        InDeviationNeg2Min = Me.DeviationUpDownNeg2.Minimum
        InDeviationNeg3Min = Me.DeviationUpDownNeg3.Minimum
        InDeviationNeg4Min = Me.DeviationUpDownNeg4.Minimum
        InDeviationNeg5Min = Me.DeviationUpDownNeg5.Minimum
        InDeviationNeg6Min = Me.DeviationUpDownNeg6.Minimum
        InDeviationNeg7Min = Me.DeviationUpDownNeg7.Minimum
        InDeviationNeg8Min = Me.DeviationUpDownNeg8.Minimum
        InDeviationNeg9Min = Me.DeviationUpDownNeg9.Minimum
        InDeviationNeg10Min = Me.DeviationUpDownNeg10.Minimum
        InDeviationNeg11Min = Me.DeviationUpDownNeg11.Minimum
        InDeviationNeg12Min = Me.DeviationUpDownNeg12.Minimum
        InDeviationNeg13Min = Me.DeviationUpDownNeg13.Minimum
        InDeviationNeg14Min = Me.DeviationUpDownNeg14.Minimum
        InDeviationNeg15Min = Me.DeviationUpDownNeg15.Minimum

        InDeviationNeg1Max = Me.DeviationUpDownNeg1.Maximum
        InDeviationNeg2Max = Me.DeviationUpDownNeg2.Maximum
        InDeviationNeg3Max = Me.DeviationUpDownNeg3.Maximum
        InDeviationNeg4Max = Me.DeviationUpDownNeg4.Maximum
        InDeviationNeg5Max = Me.DeviationUpDownNeg5.Maximum
        InDeviationNeg6Max = Me.DeviationUpDownNeg6.Maximum
        InDeviationNeg7Max = Me.DeviationUpDownNeg7.Maximum
        InDeviationNeg8Max = Me.DeviationUpDownNeg8.Maximum
        InDeviationNeg9Max = Me.DeviationUpDownNeg9.Maximum
        InDeviationNeg10Max = Me.DeviationUpDownNeg10.Maximum
        InDeviationNeg11Max = Me.DeviationUpDownNeg11.Maximum
        InDeviationNeg12Max = Me.DeviationUpDownNeg12.Maximum
        InDeviationNeg13Max = Me.DeviationUpDownNeg13.Maximum
        InDeviationNeg14Max = Me.DeviationUpDownNeg14.Maximum
        InDeviationNeg15Max = Me.DeviationUpDownNeg15.Maximum

        InDeviationNeg1 = Me.DeviationUpDownNeg1.Value
        InDeviationNeg2 = Me.DeviationUpDownNeg2.Value
        InDeviationNeg3 = Me.DeviationUpDownNeg3.Value
        InDeviationNeg4 = Me.DeviationUpDownNeg4.Value
        InDeviationNeg5 = Me.DeviationUpDownNeg5.Value
        InDeviationNeg6 = Me.DeviationUpDownNeg6.Value
        InDeviationNeg7 = Me.DeviationUpDownNeg7.Value
        InDeviationNeg8 = Me.DeviationUpDownNeg8.Value
        InDeviationNeg9 = Me.DeviationUpDownNeg9.Value
        InDeviationNeg10 = Me.DeviationUpDownNeg10.Value
        InDeviationNeg11 = Me.DeviationUpDownNeg11.Value
        InDeviationNeg12 = Me.DeviationUpDownNeg12.Value
        InDeviationNeg13 = Me.DeviationUpDownNeg13.Value
        InDeviationNeg14 = Me.DeviationUpDownNeg14.Value
        InDeviationNeg15 = Me.DeviationUpDownNeg15.Value
        ' The eight negative-side initial bets complete the snapshot.
        InInitialBetNeg1 = Me.InitialBetUpDownNeg1.Value
        InInitialBetNeg2 = Me.InitialBetUpDownNeg2.Value
        InInitialBetNeg3 = Me.InitialBetUpDownNeg3.Value
        InInitialBetNeg4 = Me.InitialBetUpDownNeg4.Value
        InInitialBetNeg5 = Me.InitialBetUpDownNeg5.Value
        InInitialBetNeg6 = Me.InitialBetUpDownNeg6.Value
        InInitialBetNeg7 = Me.InitialBetUpDownNeg7.Value
        InInitialBetNeg8 = Me.InitialBetUpDownNeg8.Value
    End Sub

    ''' <summary>
    ''' Hovering turns the button SpringGreen and shows its tip label; MouseLeave below puts both
    ''' back.
    ''' </summary>
    Private Sub ButtonFinished_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFinished.MouseHover
        Me.ButtonFinished.BackColor = Color.SpringGreen
        Me.FinishedTip.Visible = True
    End Sub

    Private Sub ButtonFinished_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFinished.MouseLeave
        Me.ButtonFinished.BackColor = Color.LightSteelBlue
        Me.FinishedTip.Visible = False
    End Sub


    ''' <summary>
    ''' Finishing confirms the page without closing it. ResetSimulation and ToSimulationFrom are
    ''' string flags for the simulation code, and the saved location and "No" first-time flag make
    ''' Form19_Shown reopen the page in the same place.
    ''' </summary>
    Private Sub ButtonFinished_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFinished.Click
        ResetSimulation = "Yes"
        ToSimulationFrom = "InSim"
        NextFormLocation = Me.Location
        ' The question help panel is hidden so it is not left showing once this page is gone.
        Question1HelpPanel.Visible = False
        ToStrategyPageFirstTime = "No"
        ' Focus is requested on Label6 before the form hides, as in ButtonReset_Click.
        Me.Label6.Focus()
        Me.Hide()
        ' After hiding, Form14's BalanceDevStratRadioButton is checked and Label57 is enabled,
        ' marking this strategy as the one chosen there.
        Form14.BalanceDevStratRadioButton.Checked = True
        Form14.Label57.Enabled = True
    End Sub


    ''' <summary>
    ''' Reset uses its own colour pair: Fuchsia while hovered, Violet after the mouse leaves.
    ''' </summary>
    Private Sub ButtonReset_MouseHover1(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonReset.MouseHover
        Me.ResetTip.Visible = True
        Me.ButtonReset.BackColor = Color.Fuchsia
    End Sub

    Private Sub ButtonReset_MouseLeave1(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonReset.MouseLeave
        Me.ResetTip.Visible = False
        Me.ButtonReset.BackColor = Color.Violet
    End Sub


    ''' <summary>
    ''' Restores the default strategy: radio buttons 1 and 3 checked, bankroll 100 and start bet 1.
    ''' </summary>
    Private Sub ButtonReset_Click(sender As System.Object, e As System.EventArgs) Handles ButtonReset.Click
        Me.RadioButton1.Checked = True
        Me.RadioButton2.Checked = False
        Me.RadioButton3.Checked = True
        Me.RadioButton4.Checked = False
        Me.BankrollForm19UpDown.Value = 100
        Me.StartBetForm19UpDown.Value = 1
        ' Each bound is set before its value, so every Value assignment falls inside the spinner's
        ' range. Deviation steps come in pairs: steps 1 and 2 start at 1, steps 3 and 4 at 2, and
        ' so on, until step 15 starts at 8. For example, DeviationUpDown15 gets Minimum 8 and then
        ' Value 8. Setting Minimum above the current Value makes the NumericUpDown raise Value to
        ' the new Minimum.
        Me.DeviationUpDown1.Minimum = 1
        Me.DeviationUpDown2.Minimum = 1
        Me.DeviationUpDown3.Minimum = 2
        Me.DeviationUpDown4.Minimum = 2
        Me.DeviationUpDown5.Minimum = 3
        Me.DeviationUpDown6.Minimum = 3
        Me.DeviationUpDown7.Minimum = 4
        Me.DeviationUpDown8.Minimum = 4
        Me.DeviationUpDown9.Minimum = 5
        Me.DeviationUpDown10.Minimum = 5
        Me.DeviationUpDown11.Minimum = 6
        Me.DeviationUpDown12.Minimum = 6
        Me.DeviationUpDown13.Minimum = 7
        Me.DeviationUpDown14.Minimum = 7
        Me.DeviationUpDown15.Minimum = 8
        ' Each positive deviation is placed exactly at its new minimum, so the user can raise it
        ' but not lower it below the default.
        Me.DeviationUpDown1.Value = 1
        Me.DeviationUpDown2.Value = 1
        Me.DeviationUpDown3.Value = 2
        Me.DeviationUpDown4.Value = 2
        Me.DeviationUpDown5.Value = 3
        Me.DeviationUpDown6.Value = 3
        Me.DeviationUpDown7.Value = 4
        Me.DeviationUpDown8.Value = 4
        Me.DeviationUpDown9.Value = 5
        Me.DeviationUpDown10.Value = 5
        Me.DeviationUpDown11.Value = 6
        Me.DeviationUpDown12.Value = 6
        Me.DeviationUpDown13.Value = 7
        Me.DeviationUpDown14.Value = 7
        Me.DeviationUpDown15.Value = 8
        ' Only the first initial bet defaults to 1; bets 2 to 8 are cleared to 0.
        Me.InitialBetUpDown1.Value = 1
        Me.InitialBetUpDown2.Value = 0
        Me.InitialBetUpDown3.Value = 0
        Me.InitialBetUpDown4.Value = 0
        Me.InitialBetUpDown5.Value = 0
        Me.InitialBetUpDown6.Value = 0
        Me.InitialBetUpDown7.Value = 0
        Me.InitialBetUpDown8.Value = 0
        ' The negative side mirrors the positive side using Maximum instead of Minimum. Steps 1
        ' and 2 are capped at -1, and so on down to step 15 capped at -8. Each value is then
        ' placed on its cap, so it can only be moved further below zero.
        Me.DeviationUpDownNeg1.Maximum = -1
        Me.DeviationUpDownNeg2.Maximum = -1
        Me.DeviationUpDownNeg3.Maximum = -2
        Me.DeviationUpDownNeg4.Maximum = -2
        Me.DeviationUpDownNeg5.Maximum = -3
        Me.DeviationUpDownNeg6.Maximum = -3
        Me.DeviationUpDownNeg7.Maximum = -4
        Me.DeviationUpDownNeg8.Maximum = -4
        Me.DeviationUpDownNeg9.Maximum = -5
        Me.DeviationUpDownNeg10.Maximum = -5
        Me.DeviationUpDownNeg11.Maximum = -6
        Me.DeviationUpDownNeg12.Maximum = -6
        Me.DeviationUpDownNeg13.Maximum = -7
        Me.DeviationUpDownNeg14.Maximum = -7
        Me.DeviationUpDownNeg15.Maximum = -8
        Me.DeviationUpDownNeg1.Value = -1
        Me.DeviationUpDownNeg2.Value = -1
        Me.DeviationUpDownNeg3.Value = -2
        Me.DeviationUpDownNeg4.Value = -2
        Me.DeviationUpDownNeg5.Value = -3
        Me.DeviationUpDownNeg6.Value = -3
        Me.DeviationUpDownNeg7.Value = -4
        Me.DeviationUpDownNeg8.Value = -4
        Me.DeviationUpDownNeg9.Value = -5
        Me.DeviationUpDownNeg10.Value = -5
        Me.DeviationUpDownNeg11.Value = -6
        Me.DeviationUpDownNeg12.Value = -6
        Me.DeviationUpDownNeg13.Value = -7
        Me.DeviationUpDownNeg14.Value = -7
        Me.DeviationUpDownNeg15.Value = -8
        ' The negative initial bets follow the same pattern: 1 for the first, 0 for the other
        ' seven.
        Me.InitialBetUpDownNeg1.Value = 1
        Me.InitialBetUpDownNeg2.Value = 0
        Me.InitialBetUpDownNeg3.Value = 0
        Me.InitialBetUpDownNeg4.Value = 0
        Me.InitialBetUpDownNeg5.Value = 0
        Me.InitialBetUpDownNeg6.Value = 0
        Me.InitialBetUpDownNeg7.Value = 0
        Me.InitialBetUpDownNeg8.Value = 0
        Me.Label6.Focus()
    End Sub


    ''' <summary>
    ''' Cancel's hover shows its tip and turns the button Gold; MouseLeave hides the tip and
    ''' restores LightSteelBlue.
    ''' </summary>
    Private Sub ButtonCancel_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCancel.MouseHover
        Me.CancelTip.Visible = True
        Me.ButtonCancel.BackColor = Color.Gold
    End Sub

    Private Sub ButtonCancel_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCancel.MouseLeave
        Me.CancelTip.Visible = False
        Me.ButtonCancel.BackColor = Color.LightSteelBlue
    End Sub
End Class
