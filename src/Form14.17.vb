Partial Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' RadioButton3 (Calculated on Result, Form13) and RadioButton5 (Calculated on Balance,
    ''' Form18) select a calculated bet strategy. Each change, to checked or unchecked, shows the
    ''' selected strategy's check mark in the Bet Strategy tool strip menu. A newly selected
    ''' strategy means a new simulation at the next Start. Both have a MINIMUM and a MAXIMUM BET,
    ''' so the "Minimum / Maximum Bet Wagered" stop points are enabled, unless graphing after the
    ''' run has turned the stop points off (GraphAfterRun_CheckedChanged). The designer checks
    ''' RadioButton3 before the other controls exist, so nothing is done until the form has its
    ''' handle.
    ''' </summary>
    Private Sub CalculatedStrategy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged, RadioButton5.CheckedChanged
        If Me.IsHandleCreated = False Then Exit Sub

        CalcWagersToolStrip.Checked = RadioButton3.Checked
        BalanceDepenentToolStrip.Checked = RadioButton5.Checked
        PreSetWagersToolStrip.Checked = RadioButton4.Checked
        BalanceDeviationsToolStrip.Checked = BalanceDevStratRadioButton.Checked
        GainLossRunsPreSetToolStrip.Checked = GainLossRunStratRadioButton.Checked
        PresetForLongRunsToolStrip.Checked = LongRunPreSetBetStrategy.Checked

        If RadioButton3.Checked = False And RadioButton5.Checked = False Then Exit Sub
        ResetSimulation = "Yes"
        If GraphAfterRun.Checked = False Then
            CheckBox4.Enabled = True
            CheckBox6.Enabled = True
        End If
    End Sub

End Class
