Partial Public Class Form20
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles changes to level F's bet. A zero bet switches level F off: every target is reset,
    ''' levels F to M go back to their defaults, and level G is cleared and hidden. A non-zero bet
    ''' switches F on and, on the first change away from zero, reveals G's bet.
    ''' </summary>
    Private Sub BetAtGainLevelF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetAtGainLevelF.ValueChanged
        ' Levels are enabled in letter order. Only the highest enabled level's bet can reveal the
        ' next one, so zeroing a level has to clear everything after it.
        If BetAtGainLevelF.Value = 0 Then
            ' Writing 0 to G's bet raises G's ValueChanged only if G was non-zero. G's handler
            ' then clears G and writes 0 to H, so the reset ripples up to M. If G is already 0, no
            ' event fires and nothing beyond G is touched.
            BetAtGainLevelG.Value = 0
            ' Every target is set to 13 before any minimum is raised. 13 is above every minimum
            ' used here (at most 9), so the later Minimum writes never find a value below the new
            ' floor.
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

            ' The minimum target falls by one for each enabled level from F onward. For the level
            ' at alphabet position p, it is 15 - p while that level is zero and 14 - p once it is
            ' on. For F (p = 6) that gives 9 and 8; for M (p = 13) it gives 2 and 1.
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

            ' Only this level and the ones after it go back to a count of 1. Counts for earlier
            ' levels are kept.
            GainsNumAtLevelF.Value = 1
            GainsNumAtLevelG.Value = 1
            GainsNumAtLevelH.Value = 1
            GainsNumAtLevelI.Value = 1
            GainsNumAtLevelJ.Value = 1
            GainsNumAtLevelK.Value = 1
            GainsNumAtLevelL.Value = 1
            GainsNumAtLevelM.Value = 1

            ' Clearing the flag makes the next non-zero bet count as a fresh switch-on, so it
            ' lowers the minimum and reveals G again.
            PreviousBetAtGainLevelF = 0

            NoBetsGainRunLevelF.Visible = True
            GainsNumAtLevelF.Visible = False
            GainsGoToAtLevelF.Visible = False
            LabelGainsGoToAtF.Visible = False

            ' G's no-bets label stays hidden along with its bet, because G cannot be reached while
            ' F is zero.
            NoBetsGainRunLevelG.Visible = False
            BetAtGainLevelG.Visible = False
            GainLevelLetterG.Visible = False

        Else
            ' This block runs only on the change from zero to non-zero. Moving between two
            ' non-zero bets (say 5 to 10) skips it. Without the guard, a later enabled level's
            ' lower minimum would be raised back up; for example, with G on (minimum 7), changing
            ' F would reset the minimum to 8.
            If PreviousBetAtGainLevelF = 0 Then
                GainsGoToAtLevelA.Minimum = 8
                GainsGoToAtLevelB.Minimum = 8
                GainsGoToAtLevelC.Minimum = 8
                GainsGoToAtLevelD.Minimum = 8
                GainsGoToAtLevelE.Minimum = 8
                GainsGoToAtLevelF.Minimum = 8
                GainsGoToAtLevelG.Minimum = 8
                GainsGoToAtLevelH.Minimum = 8
                GainsGoToAtLevelI.Minimum = 8
                GainsGoToAtLevelJ.Minimum = 8
                GainsGoToAtLevelK.Minimum = 8
                GainsGoToAtLevelL.Minimum = 8
                GainsGoToAtLevelM.Minimum = 8
                ' G's row becomes available only after F has a bet.
                NoBetsGainRunLevelG.Visible = True
                BetAtGainLevelG.Visible = True
                GainLevelLetterG.Visible = True
            End If
            ' Records that F is on, so further non-zero changes skip the switch-on block.
            PreviousBetAtGainLevelF = 1
            NoBetsGainRunLevelF.Visible = False
            GainsNumAtLevelF.Visible = True
            GainsGoToAtLevelF.Visible = True
            LabelGainsGoToAtF.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Same scheme as level F, one step higher. Zero resets G to M, clears and hides H, and uses
    ''' minimum 8. Non-zero uses 7 and reveals H.
    ''' </summary>
    Private Sub BetAtGainLevelG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetAtGainLevelG.ValueChanged
        If BetAtGainLevelG.Value = 0 Then
            ' Cascades into H's handler only when H's bet was non-zero.
            BetAtGainLevelH.Value = 0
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

            ' G is position 7, so the minimum is 15 - 7 = 8 while G is zero.
            GainsGoToAtLevelA.Minimum = 8
            GainsGoToAtLevelB.Minimum = 8
            GainsGoToAtLevelC.Minimum = 8
            GainsGoToAtLevelD.Minimum = 8
            GainsGoToAtLevelE.Minimum = 8
            GainsGoToAtLevelF.Minimum = 8
            GainsGoToAtLevelG.Minimum = 8
            GainsGoToAtLevelH.Minimum = 8
            GainsGoToAtLevelI.Minimum = 8
            GainsGoToAtLevelJ.Minimum = 8
            GainsGoToAtLevelK.Minimum = 8
            GainsGoToAtLevelL.Minimum = 8
            GainsGoToAtLevelM.Minimum = 8

            GainsNumAtLevelG.Value = 1
            GainsNumAtLevelH.Value = 1
            GainsNumAtLevelI.Value = 1
            GainsNumAtLevelJ.Value = 1
            GainsNumAtLevelK.Value = 1
            GainsNumAtLevelL.Value = 1
            GainsNumAtLevelM.Value = 1

            PreviousBetAtGainLevelG = 0
            NoBetsGainRunLevelG.Visible = True
            GainsNumAtLevelG.Visible = False
            GainsGoToAtLevelG.Visible = False
            LabelGainsGoToAtG.Visible = False

            NoBetsGainRunLevelH.Visible = False
            BetAtGainLevelH.Visible = False
            GainLevelLetterH.Visible = False

        Else
            ' Runs only on G's change from zero to non-zero, so a higher level's lower minimum is
            ' not overwritten.
            If PreviousBetAtGainLevelG = 0 Then
                GainsGoToAtLevelA.Minimum = 7
                GainsGoToAtLevelB.Minimum = 7
                GainsGoToAtLevelC.Minimum = 7
                GainsGoToAtLevelD.Minimum = 7
                GainsGoToAtLevelE.Minimum = 7
                GainsGoToAtLevelF.Minimum = 7
                GainsGoToAtLevelG.Minimum = 7
                GainsGoToAtLevelH.Minimum = 7
                GainsGoToAtLevelI.Minimum = 7
                GainsGoToAtLevelJ.Minimum = 7
                GainsGoToAtLevelK.Minimum = 7
                GainsGoToAtLevelL.Minimum = 7
                GainsGoToAtLevelM.Minimum = 7
                NoBetsGainRunLevelH.Visible = True
                BetAtGainLevelH.Visible = True
                GainLevelLetterH.Visible = True
            End If
            PreviousBetAtGainLevelG = 1
            NoBetsGainRunLevelG.Visible = False
            GainsNumAtLevelG.Visible = True
            GainsGoToAtLevelG.Visible = True
            LabelGainsGoToAtG.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Level H: zero uses minimum 7, resets H to M and clears I. Non-zero uses 6 and reveals I.
    ''' </summary>
    Private Sub BetAtGainLevelH_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetAtGainLevelH.ValueChanged
        If BetAtGainLevelH.Value = 0 Then
            ' Cascades into I's handler only when I's bet was non-zero.
            BetAtGainLevelI.Value = 0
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

            ' H is position 8, so the minimum is 15 - 8 = 7 while H is zero.
            GainsGoToAtLevelA.Minimum = 7
            GainsGoToAtLevelB.Minimum = 7
            GainsGoToAtLevelC.Minimum = 7
            GainsGoToAtLevelD.Minimum = 7
            GainsGoToAtLevelE.Minimum = 7
            GainsGoToAtLevelF.Minimum = 7
            GainsGoToAtLevelG.Minimum = 7
            GainsGoToAtLevelH.Minimum = 7
            GainsGoToAtLevelI.Minimum = 7
            GainsGoToAtLevelJ.Minimum = 7
            GainsGoToAtLevelK.Minimum = 7
            GainsGoToAtLevelL.Minimum = 7
            GainsGoToAtLevelM.Minimum = 7

            GainsNumAtLevelH.Value = 1
            GainsNumAtLevelI.Value = 1
            GainsNumAtLevelJ.Value = 1
            GainsNumAtLevelK.Value = 1
            GainsNumAtLevelL.Value = 1
            GainsNumAtLevelM.Value = 1

            PreviousBetAtGainLevelH = 0
            NoBetsGainRunLevelH.Visible = True
            GainsNumAtLevelH.Visible = False
            GainsGoToAtLevelH.Visible = False
            LabelGainsGoToAtH.Visible = False

            NoBetsGainRunLevelI.Visible = False
            BetAtGainLevelI.Visible = False
            GainLevelLetterI.Visible = False

        Else
            ' Runs only on H's change from zero to non-zero.
            If PreviousBetAtGainLevelH = 0 Then
                GainsGoToAtLevelA.Minimum = 6
                GainsGoToAtLevelB.Minimum = 6
                GainsGoToAtLevelC.Minimum = 6
                GainsGoToAtLevelD.Minimum = 6
                GainsGoToAtLevelE.Minimum = 6
                GainsGoToAtLevelF.Minimum = 6
                GainsGoToAtLevelG.Minimum = 6
                GainsGoToAtLevelH.Minimum = 6
                GainsGoToAtLevelI.Minimum = 6
                GainsGoToAtLevelJ.Minimum = 6
                GainsGoToAtLevelK.Minimum = 6
                GainsGoToAtLevelL.Minimum = 6
                GainsGoToAtLevelM.Minimum = 6
                NoBetsGainRunLevelI.Visible = True
                BetAtGainLevelI.Visible = True
                GainLevelLetterI.Visible = True
            End If
            PreviousBetAtGainLevelH = 1
            NoBetsGainRunLevelH.Visible = False
            GainsNumAtLevelH.Visible = True
            GainsGoToAtLevelH.Visible = True
            LabelGainsGoToAtH.Visible = True
        End If

    End Sub


    Private Sub BetAtGainLevelI_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetAtGainLevelI.ValueChanged
        If BetAtGainLevelI.Value = 0 Then
            ' Cascades into J's handler only when J's bet was non-zero.
            BetAtGainLevelJ.Value = 0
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

            GainsGoToAtLevelA.Minimum = 6
            GainsGoToAtLevelB.Minimum = 6
            GainsGoToAtLevelC.Minimum = 6
            GainsGoToAtLevelD.Minimum = 6
            GainsGoToAtLevelE.Minimum = 6
            GainsGoToAtLevelF.Minimum = 6
            GainsGoToAtLevelG.Minimum = 6
            GainsGoToAtLevelH.Minimum = 6
            GainsGoToAtLevelI.Minimum = 6
            GainsGoToAtLevelJ.Minimum = 6
            GainsGoToAtLevelK.Minimum = 6
            GainsGoToAtLevelL.Minimum = 6
            GainsGoToAtLevelM.Minimum = 6

            GainsNumAtLevelI.Value = 1
            GainsNumAtLevelJ.Value = 1
            GainsNumAtLevelK.Value = 1
            GainsNumAtLevelL.Value = 1
            GainsNumAtLevelM.Value = 1

            PreviousBetAtGainLevelI = 0
            NoBetsGainRunLevelI.Visible = True
            GainsNumAtLevelI.Visible = False
            GainsGoToAtLevelI.Visible = False
            LabelGainsGoToAtI.Visible = False

            NoBetsGainRunLevelJ.Visible = False
            BetAtGainLevelJ.Visible = False
            GainLevelLetterJ.Visible = False

        Else
            ' Runs only on I's change from zero to non-zero.
            If PreviousBetAtGainLevelI = 0 Then
                GainsGoToAtLevelA.Minimum = 5
                GainsGoToAtLevelB.Minimum = 5
                GainsGoToAtLevelC.Minimum = 5
                GainsGoToAtLevelD.Minimum = 5
                GainsGoToAtLevelE.Minimum = 5
                GainsGoToAtLevelF.Minimum = 5
                GainsGoToAtLevelG.Minimum = 5
                GainsGoToAtLevelH.Minimum = 5
                GainsGoToAtLevelI.Minimum = 5
                GainsGoToAtLevelJ.Minimum = 5
                GainsGoToAtLevelK.Minimum = 5
                GainsGoToAtLevelL.Minimum = 5
                GainsGoToAtLevelM.Minimum = 5
                NoBetsGainRunLevelJ.Visible = True
                BetAtGainLevelJ.Visible = True
                GainLevelLetterJ.Visible = True
            End If
            PreviousBetAtGainLevelI = 1
            NoBetsGainRunLevelI.Visible = False
            GainsNumAtLevelI.Visible = True
            GainsGoToAtLevelI.Visible = True
            LabelGainsGoToAtI.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Level J: zero uses minimum 5, resets J to M and clears K. Non-zero uses 4 and reveals K.
    ''' </summary>
    Private Sub BetAtGainLevelJ_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetAtGainLevelJ.ValueChanged
        If BetAtGainLevelJ.Value = 0 Then
            ' Cascades into K's handler only when K's bet was non-zero.
            BetAtGainLevelK.Value = 0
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

            ' J is position 10, so the minimum is 15 - 10 = 5 while J is zero.
            GainsGoToAtLevelA.Minimum = 5
            GainsGoToAtLevelB.Minimum = 5
            GainsGoToAtLevelC.Minimum = 5
            GainsGoToAtLevelD.Minimum = 5
            GainsGoToAtLevelE.Minimum = 5
            GainsGoToAtLevelF.Minimum = 5
            GainsGoToAtLevelG.Minimum = 5
            GainsGoToAtLevelH.Minimum = 5
            GainsGoToAtLevelI.Minimum = 5
            GainsGoToAtLevelJ.Minimum = 5
            GainsGoToAtLevelK.Minimum = 5
            GainsGoToAtLevelL.Minimum = 5
            GainsGoToAtLevelM.Minimum = 5

            GainsNumAtLevelJ.Value = 1
            GainsNumAtLevelK.Value = 1
            GainsNumAtLevelL.Value = 1
            GainsNumAtLevelM.Value = 1

            PreviousBetAtGainLevelJ = 0
            NoBetsGainRunLevelJ.Visible = True
            GainsNumAtLevelJ.Visible = False
            GainsGoToAtLevelJ.Visible = False
            LabelGainsGoToAtJ.Visible = False

            NoBetsGainRunLevelK.Visible = False
            BetAtGainLevelK.Visible = False
            GainLevelLetterK.Visible = False

        Else
            ' Runs only on J's change from zero to non-zero.
            If PreviousBetAtGainLevelJ = 0 Then
                GainsGoToAtLevelA.Minimum = 4
                GainsGoToAtLevelB.Minimum = 4
                GainsGoToAtLevelC.Minimum = 4
                GainsGoToAtLevelD.Minimum = 4
                GainsGoToAtLevelE.Minimum = 4
                GainsGoToAtLevelF.Minimum = 4
                GainsGoToAtLevelG.Minimum = 4
                GainsGoToAtLevelH.Minimum = 4
                GainsGoToAtLevelI.Minimum = 4
                GainsGoToAtLevelJ.Minimum = 4
                GainsGoToAtLevelK.Minimum = 4
                GainsGoToAtLevelL.Minimum = 4
                GainsGoToAtLevelM.Minimum = 4
                NoBetsGainRunLevelK.Visible = True
                BetAtGainLevelK.Visible = True
                GainLevelLetterK.Visible = True
            End If
            PreviousBetAtGainLevelJ = 1
            NoBetsGainRunLevelJ.Visible = False
            GainsNumAtLevelJ.Visible = True
            GainsGoToAtLevelJ.Visible = True
            LabelGainsGoToAtJ.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Level K: zero uses minimum 4, resets K to M and clears L. Non-zero uses 3 and reveals L.
    ''' </summary>
    Private Sub BetAtGainLevelK_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetAtGainLevelK.ValueChanged
        If BetAtGainLevelK.Value = 0 Then
            ' Cascades into L's handler only when L's bet was non-zero.
            BetAtGainLevelL.Value = 0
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

            ' K is position 11, so the minimum is 15 - 11 = 4 while K is zero.
            GainsGoToAtLevelA.Minimum = 4
            GainsGoToAtLevelB.Minimum = 4
            GainsGoToAtLevelC.Minimum = 4
            GainsGoToAtLevelD.Minimum = 4
            GainsGoToAtLevelE.Minimum = 4
            GainsGoToAtLevelF.Minimum = 4
            GainsGoToAtLevelG.Minimum = 4
            GainsGoToAtLevelH.Minimum = 4
            GainsGoToAtLevelI.Minimum = 4
            GainsGoToAtLevelJ.Minimum = 4
            GainsGoToAtLevelK.Minimum = 4
            GainsGoToAtLevelL.Minimum = 4
            GainsGoToAtLevelM.Minimum = 4

            GainsNumAtLevelK.Value = 1
            GainsNumAtLevelL.Value = 1
            GainsNumAtLevelM.Value = 1

            PreviousBetAtGainLevelK = 0
            NoBetsGainRunLevelK.Visible = True
            GainsNumAtLevelK.Visible = False
            GainsGoToAtLevelK.Visible = False
            LabelGainsGoToAtK.Visible = False

            NoBetsGainRunLevelL.Visible = False
            BetAtGainLevelL.Visible = False
            GainLevelLetterL.Visible = False

        Else
            ' Runs only on K's change from zero to non-zero.
            If PreviousBetAtGainLevelK = 0 Then
                GainsGoToAtLevelA.Minimum = 3
                GainsGoToAtLevelB.Minimum = 3
                GainsGoToAtLevelC.Minimum = 3
                GainsGoToAtLevelD.Minimum = 3
                GainsGoToAtLevelE.Minimum = 3
                GainsGoToAtLevelF.Minimum = 3
                GainsGoToAtLevelG.Minimum = 3
                GainsGoToAtLevelH.Minimum = 3
                GainsGoToAtLevelI.Minimum = 3
                GainsGoToAtLevelJ.Minimum = 3
                GainsGoToAtLevelK.Minimum = 3
                GainsGoToAtLevelL.Minimum = 3
                GainsGoToAtLevelM.Minimum = 3
                NoBetsGainRunLevelL.Visible = True
                BetAtGainLevelL.Visible = True
                GainLevelLetterL.Visible = True
            End If
            PreviousBetAtGainLevelK = 1
            NoBetsGainRunLevelK.Visible = False
            GainsNumAtLevelK.Visible = True
            GainsGoToAtLevelK.Visible = True
            LabelGainsGoToAtK.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Level L: zero uses minimum 3, resets L and M and clears M. Non-zero uses 2 and reveals M.
    ''' </summary>
    Private Sub BetAtGainLevelL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetAtGainLevelL.ValueChanged
        If BetAtGainLevelL.Value = 0 Then
            ' Cascades into M's handler only when M's bet was non-zero.
            BetAtGainLevelM.Value = 0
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

            ' L is position 12, so the minimum is 15 - 12 = 3 while L is zero.
            GainsGoToAtLevelA.Minimum = 3
            GainsGoToAtLevelB.Minimum = 3
            GainsGoToAtLevelC.Minimum = 3
            GainsGoToAtLevelD.Minimum = 3
            GainsGoToAtLevelE.Minimum = 3
            GainsGoToAtLevelF.Minimum = 3
            GainsGoToAtLevelG.Minimum = 3
            GainsGoToAtLevelH.Minimum = 3
            GainsGoToAtLevelI.Minimum = 3
            GainsGoToAtLevelJ.Minimum = 3
            GainsGoToAtLevelK.Minimum = 3
            GainsGoToAtLevelL.Minimum = 3
            GainsGoToAtLevelM.Minimum = 3

            GainsNumAtLevelL.Value = 1
            GainsNumAtLevelM.Value = 1

            PreviousBetAtGainLevelL = 0
            NoBetsGainRunLevelL.Visible = True
            GainsNumAtLevelL.Visible = False
            GainsGoToAtLevelL.Visible = False
            LabelGainsGoToAtL.Visible = False

            NoBetsGainRunLevelM.Visible = False
            BetAtGainLevelM.Visible = False
            GainLevelLetterM.Visible = False

        Else
            ' Runs only on L's change from zero to non-zero.
            If PreviousBetAtGainLevelL = 0 Then
                GainsGoToAtLevelA.Minimum = 2
                GainsGoToAtLevelB.Minimum = 2
                GainsGoToAtLevelC.Minimum = 2
                GainsGoToAtLevelD.Minimum = 2
                GainsGoToAtLevelE.Minimum = 2
                GainsGoToAtLevelF.Minimum = 2
                GainsGoToAtLevelG.Minimum = 2
                GainsGoToAtLevelH.Minimum = 2
                GainsGoToAtLevelI.Minimum = 2
                GainsGoToAtLevelJ.Minimum = 2
                GainsGoToAtLevelK.Minimum = 2
                GainsGoToAtLevelL.Minimum = 2
                GainsGoToAtLevelM.Minimum = 2
                NoBetsGainRunLevelM.Visible = True
                BetAtGainLevelM.Visible = True
                GainLevelLetterM.Visible = True
            End If
            PreviousBetAtGainLevelL = 1
            NoBetsGainRunLevelL.Visible = False
            GainsNumAtLevelL.Visible = True
            GainsGoToAtLevelL.Visible = True
            LabelGainsGoToAtL.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Level M is the last level. Its handler has no next bet to clear or reveal, so the cascade
    ''' from earlier levels ends here.
    ''' </summary>
    Private Sub BetAtGainLevelM_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetAtGainLevelM.ValueChanged
        If BetAtGainLevelM.Value = 0 Then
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

            ' M is position 13, so the minimum is 15 - 13 = 2 while M is zero.
            GainsGoToAtLevelA.Minimum = 2
            GainsGoToAtLevelB.Minimum = 2
            GainsGoToAtLevelC.Minimum = 2
            GainsGoToAtLevelD.Minimum = 2
            GainsGoToAtLevelE.Minimum = 2
            GainsGoToAtLevelF.Minimum = 2
            GainsGoToAtLevelG.Minimum = 2
            GainsGoToAtLevelH.Minimum = 2
            GainsGoToAtLevelI.Minimum = 2
            GainsGoToAtLevelJ.Minimum = 2
            GainsGoToAtLevelK.Minimum = 2
            GainsGoToAtLevelL.Minimum = 2
            GainsGoToAtLevelM.Minimum = 2

            ' Only M's own count is reset, since no level follows it.
            GainsNumAtLevelM.Value = 1

            PreviousBetAtGainLevelM = 0
            NoBetsGainRunLevelM.Visible = True
            GainsNumAtLevelM.Visible = False
            GainsGoToAtLevelM.Visible = False
            LabelGainsGoToAtM.Visible = False

        Else
            ' With every level from F to M on, the minimum reaches 1, its lowest value here. This
            ' block runs only on M's change from zero to non-zero.
            If PreviousBetAtGainLevelM = 0 Then
                GainsGoToAtLevelA.Minimum = 1
                GainsGoToAtLevelB.Minimum = 1
                GainsGoToAtLevelC.Minimum = 1
                GainsGoToAtLevelD.Minimum = 1
                GainsGoToAtLevelE.Minimum = 1
                GainsGoToAtLevelF.Minimum = 1
                GainsGoToAtLevelG.Minimum = 1
                GainsGoToAtLevelH.Minimum = 1
                GainsGoToAtLevelI.Minimum = 1
                GainsGoToAtLevelJ.Minimum = 1
                GainsGoToAtLevelK.Minimum = 1
                GainsGoToAtLevelL.Minimum = 1
                GainsGoToAtLevelM.Minimum = 1
            End If
            PreviousBetAtGainLevelM = 1
            NoBetsGainRunLevelM.Visible = False
            GainsNumAtLevelM.Visible = True
            GainsGoToAtLevelM.Visible = True
            LabelGainsGoToAtM.Visible = True
        End If

    End Sub


End Class
