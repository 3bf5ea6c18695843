' Lets the user pick, for each of the thirteen gain-run levels A to M, a level number to go to,
' and shows that choice as a letter beside the control. Each level's ValueChanged handler writes
' its number into the shared field BetLevelNumberGains, calls BetLevelDisplayedGoToInGainRun to
' turn it into a letter in BetLevelLetterGains, and copies that letter into the level's own label.
' Both shared fields are scratch state that every handler overwrites, so they only ever hold the
' most recent choice. Other handlers here reset per-level bet values to 1, change a button's
' colour on hover, and enable or disable the double-down and split bet controls from their check
' boxes.
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles changes to level A's go-to selector; the other twelve level handlers below follow
    ''' the same three steps with their own control and label.
    ''' </summary>
    Private Sub GainsGoToAtLevelA_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelA.ValueChanged


        ' If the control's value has a fractional part, Convert.ToInt32 rounds it to the nearest
        ' integer, with halves going to the even number. A letter is produced only for results
        ' from 1 to 13.
        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelA.Value)

        ' Must run after the field is set and before the label is read, because the mapping reads
        ' BetLevelNumberGains and writes BetLevelLetterGains.
        BetLevelDisplayedGoToInGainRun()

        ' If the number was outside 1 to 13, the mapping leaves the letter unchanged, so the label
        ' shows whatever letter the last handled level produced.
        LabelGainsGoToAtA.Text = BetLevelLetterGains


    End Sub

    ''' <summary>
    ''' Uses the same shared BetLevelNumberGains and BetLevelLetterGains as level A, so after this
    ''' runs those fields reflect B's choice, not A's.
    ''' </summary>
    Private Sub GainsGoToAtLevelB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelB.ValueChanged

        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelB.Value)

        BetLevelDisplayedGoToInGainRun()

        LabelGainsGoToAtB.Text = BetLevelLetterGains

    End Sub

    Private Sub GainsGoToAtLevelC_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelC.ValueChanged

        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelC.Value)

        BetLevelDisplayedGoToInGainRun()

        LabelGainsGoToAtC.Text = BetLevelLetterGains

    End Sub

    Private Sub GainsGoToAtLevelD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelD.ValueChanged

        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelD.Value)

        BetLevelDisplayedGoToInGainRun()

        LabelGainsGoToAtD.Text = BetLevelLetterGains

    End Sub

    Private Sub GainsGoToAtLevelE_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelE.ValueChanged

        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelE.Value)

        BetLevelDisplayedGoToInGainRun()

        LabelGainsGoToAtE.Text = BetLevelLetterGains

    End Sub

    Private Sub GainsGoToAtLevelF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelF.ValueChanged

        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelF.Value)

        BetLevelDisplayedGoToInGainRun()

        LabelGainsGoToAtF.Text = BetLevelLetterGains

    End Sub

    ''' <summary>
    ''' Worked example: a value of 7 gives 7 - 1 = 6 in the mapping, which selects "G", so
    ''' LabelGainsGoToAtG shows "G".
    ''' </summary>
    Private Sub GainsGoToAtLevelG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelG.ValueChanged

        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelG.Value)

        BetLevelDisplayedGoToInGainRun()

        LabelGainsGoToAtG.Text = BetLevelLetterGains

    End Sub

    Private Sub GainsGoToAtLevelH_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelH.ValueChanged

        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelH.Value)

        BetLevelDisplayedGoToInGainRun()

        LabelGainsGoToAtH.Text = BetLevelLetterGains

    End Sub

    Private Sub GainsGoToAtLevelI_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelI.ValueChanged

        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelI.Value)

        BetLevelDisplayedGoToInGainRun()

        LabelGainsGoToAtI.Text = BetLevelLetterGains

    End Sub

    Private Sub GainsGoToAtLevelJ_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelJ.ValueChanged

        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelJ.Value)

        BetLevelDisplayedGoToInGainRun()

        LabelGainsGoToAtJ.Text = BetLevelLetterGains

    End Sub

    Private Sub GainsGoToAtLevelK_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelK.ValueChanged

        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelK.Value)

        BetLevelDisplayedGoToInGainRun()

        LabelGainsGoToAtK.Text = BetLevelLetterGains

    End Sub

    Private Sub GainsGoToAtLevelL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelL.ValueChanged

        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelL.Value)

        BetLevelDisplayedGoToInGainRun()

        LabelGainsGoToAtL.Text = BetLevelLetterGains

    End Sub

    ''' <summary>
    ''' Last of the per-level gain handlers; a value of 1 here maps to "M" and 13 maps to "A".
    ''' </summary>
    Private Sub GainsGoToAtLevelM_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainsGoToAtLevelM.ValueChanged

        BetLevelNumberGains = Convert.ToInt32(GainsGoToAtLevelM.Value)

        BetLevelDisplayedGoToInGainRun()

        LabelGainsGoToAtM.Text = BetLevelLetterGains

    End Sub

    ''' <summary>
    ''' Resets level B's bet to 1 and hides this button, so it cannot be clicked again until other
    ''' code shows it.
    ''' </summary>
    Private Sub NoBetsGainRunLevelB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelB.Click

        NoBetsGainRunLevelB.Visible = False
        ' The control is set before the matching Previous field, so any change handler on
        ' BetAtGainLevelB would still see the old stored previous bet when it runs.
        BetAtGainLevelB.Value = 1
        ' Keeps the stored previous bet in step with the control so both hold 1 after the reset.
        PreviousBetAtGainLevelB = 1

    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests over the button, not as soon as it enters, so
    ''' the white highlight appears with a short delay.
    ''' </summary>
    Private Sub NoBetsGainRunLevelB_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelB.MouseHover

        NoBetsGainRunLevelB.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Restores Lavender when the pointer leaves, undoing the hover highlight; the same pair of
    ''' colours is used for every level's button.
    ''' </summary>
    Private Sub NoBetsGainRunLevelB_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelB.MouseLeave

        NoBetsGainRunLevelB.BackColor = Color.Lavender

    End Sub

    ''' <summary>
    ''' Same reset as level B, applied to level C's bet control and its stored previous value.
    ''' </summary>
    Private Sub NoBetsGainRunLevelC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelC.Click

        NoBetsGainRunLevelC.Visible = False
        BetAtGainLevelC.Value = 1
        PreviousBetAtGainLevelC = 1

    End Sub

    Private Sub NoBetsGainRunLevelC_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelC.MouseHover

        NoBetsGainRunLevelC.BackColor = Color.White

    End Sub

    Private Sub NoBetsGainRunLevelC_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelC.MouseLeave

        NoBetsGainRunLevelC.BackColor = Color.Lavender

    End Sub

    Private Sub NoBetsGainRunLevelD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelD.Click

        NoBetsGainRunLevelD.Visible = False
        BetAtGainLevelD.Value = 1
        PreviousBetAtGainLevelD = 1

    End Sub

    Private Sub NoBetsGainRunLevelD_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelD.MouseHover

        NoBetsGainRunLevelD.BackColor = Color.White

    End Sub

    Private Sub NoBetsGainRunLevelD_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelD.MouseLeave

        NoBetsGainRunLevelD.BackColor = Color.Lavender

    End Sub

    Private Sub NoBetsGainRunLevelE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelE.Click

        NoBetsGainRunLevelE.Visible = False
        BetAtGainLevelE.Value = 1
        PreviousBetAtGainLevelE = 1

    End Sub

    Private Sub NoBetsGainRunLevelE_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelE.MouseHover

        NoBetsGainRunLevelE.BackColor = Color.White

    End Sub

    Private Sub NoBetsGainRunLevelE_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelE.MouseLeave

        NoBetsGainRunLevelE.BackColor = Color.Lavender

    End Sub

    Private Sub NoBetsGainRunLevelF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelF.Click

        NoBetsGainRunLevelF.Visible = False
        BetAtGainLevelF.Value = 1
        PreviousBetAtGainLevelF = 1

    End Sub

    Private Sub NoBetsGainRunLevelF_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelF.MouseHover

        NoBetsGainRunLevelF.BackColor = Color.White

    End Sub

    Private Sub NoBetsGainRunLevelF_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelF.MouseLeave

        NoBetsGainRunLevelF.BackColor = Color.Lavender

    End Sub

    ''' <summary>
    ''' Level G's reset; like the others, it does not touch any other level's bet or the gain-run
    ''' go-to selectors.
    ''' </summary>
    Private Sub NoBetsGainRunLevelG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelG.Click

        NoBetsGainRunLevelG.Visible = False
        BetAtGainLevelG.Value = 1
        PreviousBetAtGainLevelG = 1

    End Sub

    Private Sub NoBetsGainRunLevelG_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelG.MouseHover

        NoBetsGainRunLevelG.BackColor = Color.White

    End Sub

    Private Sub NoBetsGainRunLevelG_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelG.MouseLeave

        NoBetsGainRunLevelG.BackColor = Color.Lavender

    End Sub

    Private Sub NoBetsGainRunLevelH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelH.Click

        NoBetsGainRunLevelH.Visible = False
        BetAtGainLevelH.Value = 1
        PreviousBetAtGainLevelH = 1

    End Sub

    Private Sub NoBetsGainRunLevelH_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelH.MouseHover

        NoBetsGainRunLevelH.BackColor = Color.White

    End Sub

    Private Sub NoBetsGainRunLevelH_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelH.MouseLeave

        NoBetsGainRunLevelH.BackColor = Color.Lavender

    End Sub

    Private Sub NoBetsGainRunLevelI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelI.Click

        NoBetsGainRunLevelI.Visible = False
        BetAtGainLevelI.Value = 1
        PreviousBetAtGainLevelI = 1

    End Sub

    Private Sub NoBetsGainRunLevelI_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelI.MouseHover

        NoBetsGainRunLevelI.BackColor = Color.White

    End Sub

    Private Sub NoBetsGainRunLevelI_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelI.MouseLeave

        NoBetsGainRunLevelI.BackColor = Color.Lavender

    End Sub

    Private Sub NoBetsGainRunLevelJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelJ.Click

        NoBetsGainRunLevelJ.Visible = False
        BetAtGainLevelJ.Value = 1
        PreviousBetAtGainLevelJ = 1

    End Sub

    Private Sub NoBetsGainRunLevelJ_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelJ.MouseHover

        NoBetsGainRunLevelJ.BackColor = Color.White

    End Sub

    Private Sub NoBetsGainRunLevelJ_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelJ.MouseLeave

        NoBetsGainRunLevelJ.BackColor = Color.Lavender

    End Sub

    Private Sub NoBetsGainRunLevelK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelK.Click

        NoBetsGainRunLevelK.Visible = False
        BetAtGainLevelK.Value = 1
        PreviousBetAtGainLevelK = 1

    End Sub

    Private Sub NoBetsGainRunLevelK_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelK.MouseHover

        NoBetsGainRunLevelK.BackColor = Color.White

    End Sub

    Private Sub NoBetsGainRunLevelK_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelK.MouseLeave

        NoBetsGainRunLevelK.BackColor = Color.Lavender

    End Sub

    Private Sub NoBetsGainRunLevelL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelL.Click

        NoBetsGainRunLevelL.Visible = False
        BetAtGainLevelL.Value = 1
        PreviousBetAtGainLevelL = 1

    End Sub

    Private Sub NoBetsGainRunLevelL_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelL.MouseHover

        NoBetsGainRunLevelL.BackColor = Color.White

    End Sub

    Private Sub NoBetsGainRunLevelL_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelL.MouseLeave

        NoBetsGainRunLevelL.BackColor = Color.Lavender

    End Sub

    ''' <summary>
    ''' Level M's reset, the last in the B to M series; level A has no such button handler here.
    ''' </summary>
    Private Sub NoBetsGainRunLevelM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelM.Click

        NoBetsGainRunLevelM.Visible = False
        BetAtGainLevelM.Value = 1
        PreviousBetAtGainLevelM = 1

    End Sub

    Private Sub NoBetsGainRunLevelM_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelM.MouseHover

        NoBetsGainRunLevelM.BackColor = Color.White

    End Sub

    Private Sub NoBetsGainRunLevelM_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBetsGainRunLevelM.MouseLeave

        NoBetsGainRunLevelM.BackColor = Color.Lavender

    End Sub

    ''' <summary>
    ''' Keeps the gains double-down bet at 1 and locked whenever its check box is cleared.
    ''' </summary>
    Private Sub NoDDduringGainsCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoDDduringGainsCheckBox.CheckedChanged

        If NoDDduringGainsCheckBox.Checked = False Then

            ' The value is set before disabling, so the control is left at 1 in its disabled
            ' state.
            BetNoDDduringGains.Value = 1
            BetNoDDduringGains.Enabled = False

        Else

            ' Re-enabling does not change the value, so after a clear-then-check cycle the control
            ' starts from 1.
            BetNoDDduringGains.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Same behaviour as the gains double-down handler, but for the losses double-down bet control.
    ''' </summary>
    Private Sub NoDDduringLossesCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoDDduringLossesCheckBox.CheckedChanged

        If NoDDduringLossesCheckBox.Checked = False Then

            BetNoDDduringLosses.Value = 1
            BetNoDDduringLosses.Enabled = False

        Else

            BetNoDDduringLosses.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' When unchecked, the split bet for gains is forced to 1 and locked; checking it again only
    ''' unlocks the control.
    ''' </summary>
    Private Sub NoSplitDuringGainsCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoSplitDuringGainsCheckBox.CheckedChanged

        If NoSplitDuringGainsCheckBox.Checked = False Then

            BetNoSplitDuringGains.Value = 1
            BetNoSplitDuringGains.Enabled = False

        Else

            BetNoSplitDuringGains.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Mirrors the gains split handler for losses; each of the four check boxes governs exactly one
    ''' bet control.
    ''' </summary>
    Private Sub NoSplitDuringLossesCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoSplitDuringLossesCheckBox.CheckedChanged

        If NoSplitDuringLossesCheckBox.Checked = False Then

            BetNoSplitDuringLosses.Value = 1
            BetNoSplitDuringLosses.Enabled = False

        Else

            BetNoSplitDuringLosses.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Turns BetLevelNumberLosses into a letter in BetLevelLetterLosses with the same reversed
    ''' table used for gains, but reads and writes only the loss-run fields.
    ''' </summary>
    Public Sub BetLevelDisplayedGoToInLossRun()

        ' Subtracting 1 makes the cases run from 0, so 1 maps to "M" and 13 to "A". For 0,
        ' negative values or anything above 13 no case matches, and the letter keeps its previous
        ' value.
        Select Case BetLevelNumberLosses - 1

            Case 0 : BetLevelLetterLosses = "M"
            Case 1 : BetLevelLetterLosses = "L"
            Case 2 : BetLevelLetterLosses = "K"
            Case 3 : BetLevelLetterLosses = "J"
            Case 4 : BetLevelLetterLosses = "I"
            Case 5 : BetLevelLetterLosses = "H"
            Case 6 : BetLevelLetterLosses = "G"
            Case 7 : BetLevelLetterLosses = "F"
            Case 8 : BetLevelLetterLosses = "E"
            Case 9 : BetLevelLetterLosses = "D"
            Case 10 : BetLevelLetterLosses = "C"
            Case 11 : BetLevelLetterLosses = "B"
            Case 12 : BetLevelLetterLosses = "A"

        End Select

    End Sub

    ''' <summary>
    ''' Called by every gain-run ValueChanged handler above; it reads BetLevelNumberGains and writes
    ''' BetLevelLetterGains, with no parameters or return value.
    ''' </summary>
    Public Sub BetLevelDisplayedGoToInGainRun()

        ' Worked example: BetLevelNumberGains = 4 gives case 3, so the letter becomes "J"; a value
        ' of 14 gives 13, which matches no case and leaves the letter unchanged.
        Select Case BetLevelNumberGains - 1

            Case 0 : BetLevelLetterGains = "M"
            Case 1 : BetLevelLetterGains = "L"
            Case 2 : BetLevelLetterGains = "K"
            Case 3 : BetLevelLetterGains = "J"
            Case 4 : BetLevelLetterGains = "I"
            Case 5 : BetLevelLetterGains = "H"
            Case 6 : BetLevelLetterGains = "G"
            Case 7 : BetLevelLetterGains = "F"
            Case 8 : BetLevelLetterGains = "E"
            Case 9 : BetLevelLetterGains = "D"
            Case 10 : BetLevelLetterGains = "C"
            Case 11 : BetLevelLetterGains = "B"
            Case 12 : BetLevelLetterGains = "A"

        End Select


    End Sub

End Class
