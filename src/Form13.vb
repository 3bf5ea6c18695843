Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The settings as they stood when the page was shown; Cancel puts them back.
    ''' </summary>
    Public InPresetButton As Integer
    ''' <summary>
    ''' Each In field holds one control's value as Form13_VisibleChanged reads it, and
    ''' ButtonCancel_Click writes it back. A new setting needs a line in both places, or Cancel will
    ''' not restore it.
    ''' </summary>
    Public InBankForm13 As Decimal
    Public InStartBetForm13 As Decimal
    Public InMinBetForm13 As Decimal
    Public InMaxBetForm13 As Decimal
    Public InLossOnInitialBet As Boolean
    Public InLossInitialMult As Decimal
    ''' <summary>
    ''' The sign fields keep the DomainUpDown text, not its index. SETsign restores it by finding
    ''' the item with that exact text.
    ''' </summary>
    Public InLossInitialSign As String
    Public InLossInitialAmount As Decimal
    Public InLossNetMult As Decimal
    Public InLossNetSign As String
    Public InLossNetAmount As Decimal
    Public InGainOnInitialBet As Boolean
    Public InGainInitialMult As Decimal
    Public InGainInitialSign As String
    Public InGainInitialAmount As Decimal
    Public InGainNetMult As Decimal
    Public InGainNetSign As String
    Public InGainNetAmount As Decimal
    Public InLossLimitCheck As Boolean
    Public InProfitGoalCheck As Boolean
    Public InRoundUpCheck As Boolean
    Public InRoundDownCheck As Boolean
    Public InMaxBetTilGain As Boolean
    Public InMaxBetTilLoss As Boolean
    Public InMinBetTilGain As Boolean
    Public InMinBetTilLoss As Boolean

    ''' <summary>
    ''' True while code (a preset, Cancel) writes the formula controls, so their handlers do not
    ''' switch the page to User Setup.
    ''' </summary>
    Private PresetSetting As Boolean

    ''' <summary>
    ''' Shown is raised only on the first display, so the snapshot is taken on every VisibleChanged
    ''' that makes the page visible.
    ''' </summary>
    Private Sub Form13_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Hiding the page also raises VisibleChanged. Leaving here means the snapshot is taken
        ' only when the page becomes visible, so the values Cancel restores are never overwritten
        ' on the way out.
        If Me.Visible = False Then Exit Sub
        ' The callers hide the guide before ShowDialog. It is shown again here, and Me.Focus keeps
        ' this page as the window being worked in.
        If UserGuideOpened = "Yes" Then
            Form10.Visible = True
            Me.Focus()
        End If
        ' On the first showing the page keeps the location it opens with. Finished and Cancel set
        ' ToStrategyPageFirstTime to "No", so later showings open where the page last stood,
        ' through NextFormLocation.
        If ToStrategyPageFirstTime = "No" Then
            Me.Location = NextFormLocation
        End If
        ' Puts back the description of the checked system, in case a hover left another
        ' description showing.
        SHOWpresetTEXT(PRESETchecked())

        ' InPresetButton is 1 to 4 for a named system and 5 for User Setup, the same numbers
        ' PRESETbutton takes.
        InPresetButton = PRESETchecked()
        InBankForm13 = NumericUpDown7c.Value
        InStartBetForm13 = NumericUpDown9.Value
        InMinBetForm13 = NumericUpDown62.Value
        InMaxBetForm13 = NumericUpDown8.Value
        ' Only RadioButton6 is stored, because RadioButton7 is its pair and always holds the
        ' opposite value. Cancel picks one button or the other from this single flag.
        InLossOnInitialBet = RadioButton6.Checked
        InLossInitialMult = NumericUpDown12.Value
        InLossInitialSign = DomainUpDown1.Text
        InLossInitialAmount = NumericUpDown5.Value
        InLossNetMult = NumericUpDown3.Value
        InLossNetSign = DomainUpDown3.Text
        InLossNetAmount = NumericUpDown2.Value
        InGainOnInitialBet = RadioButton8.Checked
        InGainInitialMult = NumericUpDown4.Value
        InGainInitialSign = DomainUpDown2.Text
        InGainInitialAmount = NumericUpDown6.Value
        InGainNetMult = NumericUpDown7.Value
        InGainNetSign = DomainUpDown4.Text
        InGainNetAmount = NumericUpDown10.Value
        InLossLimitCheck = CheckBox1.Checked
        InProfitGoalCheck = CheckBox2.Checked
        InRoundUpCheck = CheckBox3.Checked
        InRoundDownCheck = CheckBox4.Checked
        InMaxBetTilGain = MaxBetTilGainCheckBox.Checked
        InMaxBetTilLoss = MaxBetTilLossCheckBox.Checked
        InMinBetTilGain = MinBetTilGainCheckBox.Checked
        InMinBetTilLoss = MinBetTilLossCheckBox.Checked
    End Sub

#Region "Form Buttons"
    Private Sub ButtonFinished_MouseHover(sender As Object, e As EventArgs) Handles ButtonFinished.MouseHover
        ButtonFinished.BackColor = Color.SpringGreen
        FinishedTip.Visible = True
    End Sub

    Private Sub ButtonFinished_MouseLeave(sender As Object, e As EventArgs) Handles ButtonFinished.MouseLeave
        ButtonFinished.BackColor = Color.LightSteelBlue
        FinishedTip.Visible = False
    End Sub

    ''' <summary>
    ''' Finished keeps the page as it stands and sets ResetSimulation to "Yes"; Cancel sets it to
    ''' "No".
    ''' </summary>
    Private Sub ButtonFinished_Click(sender As Object, e As EventArgs) Handles ButtonFinished.Click
        ResetSimulation = "Yes"
        ToSimulationFrom = "InSim"
        NextFormLocation = Me.Location
        Question1HelpPanel.Visible = False
        Question2HelpPanel.Visible = False
        ' Makes the next showing open at NextFormLocation, which the line above sets to this
        ' page's current place.
        ToStrategyPageFirstTime = "No"
        Label6.Focus()
        ' The DialogResult ends Form14's ShowDialog (under Mono, Hide alone leaves Form14 disabled).
        Me.DialogResult = DialogResult.OK
        Me.Hide()
        Form14.RadioButton3.Checked = True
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
    ''' Cancel hides the page after restoring the snapshot. The controls keep the restored values
    ''' for the next showing.
    ''' </summary>
    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        ResetSimulation = "No"
        ToSimulationFrom = "InSim"
        ToStrategyPageFirstTime = "No"
        NextFormLocation = Me.Location
        Question1HelpPanel.Visible = False
        Question2HelpPanel.Visible = False

        ' Bankroll, minimum, maximum, then start: each ValueChanged keeps MIN <= START <= MAX <=
        ' BANKROLL, and in this order the saved (consistent) values all land as saved.
        NumericUpDown7c.Value = InBankForm13
        ' Worked example: the saved values are bankroll 50, minimum 2, maximum 20, start 5, and
        ' the current ones are 10, 1, 10, 1. Bankroll becomes 50. Minimum 2 lifts start to 2.
        ' Maximum becomes 20. Start becomes 5. Every value lands as saved and no handler clamps
        ' one of them.
        NumericUpDown62.Value = InMinBetForm13
        NumericUpDown8.Value = InMaxBetForm13
        ' This change runs SETpresetFORMULAS with the current system. That does no harm, because
        ' the lines below restore the system and then its saved formulas.
        NumericUpDown9.Value = InStartBetForm13

        ' The preset first (it writes the formulas), then the formulas themselves.
        PRESETbutton(InPresetButton).Checked = True
        ' With PresetSetting set, the ValueChanged, SelectedItemChanged and CheckedChanged
        ' handlers of the formula controls leave the system alone. Without it, the first write
        ' would switch the page to User Setup and overwrite the system restored just above.
        PresetSetting = True
        ' Checking RadioButton7 unchecks RadioButton6, so RadioButton6_CheckedChanged still
        ' recolours both loss rows.
        If InLossOnInitialBet = True Then RadioButton6.Checked = True Else RadioButton7.Checked = True
        NumericUpDown12.Value = InLossInitialMult
        SETsign(DomainUpDown1, InLossInitialSign)
        NumericUpDown5.Value = InLossInitialAmount
        NumericUpDown3.Value = InLossNetMult
        SETsign(DomainUpDown3, InLossNetSign)
        NumericUpDown2.Value = InLossNetAmount
        If InGainOnInitialBet = True Then RadioButton8.Checked = True Else RadioButton9.Checked = True
        NumericUpDown4.Value = InGainInitialMult
        SETsign(DomainUpDown2, InGainInitialSign)
        NumericUpDown6.Value = InGainInitialAmount
        NumericUpDown7.Value = InGainNetMult
        SETsign(DomainUpDown4, InGainNetSign)
        NumericUpDown10.Value = InGainNetAmount
        ' Cleared before the check boxes, because their handlers do not read PresetSetting. Later
        ' edits by the user must switch the page to User Setup again.
        PresetSetting = False

        ' The saved Round Up and Round Down were never both checked. So when one is set here and
        ' its handler clears the other, the next line gives that other box its saved value again.
        CheckBox1.Checked = InLossLimitCheck
        CheckBox2.Checked = InProfitGoalCheck
        CheckBox3.Checked = InRoundUpCheck
        CheckBox4.Checked = InRoundDownCheck
        MaxBetTilGainCheckBox.Checked = InMaxBetTilGain
        MaxBetTilLossCheckBox.Checked = InMaxBetTilLoss
        MinBetTilGainCheckBox.Checked = InMinBetTilGain
        MinBetTilLossCheckBox.Checked = InMinBetTilLoss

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
    ''' The designer defaults: User Setup with flat bets (1 x INITIAL BET, Add 0 after a loss;
    ''' 1 x INITIAL BET, Subtract 0 after a gain), bankroll 100, start and minimum bet 1, maximum 10.
    ''' </summary>
    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        ' Bankroll goes first, so the maximum of 10 fits under it. Then come minimum, maximum and
        ' start, the same order Cancel uses.
        NumericUpDown7c.Value = 100
        NumericUpDown62.Value = 1
        NumericUpDown8.Value = 10
        ' The start bet change runs SETpresetFORMULAS with whatever system is still checked. The
        ' User Setup check and the formula values that follow replace those writes.
        NumericUpDown9.Value = 1
        ' With User Setup checked, the formula writes below go through USERsetupSELECT without
        ' changing anything. Reset does not touch the In fields, so Cancel after Reset still
        ' brings back the settings the page opened with.
        RadioButton5.Checked = True
        RadioButton6.Checked = True
        NumericUpDown12.Value = 1
        SETsign(DomainUpDown1, "Add")
        NumericUpDown5.Value = 0
        NumericUpDown3.Value = 1
        SETsign(DomainUpDown3, "Add")
        NumericUpDown2.Value = 0
        RadioButton8.Checked = True
        NumericUpDown4.Value = 1
        SETsign(DomainUpDown2, "Subtract")
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 1
        SETsign(DomainUpDown4, "Subtract")
        NumericUpDown10.Value = 0
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        MaxBetTilGainCheckBox.Checked = False
        MaxBetTilLossCheckBox.Checked = False
        MinBetTilGainCheckBox.Checked = False
        MinBetTilLossCheckBox.Checked = False
        Label6.Focus()
    End Sub

    Private Sub ButtonGuide_MouseHover(sender As Object, e As EventArgs) Handles ButtonGuide.MouseHover
        ButtonGuide.BackColor = Color.OrangeRed
    End Sub

    Private Sub ButtonGuide_MouseLeave(sender As Object, e As EventArgs) Handles ButtonGuide.MouseLeave
        ButtonGuide.BackColor = Color.LightSalmon
    End Sub

    Private Sub ButtonGuide_Click(sender As Object, e As EventArgs) Handles ButtonGuide.Click
        If Form10.Visible = False Then
            ' A hidden guide is placed 25 right and 31 down from this page before it is shown. A
            ' guide that is already open keeps its place.
            Form10.Location = Me.Location + New Size(25, 31)
            Form10.Activate()
            Form10.Visible = True
        End If
        Form10.Visible = True
        ' Focus also raises the guide, because Form10_GotFocus calls BringToFront.
        Form10.Focus()
    End Sub
#End Region

#Region "Help Panels"
    Private Sub Question1_MouseHover(sender As Object, e As EventArgs) Handles Question1.MouseHover
        ' The tip and the black border appear only while that help panel is closed.
        If Question1HelpPanel.Visible = False Then
            Question1.FlatAppearance.BorderColor = Color.Black
            HelpTip1.Visible = True
        End If
    End Sub

    Private Sub Question1_MouseLeave(sender As Object, e As EventArgs) Handles Question1.MouseLeave
        Question1.FlatAppearance.BorderColor = Color.Lavender
        HelpTip1.Visible = False
    End Sub

    Private Sub Question1_Click(sender As Object, e As EventArgs) Handles Question1.Click
        ' Opening one help panel closes the other, so at most one is shown at a time.
        Question2HelpPanel.Visible = False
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

    Private Sub Question2_MouseHover(sender As Object, e As EventArgs) Handles Question2.MouseHover
        If Question2HelpPanel.Visible = False Then
            Question2.FlatAppearance.BorderColor = Color.Black
            HelpTip2.Visible = True
        End If
    End Sub

    Private Sub Question2_MouseLeave(sender As Object, e As EventArgs) Handles Question2.MouseLeave
        Question2.FlatAppearance.BorderColor = Color.Lavender
        HelpTip2.Visible = False
    End Sub

    Private Sub Question2_Click(sender As Object, e As EventArgs) Handles Question2.Click
        Question1HelpPanel.Visible = False
        Question2HelpPanel.Visible = True
        HelpTip2.Visible = False
        Question2HelpPanel.Focus()
    End Sub

    Private Sub Question2Close_MouseHover(sender As Object, e As EventArgs) Handles Question2Close.MouseHover
        Question2Close.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Question2Close_MouseLeave(sender As Object, e As EventArgs) Handles Question2Close.MouseLeave
        Question2Close.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Question2Close_Click(sender As Object, e As EventArgs) Handles Question2Close.Click
        Question2HelpPanel.Visible = False
    End Sub

    Private Sub Panel2_MouseHover(sender As Object, e As EventArgs) Handles Panel2.MouseHover, Panel2.MouseLeave
        ' Hovering over the panel, or leaving it, moves the focus to a label, but not while the
        ' guide has the focus. Form10.Focused is True then, since the guide's children never take
        ' the focus.
        If Form10.Focused = False Then
            Label6.Focus()
        End If
    End Sub

    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles Panel3.MouseHover, Panel3.MouseLeave
        If Form10.Focused = False Then
            Label114.Focus()
        End If
    End Sub
#End Region

#Region "Basic Betting Systems"
    ''' <summary>
    ''' RadioButton1-5: Martingale, Paroli, D'Alembert, Oscar's Grind, User Setup. Each has its
    ''' description label (Label13, 11, 4, 10, 15, all at the same place) and its Underline1-5.
    ''' </summary>
    Private Function PRESETbutton(ByVal n As Integer) As RadioButton
        ' Case Else makes any number other than 1 to 4 give User Setup. That includes
        ' InPresetButton's 0 before the first snapshot.
        Select Case n
            Case 1 : Return RadioButton1
            Case 2 : Return RadioButton2
            Case 3 : Return RadioButton3
            Case 4 : Return RadioButton4
            Case Else : Return RadioButton5
        End Select
    End Function

    ''' <summary>
    ''' Returns the first checked system among 1 to 4. If none of them is checked, the result is 5
    ''' (User Setup).
    ''' </summary>
    Private Function PRESETchecked() As Integer
        For n = 1 To 4
            If PRESETbutton(n).Checked = True Then Return n
        Next
        Return 5
    End Function

    ''' <summary>
    ''' Shows exactly one description when n is 1 to 5, and none for any other n.
    ''' </summary>
    Private Sub SHOWpresetTEXT(ByVal n As Integer)
        Label13.Visible = (n = 1)
        Label11.Visible = (n = 2)
        Label4.Visible = (n = 3)
        Label10.Visible = (n = 4)
        Label15.Visible = (n = 5)
    End Sub

    Private Sub SETsign(ByVal box As DomainUpDown, ByVal sign As String)
        ' The selection is found by the item's text, so sign must match an item's text exactly.
        box.SelectedIndex = box.Items.IndexOf(sign)
    End Sub

    ''' <summary>
    ''' Writes the formulas of the checked preset; User Setup keeps what is there. The presets use
    ''' the INITIAL BET formulas, with the START BET (NumericUpDown9) as the unit:
    ''' Martingale 2 x bet after a loss, 0 x bet + START after a gain; Paroli the reverse;
    ''' D'Alembert bet + START after a loss, bet - START after a gain; Oscar's Grind the same bet
    ''' after a loss, bet + START after a gain (its restart is in CALCresultNEXT).
    ''' </summary>
    Private Sub SETpresetFORMULAS()
        ' The unit is the START BET at the time of the call. Example: with START 5, D'Alembert
        ' writes 1 x bet Add 5 after a loss and 1 x bet Subtract 5 after a gain. Martingale writes
        ' 2 x bet Add 0 after a loss and 0 x bet Add 5 after a gain.
        Dim unit As Decimal = NumericUpDown9.Value
        Dim n As Integer = PRESETchecked()
        ' Returns before PresetSetting is raised, so User Setup formulas are left exactly as they
        ' are.
        If n = 5 Then Exit Sub
        PresetSetting = True
        ' The systems use only the INITIAL BET rows. Checking RadioButton6 and RadioButton8
        ' recolours the rows, and PresetSetting stops that from switching to User Setup.
        RadioButton6.Checked = True
        RadioButton8.Checked = True
        Select Case n
            Case 1
                NumericUpDown12.Value = 2 : SETsign(DomainUpDown1, "Add") : NumericUpDown5.Value = 0
                NumericUpDown4.Value = 0 : SETsign(DomainUpDown2, "Add") : NumericUpDown6.Value = unit
            Case 2
                NumericUpDown12.Value = 0 : SETsign(DomainUpDown1, "Add") : NumericUpDown5.Value = unit
                NumericUpDown4.Value = 2 : SETsign(DomainUpDown2, "Add") : NumericUpDown6.Value = 0
            Case 3
                NumericUpDown12.Value = 1 : SETsign(DomainUpDown1, "Add") : NumericUpDown5.Value = unit
                NumericUpDown4.Value = 1 : SETsign(DomainUpDown2, "Subtract") : NumericUpDown6.Value = unit
            Case 4
                NumericUpDown12.Value = 1 : SETsign(DomainUpDown1, "Add") : NumericUpDown5.Value = 0
                NumericUpDown4.Value = 1 : SETsign(DomainUpDown2, "Add") : NumericUpDown6.Value = unit
        End Select
        PresetSetting = False
    End Sub

    ''' <summary>
    ''' A formula changed by the user is no longer the preset: the page switches to User Setup.
    ''' </summary>
    Private Sub USERsetupSELECT()
        ' Only changes made by the user select User Setup. Writes made by code under PresetSetting
        ' leave the chosen system checked.
        If PresetSetting = False Then
            RadioButton5.Checked = True
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged
        ' Checking one button raises CheckedChanged twice, once for the button being unchecked and
        ' once for the one being checked. The test makes the description and formulas update only
        ' once, on the newly checked button.
        If CType(sender, RadioButton).Checked = True Then
            SHOWpresetTEXT(PRESETchecked())
            SETpresetFORMULAS()
        End If
    End Sub

    Private Sub RadioButton1_MouseHover(sender As Object, e As EventArgs) Handles RadioButton1.MouseHover
        ' A hover shows the description of the system under the mouse. MouseLeave brings back the
        ' one for the checked system.
        Underline1.Visible = True
        SHOWpresetTEXT(1)
    End Sub

    Private Sub RadioButton2_MouseHover(sender As Object, e As EventArgs) Handles RadioButton2.MouseHover
        Underline2.Visible = True
        SHOWpresetTEXT(2)
    End Sub

    Private Sub RadioButton3_MouseHover(sender As Object, e As EventArgs) Handles RadioButton3.MouseHover
        Underline3.Visible = True
        SHOWpresetTEXT(3)
    End Sub

    Private Sub RadioButton4_MouseHover(sender As Object, e As EventArgs) Handles RadioButton4.MouseHover
        Underline4.Visible = True
        SHOWpresetTEXT(4)
    End Sub

    Private Sub RadioButton5_MouseHover(sender As Object, e As EventArgs) Handles RadioButton5.MouseHover
        Underline5.Visible = True
        SHOWpresetTEXT(5)
    End Sub

    Private Sub RadioButton1_MouseLeave(sender As Object, e As EventArgs) Handles RadioButton1.MouseLeave, RadioButton2.MouseLeave, RadioButton3.MouseLeave, RadioButton4.MouseLeave, RadioButton5.MouseLeave
        Underline1.Visible = False
        Underline2.Visible = False
        Underline3.Visible = False
        Underline4.Visible = False
        Underline5.Visible = False
        SHOWpresetTEXT(PRESETchecked())
    End Sub
#End Region

#Region "Formulas"
    ''' <summary>
    ''' RadioButton6/7 choose the formula after a Net LOSS, RadioButton8/9 after a Net GAIN; as
    ''' pairs, RadioButton6 and RadioButton8 change whenever the choice does. The inputs of the
    ''' row not chosen are hidden by a Transparent ForeColor, as the designer starts them. The
    ''' presets use the INITIAL BET formulas, so a change of choice is User Setup.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        ' CheckedChanged on RadioButton6 is also raised when its pair RadioButton7 is checked, so
        ' both rows are recoloured on either change.
        ROWcolor(RadioButton6.Checked, NumericUpDown12, DomainUpDown1, NumericUpDown5)
        ROWcolor(RadioButton7.Checked, NumericUpDown3, DomainUpDown3, NumericUpDown2)
        USERsetupSELECT()
    End Sub

    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged
        ROWcolor(RadioButton8.Checked, NumericUpDown4, DomainUpDown2, NumericUpDown6)
        ROWcolor(RadioButton9.Checked, NumericUpDown7, DomainUpDown4, NumericUpDown10)
        USERsetupSELECT()
    End Sub

    Private Sub ROWcolor(ByVal chosen As Boolean, ByVal mult As Control, ByVal sign As Control, ByVal amount As Control)
        ' A Transparent ForeColor hides the values only. The controls still hold their values and
        ' can still be changed.
        Dim shown As Color = If(chosen, SystemColors.ControlText, Color.Transparent)
        mult.ForeColor = shown
        sign.ForeColor = shown
        amount.ForeColor = shown
    End Sub

    Private Sub NumericUpDown12_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown12.ValueChanged, NumericUpDown3.ValueChanged, NumericUpDown4.ValueChanged, NumericUpDown5.ValueChanged, NumericUpDown6.ValueChanged, NumericUpDown7.ValueChanged,
                NumericUpDown2.ValueChanged, NumericUpDown10.ValueChanged
        ' Any of the eight multiplier or amount inputs, in either row, counts as a user change.
        USERsetupSELECT()
    End Sub

    Private Sub DomainUpDown1_Click(sender As Object, e As EventArgs) Handles DomainUpDown1.Click, DomainUpDown2.Click, DomainUpDown3.Click, DomainUpDown4.Click,
                DomainUpDown1.SelectedItemChanged, DomainUpDown2.SelectedItemChanged, DomainUpDown3.SelectedItemChanged, DomainUpDown4.SelectedItemChanged
        ' Click is handled as well as SelectedItemChanged. Even a click that leaves the same sign
        ' selected switches the page to User Setup.
        USERsetupSELECT()
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        ' Round Up and Round Down exclude each other.
        If CheckBox3.Checked = True Then
            CheckBox4.Checked = False
        End If
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            CheckBox3.Checked = False
        End If
    End Sub

    Private Sub CheckBox2_Click(sender As Object, e As EventArgs) Handles CheckBox2.Click
        Label114.Focus()
    End Sub
#End Region

#Region "Bankroll and Bets"
    ''' <summary>
    ''' Keeps MINIMUM BET <= START BET <= MAXIMUM BET <= BANKROLL; the value just entered wins and
    ''' the others follow it.
    ''' </summary>
    Private Sub NumericUpDown7c_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown7c.ValueChanged
        ' Lowering the bankroll below the maximum pulls the maximum down, and that handler then
        ' pulls start and minimum down. Example: bankroll 8 with maximum 10 and start 9 gives
        ' maximum 8, then start 8.
        If NumericUpDown8.Value > NumericUpDown7c.Value Then
            NumericUpDown8.Value = NumericUpDown7c.Value
        End If
    End Sub

    Private Sub NumericUpDown8_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown8.ValueChanged
        ' Raising the maximum above the bankroll lifts the bankroll too, so the value just entered
        ' wins.
        If NumericUpDown7c.Value < NumericUpDown8.Value Then
            NumericUpDown7c.Value = NumericUpDown8.Value
        End If
        If NumericUpDown9.Value > NumericUpDown8.Value Then
            NumericUpDown9.Value = NumericUpDown8.Value
        End If
        If NumericUpDown62.Value > NumericUpDown8.Value Then
            NumericUpDown62.Value = NumericUpDown8.Value
        End If
    End Sub

    Private Sub NumericUpDown62_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown62.ValueChanged
        ' Raising the minimum lifts start and maximum, and lifting the maximum can lift the
        ' bankroll in turn.
        If NumericUpDown9.Value < NumericUpDown62.Value Then
            NumericUpDown9.Value = NumericUpDown62.Value
        End If
        If NumericUpDown8.Value < NumericUpDown62.Value Then
            NumericUpDown8.Value = NumericUpDown62.Value
        End If
    End Sub

    ''' <summary>
    ''' The presets count in START BETs, so their amounts follow it.
    ''' </summary>
    Private Sub NumericUpDown9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown9.ValueChanged
        If NumericUpDown62.Value > NumericUpDown9.Value Then
            NumericUpDown62.Value = NumericUpDown9.Value
        End If
        If NumericUpDown8.Value < NumericUpDown9.Value Then
            NumericUpDown8.Value = NumericUpDown9.Value
        End If
        ' Refreshes the system amounts after every start bet change. Example: Martingale with
        ' START raised from 1 to 5 changes its gain amount from Add 1 to Add 5. User Setup is left
        ' alone.
        SETpresetFORMULAS()
    End Sub
#End Region

End Class
