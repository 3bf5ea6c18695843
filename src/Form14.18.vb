Partial Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' RadioButton4 (Preset for Short Runs, Form6), BalanceDevStratRadioButton (Preset on Balance,
    ''' Form19), GainLossRunStratRadioButton (Flat Bets During Runs, Form20) and
    ''' LongRunPreSetBetStrategy (Preset for Long Runs, Form21) select a preset bet strategy. Each
    ''' change, to checked or unchecked, shows the selected strategy's check mark in the Bet
    ''' Strategy tool strip menu. A newly selected strategy means a new simulation at the next
    ''' Start. Form6, Form19 and Form21 have no minimum or maximum bet, so the "Minimum / Maximum
    ''' Bet Wagered" stop points are cleared and disabled for them, as GraphAfterRun_CheckedChanged
    ''' does; Form20 has both (its smallest and largest level bet).
    ''' </summary>
    Private Sub PresetStrategy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged,
                BalanceDevStratRadioButton.CheckedChanged, GainLossRunStratRadioButton.CheckedChanged, LongRunPreSetBetStrategy.CheckedChanged
        If Me.IsHandleCreated = False Then Exit Sub

        CalcWagersToolStrip.Checked = RadioButton3.Checked
        BalanceDepenentToolStrip.Checked = RadioButton5.Checked
        PreSetWagersToolStrip.Checked = RadioButton4.Checked
        BalanceDeviationsToolStrip.Checked = BalanceDevStratRadioButton.Checked
        GainLossRunsPreSetToolStrip.Checked = GainLossRunStratRadioButton.Checked
        PresetForLongRunsToolStrip.Checked = LongRunPreSetBetStrategy.Checked

        If RadioButton4.Checked = False And BalanceDevStratRadioButton.Checked = False And GainLossRunStratRadioButton.Checked = False _
                                                                            And LongRunPreSetBetStrategy.Checked = False Then Exit Sub
        ResetSimulation = "Yes"
        If GraphAfterRun.Checked = False Then
            If RadioButton4.Checked = True Or BalanceDevStratRadioButton.Checked = True Or LongRunPreSetBetStrategy.Checked = True Then
                CheckBox4.Checked = False
                CheckBox6.Checked = False
                CheckBox4.Enabled = False
                CheckBox6.Enabled = False
            Else
                CheckBox4.Enabled = True
                CheckBox6.Enabled = True
            End If
        End If
    End Sub

End Class
