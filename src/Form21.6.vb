' Keeps the bet-progression settings form consistent while the user edits it, and closes it by
' either discarding or keeping the edits. The ValueChanged handlers for bets 08–10 of loss
' progression B form a chain: each step shows its arrow and opens the next step when it holds a
' bet, and when it is 0 it clears and hides every later step. Cancel copies the In* values back
' into all controls before hiding, and Finished keeps the edits and sets ResetSimulation to "Yes".
' Both record the form's location in NextFormLocation and re-enable Form14.Label57.
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    ' Bet Progressions Toward BetA


    Private Sub LossProgBbet08_ValueChanged(sender As System.Object, e As System.EventArgs) Handles LossProgBbet08.ValueChanged
        ' While FormLoaded is anything but "Yes", a value change leaves every cover, arrow and
        ' later step as it is.
        If FormLoaded = "Yes" Then
            ' A 0 marks step 08 as unused, so its cover is shown, its arrow is hidden, and both
            ' later steps are cleared so the chain never has a bet after an empty step.
            If LossProgBbet08.Value = 0 Then
                CoverLossProgB08.Visible = True
                LossProgBbet08.Visible = True
                LossProgBArrowR08.Visible = False
                ' Setting 09 from nonzero to 0 raises LossProgBbet09_ValueChanged, which zeroes 10
                ' in turn; setting 10 to 0 raises its own handler, which hides LossProgBgoto15.
                LossProgBbet09.Value = 0
                LossProgBbet10.Value = 0
                ' These lines run after the cascaded handler for 09 has shown row 09, so they are
                ' what leaves row 09 hidden. Example: 08=0 with 09=5 and 10=3 ends with 09=0, 10=0
                ' and rows 09 and 10 hidden.
                CoverLossProgB09.Visible = False
                LossProgBbet09.Visible = False
                LossProgBArrowR09.Visible = False
            Else

                ' A nonzero step hides its own cover, shows its arrow and then reveals step 09.
                CoverLossProgB08.Visible = False
                LossProgBbet08.Visible = True
                LossProgBArrowR08.Visible = True
                ' The revealed step shows a cover when it is still 0, and an arrow when it already
                ' holds a bet.
                If LossProgBbet09.Value = 0 Then
                    CoverLossProgB09.Visible = True
                    LossProgBbet09.Visible = True
                    LossProgBArrowR09.Visible = False
                Else
                    CoverLossProgB09.Visible = False
                    LossProgBbet09.Visible = True
                    LossProgBArrowR09.Visible = True
                End If
            End If
        End If
    End Sub


    Private Sub LossProgBbet09_ValueChanged(sender As System.Object, e As System.EventArgs) Handles LossProgBbet09.ValueChanged
        If FormLoaded = "Yes" Then
            If LossProgBbet09.Value = 0 Then
                CoverLossProgB09.Visible = True
                LossProgBbet09.Visible = True
                LossProgBArrowR09.Visible = False
                ' Step 10 is the only later step, and zeroing it runs LossProgBbet10_ValueChanged,
                ' which hides LossProgBgoto15.
                LossProgBbet10.Value = 0
                ' This runs after that handler has shown row 10, so row 10 ends hidden.
                CoverLossProgB10.Visible = False
                LossProgBbet10.Visible = False
                LossProgBArrowR10.Visible = False
            Else
                CoverLossProgB09.Visible = False
                LossProgBbet09.Visible = True
                LossProgBArrowR09.Visible = True
                If LossProgBbet10.Value = 0 Then
                    CoverLossProgB10.Visible = True
                    LossProgBbet10.Visible = True
                    LossProgBArrowR10.Visible = False
                Else
                    CoverLossProgB10.Visible = False
                    LossProgBbet10.Visible = True
                    LossProgBArrowR10.Visible = True
                End If
            End If
        End If
    End Sub


    Private Sub LossProgBbet10_ValueChanged(sender As System.Object, e As System.EventArgs) Handles LossProgBbet10.ValueChanged
        If FormLoaded = "Yes" Then
            ' Step 10 is the last step in the chain, so there is no later bet to clear.
            ' LossProgBgoto15 is shown exactly when step 10 holds a bet.
            If LossProgBbet10.Value = 0 Then
                CoverLossProgB10.Visible = True
                LossProgBbet10.Visible = True
                LossProgBArrowR10.Visible = False
                LossProgBgoto15.Visible = False
            Else
                CoverLossProgB10.Visible = False
                LossProgBbet10.Visible = True
                LossProgBArrowR10.Visible = True
                LossProgBgoto15.Visible = True
            End If
        End If
    End Sub

    Private Sub Question1_MouseHover(sender As Object, e As System.EventArgs) Handles Question1.MouseHover
        ' The hover tip and black border appear only while the help panel is closed.
        If Not Question1HelpPanel.Visible Then
            Question1.FlatAppearance.BorderColor = Color.Black
            HelpTip1.Visible = True
        End If
    End Sub

    Private Sub Question1_MouseLeave(sender As Object, e As System.EventArgs) Handles Question1.MouseLeave
        ' Leaving always restores the border colour and hides the tip, even if the hover handler
        ' changed nothing.
        Question1.FlatAppearance.BorderColor = Color.Lavender
        HelpTip1.Visible = False
    End Sub

    ''' <summary>
    ''' Opening the panel hides the hover tip, so the tip and the panel never show together.
    ''' </summary>
    Private Sub Question1_Click(sender As System.Object, e As System.EventArgs) Handles Question1.Click
        Question1HelpPanel.Visible = True
        HelpTip1.Visible = False
        ' Focus moves to the panel just opened.
        Question1HelpPanel.Focus()
    End Sub

    Private Sub Question1Close_MouseHover(sender As Object, e As System.EventArgs) Handles Question1Close.MouseHover
        ' The close control shows a single border only while the pointer is over it.
        Question1Close.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Question1Close_MouseLeave(sender As Object, e As System.EventArgs) Handles Question1Close.MouseLeave
        Question1Close.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Question1Close_Click(sender As System.Object, e As System.EventArgs) Handles Question1Close.Click
        ' Only the panel is hidden here; the hover tip stays hidden until Question1 is hovered
        ' again.
        Question1HelpPanel.Visible = False
    End Sub

    Private Sub ButtonGuide_MouseHover(sender As Object, e As System.EventArgs) Handles ButtonGuide.MouseHover
        ' The colour is changed on hover and restored on leave.
        ButtonGuide.BackColor = Color.OrangeRed
    End Sub

    Private Sub ButtonGuide_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonGuide.MouseLeave
        ButtonGuide.BackColor = Color.LightSalmon
    End Sub

    Private Sub ButtonGuide_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGuide.Click
        ' Form10 is positioned only when it is not already showing, so a guide that is already
        ' open keeps its place. Example: with this form at (100, 200), the guide opens at (125,
        ' 231).
        If Form10.Visible = False Then
            Form10.Location = Me.Location + New System.Drawing.Size(25, 31)
            Form10.Activate()
            Form10.Visible = True
        End If
        ' These run in both cases, so a guide that is already open is still brought forward.
        Form10.Visible = True
        Form10.Focus()
    End Sub

    Private Sub ButtonCancel_MouseHover(sender As Object, e As System.EventArgs) Handles ButtonCancel.MouseHover
        ' The tip and the colour change together and are undone together on leave.
        CancelTip.Visible = True
        ButtonCancel.BackColor = Color.Gold
    End Sub

    Private Sub ButtonCancel_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonCancel.MouseLeave
        CancelTip.Visible = False
        ButtonCancel.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click

        ' "No" here and "Yes" in ButtonFinished_Click are the only difference in this flag between
        ' discarding and keeping the edits.
        ResetSimulation = "No"
        ToSimulationFrom = "InSim"
        ToStrategyPageFirstTime = "No"
        'To bring the Form21 back in the same spot
        NextFormLocation = Me.Location

        ' The help panel is closed so that it is not left open when the form is shown again.
        Question1HelpPanel.Visible = False

        ' Each control is overwritten with its matching In* value, which replaces whatever the
        ' user typed.
        WinProgAbet01.Value = InBetWinProgLevelA01
        WinProgAbet02.Value = InBetWinProgLevelA02
        WinProgAbet03.Value = InBetWinProgLevelA03
        WinProgAbet04.Value = InBetWinProgLevelA04
        WinProgAbet05.Value = InBetWinProgLevelA05
        WinProgAbet06.Value = InBetWinProgLevelA06
        WinProgAbet07.Value = InBetWinProgLevelA07
        WinProgAbet08.Value = InBetWinProgLevelA08
        WinProgAbet09.Value = InBetWinProgLevelA09
        WinProgAbet10.Value = InBetWinProgLevelA10
        WinProgAbet11.Value = InBetWinProgLevelA11
        WinProgAbet12.Value = InBetWinProgLevelA12

        WinProgBbet01.Value = InBetWinProgLevelB01
        WinProgBbet02.Value = InBetWinProgLevelB02
        WinProgBbet03.Value = InBetWinProgLevelB03
        WinProgBbet04.Value = InBetWinProgLevelB04
        WinProgBbet05.Value = InBetWinProgLevelB05
        WinProgBbet06.Value = InBetWinProgLevelB06
        WinProgBbet07.Value = InBetWinProgLevelB07
        WinProgBbet08.Value = InBetWinProgLevelB08
        WinProgBbet09.Value = InBetWinProgLevelB09
        WinProgBbet10.Value = InBetWinProgLevelB10

        LossProgAbet01.Value = InBetLossProgLevelA01
        LossProgAbet02.Value = InBetLossProgLevelA02
        LossProgAbet03.Value = InBetLossProgLevelA03
        LossProgAbet04.Value = InBetLossProgLevelA04
        LossProgAbet05.Value = InBetLossProgLevelA05
        LossProgAbet06.Value = InBetLossProgLevelA06
        LossProgAbet07.Value = InBetLossProgLevelA07
        LossProgAbet08.Value = InBetLossProgLevelA08
        LossProgAbet09.Value = InBetLossProgLevelA09
        LossProgAbet10.Value = InBetLossProgLevelA10
        LossProgAbet11.Value = InBetLossProgLevelA11
        LossProgAbet12.Value = InBetLossProgLevelA12

        LossProgBbet01.Value = InBetLossProgLevelB01
        LossProgBbet02.Value = InBetLossProgLevelB02
        LossProgBbet03.Value = InBetLossProgLevelB03
        LossProgBbet04.Value = InBetLossProgLevelB04
        LossProgBbet05.Value = InBetLossProgLevelB05
        LossProgBbet06.Value = InBetLossProgLevelB06
        LossProgBbet07.Value = InBetLossProgLevelB07
        LossProgBbet08.Value = InBetLossProgLevelB08
        LossProgBbet09.Value = InBetLossProgLevelB09
        LossProgBbet10.Value = InBetLossProgLevelB10

        ' The numeric settings are restored before the option buttons below.
        BankrollPresetBetsLongRuns.Value = InBankRollForm21
        StartPresetBetLongRuns.Value = InStartBetForm21
        BetNoDDduringGains.Value = InBetNoDblDnduringGains
        BetNoSplitDuringGains.Value = InBetNoSplitDuringGains
        GoBackNumberOfLevelsInGains.Value = InGoBackNumberOfLevelsInGains
        BetNoDDduringLosses.Value = InBetNoDblDduringLosses
        BetNoSplitDuringLosses.Value = InBetNoSpltDuringLosses
        GoBackNumberOfLevelsInLosses.Value = InGoBackNumberOfLevelsInLosses

        ' These assignments can run the CheckedChanged handlers at the end of the class. Any
        ' option that becomes unchecked forces its paired count back to 1 and disables it, after
        ' that count was restored above.
        OnLossToStartButton.Checked = InOnLossGoToStartButtnChecked
        OnLossToBetAButton.Checked = InOnLossGoToBetAButtonChecked
        OnLossGoBackButton.Checked = InOnLossGoBackLvlButtnChecked
        OnGainToStartButton.Checked = InOnGainGoToStartButtnChecked
        OnGainToBetAButton.Checked = InOnGainGoToBetAButtonChecked
        OnGainGoBackButton.Checked = InOnGainGoBackLvlButtnChecked
        NoDDduringGainsCheckBox.Checked = InNoDDnDuringGainsCheckBoxChk
        NoSplitDuringGainsCheckBox.Checked = InNoSplDuringGainsCheckBoxChk
        NoDDduringLossesCheckBox.Checked = InNoDDnDuringLossesChckBoxChk
        NoSplitDuringLossesCheckBox.Checked = InNoSplDuringLossesChckBoxChk
        Label6.Focus()
        ' The form is hidden rather than closed, so its controls keep their values for the next
        ' time it is shown.
        Me.Hide()

        ' Both Cancel and Finished re-enable this label on Form14 when they leave the form.
        Form14.Label57.Enabled = True

    End Sub

    ''' <summary>
    ''' The tip and the colour change together and are undone together on leave.
    ''' </summary>
    Private Sub ButtonReset_MouseHover1(sender As Object, e As System.EventArgs) Handles ButtonReset.MouseHover
        ResetTip.Visible = True
        ButtonReset.BackColor = Color.Fuchsia
    End Sub

    Private Sub ButtonReset_MouseLeave1(sender As Object, e As System.EventArgs) Handles ButtonReset.MouseLeave
        ResetTip.Visible = False
        ButtonReset.BackColor = Color.Violet
    End Sub

    Private Sub ButtonReset_Click(sender As System.Object, e As System.EventArgs) Handles ButtonReset.Click

        ' Only the first step of each of the four progressions is assigned here; no other step is
        ' set.
        WinProgAbet01.Value = 0
        LossProgAbet01.Value = 0
        WinProgBbet01.Value = 0
        LossProgBbet01.Value = 0

        ' The bankroll defaults to 100, and every count defaults to 1.
        BankrollPresetBetsLongRuns.Value = 100
        StartPresetBetLongRuns.Value = 1
        BetNoDDduringGains.Value = 1
        BetNoSplitDuringGains.Value = 1
        GoBackNumberOfLevelsInGains.Value = 1
        BetNoDDduringLosses.Value = 1
        BetNoSplitDuringLosses.Value = 1
        GoBackNumberOfLevelsInLosses.Value = 1

        ' The "to start" option is selected in both the loss group and the gain group. Unchecking
        ' the go-back buttons and the four check boxes runs the handlers below, which hold their
        ' counts at 1 and disable them.
        OnLossToStartButton.Checked = True
        OnLossToBetAButton.Checked = False
        OnLossGoBackButton.Checked = False
        OnGainToStartButton.Checked = True
        OnGainToBetAButton.Checked = False
        OnGainGoBackButton.Checked = False
        NoDDduringGainsCheckBox.Checked = False
        NoSplitDuringGainsCheckBox.Checked = False
        NoDDduringLossesCheckBox.Checked = False
        NoSplitDuringLossesCheckBox.Checked = False

        Label6.Focus()
    End Sub

    ''' <summary>
    ''' The colour change and the tip are undone together on leave.
    ''' </summary>
    Private Sub ButtonFinished_MouseHover(sender As Object, e As System.EventArgs) Handles ButtonFinished.MouseHover
        ButtonFinished.BackColor = Color.SpringGreen
        FinishedTip.Visible = True
    End Sub

    Private Sub ButtonFinished_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonFinished.MouseLeave
        ButtonFinished.BackColor = Color.LightSteelBlue
        FinishedTip.Visible = False
    End Sub

    Private Sub ButtonFinished_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFinished.Click
        Label6.Focus()
        ' The edited values are left in the controls, and "Yes" marks that the simulation must be
        ' reset.
        ResetSimulation = "Yes"
        ToSimulationFrom = "InSim"
        'To bring the Form21 back in the same spot
        NextFormLocation = Me.Location
        Question1HelpPanel.Visible = False
        ToStrategyPageFirstTime = "No"
        Me.Hide()
        ' Checking this option on Form14 selects the preset-bet strategy that this form
        ' configures.
        Form14.LongRunPreSetBetStrategy.Checked = True

        Form14.Label57.Enabled = True
    End Sub

    Private Sub GoBackNumberOfLevelsInGains_ValueChanged(sender As System.Object, e As System.EventArgs) Handles GoBackNumberOfLevelsInGains.ValueChanged
        ' The label is singular only for exactly 1; for example, 3 gives "Levels in RUN OF GAINS".
        If GoBackNumberOfLevelsInGains.Value = 1 Then
            Label8.Text = "Level in RUN OF GAINS"
        Else
            Label8.Text = "Levels in RUN OF GAINS"
        End If
    End Sub

    Private Sub GoBackNumberOfLevelsInLosses_ValueChanged(sender As System.Object, e As System.EventArgs) Handles GoBackNumberOfLevelsInLosses.ValueChanged
        ' The same singular/plural rule applies to the losses label.
        If GoBackNumberOfLevelsInLosses.Value = 1 Then
            Label9.Text = "Level in RUN OF LOSSES"
        Else
            Label9.Text = "Levels in RUN OF LOSSES"
        End If
    End Sub

    Private Sub NoDDduringGainsCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles NoDDduringGainsCheckBox.CheckedChanged
        ' An unchecked box forces its count to 1 and disables it. Checking the box only re-enables
        ' the count, which starts from 1.
        If NoDDduringGainsCheckBox.Checked = False Then
            BetNoDDduringGains.Value = 1
            BetNoDDduringGains.Enabled = False
        Else
            BetNoDDduringGains.Enabled = True
        End If
    End Sub

    Private Sub NoDDduringLossesCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles NoDDduringLossesCheckBox.CheckedChanged
        ' The same rule applies to the no-double-down count during losses.
        If NoDDduringLossesCheckBox.Checked = False Then
            BetNoDDduringLosses.Value = 1
            BetNoDDduringLosses.Enabled = False
        Else
            BetNoDDduringLosses.Enabled = True
        End If
    End Sub

    Private Sub NoSplitDuringGainsCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles NoSplitDuringGainsCheckBox.CheckedChanged
        ' The same rule applies to the no-split count during gains.
        If NoSplitDuringGainsCheckBox.Checked = False Then
            BetNoSplitDuringGains.Value = 1
            BetNoSplitDuringGains.Enabled = False
        Else
            BetNoSplitDuringGains.Enabled = True
        End If
    End Sub

    Private Sub NoSplitDuringLossesCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles NoSplitDuringLossesCheckBox.CheckedChanged
        ' The same rule applies to the no-split count during losses.
        If NoSplitDuringLossesCheckBox.Checked = False Then
            BetNoSplitDuringLosses.Value = 1
            BetNoSplitDuringLosses.Enabled = False
        Else
            BetNoSplitDuringLosses.Enabled = True
        End If
    End Sub

    Private Sub OnLossGoBackButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles OnLossGoBackButton.CheckedChanged
        ' The loss-side go-back option governs GoBackNumberOfLevelsInGains. Unchecking it forces
        ' that count to 1 and disables it, and checking it re-enables the count.
        If OnLossGoBackButton.Checked = False Then
            GoBackNumberOfLevelsInGains.Value = 1
            GoBackNumberOfLevelsInGains.Enabled = False
        Else
            GoBackNumberOfLevelsInGains.Enabled = True
        End If
    End Sub

    Private Sub OnGainGoBackButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles OnGainGoBackButton.CheckedChanged
        ' The gain-side go-back option governs GoBackNumberOfLevelsInLosses in the same way.
        If OnGainGoBackButton.Checked = False Then
            GoBackNumberOfLevelsInLosses.Value = 1
            GoBackNumberOfLevelsInLosses.Enabled = False
        Else
            GoBackNumberOfLevelsInLosses.Enabled = True
        End If
    End Sub

End Class
