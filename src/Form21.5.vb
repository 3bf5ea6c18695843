' Drives a row-by-row bet progression editor across the Win B, Loss A and Loss B chains, where
' each bet input shows the following row only while it holds a nonzero value. Every handler first
' checks that FormLoaded equals "Yes", so value changes made before that leave the layout alone.
' When a value drops to zero, the handler zeroes every later value in its chain and hides the next
' row. When a value becomes nonzero, it uncovers its own row, shows its arrow and reveals the next
' row, covered if that row is still zero. The Loss A chain feeds into Loss B through
' LossProgAbet12, which also controls the five LossLine markers.
Imports System.Math

Partial Public Class Form21
    Inherits System.Windows.Forms.Form

#Region " Control Events Region "


#Region " Win "


#Region " Win Plugin "

    ''' <summary>
    ''' Keeps row 09 of the Win B chain and row 10 after it consistent with row 09's value. While a
    ''' row's value is zero its cover is shown and its arrow hidden; both flip once it is nonzero.
    ''' Row 10 can only be reached after row 09 has a value.
    ''' </summary>
    Private Sub WinProgBbet09_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinProgBbet09.ValueChanged

        ' The handler does nothing until FormLoaded holds exactly "Yes"; with any other content,
        ' all visibility work is skipped.
        If FormLoaded = "Yes" Then

            ' Zero makes row 09 the end of the chain. It stays visible so the user can type into
            ' it, but it is covered and has no forward arrow.
            If WinProgBbet09.Value = 0.0# Then

                CoverWinProgB09.Visible = True
                WinProgBbet09.Visible = True
                WinProgBArrowR09.Visible = False

                ' Row 10 is cleared before it is hidden, so a hidden row cannot keep a value. For
                ' example, setting 09 to 0 while 10 is 4 leaves 10 at 0 and out of sight. If this
                ' assignment raises row 10's own ValueChanged handler, that handler also hides
                ' WinProgBgoto15.
                WinProgBbet10.Value = 0.0#
                CoverWinProgB10.Visible = False
                WinProgBbet10.Visible = False
                WinProgBArrowR10.Visible = False

            Else

                ' A nonzero value uncovers row 09 and shows its arrow, pointing on to row 10.
                CoverWinProgB09.Visible = False
                WinProgBbet09.Visible = True
                WinProgBArrowR09.Visible = True

                ' Row 10 is revealed in one of two states, depending on whether it already holds a
                ' value entered earlier while row 09 stayed nonzero.
                If WinProgBbet10.Value = 0.0# Then

                    ' Row 10 appears covered and without an arrow, ready to become the new last
                    ' entry.
                    CoverWinProgB10.Visible = True
                    WinProgBbet10.Visible = True
                    WinProgBArrowR10.Visible = False

                    ' Leaves the handler at once; the End If lines after it hold no further
                    ' statements, so the result is the same as falling through.
                    Exit Sub

                Else

                    ' Row 10 already has a value, so it is shown fully active with its arrow,
                    ' matching what its own handler would set.
                    CoverWinProgB10.Visible = False
                    WinProgBbet10.Visible = True
                    WinProgBArrowR10.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Last handler of the Win B chain. Instead of revealing a further row, row 10's value decides
    ''' whether WinProgBgoto15 is visible, so that control shows exactly while row 10 is nonzero.
    ''' </summary>
    Private Sub WinProgBbet10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinProgBbet10.ValueChanged

        ' Before the form counts as loaded, WinProgBgoto15 keeps whatever visibility it already
        ' had.
        If FormLoaded = "Yes" Then

            If WinProgBbet10.Value = 0.0# Then

                ' Zero makes row 10 the covered end of the chain.
                CoverWinProgB10.Visible = True
                WinProgBbet10.Visible = True
                WinProgBArrowR10.Visible = False
                WinProgBgoto15.Visible = False

            Else

                ' Nonzero uncovers row 10, shows its arrow and exposes the jump control.
                CoverWinProgB10.Visible = False
                WinProgBbet10.Visible = True
                WinProgBArrowR10.Visible = True
                WinProgBgoto15.Visible = True

            End If

        End If

    End Sub

#End Region

#End Region


#Region " Loss "

#Region " Loss A Plugin "

    ''' <summary>
    ''' Head of the Loss A chain. Besides the cover and arrow pattern shared by every row, it
    ''' governs OnLossToBetAButton. That option is usable only while row 01 has a value, because
    ''' zeroing row 01 zeroes every other Loss A row too.
    ''' </summary>
    Private Sub LossProgAbet01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgAbet01.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgAbet01.Value = 0.0# Then

                ' Disabling goes together with moving a checked selection to OnLossToStartButton,
                ' so a disabled option is never left as the chosen one. Example: with
                ' OnLossToBetAButton checked, changing row 01 from 3 to 0 checks the start option
                ' instead.
                Me.OnLossToBetAButton.Enabled = False
                If Me.OnLossToBetAButton.Checked = True Then Me.OnLossToStartButton.Checked = True

                CoverLossProgA01.Visible = True
                LossProgAbet01.Visible = True
                LossProgAArrowR01.Visible = False

                ' All eleven later rows, 02 to 12, are cleared here in one pass rather than just
                ' row 02, so the whole tail of the A chain is reset.
                LossProgAbet02.Value = 0.0#
                LossProgAbet03.Value = 0.0#
                LossProgAbet04.Value = 0.0#
                LossProgAbet05.Value = 0.0#
                LossProgAbet06.Value = 0.0#
                LossProgAbet07.Value = 0.0#
                LossProgAbet08.Value = 0.0#
                LossProgAbet09.Value = 0.0#
                LossProgAbet10.Value = 0.0#
                LossProgAbet11.Value = 0.0#
                LossProgAbet12.Value = 0.0#

                ' Only row 02's controls are hidden directly. Rows 03 to 12 are hidden only
                ' through their own handlers, if assigning zero above raises their ValueChanged
                ' events.
                CoverLossProgA02.Visible = False
                LossProgAbet02.Visible = False
                LossProgAArrowR02.Visible = False

            Else

                ' Re-enables the option without checking it; the selection moved to
                ' OnLossToStartButton while row 01 was zero stays there until the user changes it.
                Me.OnLossToBetAButton.Enabled = True

                CoverLossProgA01.Visible = False
                LossProgAbet01.Visible = True
                LossProgAArrowR01.Visible = True

                ' Reveals row 02 as the next slot; a zero row 02 is shown covered so the user can
                ' fill it in.
                If LossProgAbet02.Value = 0.0# Then

                    CoverLossProgA02.Visible = True
                    LossProgAbet02.Visible = True
                    LossProgAArrowR02.Visible = False

                    Exit Sub

                Else

                    ' Row 02 already holds a value, so its arrow is shown as well.
                    CoverLossProgA02.Visible = False
                    LossProgAbet02.Visible = True
                    LossProgAArrowR02.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row 02 of Loss A: zero clears rows 03 to 12 and hides row 03, while nonzero uncovers row 02
    ''' and reveals row 03. Example: changing 02 from 0 to 2 while 03 is 0 shows row 03 covered with
    ''' no arrow, making it the next slot to fill.
    ''' </summary>
    Private Sub LossProgAbet02_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgAbet02.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgAbet02.Value = 0.0# Then

                CoverLossProgA02.Visible = True
                LossProgAbet02.Visible = True
                LossProgAArrowR02.Visible = False

                ' Ten later values are cleared here. Each later handler clears one fewer, and
                ' every list ends at LossProgAbet12.
                LossProgAbet03.Value = 0.0#
                LossProgAbet04.Value = 0.0#
                LossProgAbet05.Value = 0.0#
                LossProgAbet06.Value = 0.0#
                LossProgAbet07.Value = 0.0#
                LossProgAbet08.Value = 0.0#
                LossProgAbet09.Value = 0.0#
                LossProgAbet10.Value = 0.0#
                LossProgAbet11.Value = 0.0#
                LossProgAbet12.Value = 0.0#

                ' Row 03 is hidden rather than left covered, because it follows a zero row and so
                ' cannot be the next slot.
                CoverLossProgA03.Visible = False
                LossProgAbet03.Visible = False
                LossProgAArrowR03.Visible = False

            Else

                CoverLossProgA02.Visible = False
                LossProgAbet02.Visible = True
                LossProgAArrowR02.Visible = True

                If LossProgAbet03.Value = 0.0# Then

                    CoverLossProgA03.Visible = True
                    LossProgAbet03.Visible = True
                    LossProgAArrowR03.Visible = False

                    Exit Sub

                Else

                    CoverLossProgA03.Visible = False
                    LossProgAbet03.Visible = True
                    LossProgAArrowR03.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row 03 follows the same rule one position later. Setting 03 to 0 while 04 is 6 and 05 is 8
    ''' zeroes both, and hides row 04 directly.
    ''' </summary>
    Private Sub LossProgAbet03_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgAbet03.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgAbet03.Value = 0.0# Then

                CoverLossProgA03.Visible = True
                LossProgAbet03.Visible = True
                LossProgAArrowR03.Visible = False

                ' Clears rows 04 to 12 so that nothing beyond the new end of the chain keeps a
                ' bet.
                LossProgAbet04.Value = 0.0#
                LossProgAbet05.Value = 0.0#
                LossProgAbet06.Value = 0.0#
                LossProgAbet07.Value = 0.0#
                LossProgAbet08.Value = 0.0#
                LossProgAbet09.Value = 0.0#
                LossProgAbet10.Value = 0.0#
                LossProgAbet11.Value = 0.0#
                LossProgAbet12.Value = 0.0#

                CoverLossProgA04.Visible = False
                LossProgAbet04.Visible = False
                LossProgAArrowR04.Visible = False

            Else

                CoverLossProgA03.Visible = False
                LossProgAbet03.Visible = True
                LossProgAArrowR03.Visible = True

                ' Row 04's own value is left untouched; only its cover and arrow are set from
                ' whether it is zero.
                If LossProgAbet04.Value = 0.0# Then

                    CoverLossProgA04.Visible = True
                    LossProgAbet04.Visible = True
                    LossProgAArrowR04.Visible = False

                    Exit Sub

                Else

                    CoverLossProgA04.Visible = False
                    LossProgAbet04.Visible = True
                    LossProgAArrowR04.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row 04: zero clears rows 05 to 12 and hides row 05, while nonzero uncovers row 04 and
    ''' reveals row 05.
    ''' </summary>
    Private Sub LossProgAbet04_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgAbet04.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgAbet04.Value = 0.0# Then

                CoverLossProgA04.Visible = True
                LossProgAbet04.Visible = True
                LossProgAArrowR04.Visible = False

                LossProgAbet05.Value = 0.0#
                LossProgAbet06.Value = 0.0#
                LossProgAbet07.Value = 0.0#
                LossProgAbet08.Value = 0.0#
                LossProgAbet09.Value = 0.0#
                LossProgAbet10.Value = 0.0#
                LossProgAbet11.Value = 0.0#
                LossProgAbet12.Value = 0.0#

                CoverLossProgA05.Visible = False
                LossProgAbet05.Visible = False
                LossProgAArrowR05.Visible = False

            Else

                CoverLossProgA04.Visible = False
                LossProgAbet04.Visible = True
                LossProgAArrowR04.Visible = True

                ' Example: with row 04 nonzero and 05 at 0, row 05 shows covered with no arrow;
                ' with 05 at 7, it shows uncovered with its arrow.
                If LossProgAbet05.Value = 0.0# Then

                    CoverLossProgA05.Visible = True
                    LossProgAbet05.Visible = True
                    LossProgAArrowR05.Visible = False

                    Exit Sub

                Else

                    CoverLossProgA05.Visible = False
                    LossProgAbet05.Visible = True
                    LossProgAArrowR05.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row 05 of Loss A works like the rows before it; its zero branch clears rows 06 to 12.
    ''' </summary>
    Private Sub LossProgAbet05_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgAbet05.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgAbet05.Value = 0.0# Then

                CoverLossProgA05.Visible = True
                LossProgAbet05.Visible = True
                LossProgAArrowR05.Visible = False

                LossProgAbet06.Value = 0.0#
                LossProgAbet07.Value = 0.0#
                LossProgAbet08.Value = 0.0#
                LossProgAbet09.Value = 0.0#
                LossProgAbet10.Value = 0.0#
                LossProgAbet11.Value = 0.0#
                LossProgAbet12.Value = 0.0#

                ' Row 06 is hidden because it now follows a zero row.
                CoverLossProgA06.Visible = False
                LossProgAbet06.Visible = False
                LossProgAArrowR06.Visible = False

            Else

                CoverLossProgA05.Visible = False
                LossProgAbet05.Visible = True
                LossProgAArrowR05.Visible = True

                If LossProgAbet06.Value = 0.0# Then

                    CoverLossProgA06.Visible = True
                    LossProgAbet06.Visible = True
                    LossProgAArrowR06.Visible = False

                    Exit Sub

                Else

                    CoverLossProgA06.Visible = False
                    LossProgAbet06.Visible = True
                    LossProgAArrowR06.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row 06: zero clears rows 07 to 12 and hides row 07. Nonzero uncovers row 06 and reveals row
    ''' 07, covered or active depending on its value.
    ''' </summary>
    Private Sub LossProgAbet06_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgAbet06.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgAbet06.Value = 0.0# Then

                CoverLossProgA06.Visible = True
                LossProgAbet06.Visible = True
                LossProgAArrowR06.Visible = False

                LossProgAbet07.Value = 0.0#
                LossProgAbet08.Value = 0.0#
                LossProgAbet09.Value = 0.0#
                LossProgAbet10.Value = 0.0#
                LossProgAbet11.Value = 0.0#
                LossProgAbet12.Value = 0.0#

                CoverLossProgA07.Visible = False
                LossProgAbet07.Visible = False
                LossProgAArrowR07.Visible = False

            Else

                CoverLossProgA06.Visible = False
                LossProgAbet06.Visible = True
                LossProgAArrowR06.Visible = True

                If LossProgAbet07.Value = 0.0# Then

                    CoverLossProgA07.Visible = True
                    LossProgAbet07.Visible = True
                    LossProgAArrowR07.Visible = False

                    Exit Sub

                Else

                    CoverLossProgA07.Visible = False
                    LossProgAbet07.Visible = True
                    LossProgAArrowR07.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row 07: zero clears rows 08 to 12 and hides row 08, while nonzero uncovers row 07 and
    ''' reveals row 08.
    ''' </summary>
    Private Sub LossProgAbet07_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgAbet07.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgAbet07.Value = 0.0# Then

                CoverLossProgA07.Visible = True
                LossProgAbet07.Visible = True
                LossProgAArrowR07.Visible = False

                LossProgAbet08.Value = 0.0#
                LossProgAbet09.Value = 0.0#
                LossProgAbet10.Value = 0.0#
                LossProgAbet11.Value = 0.0#
                LossProgAbet12.Value = 0.0#

                CoverLossProgA08.Visible = False
                LossProgAbet08.Visible = False
                LossProgAArrowR08.Visible = False

            Else

                CoverLossProgA07.Visible = False
                LossProgAbet07.Visible = True
                LossProgAArrowR07.Visible = True

                ' Example: setting 07 to 1 while 08 is 0 shows row 08 covered with no arrow; if 08
                ' is 5, row 08 shows uncovered with its arrow.
                If LossProgAbet08.Value = 0.0# Then

                    CoverLossProgA08.Visible = True
                    LossProgAbet08.Visible = True
                    LossProgAArrowR08.Visible = False

                    Exit Sub

                Else

                    CoverLossProgA08.Visible = False
                    LossProgAbet08.Visible = True
                    LossProgAArrowR08.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row 08: zero clears rows 09 to 12 and hides row 09, while nonzero uncovers row 08 and
    ''' reveals row 09.
    ''' </summary>
    Private Sub LossProgAbet08_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgAbet08.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgAbet08.Value = 0.0# Then

                CoverLossProgA08.Visible = True
                LossProgAbet08.Visible = True
                LossProgAArrowR08.Visible = False

                LossProgAbet09.Value = 0.0#
                LossProgAbet10.Value = 0.0#
                LossProgAbet11.Value = 0.0#
                LossProgAbet12.Value = 0.0#

                CoverLossProgA09.Visible = False
                LossProgAbet09.Visible = False
                LossProgAArrowR09.Visible = False

            Else

                CoverLossProgA08.Visible = False
                LossProgAbet08.Visible = True
                LossProgAArrowR08.Visible = True

                If LossProgAbet09.Value = 0.0# Then

                    CoverLossProgA09.Visible = True
                    LossProgAbet09.Visible = True
                    LossProgAArrowR09.Visible = False

                    Exit Sub

                Else

                    CoverLossProgA09.Visible = False
                    LossProgAbet09.Visible = True
                    LossProgAArrowR09.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row 09: zero clears rows 10 to 12 and hides row 10, while nonzero uncovers row 09 and
    ''' reveals row 10.
    ''' </summary>
    Private Sub LossProgAbet09_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgAbet09.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgAbet09.Value = 0.0# Then

                CoverLossProgA09.Visible = True
                LossProgAbet09.Visible = True
                LossProgAArrowR09.Visible = False

                ' Three values remain to clear at this depth: 10, 11 and 12.
                LossProgAbet10.Value = 0.0#
                LossProgAbet11.Value = 0.0#
                LossProgAbet12.Value = 0.0#

                CoverLossProgA10.Visible = False
                LossProgAbet10.Visible = False
                LossProgAArrowR10.Visible = False

            Else

                CoverLossProgA09.Visible = False
                LossProgAbet09.Visible = True
                LossProgAArrowR09.Visible = True

                If LossProgAbet10.Value = 0.0# Then

                    CoverLossProgA10.Visible = True
                    LossProgAbet10.Visible = True
                    LossProgAArrowR10.Visible = False

                    Exit Sub

                Else

                    CoverLossProgA10.Visible = False
                    LossProgAbet10.Visible = True
                    LossProgAArrowR10.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row 10: zero clears only rows 11 and 12 and hides row 11, while nonzero reveals row 11.
    ''' </summary>
    Private Sub LossProgAbet10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgAbet10.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgAbet10.Value = 0.0# Then

                CoverLossProgA10.Visible = True
                LossProgAbet10.Visible = True
                LossProgAArrowR10.Visible = False

                LossProgAbet11.Value = 0.0#
                LossProgAbet12.Value = 0.0#

                CoverLossProgA11.Visible = False
                LossProgAbet11.Visible = False
                LossProgAArrowR11.Visible = False

            Else

                CoverLossProgA10.Visible = False
                LossProgAbet10.Visible = True
                LossProgAArrowR10.Visible = True

                If LossProgAbet11.Value = 0.0# Then

                    CoverLossProgA11.Visible = True
                    LossProgAbet11.Visible = True
                    LossProgAArrowR11.Visible = False

                    Exit Sub

                Else

                    CoverLossProgA11.Visible = False
                    LossProgAbet11.Visible = True
                    LossProgAArrowR11.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row 11: zero clears row 12, the last Loss A row, and hides it. Nonzero reveals row 12.
    ''' </summary>
    Private Sub LossProgAbet11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgAbet11.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgAbet11.Value = 0.0# Then

                CoverLossProgA11.Visible = True
                LossProgAbet11.Visible = True
                LossProgAArrowR11.Visible = False

                ' If this assignment raises row 12's ValueChanged handler, that handler in turn
                ' clears the first Loss B value and hides the LossLine markers.
                LossProgAbet12.Value = 0.0#

                CoverLossProgA12.Visible = False
                LossProgAbet12.Visible = False
                LossProgAArrowR12.Visible = False

            Else

                CoverLossProgA11.Visible = False
                LossProgAbet11.Visible = True
                LossProgAArrowR11.Visible = True

                If LossProgAbet12.Value = 0.0# Then

                    CoverLossProgA12.Visible = True
                    LossProgAbet12.Visible = True
                    LossProgAArrowR12.Visible = False

                    Exit Sub

                Else

                    CoverLossProgA12.Visible = False
                    LossProgAbet12.Visible = True
                    LossProgAArrowR12.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Last Loss A row and the link to Loss B. Instead of another A row, it controls LossProgBbet01
    ''' and the five LossLine markers, which are visible exactly while row 12 is nonzero.
    ''' </summary>
    Private Sub LossProgAbet12_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgAbet12.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgAbet12.Value = 0.0# Then

                CoverLossProgA12.Visible = True
                LossProgAbet12.Visible = True
                LossProgAArrowR12.Visible = False

                ' Only the first Loss B value is cleared directly. If that raises row B01's
                ' ValueChanged handler, the handler goes on to clear B02 onward.
                LossProgBbet01.Value = 0.0#

                CoverLossProgB01.Visible = False
                LossProgBbet01.Visible = False
                LossProgBArrowR01.Visible = False

                ' The five lines are hidden together with row B01, so they never show while the
                ' chain ends at row 12.
                LossLine01.Visible = False
                LossLine02.Visible = False
                LossLine03.Visible = False
                LossLine04.Visible = False
                LossLine05.Visible = False

            Else

                CoverLossProgA12.Visible = False
                LossProgAbet12.Visible = True
                LossProgAArrowR12.Visible = True

                ' The lines are shown whenever row 12 is nonzero, before the B01 check below and
                ' regardless of it, so they appear even while B01 is still zero.
                LossLine01.Visible = True
                LossLine02.Visible = True
                LossLine03.Visible = True
                LossLine04.Visible = True
                LossLine05.Visible = True

                ' Row B01 is revealed as the first Loss B slot, covered while it is zero.
                If LossProgBbet01.Value = 0.0# Then

                    CoverLossProgB01.Visible = True
                    LossProgBbet01.Visible = True
                    LossProgBArrowR01.Visible = False

                    Exit Sub

                Else

                    CoverLossProgB01.Visible = False
                    LossProgBbet01.Visible = True
                    LossProgBArrowR01.Visible = True

                End If

            End If

        End If

    End Sub

#End Region

#Region " Loss B Plugin "

    ''' <summary>
    ''' Head of the Loss B chain. Zero clears all nine later values, B02 to B10, and hides row B02.
    ''' Unlike Loss A row 01, it touches no option buttons.
    ''' </summary>
    Private Sub LossProgBbet01_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgBbet01.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgBbet01.Value = 0.0# Then

                CoverLossProgB01.Visible = True
                LossProgBbet01.Visible = True
                LossProgBArrowR01.Visible = False

                LossProgBbet02.Value = 0.0#
                LossProgBbet03.Value = 0.0#
                LossProgBbet04.Value = 0.0#
                LossProgBbet05.Value = 0.0#
                LossProgBbet06.Value = 0.0#
                LossProgBbet07.Value = 0.0#
                LossProgBbet08.Value = 0.0#
                LossProgBbet09.Value = 0.0#
                LossProgBbet10.Value = 0.0#

                ' Only row B02 is hidden directly; later B rows are hidden only through their own
                ' handlers reacting to the zeroes set above.
                CoverLossProgB02.Visible = False
                LossProgBbet02.Visible = False
                LossProgBArrowR02.Visible = False

            Else

                CoverLossProgB01.Visible = False
                LossProgBbet01.Visible = True
                LossProgBArrowR01.Visible = True

                If LossProgBbet02.Value = 0.0# Then

                    CoverLossProgB02.Visible = True
                    LossProgBbet02.Visible = True
                    LossProgBArrowR02.Visible = False

                    Exit Sub

                Else

                    CoverLossProgB02.Visible = False
                    LossProgBbet02.Visible = True
                    LossProgBArrowR02.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row B02: zero clears B03 to B10 and hides row B03, while nonzero uncovers B02 and reveals
    ''' B03.
    ''' </summary>
    Private Sub LossProgBbet02_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgBbet02.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgBbet02.Value = 0.0# Then

                CoverLossProgB02.Visible = True
                LossProgBbet02.Visible = True
                LossProgBArrowR02.Visible = False

                LossProgBbet03.Value = 0.0#
                LossProgBbet04.Value = 0.0#
                LossProgBbet05.Value = 0.0#
                LossProgBbet06.Value = 0.0#
                LossProgBbet07.Value = 0.0#
                LossProgBbet08.Value = 0.0#
                LossProgBbet09.Value = 0.0#
                LossProgBbet10.Value = 0.0#

                CoverLossProgB03.Visible = False
                LossProgBbet03.Visible = False
                LossProgBArrowR03.Visible = False

            Else

                CoverLossProgB02.Visible = False
                LossProgBbet02.Visible = True
                LossProgBArrowR02.Visible = True

                If LossProgBbet03.Value = 0.0# Then

                    CoverLossProgB03.Visible = True
                    LossProgBbet03.Visible = True
                    LossProgBArrowR03.Visible = False

                    Exit Sub

                Else

                    CoverLossProgB03.Visible = False
                    LossProgBbet03.Visible = True
                    LossProgBArrowR03.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row B03: zero clears B04 to B10 and hides row B04, while nonzero uncovers B03 and reveals
    ''' B04.
    ''' </summary>
    Private Sub LossProgBbet03_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgBbet03.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgBbet03.Value = 0.0# Then

                CoverLossProgB03.Visible = True
                LossProgBbet03.Visible = True
                LossProgBArrowR03.Visible = False

                LossProgBbet04.Value = 0.0#
                LossProgBbet05.Value = 0.0#
                LossProgBbet06.Value = 0.0#
                LossProgBbet07.Value = 0.0#
                LossProgBbet08.Value = 0.0#
                LossProgBbet09.Value = 0.0#
                LossProgBbet10.Value = 0.0#

                CoverLossProgB04.Visible = False
                LossProgBbet04.Visible = False
                LossProgBArrowR04.Visible = False

            Else

                CoverLossProgB03.Visible = False
                LossProgBbet03.Visible = True
                LossProgBArrowR03.Visible = True

                If LossProgBbet04.Value = 0.0# Then

                    CoverLossProgB04.Visible = True
                    LossProgBbet04.Visible = True
                    LossProgBArrowR04.Visible = False

                    Exit Sub

                Else

                    CoverLossProgB04.Visible = False
                    LossProgBbet04.Visible = True
                    LossProgBArrowR04.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row B04: zero clears B05 to B10 and hides row B05, while nonzero uncovers B04 and reveals
    ''' B05.
    ''' </summary>
    Private Sub LossProgBbet04_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgBbet04.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgBbet04.Value = 0.0# Then

                CoverLossProgB04.Visible = True
                LossProgBbet04.Visible = True
                LossProgBArrowR04.Visible = False

                LossProgBbet05.Value = 0.0#
                LossProgBbet06.Value = 0.0#
                LossProgBbet07.Value = 0.0#
                LossProgBbet08.Value = 0.0#
                LossProgBbet09.Value = 0.0#
                LossProgBbet10.Value = 0.0#

                CoverLossProgB05.Visible = False
                LossProgBbet05.Visible = False
                LossProgBArrowR05.Visible = False

            Else

                CoverLossProgB04.Visible = False
                LossProgBbet04.Visible = True
                LossProgBArrowR04.Visible = True

                If LossProgBbet05.Value = 0.0# Then

                    CoverLossProgB05.Visible = True
                    LossProgBbet05.Visible = True
                    LossProgBArrowR05.Visible = False

                    Exit Sub

                Else

                    CoverLossProgB05.Visible = False
                    LossProgBbet05.Visible = True
                    LossProgBArrowR05.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row B05: zero clears B06 to B10 and hides row B06, while nonzero uncovers B05 and reveals
    ''' B06.
    ''' </summary>
    Private Sub LossProgBbet05_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgBbet05.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgBbet05.Value = 0.0# Then

                CoverLossProgB05.Visible = True
                LossProgBbet05.Visible = True
                LossProgBArrowR05.Visible = False

                LossProgBbet06.Value = 0.0#
                LossProgBbet07.Value = 0.0#
                LossProgBbet08.Value = 0.0#
                LossProgBbet09.Value = 0.0#
                LossProgBbet10.Value = 0.0#

                CoverLossProgB06.Visible = False
                LossProgBbet06.Visible = False
                LossProgBArrowR06.Visible = False

            Else

                CoverLossProgB05.Visible = False
                LossProgBbet05.Visible = True
                LossProgBArrowR05.Visible = True

                If LossProgBbet06.Value = 0.0# Then

                    CoverLossProgB06.Visible = True
                    LossProgBbet06.Visible = True
                    LossProgBArrowR06.Visible = False

                    Exit Sub

                Else

                    CoverLossProgB06.Visible = False
                    LossProgBbet06.Visible = True
                    LossProgBArrowR06.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row B06: zero clears B07 to B10 and hides row B07, while nonzero uncovers B06 and reveals
    ''' B07.
    ''' </summary>
    Private Sub LossProgBbet06_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgBbet06.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgBbet06.Value = 0.0# Then

                CoverLossProgB06.Visible = True
                LossProgBbet06.Visible = True
                LossProgBArrowR06.Visible = False

                LossProgBbet07.Value = 0.0#
                LossProgBbet08.Value = 0.0#
                LossProgBbet09.Value = 0.0#
                LossProgBbet10.Value = 0.0#

                CoverLossProgB07.Visible = False
                LossProgBbet07.Visible = False
                LossProgBArrowR07.Visible = False

            Else

                CoverLossProgB06.Visible = False
                LossProgBbet06.Visible = True
                LossProgBArrowR06.Visible = True

                If LossProgBbet07.Value = 0.0# Then

                    CoverLossProgB07.Visible = True
                    LossProgBbet07.Visible = True
                    LossProgBArrowR07.Visible = False

                    Exit Sub

                Else

                    CoverLossProgB07.Visible = False
                    LossProgBbet07.Visible = True
                    LossProgBArrowR07.Visible = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Row B07: zero clears B08 to B10 and hides row B08. Nonzero uncovers B07 and reveals B08,
    ''' covered unless B08 already holds a value.
    ''' </summary>
    Private Sub LossProgBbet07_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossProgBbet07.ValueChanged

        If FormLoaded = "Yes" Then

            If LossProgBbet07.Value = 0.0# Then

                CoverLossProgB07.Visible = True
                LossProgBbet07.Visible = True
                LossProgBArrowR07.Visible = False

                LossProgBbet08.Value = 0.0#
                LossProgBbet09.Value = 0.0#
                LossProgBbet10.Value = 0.0#

                CoverLossProgB08.Visible = False
                LossProgBbet08.Visible = False
                LossProgBArrowR08.Visible = False

            Else

                CoverLossProgB07.Visible = False
                LossProgBbet07.Visible = True
                LossProgBArrowR07.Visible = True

                ' Example: changing B07 to 2 while B08 is 0 shows row B08 covered, without an
                ' arrow, as the next slot.
                If LossProgBbet08.Value = 0.0# Then

                    CoverLossProgB08.Visible = True
                    LossProgBbet08.Visible = True
                    LossProgBArrowR08.Visible = False

                    Exit Sub

                Else

                    CoverLossProgB08.Visible = False
                    LossProgBbet08.Visible = True
                    LossProgBArrowR08.Visible = True

                End If

            End If

        End If

    End Sub


#End Region

#End Region


#End Region


End Class
