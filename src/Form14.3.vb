' Holds Form14's control declarations, hover colouring for two buttons, and the handler that runs
' when the form is asked to close. That handler first stops any running simulation through shared
' variables and re-enables menus, toolbar items and input controls. It then prompts with Form11
' and Form8, and reads the user's answers back from MessageResponse and SaveOrImport. Depending on
' those answers it either cancels the close so the form stays open, or lets the close proceed and
' also closes Form12.
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets these controls be wired to handlers through Handles clauses, as the handlers
    ''' below do.
    ''' </summary>
    Public WithEvents InfoLab80 As System.Windows.Forms.Label
    Public WithEvents InfoLab91 As System.Windows.Forms.Label
    Public WithEvents InfoLab95 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents GenInstructionsToolStripMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalanceDepenentToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalanceDependentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents RunCntReachedCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SessionMaxLRunCntUpDown As System.Windows.Forms.NumericUpDown
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SessionMaxGRunCntUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents BalanceDeviationsToolStrip As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Label97 As System.Windows.Forms.Label
    Public WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents InfoLab66 As System.Windows.Forms.Label
    Friend WithEvents BalanceDevStratRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents BalanceDeviationsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GainLossRunStratRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GainLossRunsPreSetMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GainLossRunsPreSetToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LongRunPreSetBetStrategy As System.Windows.Forms.RadioButton
    Friend WithEvents PresetForLongRunsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PresetForLongRunsToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopAfterDealtHandCheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents UpgradeToolStripMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripBuyButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label99 As System.Windows.Forms.Label

    ''' <summary>
    ''' Highlights only while the button is enabled, so a disabled button keeps its colour on hover;
    ''' the MouseLeave handler restores Violet whether or not the button is enabled.
    ''' </summary>
    Private Sub Button6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseHover
        If Button6.Enabled = True Then
            Button6.BackColor = Color.Fuchsia
        End If
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackColor = Color.Violet
    End Sub

    ''' <summary>
    ''' Same pattern as Button6: Lime only while enabled, and LightGreen restored unconditionally on
    ''' MouseLeave.
    ''' </summary>
    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        If Button1.Enabled = True Then
            Button1.BackColor = Color.Lime
        End If
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackColor = Color.LightGreen
    End Sub

    ''' <summary>
    ''' The stop and re-enable steps run before any dialog is shown, so they take effect even when
    ''' the close is cancelled later and the form stays open.
    ''' </summary>
    Private Sub Form14_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        BetStrategyQuestion.Enabled = True
        DelayQuestion.Enabled = True
        ModeQuestion.Enabled = True
        SessionQuestion.Enabled = True
        GraphOptionsQuestion.Enabled = True
        ExportQuestion.Enabled = True

        ' Restores the strategy in use from BetStrategyToUse; any HandStepThru value other than
        ' "No" turns CardSimulation on.
        BetStrategyUsing = BetStrategyToUse
        If HandStepThru = "No" Then CardSimulation = "No" Else CardSimulation = "Yes"

        TrackBar1.Focus()
        ' RadioButton1 decides whether SimulationCount or HandCount is the live counter; the
        ' reached value is kept in SimStopCount and the counter is set to SimulationLimit. For
        ' example, SimulationCount 350 with a limit of 1000 leaves SimStopCount at 350 and
        ' SimulationCount at 1000.
        If RadioButton1.Checked = True Then
            SimStopCount = SimulationCount
            SimulationCount = SimulationLimit
        Else
            SimStopCount = HandCount
            HandCount = SimulationLimit
        End If
        SimStop = "Yes"

        RepeatSequenceCards.Enabled = True

        GameRulesMenu.Enabled = True
        GameRulesToolStrip.Enabled = True

        DealtHandMenu.Enabled = True
        DealtHandToolStrip1.Enabled = True

        DealtHandAfterHitMenu.Enabled = True
        DealtHandAfterHitToolStrip1.Enabled = True

        ' Split-hand menus stay disabled while RadioButton8 on Form2 is checked and are enabled
        ' otherwise.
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

        ' Button9 is the only control this handler disables, and it is given a pale colour to
        ' match.
        Button9.Enabled = False
        Button9.BackColor = Color.PaleGoldenrod

        Button6.Enabled = True
        NumericUpDown2.Enabled = True
        HandsPerSessionUpDown.Enabled = True
        SessionPGNumUpDown.Enabled = True
        SessionLLNumUpDown.Enabled = True
        SessionMaxLRunCntUpDown.Enabled = True
        SessionMaxGRunCntUpDown.Enabled = True
        Button1.Enabled = True
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        RadioButton3.Enabled = True
        RadioButton4.Enabled = True
        RadioButton5.Enabled = True
        BalanceDevStratRadioButton.Enabled = True
        GainLossRunStratRadioButton.Enabled = True
        LongRunPreSetBetStrategy.Enabled = True

        ' Form11 is reused as a general prompt, so its label, button texts and visibility are
        ' reset before each ShowDialog, and its answer is read from MessageResponse.
        Form11.Label1.Text = "Save the Current Setup before Exit?"
        Form11.Button1.Text = "Save..."
        Form11.Button2.Text = "Exit"
        Form11.Button2.Enabled = True
        Form11.Button2.Visible = True
        Form11.Button3.Visible = True
        Form11.ShowDialog()

        ' Three outcomes: "OK" enters the save flow, "Cancel" lets the close continue without
        ' saving, and any other response cancels the close.
        If MessageResponse = "OK" Then
            ' Hides the user guide during the save and records in UserGuideOpened whether it was
            ' showing.
            If Form10.Visible = True Then
                UserGuideOpened = "Yes"
                Form10.Visible = False
            Else
                UserGuideOpened = "No"
            End If

            Form8.Panel1.Visible = True
            Form8.Text = "Save System Setup"
            Form8.Label9.Text = "Choose a Setup to Replace with the Current Setup"
            Label57.Enabled = False
            Form8.ShowDialog()

            ' After Form8 returns, a "Save" result leads to a confirmation prompt. Answering "OK"
            ' there keeps the form open, while any other answer lets the close go on. If Form8 did
            ' not report a save, the close is cancelled.
            If SaveOrImport = "Save" Then
                Form11.Label1.Text = "Current Setup Saved. Return to Analyst?"
                Form11.Button3.Visible = False
                Form11.Button2.Enabled = True
                Form11.Button2.Text = "Exit"
                Form11.Button2.Visible = True
                Form11.Button1.Text = "OK"
                Form11.ShowDialog()

                If MessageResponse = "OK" Then
                    e.Cancel = True
                    Exit Sub
                End If
            Else
                e.Cancel = True
                Exit Sub
            End If
        ElseIf MessageResponse = "Cancel" Then
        Else
            ' Any response other than "OK" or "Cancel" keeps the form open.
            e.Cancel = True
            Exit Sub
        End If

        ' Reached only when the close goes ahead, either after a confirmed save that was not
        ' answered "OK" or after a "Cancel" response.
        Form12.Close()

    End Sub

End Class
