Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All thirteen loss go-to handlers share BetLevelNumberLosses and BetLevelLetterLosses, so
    ''' these hold only the level changed most recently. The handler also runs when code, not the
    ''' user, changes the value. The label is read after BetLevelDisplayedGoToInLossRun returns, so
    ''' it shows BetLevelLetterLosses as that call leaves it.
    ''' </summary>
    Private Sub LossesGoToAtLevelA_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelA.ValueChanged
        ' NumericUpDown.Value is a Decimal, and Convert.ToInt32 rounds it to the nearest whole
        ' number with ties to even, so 12.5 gives 12 and 13.5 gives 14.
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelA.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtA.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Same steps as level A, shown in LabelLossesGoToAtB.
    ''' </summary>
    Private Sub LossesGoToAtLevelB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelB.ValueChanged
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelB.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtB.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Same steps as level A, shown in LabelLossesGoToAtC.
    ''' </summary>
    Private Sub LossesGoToAtLevelC_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelC.ValueChanged
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelC.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtC.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Same steps as level A, shown in LabelLossesGoToAtD.
    ''' </summary>
    Private Sub LossesGoToAtLevelD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelD.ValueChanged
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelD.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtD.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Same steps as level A, shown in LabelLossesGoToAtE.
    ''' </summary>
    Private Sub LossesGoToAtLevelE_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelE.ValueChanged
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelE.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtE.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Same steps as level A, shown in LabelLossesGoToAtF.
    ''' </summary>
    Private Sub LossesGoToAtLevelF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelF.ValueChanged
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelF.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtF.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Same steps as level A, shown in LabelLossesGoToAtG.
    ''' </summary>
    Private Sub LossesGoToAtLevelG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelG.ValueChanged
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelG.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtG.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Same steps as level A, shown in LabelLossesGoToAtH.
    ''' </summary>
    Private Sub LossesGoToAtLevelH_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelH.ValueChanged
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelH.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtH.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Same steps as level A, shown in LabelLossesGoToAtI.
    ''' </summary>
    Private Sub LossesGoToAtLevelI_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelI.ValueChanged
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelI.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtI.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Same steps as level A, shown in LabelLossesGoToAtJ.
    ''' </summary>
    Private Sub LossesGoToAtLevelJ_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelJ.ValueChanged
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelJ.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtJ.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Same steps as level A, shown in LabelLossesGoToAtK.
    ''' </summary>
    Private Sub LossesGoToAtLevelK_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelK.ValueChanged
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelK.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtK.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Same steps as level A, shown in LabelLossesGoToAtL.
    ''' </summary>
    Private Sub LossesGoToAtLevelL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelL.ValueChanged
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelL.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtL.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Same steps as level A, shown in LabelLossesGoToAtM.
    ''' </summary>
    Private Sub LossesGoToAtLevelM_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossesGoToAtLevelM.ValueChanged
        BetLevelNumberLosses = Convert.ToInt32(LossesGoToAtLevelM.Value) 'Converts the input (a numeric value) to a whole number.
        BetLevelDisplayedGoToInLossRun()
        LabelLossesGoToAtM.Text = BetLevelLetterLosses
    End Sub

    ''' <summary>
    ''' Turns the zero-bet placeholder into a one-unit bet. Value is set before
    ''' PreviousBetAtLossLevelB, so any ValueChanged handler run by that assignment still sees the
    ''' earlier flag. No event fires if the box already holds 1. NumericUpDown throws if 1 lies
    ''' outside its Minimum to Maximum range.
    ''' </summary>
    Private Sub NoBetsLossRunLevelB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelB.Click
        NoBetsLossRunLevelB.Visible = False 'Make the button invisible.
        BetAtLossLevelB.Value = 1 'Set the bet to 1 unit.
        PreviousBetAtLossLevelB = 1 'Set to a bet.
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests on the button, so the white highlight appears
    ''' after a short delay. MouseLeave restores Lavender whether or not the hover ever fired.
    ''' </summary>
    Private Sub NoBetsLossRunLevelB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelB.MouseHover
        NoBetsLossRunLevelB.BackColor = Color.White 'Change the back colour.
    End Sub

    Private Sub NoBetsLossRunLevelB_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelB.MouseLeave
        NoBetsLossRunLevelB.BackColor = Color.Lavender 'Change the back colour.
    End Sub

    ''' <summary>
    ''' Same as level B: the value is set before the flag, and no event fires if it already holds 1.
    ''' </summary>
    Private Sub NoBetsLossRunLevelC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelC.Click
        NoBetsLossRunLevelC.Visible = False 'Make the button invisible.
        BetAtLossLevelC.Value = 1 'Set the bet to 1 unit.
        PreviousBetAtLossLevelC = 1 'Set to a bet.
    End Sub

    Private Sub NoBetsLossRunLevelC_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelC.MouseHover
        NoBetsLossRunLevelC.BackColor = Color.White 'Change the back colour.
    End Sub

    Private Sub NoBetsLossRunLevelC_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelC.MouseLeave
        NoBetsLossRunLevelC.BackColor = Color.Lavender 'Change the back colour.
    End Sub

    ''' <summary>
    ''' Same as level B: the value is set before the flag, and no event fires if it already holds 1.
    ''' </summary>
    Private Sub NoBetsLossRunLevelD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelD.Click
        NoBetsLossRunLevelD.Visible = False 'Make the button invisible.
        BetAtLossLevelD.Value = 1 'Set the bet to 1 unit.
        PreviousBetAtLossLevelD = 1 'Set to a bet.
    End Sub

    Private Sub NoBetsLossRunLevelD_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelD.MouseHover
        NoBetsLossRunLevelD.BackColor = Color.White 'Change the back colour.
    End Sub

    Private Sub NoBetsLossRunLevelD_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelD.MouseLeave
        NoBetsLossRunLevelD.BackColor = Color.Lavender 'Change the back colour.
    End Sub

    ''' <summary>
    ''' Same as level B: the value is set before the flag, and no event fires if it already holds 1.
    ''' </summary>
    Private Sub NoBetsLossRunLevelE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelE.Click
        NoBetsLossRunLevelE.Visible = False 'Make the button invisible.
        BetAtLossLevelE.Value = 1 'Set the bet to 1 unit.
        PreviousBetAtLossLevelE = 1 'Set to a bet.
    End Sub

    Private Sub NoBetsLossRunLevelE_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelE.MouseHover
        NoBetsLossRunLevelE.BackColor = Color.White 'Change the back colour.
    End Sub

    Private Sub NoBetsLossRunLevelE_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelE.MouseLeave
        NoBetsLossRunLevelE.BackColor = Color.Lavender 'Change the back colour.
    End Sub

    ''' <summary>
    ''' Same as level B: the value is set before the flag, and no event fires if it already holds 1.
    ''' </summary>
    Private Sub NoBetsLossRunLevelF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelF.Click
        NoBetsLossRunLevelF.Visible = False 'Make the button invisible.
        BetAtLossLevelF.Value = 1 'Set the bet to 1 unit.
        PreviousBetAtLossLevelF = 1 'Set to a bet.
    End Sub

    Private Sub NoBetsLossRunLevelF_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelF.MouseHover
        NoBetsLossRunLevelF.BackColor = Color.White 'Change the back colour.
    End Sub

    Private Sub NoBetsLossRunLevelF_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelF.MouseLeave
        NoBetsLossRunLevelF.BackColor = Color.Lavender 'Change the back colour.
    End Sub

    ''' <summary>
    ''' Same as level B: the value is set before the flag, and no event fires if it already holds 1.
    ''' </summary>
    Private Sub NoBetsLossRunLevelG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelG.Click
        NoBetsLossRunLevelG.Visible = False 'Make the button invisible.
        BetAtLossLevelG.Value = 1 'Set the bet to 1 unit.
        PreviousBetAtLossLevelG = 1 'Set to a bet.
    End Sub

    Private Sub NoBetsLossRunLevelG_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelG.MouseHover
        NoBetsLossRunLevelG.BackColor = Color.White 'Change the back colour.
    End Sub

    Private Sub NoBetsLossRunLevelG_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelG.MouseLeave
        NoBetsLossRunLevelG.BackColor = Color.Lavender 'Change the back colour.
    End Sub

    ''' <summary>
    ''' Same as level B: the value is set before the flag, and no event fires if it already holds 1.
    ''' </summary>
    Private Sub NoBetsLossRunLevelH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelH.Click
        NoBetsLossRunLevelH.Visible = False 'Make the button invisible.
        BetAtLossLevelH.Value = 1 'Set the bet to 1 unit.
        PreviousBetAtLossLevelH = 1 'Set to a bet.
    End Sub

    Private Sub NoBetsLossRunLevelH_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelH.MouseHover
        NoBetsLossRunLevelH.BackColor = Color.White 'Change the back colour.
    End Sub

    Private Sub NoBetsLossRunLevelH_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelH.MouseLeave
        NoBetsLossRunLevelH.BackColor = Color.Lavender 'Change the back colour.
    End Sub

    ''' <summary>
    ''' Same as level B: the value is set before the flag, and no event fires if it already holds 1.
    ''' </summary>
    Private Sub NoBetsLossRunLevelI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelI.Click
        NoBetsLossRunLevelI.Visible = False 'Make the button invisible.
        BetAtLossLevelI.Value = 1 'Set the bet to 1 unit.
        PreviousBetAtLossLevelI = 1 'Set to a bet.
    End Sub

    Private Sub NoBetsLossRunLevelI_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelI.MouseHover
        NoBetsLossRunLevelI.BackColor = Color.White 'Change the back colour.
    End Sub

    Private Sub NoBetsLossRunLevelI_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelI.MouseLeave
        NoBetsLossRunLevelI.BackColor = Color.Lavender 'Change the back colour.
    End Sub

    ''' <summary>
    ''' Same as level B: the value is set before the flag, and no event fires if it already holds 1.
    ''' </summary>
    Private Sub NoBetsLossRunLevelJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelJ.Click
        NoBetsLossRunLevelJ.Visible = False 'Make the button invisible.
        BetAtLossLevelJ.Value = 1 'Set the bet to 1 unit.
        PreviousBetAtLossLevelJ = 1 'Set to a bet.
    End Sub

    Private Sub NoBetsLossRunLevelJ_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelJ.MouseHover
        NoBetsLossRunLevelJ.BackColor = Color.White 'Change the back colour.
    End Sub

    Private Sub NoBetsLossRunLevelJ_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelJ.MouseLeave
        NoBetsLossRunLevelJ.BackColor = Color.Lavender 'Change the back colour.
    End Sub

    ''' <summary>
    ''' Same as level B: the value is set before the flag, and no event fires if it already holds 1.
    ''' </summary>
    Private Sub NoBetsLossRunLevelK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelK.Click
        NoBetsLossRunLevelK.Visible = False 'Make the button invisible.
        BetAtLossLevelK.Value = 1 'Set the bet to 1 unit.
        PreviousBetAtLossLevelK = 1 'Set to a bet.
    End Sub

    Private Sub NoBetsLossRunLevelK_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelK.MouseHover
        NoBetsLossRunLevelK.BackColor = Color.White 'Change the back colour.
    End Sub

    Private Sub NoBetsLossRunLevelK_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelK.MouseLeave
        NoBetsLossRunLevelK.BackColor = Color.Lavender 'Change the back colour.
    End Sub

    ''' <summary>
    ''' Same as level B: the value is set before the flag, and no event fires if it already holds 1.
    ''' </summary>
    Private Sub NoBetsLossRunLevelL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelL.Click
        NoBetsLossRunLevelL.Visible = False 'Make the button invisible.
        BetAtLossLevelL.Value = 1 'Set the bet to 1 unit.
        PreviousBetAtLossLevelL = 1 'Set to a bet.
    End Sub

    Private Sub NoBetsLossRunLevelL_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelL.MouseHover
        NoBetsLossRunLevelL.BackColor = Color.White 'Change the back colour.
    End Sub

    Private Sub NoBetsLossRunLevelL_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelL.MouseLeave
        NoBetsLossRunLevelL.BackColor = Color.Lavender 'Change the back colour.
    End Sub

    ''' <summary>
    ''' Same as level B: the value is set before the flag, and no event fires if it already holds 1.
    ''' </summary>
    Private Sub NoBetsLossRunLevelM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelM.Click
        NoBetsLossRunLevelM.Visible = False 'Make the button invisible.
        BetAtLossLevelM.Value = 1 'Set the bet to 1 unit.
        PreviousBetAtLossLevelM = 1 'Set to a bet.
    End Sub

    Private Sub NoBetsLossRunLevelM_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelM.MouseHover
        NoBetsLossRunLevelM.BackColor = Color.White 'Change the back colour.
    End Sub

    Private Sub NoBetsLossRunLevelM_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsLossRunLevelM.MouseLeave
        NoBetsLossRunLevelM.BackColor = Color.Lavender 'Change the back colour.
    End Sub

    ''' <summary>
    ''' A zero bet at B clears B and, through the chained handlers, every gain level above it. A
    ''' non-zero bet shows B's inputs, and a change from zero also reveals level C and lowers the
    ''' go-to minimums.
    ''' </summary>
    Private Sub BetAtGainLevelB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetAtGainLevelB.ValueChanged
        If BetAtGainLevelB.Value = 0 Then 'No bet at this gain level, so all subsequent (gain) levels are also gone. The "go to in run levels" and the
            'margin bets are cleared, so the initial margin bet is not displayed and doesn't reappear at a higher level.
            ' Assigning 0 here raises BetAtGainLevelC_ValueChanged when C held a non-zero bet.
            ' That handler runs its own zero branch and zeroes D, whose handler zeroes E, and so
            ' on up the chain. One cleared level therefore clears every level above it. If C
            ' already holds 0, no event fires and nothing cascades.
            BetAtGainLevelC.Value = 0 'Make the next level bet box invisible (and inactive).
            GainsGoToAtLevelA.Value = 13 'Reset.
            ' All thirteen go-to boxes, A to M, are reset, including those of levels below the one
            ' cleared.
            GainsGoToAtLevelB.Value = 13 'Reset.
            GainsGoToAtLevelC.Value = 13 'Reset.
            GainsGoToAtLevelD.Value = 13 'Reset.
            GainsGoToAtLevelE.Value = 13 'Reset.
            GainsGoToAtLevelF.Value = 13 'Reset.
            GainsGoToAtLevelG.Value = 13 'Reset.
            GainsGoToAtLevelH.Value = 13 'Reset.
            GainsGoToAtLevelI.Value = 13 'Reset.
            GainsGoToAtLevelJ.Value = 13 'Reset.
            GainsGoToAtLevelK.Value = 13 'Reset.
            GainsGoToAtLevelL.Value = 13 'Reset.
            GainsGoToAtLevelM.Value = 13 'Reset.
            ' Every go-to value was set to 13 above, before the minimums change here, so no box
            ' sits below its new minimum.
            GainsGoToAtLevelA.Minimum = 13 'Reset.
            GainsGoToAtLevelB.Minimum = 13 'Reset.
            GainsGoToAtLevelC.Minimum = 13 'Reset.
            GainsGoToAtLevelD.Minimum = 13 'Reset.
            GainsGoToAtLevelE.Minimum = 13 'Reset.
            GainsGoToAtLevelF.Minimum = 13 'Reset.
            GainsGoToAtLevelG.Minimum = 13 'Reset.
            GainsGoToAtLevelH.Minimum = 13 'Reset.
            GainsGoToAtLevelI.Minimum = 13 'Reset.
            GainsGoToAtLevelJ.Minimum = 13 'Reset.
            GainsGoToAtLevelK.Minimum = 13 'Reset.
            GainsGoToAtLevelL.Minimum = 13 'Reset.
            GainsGoToAtLevelM.Minimum = 13 'Reset.
            ' Margin-bet counts are reset from this level upward only. Counts at lower levels keep
            ' their settings.
            GainsNumAtLevelB.Value = 1 'Reset.
            GainsNumAtLevelC.Value = 1 'Reset.
            GainsNumAtLevelD.Value = 1 'Reset.
            GainsNumAtLevelE.Value = 1 'Reset.
            GainsNumAtLevelF.Value = 1 'Reset.
            GainsNumAtLevelG.Value = 1 'Reset.
            GainsNumAtLevelH.Value = 1 'Reset.
            GainsNumAtLevelI.Value = 1 'Reset.
            GainsNumAtLevelJ.Value = 1 'Reset.
            GainsNumAtLevelK.Value = 1 'Reset.
            GainsNumAtLevelL.Value = 1 'Reset.
            GainsNumAtLevelM.Value = 1 'Reset.
            PreviousBetAtGainLevelB = 0 'No bets. Keeps the margin bets from being reset when a non-zero bet is changed to another non-zero bet.
            NoBetsGainRunLevelB.Visible = True 'Make the "looks like a bet, but is not a bet" button (for 0 bet) visible.
            GainsNumAtLevelB.Visible = False 'Make the "number of actual margin bets" button invisible.
            GainsGoToAtLevelB.Visible = False 'Make the "go to in run level" "tick box" invisible.
            LabelGainsGoToAtB.Visible = False 'Make the margin bet level label invisible.
            ' This must come after C's bet is zeroed above. If C's handler ran, it made
            ' NoBetsGainRunLevelC visible, and this line hides it again.
            NoBetsGainRunLevelC.Visible = False 'Make the "looks like a bet, but is not a bet" buttons (for 0 bet and all "go to in run levels") invisible.
            BetAtGainLevelC.Visible = False 'Make the next level bet box invisible (and inactive).
            GainLevelLetterC.Visible = False 'Make the label invisible.
        Else
            ' The guard tests the 0/1 flag, not the amount, so only a change from zero to non-zero
            ' lowers the minimums and reveals level C. Changing B from 2 to 5 skips this block.
            ' Without the guard, editing B while C is on would set the minimums back from 11 to
            ' 12.
            If PreviousBetAtGainLevelB = 0 Then 'The bet changed from zero to a non-zero value.
                ' Each level turned on lowers the go-to minimum by one, and clearing it restores
                ' the minimum in force before it was turned on. Turning on B gives 12, C gives 11,
                ' D gives 10 and E gives 9. Clearing B gives 13, C gives 12, D gives 11 and E
                ' gives 10.
                GainsGoToAtLevelA.Minimum = 12
                GainsGoToAtLevelB.Minimum = 12
                GainsGoToAtLevelC.Minimum = 12
                GainsGoToAtLevelD.Minimum = 12
                GainsGoToAtLevelE.Minimum = 12
                GainsGoToAtLevelF.Minimum = 12
                GainsGoToAtLevelG.Minimum = 12
                GainsGoToAtLevelH.Minimum = 12
                GainsGoToAtLevelI.Minimum = 12
                GainsGoToAtLevelJ.Minimum = 12
                GainsGoToAtLevelK.Minimum = 12
                GainsGoToAtLevelL.Minimum = 12
                GainsGoToAtLevelM.Minimum = 12
                NoBetsGainRunLevelC.Visible = True 'Make the "looks like a bet, but is not a bet" buttons (for 0 bet and all "go to in run levels") visible.
                ' After an earlier clear, C comes back holding 0, because the zero branch set its
                ' value before hiding it.
                BetAtGainLevelC.Visible = True 'Make the next level bet box visible (and active).
                GainLevelLetterC.Visible = True 'Make the label visible.
            End If
            ' The flag is stored as 1 whatever the amount, so the guard above treats any later
            ' edit as a change from non-zero to non-zero.
            PreviousBetAtGainLevelB = 1 'Bets placed.
            NoBetsGainRunLevelB.Visible = False 'Make the "looks like a bet, but is not a bet" button (for 0 bet) invisible.
            GainsNumAtLevelB.Visible = True 'Make the "number of actual margin bets" button visible.
            GainsGoToAtLevelB.Visible = True 'Make the "go to in run level" "tick box" visible.
            LabelGainsGoToAtB.Visible = True 'Make the margin bet level label visible.
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as level B, one step up. Clearing C sets the minimums to 12, turning it on sets
    ''' 11, and only counts from C upward and the visibility of D are touched.
    ''' </summary>
    Private Sub BetAtGainLevelC_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetAtGainLevelC.ValueChanged
        If BetAtGainLevelC.Value = 0 Then 'No bet at this gain level, so all subsequent (gain) levels are also gone. The "go to in run levels" and the
            'margin bets are cleared, so the initial margin bet is not displayed and doesn't reappear at a higher level.
            ' If D held a bet, this runs D's handler and cascades to E and beyond.
            BetAtGainLevelD.Value = 0 'Make the next level bet box invisible (and inactive).
            GainsGoToAtLevelA.Value = 13 'Reset.
            GainsGoToAtLevelB.Value = 13 'Reset.
            GainsGoToAtLevelC.Value = 13 'Reset.
            GainsGoToAtLevelD.Value = 13 'Reset.
            GainsGoToAtLevelE.Value = 13 'Reset.
            GainsGoToAtLevelF.Value = 13 'Reset.
            GainsGoToAtLevelG.Value = 13 'Reset.
            GainsGoToAtLevelH.Value = 13 'Reset.
            GainsGoToAtLevelI.Value = 13 'Reset.
            GainsGoToAtLevelJ.Value = 13 'Reset.
            GainsGoToAtLevelK.Value = 13 'Reset.
            GainsGoToAtLevelL.Value = 13 'Reset.
            GainsGoToAtLevelM.Value = 13 'Reset.
            GainsGoToAtLevelA.Minimum = 12 'Reset.
            GainsGoToAtLevelB.Minimum = 12 'Reset.
            GainsGoToAtLevelC.Minimum = 12 'Reset.
            GainsGoToAtLevelD.Minimum = 12 'Reset.
            GainsGoToAtLevelE.Minimum = 12 'Reset.
            GainsGoToAtLevelF.Minimum = 12 'Reset.
            GainsGoToAtLevelG.Minimum = 12 'Reset.
            GainsGoToAtLevelH.Minimum = 12 'Reset.
            GainsGoToAtLevelI.Minimum = 12 'Reset.
            GainsGoToAtLevelJ.Minimum = 12 'Reset.
            GainsGoToAtLevelK.Minimum = 12 'Reset.
            GainsGoToAtLevelL.Minimum = 12 'Reset.
            GainsGoToAtLevelM.Minimum = 12 'Reset.
            GainsNumAtLevelC.Value = 1 'Reset.
            GainsNumAtLevelD.Value = 1 'Reset.
            GainsNumAtLevelE.Value = 1 'Reset.
            GainsNumAtLevelF.Value = 1 'Reset.
            GainsNumAtLevelG.Value = 1 'Reset.
            GainsNumAtLevelH.Value = 1 'Reset.
            GainsNumAtLevelI.Value = 1 'Reset.
            GainsNumAtLevelJ.Value = 1 'Reset.
            GainsNumAtLevelK.Value = 1 'Reset.
            GainsNumAtLevelL.Value = 1 'Reset.
            GainsNumAtLevelM.Value = 1 'Reset.
            PreviousBetAtGainLevelC = 0 'No bets.
            NoBetsGainRunLevelC.Visible = True 'Make the "looks like a bet, but is not a bet" button (for 0 bet) visible.
            GainsNumAtLevelC.Visible = False 'Make the "number of actual margin bets" button invisible.
            GainsGoToAtLevelC.Visible = False 'Make the "go to in run level" "tick box" invisible.
            LabelGainsGoToAtC.Visible = False 'Make the margin bet level label invisible.
            ' Comes after D's bet is zeroed above so that D's handler cannot leave this button
            ' showing.
            NoBetsGainRunLevelD.Visible = False 'Make the "looks like a bet, but is not a bet" buttons (for 0 bet and all "go to in run levels") invisible.
            BetAtGainLevelD.Visible = False 'Make the next level bet box invisible (and inactive).
            GainLevelLetterD.Visible = False 'Make the label invisible.
        Else
            ' Only a change from zero to non-zero lowers the minimums, so editing C while D is on
            ' keeps D's 10.
            If PreviousBetAtGainLevelC = 0 Then 'The bet changed from zero to a non-zero value.
                GainsGoToAtLevelA.Minimum = 11
                GainsGoToAtLevelB.Minimum = 11
                GainsGoToAtLevelC.Minimum = 11
                GainsGoToAtLevelD.Minimum = 11
                GainsGoToAtLevelE.Minimum = 11
                GainsGoToAtLevelF.Minimum = 11
                GainsGoToAtLevelG.Minimum = 11
                GainsGoToAtLevelH.Minimum = 11
                GainsGoToAtLevelI.Minimum = 11
                GainsGoToAtLevelJ.Minimum = 11
                GainsGoToAtLevelK.Minimum = 11
                GainsGoToAtLevelL.Minimum = 11
                GainsGoToAtLevelM.Minimum = 11
                NoBetsGainRunLevelD.Visible = True 'Make the "looks like a bet, but is not a bet" buttons (for 0 bet and all "go to in run levels") visible.
                BetAtGainLevelD.Visible = True 'Make the next level bet box visible (and active).
                GainLevelLetterD.Visible = True 'Make the label visible.
            End If
            PreviousBetAtGainLevelC = 1 'Bets placed.
            NoBetsGainRunLevelC.Visible = False 'Make the "looks like a bet, but is not a bet" button (for 0 bet) invisible.
            GainsNumAtLevelC.Visible = True 'Make the "number of actual margin bets" button visible.
            GainsGoToAtLevelC.Visible = True 'Make the "go to in run level" "tick box" visible.
            LabelGainsGoToAtC.Visible = True 'Make the margin bet level label visible.
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as level B, two steps up. Clearing D sets the minimums to 11, turning it on
    ''' sets 10, and only counts from D upward and the visibility of E are touched.
    ''' </summary>
    Private Sub BetAtGainLevelD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetAtGainLevelD.ValueChanged
        If BetAtGainLevelD.Value = 0 Then 'No bet at this gain level, so all subsequent (gain) levels are also gone. The "go to in run levels" and the
            'margin bets are cleared, so the initial margin bet is not displayed and doesn't reappear at a higher level.
            ' If E held a bet, this runs E's handler and cascades upward.
            BetAtGainLevelE.Value = 0 'Make the next level bet box invisible (and inactive).
            GainsGoToAtLevelA.Value = 13 'Reset.
            GainsGoToAtLevelB.Value = 13 'Reset.
            GainsGoToAtLevelC.Value = 13 'Reset.
            GainsGoToAtLevelD.Value = 13 'Reset.
            GainsGoToAtLevelE.Value = 13 'Reset.
            GainsGoToAtLevelF.Value = 13 'Reset.
            GainsGoToAtLevelG.Value = 13 'Reset.
            GainsGoToAtLevelH.Value = 13 'Reset.
            GainsGoToAtLevelI.Value = 13 'Reset.
            GainsGoToAtLevelJ.Value = 13 'Reset.
            GainsGoToAtLevelK.Value = 13 'Reset.
            GainsGoToAtLevelL.Value = 13 'Reset.
            GainsGoToAtLevelM.Value = 13 'Reset.
            GainsGoToAtLevelA.Minimum = 11 'Reset.
            GainsGoToAtLevelB.Minimum = 11 'Reset.
            GainsGoToAtLevelC.Minimum = 11 'Reset.
            GainsGoToAtLevelD.Minimum = 11 'Reset.
            GainsGoToAtLevelE.Minimum = 11 'Reset.
            GainsGoToAtLevelF.Minimum = 11 'Reset.
            GainsGoToAtLevelG.Minimum = 11 'Reset.
            GainsGoToAtLevelH.Minimum = 11 'Reset.
            GainsGoToAtLevelI.Minimum = 11 'Reset.
            GainsGoToAtLevelJ.Minimum = 11 'Reset.
            GainsGoToAtLevelK.Minimum = 11 'Reset.
            GainsGoToAtLevelL.Minimum = 11 'Reset.
            GainsGoToAtLevelM.Minimum = 11 'Reset.
            GainsNumAtLevelD.Value = 1 'Reset.
            GainsNumAtLevelE.Value = 1 'Reset.
            GainsNumAtLevelF.Value = 1 'Reset.
            GainsNumAtLevelG.Value = 1 'Reset.
            GainsNumAtLevelH.Value = 1 'Reset.
            GainsNumAtLevelI.Value = 1 'Reset.
            GainsNumAtLevelJ.Value = 1 'Reset.
            GainsNumAtLevelK.Value = 1 'Reset.
            GainsNumAtLevelL.Value = 1 'Reset.
            GainsNumAtLevelM.Value = 1 'Reset.
            PreviousBetAtGainLevelD = 0 'No bets.
            NoBetsGainRunLevelD.Visible = True 'Make the "looks like a bet, but is not a bet" button (for 0 bet) visible.
            GainsNumAtLevelD.Visible = False 'Make the "number of actual margin bets" button invisible.
            GainsGoToAtLevelD.Visible = False 'Make the "go to in run level" "tick box" invisible.
            LabelGainsGoToAtD.Visible = False 'Make the margin bet level label invisible.
            ' Comes after E's bet is zeroed above so that E's handler cannot leave this button
            ' showing.
            NoBetsGainRunLevelE.Visible = False 'Make the "looks like a bet, but is not a bet" buttons (for 0 bet and all "go to in run levels") invisible.
            BetAtGainLevelE.Visible = False 'Make the next level bet box invisible (and inactive).
            GainLevelLetterE.Visible = False 'Make the label invisible.
        Else
            ' Only a change from zero to non-zero lowers the minimums, so editing D while E is on
            ' keeps E's 9.
            If PreviousBetAtGainLevelD = 0 Then 'The bet changed from zero to a non-zero value.
                GainsGoToAtLevelA.Minimum = 10
                GainsGoToAtLevelB.Minimum = 10
                GainsGoToAtLevelC.Minimum = 10
                GainsGoToAtLevelD.Minimum = 10
                GainsGoToAtLevelE.Minimum = 10
                GainsGoToAtLevelF.Minimum = 10
                GainsGoToAtLevelG.Minimum = 10
                GainsGoToAtLevelH.Minimum = 10
                GainsGoToAtLevelI.Minimum = 10
                GainsGoToAtLevelJ.Minimum = 10
                GainsGoToAtLevelK.Minimum = 10
                GainsGoToAtLevelL.Minimum = 10
                GainsGoToAtLevelM.Minimum = 10
                NoBetsGainRunLevelE.Visible = True 'Make the "looks like a bet, but is not a bet" buttons (for 0 bet and all "go to in run levels") visible.
                BetAtGainLevelE.Visible = True 'Make the next level bet box visible (and active).
                GainLevelLetterE.Visible = True 'Make the label visible.
            End If
            PreviousBetAtGainLevelD = 1 'Bets placed.
            NoBetsGainRunLevelD.Visible = False 'Make the "looks like a bet, but is not a bet" button (for 0 bet) invisible.
            GainsNumAtLevelD.Visible = True 'Make the "number of actual margin bets" button visible.
            GainsGoToAtLevelD.Visible = True 'Make the "go to in run level" "tick box" visible.
            LabelGainsGoToAtD.Visible = True 'Make the margin bet level label visible.
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as level B, three steps up. Clearing E sets the minimums to 10, turning it on
    ''' sets 9, and only counts from E upward and the visibility of F are touched.
    ''' </summary>
    Private Sub BetAtGainLevelE_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetAtGainLevelE.ValueChanged
        If BetAtGainLevelE.Value = 0 Then 'No bet at this gain level, so all subsequent (gain) levels are also gone. The "go to in run levels" and the
            'margin bets are cleared, so the initial margin bet is not displayed and doesn't reappear at a higher level.
            ' If F held a bet, this runs F's handler and cascades upward.
            BetAtGainLevelF.Value = 0 'Make the next level bet box invisible (and inactive).
            GainsGoToAtLevelA.Value = 13 'Reset.
            GainsGoToAtLevelB.Value = 13 'Reset.
            GainsGoToAtLevelC.Value = 13 'Reset.
            GainsGoToAtLevelD.Value = 13 'Reset.
            GainsGoToAtLevelE.Value = 13 'Reset.
            GainsGoToAtLevelF.Value = 13 'Reset.
            GainsGoToAtLevelG.Value = 13 'Reset.
            GainsGoToAtLevelH.Value = 13 'Reset.
            GainsGoToAtLevelI.Value = 13 'Reset.
            GainsGoToAtLevelJ.Value = 13 'Reset.
            GainsGoToAtLevelK.Value = 13 'Reset.
            GainsGoToAtLevelL.Value = 13 'Reset.
            GainsGoToAtLevelM.Value = 13 'Reset.
            GainsGoToAtLevelA.Minimum = 10 'Reset.
            GainsGoToAtLevelB.Minimum = 10 'Reset.
            GainsGoToAtLevelC.Minimum = 10 'Reset.
            GainsGoToAtLevelD.Minimum = 10 'Reset.
            GainsGoToAtLevelE.Minimum = 10 'Reset.
            GainsGoToAtLevelF.Minimum = 10 'Reset.
            GainsGoToAtLevelG.Minimum = 10 'Reset.
            GainsGoToAtLevelH.Minimum = 10 'Reset.
            GainsGoToAtLevelI.Minimum = 10 'Reset.
            GainsGoToAtLevelJ.Minimum = 10 'Reset.
            GainsGoToAtLevelK.Minimum = 10 'Reset.
            GainsGoToAtLevelL.Minimum = 10 'Reset.
            GainsGoToAtLevelM.Minimum = 10 'Reset.
            GainsNumAtLevelE.Value = 1 'Reset.
            GainsNumAtLevelF.Value = 1 'Reset.
            GainsNumAtLevelG.Value = 1 'Reset.
            GainsNumAtLevelH.Value = 1 'Reset.
            GainsNumAtLevelI.Value = 1 'Reset.
            GainsNumAtLevelJ.Value = 1 'Reset.
            GainsNumAtLevelK.Value = 1 'Reset.
            GainsNumAtLevelL.Value = 1 'Reset.
            GainsNumAtLevelM.Value = 1 'Reset.
            PreviousBetAtGainLevelE = 0 'No bets.
            NoBetsGainRunLevelE.Visible = True 'Make the "looks like a bet, but is not a bet" button (for 0 bet) visible.
            GainsNumAtLevelE.Visible = False 'Make the "number of actual margin bets" button invisible.
            GainsGoToAtLevelE.Visible = False 'Make the "go to in run level" "tick box" invisible.
            LabelGainsGoToAtE.Visible = False 'Make the margin bet level label invisible.
            ' Comes after F's bet is zeroed above so that F's handler cannot leave this button
            ' showing.
            NoBetsGainRunLevelF.Visible = False 'Make the "looks like a bet, but is not a bet" buttons (for 0 bet and all "go to in run levels") invisible.
            BetAtGainLevelF.Visible = False 'Make the next level bet box invisible (and inactive).
            GainLevelLetterF.Visible = False 'Make the label invisible.
        Else
            ' Only a change from zero to non-zero lowers the minimums to 9, so later edits of E
            ' leave them alone.
            If PreviousBetAtGainLevelE = 0 Then 'The bet changed from zero to a non-zero value.
                GainsGoToAtLevelA.Minimum = 9
                GainsGoToAtLevelB.Minimum = 9
                GainsGoToAtLevelC.Minimum = 9
                GainsGoToAtLevelD.Minimum = 9
                GainsGoToAtLevelE.Minimum = 9
                GainsGoToAtLevelF.Minimum = 9
                GainsGoToAtLevelG.Minimum = 9
                GainsGoToAtLevelH.Minimum = 9
                GainsGoToAtLevelI.Minimum = 9
                GainsGoToAtLevelJ.Minimum = 9
                GainsGoToAtLevelK.Minimum = 9
                GainsGoToAtLevelL.Minimum = 9
                GainsGoToAtLevelM.Minimum = 9
                NoBetsGainRunLevelF.Visible = True 'Make the "looks like a bet, but is not a bet" buttons (for 0 bet and all "go to in run levels") visible.
                BetAtGainLevelF.Visible = True 'Make the next level bet box visible (and active).
                GainLevelLetterF.Visible = True 'Make the label visible.
            End If
            PreviousBetAtGainLevelE = 1 'Bets placed.
            NoBetsGainRunLevelE.Visible = False 'Make the "looks like a bet, but is not a bet" button (for 0 bet) invisible.
            GainsNumAtLevelE.Visible = True 'Make the "number of actual margin bets" button visible.
            GainsGoToAtLevelE.Visible = True 'Make the "go to in run level" "tick box" visible.
            LabelGainsGoToAtE.Visible = True 'Make the margin bet level label visible.
        End If
    End Sub

End Class
