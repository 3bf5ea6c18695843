Partial Public Class Form18
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The settings as they stood when the page was shown; Cancel puts them back.
    ''' </summary>
    Public InBankForm18 As Decimal
    ''' <summary>
    ''' Each sign is kept as its selector's text, and Cancel finds it again by looking that text up
    ''' in the selector's items.
    ''' </summary>
    Public InStartBetForm18 As Decimal
    Public InMinBetForm18 As Decimal
    Public InMaxBetForm18 As Decimal
    Public InGainMult As Decimal
    Public InGainSign As String
    Public InGainIncrement As Decimal
    Public InDeficitMult As Decimal
    Public InDeficitSign As String
    Public InDeficitIncrement As Decimal
    ''' <summary>
    ''' True stands for RadioButton1 checked; False brings back RadioButton2, the choice Reset
    ''' makes.
    ''' </summary>
    Public InBelowMinToMin As Boolean
    Public InLossLimitCheck As Boolean
    Public InProfitGoalCheck As Boolean
    Public InRoundUpCheck As Boolean
    Public InRoundDownCheck As Boolean

    ''' <summary>
    ''' Shown is raised only on the first display, so the snapshot is taken on every VisibleChanged
    ''' that makes the page visible.
    ''' </summary>
    Private Sub Form18_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Hiding raises VisibleChanged too, and only a showing takes the snapshot, so a hide
        ' leaves it as it was.
        If Me.Visible = False Then Exit Sub
        ' When the user guide was open, it is shown again beside the page and focus goes back to
        ' the page.
        If UserGuideOpened = "Yes" Then
            Form10.Visible = True
            Me.Focus()
        End If
        ' Finished and Cancel set ToStrategyPageFirstTime to No and save the page's location, so
        ' later showings open where the page was left; the first showing keeps its designer
        ' position.
        If ToStrategyPageFirstTime = "No" Then
            Me.Location = NextFormLocation
        End If
        ' The snapshot is taken before any edit on this showing; Cancel writes these values back
        ' into the controls.
        InBankForm18 = BankrollForm18UpDown.Value
        InStartBetForm18 = StartBetForm18UpDown.Value
        InMinBetForm18 = MinBetForm18UpDown.Value
        InMaxBetForm18 = MaxBetForm18UpDown.Value
        InGainMult = GainMultUpDown.Value
        InGainSign = GainAddSubtUpDown.Text
        InGainIncrement = GainIncrementUpDown.Value
        InDeficitMult = DeficitMultUpDown.Value
        InDeficitSign = DeficitAddSubtUpDown.Text
        InDeficitIncrement = DeficitIncrementUpDown.Value
        InBelowMinToMin = RadioButton1.Checked
        InLossLimitCheck = CheckBox1.Checked
        InProfitGoalCheck = CheckBox2.Checked
        InRoundUpCheck = CheckBox3.Checked
        InRoundDownCheck = CheckBox4.Checked
    End Sub

    ''' <summary>
    ''' Hover colours the button and shows its tip; MouseLeave undoes both.
    ''' </summary>
    Private Sub ButtonFinished_MouseHover(sender As Object, e As EventArgs) Handles ButtonFinished.MouseHover
        ButtonFinished.BackColor = Color.SpringGreen
        FinishedTip.Visible = True
    End Sub

    Private Sub ButtonFinished_MouseLeave(sender As Object, e As EventArgs) Handles ButtonFinished.MouseLeave
        ButtonFinished.BackColor = Color.LightSteelBlue
        FinishedTip.Visible = False
    End Sub

    ''' <summary>
    ''' Finished keeps the edited values, marks a new simulation for the next Start, and returns to
    ''' Form14 with this bet strategy selected.
    ''' </summary>
    Private Sub ButtonFinished_Click(sender As Object, e As EventArgs) Handles ButtonFinished.Click
        ResetSimulation = "Yes"
        ToSimulationFrom = "InSim"
        NextFormLocation = Me.Location
        ' The help panel is closed here so it is not open on the next showing; Cancel does the
        ' same.
        Question1HelpPanel.Visible = False
        ToStrategyPageFirstTime = "No"
        Label6.Focus()
        ' The DialogResult ends Form14's ShowDialog (under Mono, Hide alone leaves Form14 disabled).
        Me.DialogResult = DialogResult.OK
        Me.Hide()
        ' Checking RadioButton5 raises Form14's strategy handler only if it was unchecked; that
        ' handler then sets the menu check marks and the minimum and maximum stop points for this
        ' strategy. If it was already checked, nothing more runs.
        Form14.RadioButton5.Checked = True
        Form14.Label57.Enabled = True
    End Sub

    Private Sub ButtonCancel_MouseHover(sender As Object, e As EventArgs) Handles ButtonCancel.MouseHover
        CancelTip.Visible = True
        ButtonCancel.BackColor = Color.Gold
    End Sub

    Private Sub ButtonCancel_MouseLeave(sender As Object, e As EventArgs) Handles ButtonCancel.MouseLeave
        CancelTip.Visible = False
        ButtonCancel.BackColor = Color.LightSteelBlue
    End Sub

    ''' <summary>
    ''' Cancel leaves ResetSimulation at No and Form14's strategy choice as it was, and writes the
    ''' snapshot back into the controls.
    ''' </summary>
    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        ResetSimulation = "No"
        ToSimulationFrom = "InSim"
        ToStrategyPageFirstTime = "No"
        NextFormLocation = Me.Location
        Question1HelpPanel.Visible = False
        ' Minimum, maximum, then start: with MIN <= START <= MAX kept by the ValueChanged handlers,
        ' the saved values all land as saved in this order.
        BankrollForm18UpDown.Value = InBankForm18
        MinBetForm18UpDown.Value = InMinBetForm18
        MaxBetForm18UpDown.Value = InMaxBetForm18
        ' Trace with saved 2/4/6 (minimum/start/maximum) over current 5/5/5: minimum 2 moves
        ' nothing, maximum 6 moves nothing, and start 4 lies within 2 to 6, so all three end as
        ' saved.
        StartBetForm18UpDown.Value = InStartBetForm18
        GainMultUpDown.Value = InGainMult
        GainAddSubtUpDown.SelectedIndex = GainAddSubtUpDown.Items.IndexOf(InGainSign)
        GainIncrementUpDown.Value = InGainIncrement
        DeficitMultUpDown.Value = InDeficitMult
        DeficitAddSubtUpDown.SelectedIndex = DeficitAddSubtUpDown.Items.IndexOf(InDeficitSign)
        DeficitIncrementUpDown.Value = InDeficitIncrement
        If InBelowMinToMin = True Then RadioButton1.Checked = True Else RadioButton2.Checked = True
        CheckBox1.Checked = InLossLimitCheck
        CheckBox2.Checked = InProfitGoalCheck
        CheckBox3.Checked = InRoundUpCheck
        CheckBox4.Checked = InRoundDownCheck
        Me.Hide()
        Form14.Label57.Enabled = True
    End Sub

    Private Sub ButtonReset_MouseHover(sender As Object, e As EventArgs) Handles ButtonReset.MouseHover
        ResetTip.Visible = True
        ButtonReset.BackColor = Color.Fuchsia
    End Sub

    Private Sub ButtonReset_MouseLeave(sender As Object, e As EventArgs) Handles ButtonReset.MouseLeave
        ResetTip.Visible = False
        ButtonReset.BackColor = Color.Violet
    End Sub

    ''' <summary>
    ''' The designer defaults: flat bets of 1 (0 x progress + 1 either way), bankroll 100, maximum
    ''' bet 10, START BET for a bet below the minimum, no caps and no rounding.
    ''' </summary>
    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        ' Reset changes only the controls, so Cancel still puts back the snapshot taken at the
        ' showing, and only Finished marks a new simulation. The bets are set in the same order as
        ' in Cancel.
        BankrollForm18UpDown.Value = 100
        MinBetForm18UpDown.Value = 1
        MaxBetForm18UpDown.Value = 10
        StartBetForm18UpDown.Value = 1
        GainMultUpDown.Value = 0
        GainAddSubtUpDown.SelectedIndex = GainAddSubtUpDown.Items.IndexOf("Add")
        GainIncrementUpDown.Value = 1
        DeficitMultUpDown.Value = 0
        DeficitAddSubtUpDown.SelectedIndex = DeficitAddSubtUpDown.Items.IndexOf("Add")
        DeficitIncrementUpDown.Value = 1
        RadioButton2.Checked = True
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        Label6.Focus()
    End Sub

    Private Sub ButtonGuide_MouseHover(sender As Object, e As EventArgs) Handles ButtonGuide.MouseHover
        ButtonGuide.BackColor = Color.OrangeRed
    End Sub

    Private Sub ButtonGuide_MouseLeave(sender As Object, e As EventArgs) Handles ButtonGuide.MouseLeave
        ButtonGuide.BackColor = Color.LightSalmon
    End Sub

    ''' <summary>
    ''' A hidden guide is placed 25 right and 31 down from this page's corner before it is shown; a
    ''' visible one keeps its place and is only shown and focused.
    ''' </summary>
    Private Sub ButtonGuide_Click(sender As Object, e As EventArgs) Handles ButtonGuide.Click
        If Form10.Visible = False Then
            Form10.Location = Me.Location + New Size(25, 31)
            Form10.Activate()
            Form10.Visible = True
        End If
        Form10.Visible = True
        Form10.Focus()
    End Sub

    ''' <summary>
    ''' The border and tip react to hover only while the help panel is closed; MouseLeave always
    ''' restores the border colour and hides the tip.
    ''' </summary>
    Private Sub Question1_MouseHover(sender As Object, e As EventArgs) Handles Question1.MouseHover
        If Question1HelpPanel.Visible = False Then
            Question1.FlatAppearance.BorderColor = Color.Black
            HelpTip1.Visible = True
        End If
    End Sub

    Private Sub Question1_MouseLeave(sender As Object, e As EventArgs) Handles Question1.MouseLeave
        Question1.FlatAppearance.BorderColor = Color.Lavender
        HelpTip1.Visible = False
    End Sub

    ''' <summary>
    ''' Opening the panel hides the tip and gives the panel focus; Question1Close, Finished and
    ''' Cancel close it.
    ''' </summary>
    Private Sub Question1_Click(sender As Object, e As EventArgs) Handles Question1.Click
        Question1HelpPanel.Visible = True
        HelpTip1.Visible = False
        Question1HelpPanel.Focus()
    End Sub

    Private Sub Question1Close_MouseHover(sender As Object, e As EventArgs) Handles Question1Close.MouseHover
        Question1Close.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Question1Close_MouseLeave(sender As Object, e As EventArgs) Handles Question1Close.MouseLeave
        Question1Close.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Question1Close_Click(sender As Object, e As EventArgs) Handles Question1Close.Click
        Question1HelpPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Round Up and Round Down exclude each other (NextBetCalcForSessionBalanceProgress lets
    ''' Round Up win anyway).
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        ' Unchecking the other box raises its handler, which does nothing for an unchecked box, so
        ' the pair never loops.
        If CheckBox3.Checked = True Then
            CheckBox4.Checked = False
        End If
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            CheckBox3.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps MINIMUM BET <= START BET <= MAXIMUM BET; the value just entered wins.
    ''' </summary>
    Private Sub MinBetForm18UpDown_ValueChanged(sender As Object, e As EventArgs) Handles MinBetForm18UpDown.ValueChanged
        ' The three handlers call each other. With start 3 and maximum 4, entering minimum 6
        ' raises start to 6, whose handler raises maximum to 6; back here, maximum 6 is no longer
        ' below 6. Each handler only moves the others toward the value just set, so the chain
        ' ends.
        If StartBetForm18UpDown.Value < MinBetForm18UpDown.Value Then
            StartBetForm18UpDown.Value = MinBetForm18UpDown.Value
        End If
        If MaxBetForm18UpDown.Value < MinBetForm18UpDown.Value Then
            MaxBetForm18UpDown.Value = MinBetForm18UpDown.Value
        End If
    End Sub

    Private Sub MaxBetForm18UpDown_ValueChanged(sender As Object, e As EventArgs) Handles MaxBetForm18UpDown.ValueChanged
        ' Example: minimum 5, start 7, maximum lowered to 4. Start becomes 4, and its handler
        ' lowers minimum to 4; the second test then finds 4 not above 4.
        If StartBetForm18UpDown.Value > MaxBetForm18UpDown.Value Then
            StartBetForm18UpDown.Value = MaxBetForm18UpDown.Value
        End If
        If MinBetForm18UpDown.Value > MaxBetForm18UpDown.Value Then
            MinBetForm18UpDown.Value = MaxBetForm18UpDown.Value
        End If
    End Sub

    Private Sub StartBetForm18UpDown_ValueChanged(sender As Object, e As EventArgs) Handles StartBetForm18UpDown.ValueChanged
        ' Example: minimum 2, maximum 5, start raised to 8. Minimum stays and maximum is raised to
        ' 8; start lowered to 1 would instead pull minimum down to 1.
        If MinBetForm18UpDown.Value > StartBetForm18UpDown.Value Then
            MinBetForm18UpDown.Value = StartBetForm18UpDown.Value
        End If
        If MaxBetForm18UpDown.Value < StartBetForm18UpDown.Value Then
            MaxBetForm18UpDown.Value = StartBetForm18UpDown.Value
        End If
    End Sub

End Class
