' Keeps a chain of loss-level rows, F through M, consistent as each row's bet control moves
' between zero and nonzero. Each handler is bound to one BetAtLossLevel control. Dropping it to
' zero clears the next level's bet, which raises that level's ValueChanged in turn, so a zero
' ripples down toward M and hides the rows after it; making it nonzero reveals the next row. All
' thirteen LossesGoTo controls, A through M, share one Minimum that the handlers overwrite, so the
' floor left in place comes from whichever handler writes it last. Each PreviousBetAtLossLevel
' field records whether its level was last seen as nonzero, so the floor drop and the reveal
' happen only when a bet moves off zero, not on every change.
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Worked trace with F through M all nonzero and the floor at 1: zeroing F first zeroes G,
    ''' whose handler zeroes H, and so on until M's handler sets the floor to 2. As each handler
    ''' returns, L sets 3, K sets 4, and so on up to F, which sets 9. The outermost handler writes
    ''' last, so the chain ends with the floor at 9, one above the 8 that F uses while nonzero.
    ''' </summary>
    Private Sub BetAtLossLevelF_ValueChanged(sender As System.Object, e As System.EventArgs) Handles BetAtLossLevelF.ValueChanged
        ' The zero branch resets level F and every level after it; the nonzero branch only adjusts
        ' F's own view and, on a move off zero, the floor and G's row.
        If BetAtLossLevelF.Value = 0 Then
            ' Setting G to zero runs G's handler at once, before the next statement here, but only
            ' if G was nonzero. If G already holds 0, no event fires and the chain stops at F. In
            ' that case the rows after G keep whatever state they already had.
            BetAtLossLevelG.Value = 0
            ' Every destination is put back to 13 before the floor is raised. Because 13 is above
            ' every floor this code sets (9 at most), raising the Minimum afterwards cannot leave
            ' a value below range. Any destinations the user chose are discarded, including those
            ' for levels A to E before F.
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
            ' 9 is the floor when no level from F onward is active. Each level that turns nonzero
            ' lowers it by one, so while the active levels run unbroken from F, the floor is 9
            ' minus their count. For example, with F, G and H active the floor is 6.
            LossesGoToAtLevelA.Minimum = 9
            LossesGoToAtLevelB.Minimum = 9
            LossesGoToAtLevelC.Minimum = 9
            LossesGoToAtLevelD.Minimum = 9
            LossesGoToAtLevelE.Minimum = 9
            LossesGoToAtLevelF.Minimum = 9
            LossesGoToAtLevelG.Minimum = 9
            LossesGoToAtLevelH.Minimum = 9
            LossesGoToAtLevelI.Minimum = 9
            LossesGoToAtLevelJ.Minimum = 9
            LossesGoToAtLevelK.Minimum = 9
            LossesGoToAtLevelL.Minimum = 9
            LossesGoToAtLevelM.Minimum = 9
            ' Loss counts for F and every later level return to 1. Later handlers in the cascade
            ' also reset their own counts, but repeating the reset here means it still happens
            ' when G was already zero and raised no event.
            LossesNumAtLevelF.Value = 1
            LossesNumAtLevelG.Value = 1
            LossesNumAtLevelH.Value = 1
            LossesNumAtLevelI.Value = 1
            LossesNumAtLevelJ.Value = 1
            LossesNumAtLevelK.Value = 1
            LossesNumAtLevelL.Value = 1
            LossesNumAtLevelM.Value = 1
            ' Clearing the flag arms the guarded block below, so the next nonzero value at F
            ' lowers the floor again and brings G's row back.
            PreviousBetAtLossLevelF = 0
            ' With no bet at F, the no-bets control takes the place of F's loss count, destination
            ' and label.
            NoBetsLossRunLevelF.Visible = True
            LossesNumAtLevelF.Visible = False
            LossesGoToAtLevelF.Visible = False
            LabelLossesGoToAtF.Visible = False

            ' G's whole row, including its bet control, is hidden, so the user cannot reach G's
            ' bet until F becomes nonzero again.
            NoBetsLossRunLevelG.Visible = False
            BetAtLossLevelG.Visible = False
            LossLevelLetterG.Visible = False
        Else
            ' Only a move off zero lowers the floor and reveals G. Moving F from 2 to 3, say,
            ' skips this block. Without that, a lower floor already set by G or later levels, such
            ' as 7, would be pushed back up to 8.
            If PreviousBetAtLossLevelF = 0 Then
                ' Lowering the floor never disturbs the current destination values, because each
                ' is already at least the old floor.
                LossesGoToAtLevelA.Minimum = 8
                LossesGoToAtLevelB.Minimum = 8
                LossesGoToAtLevelC.Minimum = 8
                LossesGoToAtLevelD.Minimum = 8
                LossesGoToAtLevelE.Minimum = 8
                LossesGoToAtLevelF.Minimum = 8
                LossesGoToAtLevelG.Minimum = 8
                LossesGoToAtLevelH.Minimum = 8
                LossesGoToAtLevelI.Minimum = 8
                LossesGoToAtLevelJ.Minimum = 8
                LossesGoToAtLevelK.Minimum = 8
                LossesGoToAtLevelL.Minimum = 8
                LossesGoToAtLevelM.Minimum = 8

                ' Revealing G's bet, letter and no-bets controls lets the user extend the chain by
                ' one level.
                NoBetsLossRunLevelG.Visible = True
                BetAtLossLevelG.Visible = True
                LossLevelLetterG.Visible = True
            End If
            ' The flag is set after the guarded block, so the block runs for the first nonzero
            ' value after a zero and is skipped for later ones.
            PreviousBetAtLossLevelF = 1
            ' The nonzero view replaces the no-bets control with F's loss count, destination and
            ' label.
            NoBetsLossRunLevelF.Visible = False
            LossesNumAtLevelF.Visible = True
            LossesGoToAtLevelF.Visible = True
            LabelLossesGoToAtF.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as F, shifted one level. Zero sets the floor to 8, a move off zero sets it to 7,
    ''' and the row shown or hidden is H.
    ''' </summary>
    Private Sub BetAtLossLevelG_ValueChanged(sender As System.Object, e As System.EventArgs) Handles BetAtLossLevelG.ValueChanged
        If BetAtLossLevelG.Value = 0 Then
            ' Zeroing H continues a chain that may have started at F. This branch resets loss
            ' counts from G onward, so F's count is left as it is.
            BetAtLossLevelH.Value = 0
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

            ' 8 equals F's nonzero floor: with F active and G not, one level counts, and 9 minus 1
            ' is 8.
            LossesGoToAtLevelA.Minimum = 8
            LossesGoToAtLevelB.Minimum = 8
            LossesGoToAtLevelC.Minimum = 8
            LossesGoToAtLevelD.Minimum = 8
            LossesGoToAtLevelE.Minimum = 8
            LossesGoToAtLevelF.Minimum = 8
            LossesGoToAtLevelG.Minimum = 8
            LossesGoToAtLevelH.Minimum = 8
            LossesGoToAtLevelI.Minimum = 8
            LossesGoToAtLevelJ.Minimum = 8
            LossesGoToAtLevelK.Minimum = 8
            LossesGoToAtLevelL.Minimum = 8
            LossesGoToAtLevelM.Minimum = 8
            ' Resets seven counts, G through M; the earlier levels keep theirs.
            LossesNumAtLevelG.Value = 1
            LossesNumAtLevelH.Value = 1
            LossesNumAtLevelI.Value = 1
            LossesNumAtLevelJ.Value = 1
            LossesNumAtLevelK.Value = 1
            LossesNumAtLevelL.Value = 1
            LossesNumAtLevelM.Value = 1
            ' Cleared so that G's next nonzero value lowers the floor again and reveals H.
            PreviousBetAtLossLevelG = 0
            NoBetsLossRunLevelG.Visible = True
            LossesNumAtLevelG.Visible = False
            LossesGoToAtLevelG.Visible = False
            LabelLossesGoToAtG.Visible = False

            ' H's row disappears together with any levels after it that the cascade has already
            ' cleared.
            NoBetsLossRunLevelH.Visible = False
            BetAtLossLevelH.Visible = False
            LossLevelLetterH.Visible = False
        Else
            ' If F changes later while staying nonzero, F's own guard stops it from overwriting
            ' this 7 with 8.
            If PreviousBetAtLossLevelG = 0 Then
                LossesGoToAtLevelA.Minimum = 7
                LossesGoToAtLevelB.Minimum = 7
                LossesGoToAtLevelC.Minimum = 7
                LossesGoToAtLevelD.Minimum = 7
                LossesGoToAtLevelE.Minimum = 7
                LossesGoToAtLevelF.Minimum = 7
                LossesGoToAtLevelG.Minimum = 7
                LossesGoToAtLevelH.Minimum = 7
                LossesGoToAtLevelI.Minimum = 7
                LossesGoToAtLevelJ.Minimum = 7
                LossesGoToAtLevelK.Minimum = 7
                LossesGoToAtLevelL.Minimum = 7
                LossesGoToAtLevelM.Minimum = 7
                NoBetsLossRunLevelH.Visible = True
                BetAtLossLevelH.Visible = True
                LossLevelLetterH.Visible = True
            End If
            PreviousBetAtLossLevelG = 1
            NoBetsLossRunLevelG.Visible = False
            LossesNumAtLevelG.Visible = True
            LossesGoToAtLevelG.Visible = True
            LabelLossesGoToAtG.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' H level: zero sets the floor to 7, a move off zero sets it to 6, and the row controlled is
    ''' I.
    ''' </summary>
    Private Sub BetAtLossLevelH_ValueChanged(sender As System.Object, e As System.EventArgs) Handles BetAtLossLevelH.ValueChanged
        If BetAtLossLevelH.Value = 0 Then
            ' When G's handler zeroes H, all of this branch runs before G sets its own 8, so H's 7
            ' is overwritten as the cascade unwinds.
            BetAtLossLevelI.Value = 0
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
            ' Worked: with F and G active and H dropping to zero, two levels count, so the floor
            ' is 9 minus 2, which is 7.
            LossesGoToAtLevelA.Minimum = 7
            LossesGoToAtLevelB.Minimum = 7
            LossesGoToAtLevelC.Minimum = 7
            LossesGoToAtLevelD.Minimum = 7
            LossesGoToAtLevelE.Minimum = 7
            LossesGoToAtLevelF.Minimum = 7
            LossesGoToAtLevelG.Minimum = 7
            LossesGoToAtLevelH.Minimum = 7
            LossesGoToAtLevelI.Minimum = 7
            LossesGoToAtLevelJ.Minimum = 7
            LossesGoToAtLevelK.Minimum = 7
            LossesGoToAtLevelL.Minimum = 7
            LossesGoToAtLevelM.Minimum = 7
            ' Counts H through M go back to 1.
            LossesNumAtLevelH.Value = 1
            LossesNumAtLevelI.Value = 1
            LossesNumAtLevelJ.Value = 1
            LossesNumAtLevelK.Value = 1
            LossesNumAtLevelL.Value = 1
            LossesNumAtLevelM.Value = 1
            PreviousBetAtLossLevelH = 0
            NoBetsLossRunLevelH.Visible = True
            LossesNumAtLevelH.Visible = False
            LossesGoToAtLevelH.Visible = False
            LabelLossesGoToAtH.Visible = False

            NoBetsLossRunLevelI.Visible = False
            BetAtLossLevelI.Visible = False
            LossLevelLetterI.Visible = False
        Else
            ' Example: F, G and H all active leaves the floor at 9 minus 3, which is 6.
            If PreviousBetAtLossLevelH = 0 Then
                LossesGoToAtLevelA.Minimum = 6
                LossesGoToAtLevelB.Minimum = 6
                LossesGoToAtLevelC.Minimum = 6
                LossesGoToAtLevelD.Minimum = 6
                LossesGoToAtLevelE.Minimum = 6
                LossesGoToAtLevelF.Minimum = 6
                LossesGoToAtLevelG.Minimum = 6
                LossesGoToAtLevelH.Minimum = 6
                LossesGoToAtLevelI.Minimum = 6
                LossesGoToAtLevelJ.Minimum = 6
                LossesGoToAtLevelK.Minimum = 6
                LossesGoToAtLevelL.Minimum = 6
                LossesGoToAtLevelM.Minimum = 6
                NoBetsLossRunLevelI.Visible = True
                BetAtLossLevelI.Visible = True
                LossLevelLetterI.Visible = True
            End If
            ' The flag stays 1 through further nonzero changes at H, so only a return to zero
            ' rearms the guard.
            PreviousBetAtLossLevelH = 1
            NoBetsLossRunLevelH.Visible = False
            LossesNumAtLevelH.Visible = True
            LossesGoToAtLevelH.Visible = True
            LabelLossesGoToAtH.Visible = True
        End If
    End Sub

    Private Sub BetAtLossLevelI_ValueChanged(sender As System.Object, e As System.EventArgs) Handles BetAtLossLevelI.ValueChanged
        If BetAtLossLevelI.Value = 0 Then
            ' Zeroing J carries the cascade further, through K, L and M, if those were nonzero.
            BetAtLossLevelJ.Value = 0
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
            LossesGoToAtLevelA.Minimum = 6
            LossesGoToAtLevelB.Minimum = 6
            LossesGoToAtLevelC.Minimum = 6
            LossesGoToAtLevelD.Minimum = 6
            LossesGoToAtLevelE.Minimum = 6
            LossesGoToAtLevelF.Minimum = 6
            LossesGoToAtLevelG.Minimum = 6
            LossesGoToAtLevelH.Minimum = 6
            LossesGoToAtLevelI.Minimum = 6
            LossesGoToAtLevelJ.Minimum = 6
            LossesGoToAtLevelK.Minimum = 6
            LossesGoToAtLevelL.Minimum = 6
            LossesGoToAtLevelM.Minimum = 6
            LossesNumAtLevelI.Value = 1
            LossesNumAtLevelJ.Value = 1
            LossesNumAtLevelK.Value = 1
            LossesNumAtLevelL.Value = 1
            LossesNumAtLevelM.Value = 1
            PreviousBetAtLossLevelI = 0
            NoBetsLossRunLevelI.Visible = True
            LossesNumAtLevelI.Visible = False
            LossesGoToAtLevelI.Visible = False
            LabelLossesGoToAtI.Visible = False

            NoBetsLossRunLevelJ.Visible = False
            BetAtLossLevelJ.Visible = False
            LossLevelLetterJ.Visible = False
        Else
            If PreviousBetAtLossLevelI = 0 Then
                LossesGoToAtLevelA.Minimum = 5
                LossesGoToAtLevelB.Minimum = 5
                LossesGoToAtLevelC.Minimum = 5
                LossesGoToAtLevelD.Minimum = 5
                LossesGoToAtLevelE.Minimum = 5
                LossesGoToAtLevelF.Minimum = 5
                LossesGoToAtLevelG.Minimum = 5
                LossesGoToAtLevelH.Minimum = 5
                LossesGoToAtLevelI.Minimum = 5
                LossesGoToAtLevelJ.Minimum = 5
                LossesGoToAtLevelK.Minimum = 5
                LossesGoToAtLevelL.Minimum = 5
                LossesGoToAtLevelM.Minimum = 5

                NoBetsLossRunLevelJ.Visible = True
                BetAtLossLevelJ.Visible = True
                LossLevelLetterJ.Visible = True
            End If
            PreviousBetAtLossLevelI = 1
            NoBetsLossRunLevelI.Visible = False
            LossesNumAtLevelI.Visible = True
            LossesGoToAtLevelI.Visible = True
            LabelLossesGoToAtI.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' J level: zero sets the floor to 5, a move off zero sets it to 4, and the row controlled is
    ''' K.
    ''' </summary>
    Private Sub BetAtLossLevelJ_ValueChanged(sender As System.Object, e As System.EventArgs) Handles BetAtLossLevelJ.ValueChanged
        If BetAtLossLevelJ.Value = 0 Then
            ' Starts a cascade through K, L and M when those are nonzero.
            BetAtLossLevelK.Value = 0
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
            ' All destinations are back at 13 before this runs, so raising the floor from 4 to 5
            ' does not affect their values.
            LossesGoToAtLevelA.Minimum = 5
            LossesGoToAtLevelB.Minimum = 5
            LossesGoToAtLevelC.Minimum = 5
            LossesGoToAtLevelD.Minimum = 5
            LossesGoToAtLevelE.Minimum = 5
            LossesGoToAtLevelF.Minimum = 5
            LossesGoToAtLevelG.Minimum = 5
            LossesGoToAtLevelH.Minimum = 5
            LossesGoToAtLevelI.Minimum = 5
            LossesGoToAtLevelJ.Minimum = 5
            LossesGoToAtLevelK.Minimum = 5
            LossesGoToAtLevelL.Minimum = 5
            LossesGoToAtLevelM.Minimum = 5
            LossesNumAtLevelJ.Value = 1
            LossesNumAtLevelK.Value = 1
            LossesNumAtLevelL.Value = 1
            LossesNumAtLevelM.Value = 1
            PreviousBetAtLossLevelJ = 0
            NoBetsLossRunLevelJ.Visible = True
            LossesNumAtLevelJ.Visible = False
            LossesGoToAtLevelJ.Visible = False
            LabelLossesGoToAtJ.Visible = False

            NoBetsLossRunLevelK.Visible = False
            BetAtLossLevelK.Visible = False
            LossLevelLetterK.Visible = False
        Else
            ' 4 here means five active levels, F through J.
            If PreviousBetAtLossLevelJ = 0 Then
                LossesGoToAtLevelA.Minimum = 4
                LossesGoToAtLevelB.Minimum = 4
                LossesGoToAtLevelC.Minimum = 4
                LossesGoToAtLevelD.Minimum = 4
                LossesGoToAtLevelE.Minimum = 4
                LossesGoToAtLevelF.Minimum = 4
                LossesGoToAtLevelG.Minimum = 4
                LossesGoToAtLevelH.Minimum = 4
                LossesGoToAtLevelI.Minimum = 4
                LossesGoToAtLevelJ.Minimum = 4
                LossesGoToAtLevelK.Minimum = 4
                LossesGoToAtLevelL.Minimum = 4
                LossesGoToAtLevelM.Minimum = 4

                NoBetsLossRunLevelK.Visible = True
                BetAtLossLevelK.Visible = True
                LossLevelLetterK.Visible = True
            End If
            PreviousBetAtLossLevelJ = 1
            NoBetsLossRunLevelJ.Visible = False
            LossesNumAtLevelJ.Visible = True
            LossesGoToAtLevelJ.Visible = True
            LabelLossesGoToAtJ.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' K level: zero sets the floor to 4, a move off zero sets it to 3, and the row controlled is
    ''' L.
    ''' </summary>
    Private Sub BetAtLossLevelK_ValueChanged(sender As System.Object, e As System.EventArgs) Handles BetAtLossLevelK.ValueChanged
        If BetAtLossLevelK.Value = 0 Then
            BetAtLossLevelL.Value = 0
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
            LossesGoToAtLevelA.Minimum = 4
            LossesGoToAtLevelB.Minimum = 4
            LossesGoToAtLevelC.Minimum = 4
            LossesGoToAtLevelD.Minimum = 4
            LossesGoToAtLevelE.Minimum = 4
            LossesGoToAtLevelF.Minimum = 4
            LossesGoToAtLevelG.Minimum = 4
            LossesGoToAtLevelH.Minimum = 4
            LossesGoToAtLevelI.Minimum = 4
            LossesGoToAtLevelJ.Minimum = 4
            LossesGoToAtLevelK.Minimum = 4
            LossesGoToAtLevelL.Minimum = 4
            LossesGoToAtLevelM.Minimum = 4
            ' Resets counts K, L and M only.
            LossesNumAtLevelK.Value = 1
            LossesNumAtLevelL.Value = 1
            LossesNumAtLevelM.Value = 1
            PreviousBetAtLossLevelK = 0
            NoBetsLossRunLevelK.Visible = True
            LossesNumAtLevelK.Visible = False
            LossesGoToAtLevelK.Visible = False
            LabelLossesGoToAtK.Visible = False

            NoBetsLossRunLevelL.Visible = False
            BetAtLossLevelL.Visible = False
            LossLevelLetterL.Visible = False
        Else
            ' 3 means six active levels, F through K.
            If PreviousBetAtLossLevelK = 0 Then
                LossesGoToAtLevelA.Minimum = 3
                LossesGoToAtLevelB.Minimum = 3
                LossesGoToAtLevelC.Minimum = 3
                LossesGoToAtLevelD.Minimum = 3
                LossesGoToAtLevelE.Minimum = 3
                LossesGoToAtLevelF.Minimum = 3
                LossesGoToAtLevelG.Minimum = 3
                LossesGoToAtLevelH.Minimum = 3
                LossesGoToAtLevelI.Minimum = 3
                LossesGoToAtLevelJ.Minimum = 3
                LossesGoToAtLevelK.Minimum = 3
                LossesGoToAtLevelL.Minimum = 3
                LossesGoToAtLevelM.Minimum = 3

                NoBetsLossRunLevelL.Visible = True
                BetAtLossLevelL.Visible = True
                LossLevelLetterL.Visible = True
            End If
            PreviousBetAtLossLevelK = 1
            NoBetsLossRunLevelK.Visible = False
            LossesNumAtLevelK.Visible = True
            LossesGoToAtLevelK.Visible = True
            LabelLossesGoToAtK.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' L level: zero sets the floor to 3, a move off zero sets it to 2, and the row controlled is
    ''' M.
    ''' </summary>
    Private Sub BetAtLossLevelL_ValueChanged(sender As System.Object, e As System.EventArgs) Handles BetAtLossLevelL.ValueChanged
        If BetAtLossLevelL.Value = 0 Then
            ' M is the last level, so zeroing it ends the cascade there.
            BetAtLossLevelM.Value = 0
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
            LossesGoToAtLevelA.Minimum = 3
            LossesGoToAtLevelB.Minimum = 3
            LossesGoToAtLevelC.Minimum = 3
            LossesGoToAtLevelD.Minimum = 3
            LossesGoToAtLevelE.Minimum = 3
            LossesGoToAtLevelF.Minimum = 3
            LossesGoToAtLevelG.Minimum = 3
            LossesGoToAtLevelH.Minimum = 3
            LossesGoToAtLevelI.Minimum = 3
            LossesGoToAtLevelJ.Minimum = 3
            LossesGoToAtLevelK.Minimum = 3
            LossesGoToAtLevelL.Minimum = 3
            LossesGoToAtLevelM.Minimum = 3
            LossesNumAtLevelL.Value = 1
            LossesNumAtLevelM.Value = 1
            PreviousBetAtLossLevelL = 0
            NoBetsLossRunLevelL.Visible = True
            LossesNumAtLevelL.Visible = False
            LossesGoToAtLevelL.Visible = False
            LabelLossesGoToAtL.Visible = False

            NoBetsLossRunLevelM.Visible = False
            BetAtLossLevelM.Visible = False
            LossLevelLetterM.Visible = False
        Else
            ' 2 means seven active levels, F through L.
            If PreviousBetAtLossLevelL = 0 Then
                LossesGoToAtLevelA.Minimum = 2
                LossesGoToAtLevelB.Minimum = 2
                LossesGoToAtLevelC.Minimum = 2
                LossesGoToAtLevelD.Minimum = 2
                LossesGoToAtLevelE.Minimum = 2
                LossesGoToAtLevelF.Minimum = 2
                LossesGoToAtLevelG.Minimum = 2
                LossesGoToAtLevelH.Minimum = 2
                LossesGoToAtLevelI.Minimum = 2
                LossesGoToAtLevelJ.Minimum = 2
                LossesGoToAtLevelK.Minimum = 2
                LossesGoToAtLevelL.Minimum = 2
                LossesGoToAtLevelM.Minimum = 2

                NoBetsLossRunLevelM.Visible = True
                BetAtLossLevelM.Visible = True
                LossLevelLetterM.Visible = True
            End If
            PreviousBetAtLossLevelL = 1
            NoBetsLossRunLevelL.Visible = False
            LossesNumAtLevelL.Visible = True
            LossesGoToAtLevelL.Visible = True
            LabelLossesGoToAtL.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' M is the last level, so there is no next bet to clear and no row to reveal. Zero sets the
    ''' floor to 2, and a move off zero sets it to 1, the lowest floor this code sets, which
    ''' corresponds to all eight levels F through M being active.
    ''' </summary>
    Private Sub BetAtLossLevelM_ValueChanged(sender As System.Object, e As System.EventArgs) Handles BetAtLossLevelM.ValueChanged
        ' When L's handler zeroes M, this branch runs first and its floor of 2 is later
        ' overwritten by L's 3.
        If BetAtLossLevelM.Value = 0 Then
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
            LossesGoToAtLevelA.Minimum = 2
            LossesGoToAtLevelB.Minimum = 2
            LossesGoToAtLevelC.Minimum = 2
            LossesGoToAtLevelD.Minimum = 2
            LossesGoToAtLevelE.Minimum = 2
            LossesGoToAtLevelF.Minimum = 2
            LossesGoToAtLevelG.Minimum = 2
            LossesGoToAtLevelH.Minimum = 2
            LossesGoToAtLevelI.Minimum = 2
            LossesGoToAtLevelJ.Minimum = 2
            LossesGoToAtLevelK.Minimum = 2
            LossesGoToAtLevelL.Minimum = 2
            LossesGoToAtLevelM.Minimum = 2
            ' Only M's own count is left to reset.
            LossesNumAtLevelM.Value = 1

            PreviousBetAtLossLevelM = 0
            NoBetsLossRunLevelM.Visible = True
            LossesNumAtLevelM.Visible = False
            LossesGoToAtLevelM.Visible = False
            LabelLossesGoToAtM.Visible = False
        Else
            ' With no row after M, the guarded block only lowers the floor.
            If PreviousBetAtLossLevelM = 0 Then
                LossesGoToAtLevelA.Minimum = 1
                LossesGoToAtLevelB.Minimum = 1
                LossesGoToAtLevelC.Minimum = 1
                LossesGoToAtLevelD.Minimum = 1
                LossesGoToAtLevelE.Minimum = 1
                LossesGoToAtLevelF.Minimum = 1
                LossesGoToAtLevelG.Minimum = 1
                LossesGoToAtLevelH.Minimum = 1
                LossesGoToAtLevelI.Minimum = 1
                LossesGoToAtLevelJ.Minimum = 1
                LossesGoToAtLevelK.Minimum = 1
                LossesGoToAtLevelL.Minimum = 1
                LossesGoToAtLevelM.Minimum = 1
            End If

            ' Set after the guarded block, so only M's first nonzero value after a zero takes the
            ' floor down to 1.
            PreviousBetAtLossLevelM = 1
            NoBetsLossRunLevelM.Visible = False
            LossesNumAtLevelM.Visible = True
            LossesGoToAtLevelM.Visible = True
            LabelLossesGoToAtM.Visible = True
        End If
    End Sub

End Class
