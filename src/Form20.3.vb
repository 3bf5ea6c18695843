' Holds the advanced gain and loss run betting options: a starting bankroll, a flat starting bet
' and, for each of thirteen levels A to M, a bet amount, a run count and a go-to value for losses
' and for gains, plus return rules and double and split limits. When the form is shown, every
' control value is copied into a matching In-prefixed variable, so later edits on the form leave
' those copies unchanged. Reset puts the controls back to fixed defaults without touching the
' copies. Finished flags the simulation for reset and saves the window position and a first-time
' flag that the Shown handler reads. It then hides the form and selects the gain/loss run strategy
' option on Form14.
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that handlers in this class can attach to their events through
    ''' Handles clauses.
    ''' </summary>
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label

    'Makes a copy of all bank roll values at run of program.  To be used later.
    'in running a simulation.
    'Used so that values are picked up when Form20.Show is clicked.
    'Then the user can adjust them on Form20 Advanced Options.
    Private Sub Form20_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' UserGuideOpened is a text flag compared with "Yes". When it matches, Form10 is made
        ' visible and focus is then given back to this form, so Form10 does not keep the input.
        If UserGuideOpened = "Yes" Then
            Form10.Visible = True
            Me.Focus()
        End If

        ' Finished stores this form's location in NextFormLocation and sets
        ' ToStrategyPageFirstTime to "No". After that, showing the form places it where the user
        ' left it; on the first showing the form keeps its own default position.
        If ToStrategyPageFirstTime = "No" Then
            Me.Location = NextFormLocation
        End If

        'Start Bank Roll Area

        InBankForm20 = BankrollForm20UpDown.Value

        ' Form.Shown is raised only the first time a form instance is displayed, and Finished
        ' hides the form rather than closing it. The copies below therefore hold the values this
        ' instance had when it first appeared, not the values at a later reopen.
        InStartFlatBetDuringRuns = StartPresetFlatDuringRuns.Value

        ' Each group below runs through the same thirteen levels A to M, and each In variable is
        ' matched to its control only by its letter, so the letters must line up across all six
        ' groups.
        InBetAtLossLevelA = BetAtLossLevelA.Value
        InBetAtLossLevelB = BetAtLossLevelB.Value
        InBetAtLossLevelC = BetAtLossLevelC.Value
        InBetAtLossLevelD = BetAtLossLevelD.Value
        InBetAtLossLevelE = BetAtLossLevelE.Value
        InBetAtLossLevelF = BetAtLossLevelF.Value
        InBetAtLossLevelG = BetAtLossLevelG.Value
        InBetAtLossLevelH = BetAtLossLevelH.Value
        InBetAtLossLevelI = BetAtLossLevelI.Value
        InBetAtLossLevelJ = BetAtLossLevelJ.Value
        InBetAtLossLevelK = BetAtLossLevelK.Value
        InBetAtLossLevelL = BetAtLossLevelL.Value
        InBetAtLossLevelM = BetAtLossLevelM.Value

        InLossesNumAtLevelA = LossesNumAtLevelA.Value
        InLossesNumAtLevelB = LossesNumAtLevelB.Value
        InLossesNumAtLevelC = LossesNumAtLevelC.Value
        InLossesNumAtLevelD = LossesNumAtLevelD.Value
        InLossesNumAtLevelE = LossesNumAtLevelE.Value
        InLossesNumAtLevelF = LossesNumAtLevelF.Value
        InLossesNumAtLevelG = LossesNumAtLevelG.Value
        InLossesNumAtLevelH = LossesNumAtLevelH.Value
        InLossesNumAtLevelI = LossesNumAtLevelI.Value
        InLossesNumAtLevelJ = LossesNumAtLevelJ.Value
        InLossesNumAtLevelK = LossesNumAtLevelK.Value
        InLossesNumAtLevelL = LossesNumAtLevelL.Value
        InLossesNumAtLevelM = LossesNumAtLevelM.Value

        InLossesGoToAtLevelA = LossesGoToAtLevelA.Value
        InLossesGoToAtLevelB = LossesGoToAtLevelB.Value
        InLossesGoToAtLevelC = LossesGoToAtLevelC.Value
        InLossesGoToAtLevelD = LossesGoToAtLevelD.Value
        InLossesGoToAtLevelE = LossesGoToAtLevelE.Value
        InLossesGoToAtLevelF = LossesGoToAtLevelF.Value
        InLossesGoToAtLevelG = LossesGoToAtLevelG.Value
        InLossesGoToAtLevelH = LossesGoToAtLevelH.Value
        InLossesGoToAtLevelI = LossesGoToAtLevelI.Value
        InLossesGoToAtLevelJ = LossesGoToAtLevelJ.Value
        InLossesGoToAtLevelK = LossesGoToAtLevelK.Value
        InLossesGoToAtLevelL = LossesGoToAtLevelL.Value
        InLossesGoToAtLevelM = LossesGoToAtLevelM.Value

        InBetAtGainLevelA = BetAtGainLevelA.Value
        InBetAtGainLevelB = BetAtGainLevelB.Value
        InBetAtGainLevelC = BetAtGainLevelC.Value
        InBetAtGainLevelD = BetAtGainLevelD.Value
        InBetAtGainLevelE = BetAtGainLevelE.Value
        InBetAtGainLevelF = BetAtGainLevelF.Value
        InBetAtGainLevelG = BetAtGainLevelG.Value
        InBetAtGainLevelH = BetAtGainLevelH.Value
        InBetAtGainLevelI = BetAtGainLevelI.Value
        InBetAtGainLevelJ = BetAtGainLevelJ.Value
        InBetAtGainLevelK = BetAtGainLevelK.Value
        InBetAtGainLevelL = BetAtGainLevelL.Value
        InBetAtGainLevelM = BetAtGainLevelM.Value

        InGainsNumAtLevelA = GainsNumAtLevelA.Value
        InGainsNumAtLevelB = GainsNumAtLevelB.Value
        InGainsNumAtLevelC = GainsNumAtLevelC.Value
        InGainsNumAtLevelD = GainsNumAtLevelD.Value
        InGainsNumAtLevelE = GainsNumAtLevelE.Value
        InGainsNumAtLevelF = GainsNumAtLevelF.Value
        InGainsNumAtLevelG = GainsNumAtLevelG.Value
        InGainsNumAtLevelH = GainsNumAtLevelH.Value
        InGainsNumAtLevelI = GainsNumAtLevelI.Value
        InGainsNumAtLevelJ = GainsNumAtLevelJ.Value
        InGainsNumAtLevelK = GainsNumAtLevelK.Value
        InGainsNumAtLevelL = GainsNumAtLevelL.Value
        InGainsNumAtLevelM = GainsNumAtLevelM.Value

        InGainsGoToAtLevelA = GainsGoToAtLevelA.Value
        InGainsGoToAtLevelB = GainsGoToAtLevelB.Value
        InGainsGoToAtLevelC = GainsGoToAtLevelC.Value
        InGainsGoToAtLevelD = GainsGoToAtLevelD.Value
        InGainsGoToAtLevelE = GainsGoToAtLevelE.Value
        InGainsGoToAtLevelF = GainsGoToAtLevelF.Value
        InGainsGoToAtLevelG = GainsGoToAtLevelG.Value
        InGainsGoToAtLevelH = GainsGoToAtLevelH.Value
        InGainsGoToAtLevelI = GainsGoToAtLevelI.Value
        InGainsGoToAtLevelJ = GainsGoToAtLevelJ.Value
        InGainsGoToAtLevelK = GainsGoToAtLevelK.Value
        InGainsGoToAtLevelL = GainsGoToAtLevelL.Value
        InGainsGoToAtLevelM = GainsGoToAtLevelM.Value

        ' Each radio group, one for gains and one for losses, is saved as three separate Boolean
        ' flags rather than as a single choice.
        InOnGainGoToStartBetButtonCheck = OnGainToStartBetButton.Checked

        InOnGainGoToBetLevelAButtonChek = OnGainToBetLevelAButton.Checked

        InOnGainGoToSameBetLevelChecked = OnGainToSameLevelButton.Checked

        InOnLossGoToStartBetButtonCheck = OnLossToStartBetButton.Checked

        InOnLossGoToBetLevelAButtonChek = OnLossToBetLevelAButton.Checked

        InOnLossGoToSameBetLevelChecked = OnLossToSameLevelButton.Checked

        ' The four check boxes switch off doubling or splitting during gain or loss runs. The four
        ' numeric values copied after them are the amounts paired with those boxes.
        InNoDoubleDuringGainsCheckBoxChk = NoDDduringGainsCheckBox.Checked

        InNoSplitsDuringGainsCheckBoxChk = NoSplitDuringGainsCheckBox.Checked

        InNoDoubleDuringLossesChckBoxChk = NoDDduringLossesCheckBox.Checked

        InNoSplitsDuringLossesChckBoxChk = NoSplitDuringLossesCheckBox.Checked

        InBetNoDoublDuringGainRun = BetNoDDduringGains.Value

        InBetNoSplitDuringGainRun = BetNoSplitDuringGains.Value

        InBetNoDoublDuringLossRun = BetNoDDduringLosses.Value

        InBetNoSplitDuringLossRun = BetNoSplitDuringLosses.Value

    End Sub

#Region "Form Buttons"
    'Finished Button on Form20
    Private Sub ButtonFinished_MouseHover(sender As Object, e As EventArgs) Handles ButtonFinished.MouseHover
        ' Hover lights the button and shows its tip. MouseLeave restores LightSteelBlue and hides
        ' the tip, so that colour must match the button's resting colour.
        ButtonFinished.BackColor = Color.SpringGreen
        FinishedTip.Visible = True
    End Sub
    Private Sub ButtonFinished_MouseLeave(sender As Object, e As EventArgs) Handles ButtonFinished.MouseLeave
        ButtonFinished.BackColor = Color.LightSteelBlue
        FinishedTip.Visible = False
    End Sub
    Private Sub ButtonFinished_Click(sender As Object, e As EventArgs) Handles ButtonFinished.Click
        ' Both flags are plain strings, set here to "Yes" and "InSim"; this handler only sets them
        ' and does not read them.
        ResetSimulation = "Yes"
        ToSimulationFrom = "InSim"

        ' The location is saved before hiding so that the Shown handler can put the window back in
        ' the same place.
        NextFormLocation = Me.Location

        Question1HelpPanel.Visible = False

        ToStrategyPageFirstTime = "No"

        Label6.Focus()

        ' Unlike Close, Hide keeps this instance and its control values alive, so reopening it
        ' shows the user's last settings. Form14's option and label are changed only after this
        ' form is hidden.
        Me.Hide()
        Form14.GainLossRunStratRadioButton.Checked = True
        Form14.Label57.Enabled = True
    End Sub
    'Reset Button on Form20
    Private Sub ButtonReset_MouseHover1(sender As Object, e As EventArgs) Handles ButtonReset.MouseHover
        ' Reset uses its own Fuchsia and Violet pair, so MouseLeave returns it to Violet rather
        ' than to the steel blue that the other buttons use.
        ResetTip.Visible = True
        ButtonReset.BackColor = Color.Fuchsia
    End Sub
    Private Sub ButtonReset_MouseLeave1(sender As Object, e As EventArgs) Handles ButtonReset.MouseLeave
        ResetTip.Visible = False
        ButtonReset.BackColor = Color.Violet
    End Sub
    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click

        ' Reset writes defaults to the controls only. The In-prefixed copies taken in Shown keep
        ' the values they already hold.
        BankrollForm20UpDown.Value = 100

        StartPresetFlatDuringRuns.Value = 1

        ' Level A bets 1 and level B is set to 0; the bet controls for levels C to M keep whatever
        ' they already hold.
        BetAtLossLevelA.Value = 1
        BetAtLossLevelB.Value = 0

        LossesNumAtLevelA.Value = 1
        LossesNumAtLevelB.Value = 1
        LossesNumAtLevelC.Value = 1
        LossesNumAtLevelD.Value = 1
        LossesNumAtLevelE.Value = 1
        LossesNumAtLevelF.Value = 1
        LossesNumAtLevelG.Value = 1
        LossesNumAtLevelH.Value = 1
        LossesNumAtLevelI.Value = 1
        LossesNumAtLevelJ.Value = 1
        LossesNumAtLevelK.Value = 1
        LossesNumAtLevelL.Value = 1
        LossesNumAtLevelM.Value = 1

        ' Value is set to 13 before Minimum is raised to 13. NumericUpDown throws
        ' ArgumentOutOfRangeException when Value is set outside Minimum to Maximum, so 13 must
        ' already lie inside each control's range at this point. Raising Minimum afterwards stops
        ' the user from picking anything lower. For example, a control at 5 with Minimum 1 first
        ' becomes 13, and then its down arrow stops at 13.
        LossesGoToAtLevelA.Value = 13
        LossesGoToAtLevelB.Value = 13
        LossesGoToAtLevelC.Value = 13
        LossesGoToAtLevelD.Value = 13
        LossesGoToAtLevelE.Value = 13
        LossesGoToAtLevelF.Value = 13
        LossesGoToAtLevelG.Value = 13
        LossesGoToAtLevelH.Value = 13
        LossesGoToAtLevelI.Value = 13
        LossesGoToAtLevelJ.Value = 13
        LossesGoToAtLevelK.Value = 13
        LossesGoToAtLevelL.Value = 13
        LossesGoToAtLevelM.Value = 13

        LossesGoToAtLevelA.Minimum = 13
        LossesGoToAtLevelB.Minimum = 13
        LossesGoToAtLevelC.Minimum = 13
        LossesGoToAtLevelD.Minimum = 13
        LossesGoToAtLevelE.Minimum = 13
        LossesGoToAtLevelF.Minimum = 13
        LossesGoToAtLevelG.Minimum = 13
        LossesGoToAtLevelH.Minimum = 13
        LossesGoToAtLevelI.Minimum = 13
        LossesGoToAtLevelJ.Minimum = 13
        LossesGoToAtLevelK.Minimum = 13
        LossesGoToAtLevelL.Minimum = 13
        LossesGoToAtLevelM.Minimum = 13


        BetAtGainLevelA.Value = 1
        BetAtGainLevelB.Value = 0

        GainsNumAtLevelA.Value = 1
        GainsNumAtLevelB.Value = 1
        GainsNumAtLevelC.Value = 1
        GainsNumAtLevelD.Value = 1
        GainsNumAtLevelE.Value = 1
        GainsNumAtLevelF.Value = 1
        GainsNumAtLevelG.Value = 1
        GainsNumAtLevelH.Value = 1
        GainsNumAtLevelI.Value = 1
        GainsNumAtLevelJ.Value = 1
        GainsNumAtLevelK.Value = 1
        GainsNumAtLevelL.Value = 1
        GainsNumAtLevelM.Value = 1

        ' Gain go-to controls follow the same order as the loss ones: the value first, then the
        ' minimum of 13.
        GainsGoToAtLevelA.Value = 13
        GainsGoToAtLevelB.Value = 13
        GainsGoToAtLevelC.Value = 13
        GainsGoToAtLevelD.Value = 13
        GainsGoToAtLevelE.Value = 13
        GainsGoToAtLevelF.Value = 13
        GainsGoToAtLevelG.Value = 13
        GainsGoToAtLevelH.Value = 13
        GainsGoToAtLevelI.Value = 13
        GainsGoToAtLevelJ.Value = 13
        GainsGoToAtLevelK.Value = 13
        GainsGoToAtLevelL.Value = 13
        GainsGoToAtLevelM.Value = 13

        GainsGoToAtLevelA.Minimum = 13
        GainsGoToAtLevelB.Minimum = 13
        GainsGoToAtLevelC.Minimum = 13
        GainsGoToAtLevelD.Minimum = 13
        GainsGoToAtLevelE.Minimum = 13
        GainsGoToAtLevelF.Minimum = 13
        GainsGoToAtLevelG.Minimum = 13
        GainsGoToAtLevelH.Minimum = 13
        GainsGoToAtLevelI.Minimum = 13
        GainsGoToAtLevelJ.Minimum = 13
        GainsGoToAtLevelK.Minimum = 13
        GainsGoToAtLevelL.Minimum = 13
        GainsGoToAtLevelM.Minimum = 13


        ' In each group the start-bet option ends up checked. The explicit False lines clear the
        ' other two options even if they do not share a container with it.
        OnGainToStartBetButton.Checked = True
        OnGainToBetLevelAButton.Checked = False
        OnGainToSameLevelButton.Checked = False

        OnLossToStartBetButton.Checked = True
        OnLossToBetLevelAButton.Checked = False
        OnLossToSameLevelButton.Checked = False

        ' All four double and split limits are switched off, and their paired amounts go back to
        ' 1.
        NoDDduringGainsCheckBox.Checked = False
        NoSplitDuringGainsCheckBox.Checked = False
        NoDDduringLossesCheckBox.Checked = False
        NoSplitDuringLossesCheckBox.Checked = False
        BetNoDDduringGains.Value = 1
        BetNoSplitDuringGains.Value = 1
        BetNoDDduringLosses.Value = 1
        BetNoSplitDuringLosses.Value = 1

        Label6.Focus()

    End Sub
    'Cancel Button on Form20
    Private Sub ButtonCancel_MouseHover(sender As Object, e As EventArgs) Handles ButtonCancel.MouseHover
        ' Cancel follows the same hover pattern using Gold, and MouseLeave returns it to
        ' LightSteelBlue.
        CancelTip.Visible = True
        ButtonCancel.BackColor = Color.Gold
    End Sub
    Private Sub ButtonCancel_MouseLeave(sender As Object, e As EventArgs) Handles ButtonCancel.MouseLeave
        CancelTip.Visible = False
        ButtonCancel.BackColor = Color.LightSteelBlue
    End Sub

#End Region

End Class
