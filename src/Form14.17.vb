Partial Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The six bet strategy radio buttons: RadioButton3 (Calculated on Result, Form13),
    ''' RadioButton5 (Calculated on Balance, Form18), RadioButton4 (Preset for Short Runs, Form6),
    ''' BalanceDevStratRadioButton (Preset on Balance, Form19), GainLossRunStratRadioButton (Flat
    ''' Bets During Runs, Form20) and LongRunPreSetBetStrategy (Preset for Long Runs, Form21). Each
    ''' change shows the selected strategy's check mark in the Bet Strategy tool strip menu, and a
    ''' newly selected strategy means a new simulation at the next Start. Form6, Form19 and Form21
    ''' have no minimum or maximum bet, so GraphAfterRun_CheckedChanged1 disables the "Minimum /
    ''' Maximum Bet Wagered" stop points for them and enables them for the others, unless graphing
    ''' after the run has turned the stop points off. The designer checks
    ''' RadioButton3 before the other controls exist, so nothing is done until the form has its
    ''' handle.
    ''' </summary>
    Private Sub BetStrategy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged, RadioButton5.CheckedChanged,
                RadioButton4.CheckedChanged, BalanceDevStratRadioButton.CheckedChanged, GainLossRunStratRadioButton.CheckedChanged, LongRunPreSetBetStrategy.CheckedChanged
        If Me.IsHandleCreated = False Then Exit Sub

        CalcWagersToolStrip.Checked = RadioButton3.Checked
        BalanceDepenentToolStrip.Checked = RadioButton5.Checked
        PreSetWagersToolStrip.Checked = RadioButton4.Checked
        BalanceDeviationsToolStrip.Checked = BalanceDevStratRadioButton.Checked
        GainLossRunsPreSetToolStrip.Checked = GainLossRunStratRadioButton.Checked
        PresetForLongRunsToolStrip.Checked = LongRunPreSetBetStrategy.Checked

        If CType(sender, RadioButton).Checked = False Then Exit Sub
        ResetSimulation = "Yes"
        GraphAfterRun_CheckedChanged1(sender, e)
    End Sub

End Class
