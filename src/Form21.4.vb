' Keeps a chain of wager progression slots consistent as the user edits them: a row of twelve A
' slots that leads into a row of B slots, plus a few focus handlers for the preset bet inputs.
' Each slot handler acts only once FormLoaded holds "Yes", and then checks whether its own value
' is zero. A zero slot shows its cover, hides its arrow, zeroes every later slot in its row and
' hides the next slot. A non-zero slot hides its cover, shows its arrow and reveals the next slot.
' Zeroing a later slot can run that slot's own handler, so one change ripples down the chain.
Partial Public Class Form21
    Inherits System.Windows.Forms.Form
#Region " Pre Set Bets "
    ''' <summary>
    ''' Leaving the preset start input sends focus to Label2, the same target used when the bankroll
    ''' input is left and when the pointer hovers over Panel1.
    ''' </summary>
    Private Sub PreSetBetsStart_Leave(sender As Object, e As System.EventArgs) Handles StartPresetBetLongRuns.Leave
        Label2.Focus()
    End Sub
    ''' <summary>
    ''' A click on the start input gives it focus explicitly; with the Leave handler above, focus
    ''' goes onto the input when it is clicked and back to Label2 when it is left.
    ''' </summary>
    Private Sub PreSetBetsStart_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles StartPresetBetLongRuns.MouseClick
        StartPresetBetLongRuns.Focus()
    End Sub
    ''' <summary>
    ''' Uses the same pattern as the start input: leaving the bankroll input hands focus to Label2.
    ''' </summary>
    Private Sub PreSetBetsBankroll_Leave(sender As Object, e As System.EventArgs) Handles BankrollPresetBetsLongRuns.Leave
        Label2.Focus()
    End Sub
    ''' <summary>
    ''' Clicking the bankroll input focuses it directly, mirroring the start input's click handler.
    ''' </summary>
    Private Sub PreSetBetsBankroll_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BankrollPresetBetsLongRuns.MouseClick
        BankrollPresetBetsLongRuns.Focus()
    End Sub
    ''' <summary>
    ''' Hovering over Panel1 asks Label2 for focus, the same call the two Leave handlers above make.
    ''' </summary>
    Private Sub Panel1_MouseHover(sender As Object, e As System.EventArgs) Handles Panel1.MouseHover
        Label2.Focus()
    End Sub
    ''' <summary>
    ''' Slot A01 heads row A, and its value decides whether any of the row is in use. Example: with
    ''' slots 01 to 03 holding 5, 10 and 0, setting 01 to 0 zeroes 02 through 12 and hides slot 02.
    ''' Only slot 01 is then left on screen, with its cover and no arrow.
    ''' </summary>
    Private Sub WinProgAbet01_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgAbet01.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            ' In the zero branch slot 01 becomes the first empty slot, so everything after it in
            ' row A is cleared.
            If WinProgAbet01.Value = 0 Then
                ' While slot 01 is zero, OnGainToBetAButton cannot be chosen; if it is checked at
                ' that moment, OnGainToStartButton is checked in its place.
                OnGainToBetAButton.Enabled = False
                If OnGainToBetAButton.Checked = True Then
                    OnGainToStartButton.Checked = True
                End If
                ' Slot 01 stays visible in both branches and only its cover and arrow switch.
                ' Showing the cover and hiding the arrow marks it as the empty end of the chain.
                CoverWinProgA01.Visible = True
                WinProgAbet01.Visible = True
                WinProgAArrowR01.Visible = False
                ' Slot 02 is zeroed first. If 02 was non-zero, its ValueChanged handler runs
                ' during this assignment and cascades the same way, zeroing 03 onward and hiding
                ' slot 03. A slot already at zero keeps its value, so nothing further happens for
                ' it.
                WinProgAbet02.Value = 0
                WinProgAbet03.Value = 0
                WinProgAbet04.Value = 0
                WinProgAbet05.Value = 0
                WinProgAbet06.Value = 0
                WinProgAbet07.Value = 0
                WinProgAbet08.Value = 0
                WinProgAbet09.Value = 0
                WinProgAbet10.Value = 0
                WinProgAbet11.Value = 0
                WinProgAbet12.Value = 0
                ' Slot 02 must be hidden after the assignments above. The nested handler for slot
                ' 02 sets its cover and control visible, and these three lines then override that.
                ' If the hide ran before the zeroing, slot 02 would stay on screen.
                CoverWinProgA02.Visible = False
                WinProgAbet02.Visible = False
                WinProgAArrowR02.Visible = False
            Else
                ' In the non-zero branch the option that depends on slot 01 is enabled again, but
                ' its checked state is left unchanged.
                OnGainToBetAButton.Enabled = True
                ' Hiding the cover and showing the arrow marks slot 01 as filled and pointing on
                ' to slot 02.
                CoverWinProgA01.Visible = False
                WinProgAbet01.Visible = True
                WinProgAArrowR01.Visible = True
                ' The next slot is always made visible here, and its own value picks its look:
                ' covered with no arrow when empty, uncovered with an arrow when filled. Example:
                ' when 01 changes from 0 to 5 while 02 is 0, slot 02 appears covered and becomes
                ' the next place to enter a bet.
                If WinProgAbet02.Value = 0 Then
                    CoverWinProgA02.Visible = True
                    WinProgAbet02.Visible = True
                    WinProgAArrowR02.Visible = False
                Else
                    CoverWinProgA02.Visible = False
                    WinProgAbet02.Visible = True
                    WinProgAArrowR02.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot A02 follows the same rule one step further on, without the OnGainToBetAButton step.
    ''' Example: with slots 01 to 04 at 5, 10, 15 and 20, setting 02 to 0 makes 03 drop to 0. That
    ''' runs the slot 03 handler, which zeroes 04 and hides slot 04; this handler then hides slot
    ''' 03, leaving slots 01 and 02 shown.
    ''' </summary>
    Private Sub WinProgAbet02_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgAbet02.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgAbet02.Value = 0 Then
                CoverWinProgA02.Visible = True
                WinProgAbet02.Visible = True
                WinProgAArrowR02.Visible = False
                ' Everything after this slot is zeroed first. As with slot 01, slot 03 is hidden
                ' only afterwards, so the nested handler for slot 03 cannot leave it showing.
                WinProgAbet03.Value = 0
                WinProgAbet04.Value = 0
                WinProgAbet05.Value = 0
                WinProgAbet06.Value = 0
                WinProgAbet07.Value = 0
                WinProgAbet08.Value = 0
                WinProgAbet09.Value = 0
                WinProgAbet10.Value = 0
                WinProgAbet11.Value = 0
                WinProgAbet12.Value = 0
                CoverWinProgA03.Visible = False
                WinProgAbet03.Visible = False
                WinProgAArrowR03.Visible = False
            Else
                CoverWinProgA02.Visible = False
                WinProgAbet02.Visible = True
                WinProgAArrowR02.Visible = True
                ' Slot 03 is revealed in the look that matches its stored value. A non-zero value
                ' kept from before, for instance one set while FormLoaded was not "Yes", comes
                ' back as a filled slot with its arrow.
                If WinProgAbet03.Value = 0 Then
                    CoverWinProgA03.Visible = True
                    WinProgAbet03.Visible = True
                    WinProgAArrowR03.Visible = False
                Else
                    CoverWinProgA03.Visible = False
                    WinProgAbet03.Visible = True
                    WinProgAArrowR03.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot A03 works the same way; a zero clears the nine later slots, 04 to 12, and hides slot
    ''' 04. Example: if 03 goes from 7 to 0 while 04 is already 0, no later value changes and no
    ''' nested handler runs. Slot 04, which was the covered empty slot, is simply hidden, and slot
    ''' 03 becomes the covered end.
    ''' </summary>
    Private Sub WinProgAbet03_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgAbet03.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgAbet03.Value = 0 Then
                CoverWinProgA03.Visible = True
                WinProgAbet03.Visible = True
                WinProgAArrowR03.Visible = False
                WinProgAbet04.Value = 0
                WinProgAbet05.Value = 0
                WinProgAbet06.Value = 0
                WinProgAbet07.Value = 0
                WinProgAbet08.Value = 0
                WinProgAbet09.Value = 0
                WinProgAbet10.Value = 0
                WinProgAbet11.Value = 0
                WinProgAbet12.Value = 0
                ' The slot after the new empty end is hidden even though its value is already
                ' zero, so only one covered slot shows at a time.
                CoverWinProgA04.Visible = False
                WinProgAbet04.Visible = False
                WinProgAArrowR04.Visible = False
            Else
                CoverWinProgA03.Visible = False
                WinProgAbet03.Visible = True
                WinProgAArrowR03.Visible = True
                If WinProgAbet04.Value = 0 Then
                    CoverWinProgA04.Visible = True
                    WinProgAbet04.Visible = True
                    WinProgAArrowR04.Visible = False
                Else
                    CoverWinProgA04.Visible = False
                    WinProgAbet04.Visible = True
                    WinProgAArrowR04.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot A04: a zero clears 05 through 12 and hides slot 05; a non-zero value reveals slot 05.
    ''' Visible slots always form an unbroken run from 01, ending in at most one covered slot.
    ''' </summary>
    Private Sub WinProgAbet04_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgAbet04.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgAbet04.Value = 0 Then
                CoverWinProgA04.Visible = True
                WinProgAbet04.Visible = True
                WinProgAArrowR04.Visible = False
                ' Eight later slots are zeroed here. Only the first one whose value actually
                ' changes runs its own handler, and that handler clears the rest again.
                WinProgAbet05.Value = 0
                WinProgAbet06.Value = 0
                WinProgAbet07.Value = 0
                WinProgAbet08.Value = 0
                WinProgAbet09.Value = 0
                WinProgAbet10.Value = 0
                WinProgAbet11.Value = 0
                WinProgAbet12.Value = 0
                CoverWinProgA05.Visible = False
                WinProgAbet05.Visible = False
                WinProgAArrowR05.Visible = False
            Else
                CoverWinProgA04.Visible = False
                WinProgAbet04.Visible = True
                WinProgAArrowR04.Visible = True
                ' Only the immediately following slot is revealed; slots further on appear one by
                ' one as each earlier slot gets a non-zero value.
                If WinProgAbet05.Value = 0 Then
                    CoverWinProgA05.Visible = True
                    WinProgAbet05.Visible = True
                    WinProgAArrowR05.Visible = False
                Else
                    CoverWinProgA05.Visible = False
                    WinProgAbet05.Visible = True
                    WinProgAArrowR05.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot A05: a zero clears 06 through 12 and hides slot 06. Example: entering 3 in 05 while 06
    ''' holds 0 shows slot 06 covered with no arrow, and slots 07 onward stay hidden because this
    ''' handler never touches their visibility.
    ''' </summary>
    Private Sub WinProgAbet05_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgAbet05.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgAbet05.Value = 0 Then
                CoverWinProgA05.Visible = True
                WinProgAbet05.Visible = True
                WinProgAArrowR05.Visible = False
                WinProgAbet06.Value = 0
                WinProgAbet07.Value = 0
                WinProgAbet08.Value = 0
                WinProgAbet09.Value = 0
                WinProgAbet10.Value = 0
                WinProgAbet11.Value = 0
                WinProgAbet12.Value = 0
                CoverWinProgA06.Visible = False
                WinProgAbet06.Visible = False
                WinProgAArrowR06.Visible = False
            Else
                CoverWinProgA05.Visible = False
                WinProgAbet05.Visible = True
                WinProgAArrowR05.Visible = True
                If WinProgAbet06.Value = 0 Then
                    CoverWinProgA06.Visible = True
                    WinProgAbet06.Visible = True
                    WinProgAArrowR06.Visible = False
                Else
                    CoverWinProgA06.Visible = False
                    WinProgAbet06.Visible = True
                    WinProgAArrowR06.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot A06: a zero clears 07 through 12 and hides slot 07; a non-zero value reveals slot 07
    ''' covered or filled according to its value.
    ''' </summary>
    Private Sub WinProgAbet06_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgAbet06.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgAbet06.Value = 0 Then
                CoverWinProgA06.Visible = True
                WinProgAbet06.Visible = True
                WinProgAArrowR06.Visible = False
                ' A zero at 06 clears six values here, 07 to 12, and then hides slot 07, after any
                ' nested handler for 07 has run.
                WinProgAbet07.Value = 0
                WinProgAbet08.Value = 0
                WinProgAbet09.Value = 0
                WinProgAbet10.Value = 0
                WinProgAbet11.Value = 0
                WinProgAbet12.Value = 0
                CoverWinProgA07.Visible = False
                WinProgAbet07.Visible = False
                WinProgAArrowR07.Visible = False
            Else
                CoverWinProgA06.Visible = False
                WinProgAbet06.Visible = True
                WinProgAArrowR06.Visible = True
                If WinProgAbet07.Value = 0 Then
                    CoverWinProgA07.Visible = True
                    WinProgAbet07.Visible = True
                    WinProgAArrowR07.Visible = False
                Else
                    CoverWinProgA07.Visible = False
                    WinProgAbet07.Visible = True
                    WinProgAArrowR07.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot A07: a zero clears 08 through 12 and hides slot 08. Example: with 07 to 09 at 4, 8 and
    ''' 0, zeroing 07 zeroes 08, and the slot 08 handler hides slot 09. This handler then hides slot
    ''' 08, and 07 is left as the covered end.
    ''' </summary>
    Private Sub WinProgAbet07_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgAbet07.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgAbet07.Value = 0 Then
                CoverWinProgA07.Visible = True
                WinProgAbet07.Visible = True
                WinProgAArrowR07.Visible = False
                WinProgAbet08.Value = 0
                WinProgAbet09.Value = 0
                WinProgAbet10.Value = 0
                WinProgAbet11.Value = 0
                WinProgAbet12.Value = 0
                CoverWinProgA08.Visible = False
                WinProgAbet08.Visible = False
                WinProgAArrowR08.Visible = False
            Else
                CoverWinProgA07.Visible = False
                WinProgAbet07.Visible = True
                WinProgAArrowR07.Visible = True
                If WinProgAbet08.Value = 0 Then
                    CoverWinProgA08.Visible = True
                    WinProgAbet08.Visible = True
                    WinProgAArrowR08.Visible = False
                Else
                    CoverWinProgA08.Visible = False
                    WinProgAbet08.Visible = True
                    WinProgAArrowR08.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot A08: a zero clears 09 through 12 and hides slot 09; a non-zero value reveals slot 09 in
    ''' the look its value calls for.
    ''' </summary>
    Private Sub WinProgAbet08_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgAbet08.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgAbet08.Value = 0 Then
                CoverWinProgA08.Visible = True
                WinProgAbet08.Visible = True
                WinProgAArrowR08.Visible = False
                WinProgAbet09.Value = 0
                WinProgAbet10.Value = 0
                WinProgAbet11.Value = 0
                WinProgAbet12.Value = 0
                CoverWinProgA09.Visible = False
                WinProgAbet09.Visible = False
                WinProgAArrowR09.Visible = False
            Else
                CoverWinProgA08.Visible = False
                WinProgAbet08.Visible = True
                WinProgAArrowR08.Visible = True
                If WinProgAbet09.Value = 0 Then
                    CoverWinProgA09.Visible = True
                    WinProgAbet09.Visible = True
                    WinProgAArrowR09.Visible = False
                Else
                    CoverWinProgA09.Visible = False
                    WinProgAbet09.Visible = True
                    WinProgAArrowR09.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot A09: a zero clears 10, 11 and 12 and hides slot 10; a non-zero value reveals slot 10.
    ''' </summary>
    Private Sub WinProgAbet09_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgAbet09.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgAbet09.Value = 0 Then
                CoverWinProgA09.Visible = True
                WinProgAbet09.Visible = True
                WinProgAArrowR09.Visible = False
                WinProgAbet10.Value = 0
                WinProgAbet11.Value = 0
                WinProgAbet12.Value = 0
                CoverWinProgA10.Visible = False
                WinProgAbet10.Visible = False
                WinProgAArrowR10.Visible = False
            Else
                CoverWinProgA09.Visible = False
                WinProgAbet09.Visible = True
                WinProgAArrowR09.Visible = True
                If WinProgAbet10.Value = 0 Then
                    CoverWinProgA10.Visible = True
                    WinProgAbet10.Visible = True
                    WinProgAArrowR10.Visible = False
                Else
                    CoverWinProgA10.Visible = False
                    WinProgAbet10.Visible = True
                    WinProgAArrowR10.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot A10: a zero clears 11 and 12 and hides slot 11; a non-zero value reveals slot 11.
    ''' </summary>
    Private Sub WinProgAbet10_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgAbet10.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgAbet10.Value = 0 Then
                CoverWinProgA10.Visible = True
                WinProgAbet10.Visible = True
                WinProgAArrowR10.Visible = False
                WinProgAbet11.Value = 0
                WinProgAbet12.Value = 0
                CoverWinProgA11.Visible = False
                WinProgAbet11.Visible = False
                WinProgAArrowR11.Visible = False
            Else
                CoverWinProgA10.Visible = False
                WinProgAbet10.Visible = True
                WinProgAArrowR10.Visible = True
                If WinProgAbet11.Value = 0 Then
                    CoverWinProgA11.Visible = True
                    WinProgAbet11.Visible = True
                    WinProgAArrowR11.Visible = False
                Else
                    CoverWinProgA11.Visible = False
                    WinProgAbet11.Visible = True
                    WinProgAArrowR11.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot A11 is the last slot whose next slot is in row A, so a zero clears only 12 and hides
    ''' slot 12. Setting 12 to 0 from a non-zero value runs the slot 12 handler, which in turn
    ''' clears B01.
    ''' </summary>
    Private Sub WinProgAbet11_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgAbet11.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgAbet11.Value = 0 Then
                CoverWinProgA11.Visible = True
                WinProgAbet11.Visible = True
                WinProgAArrowR11.Visible = False
                WinProgAbet12.Value = 0
                CoverWinProgA12.Visible = False
                WinProgAbet12.Visible = False
                WinProgAArrowR12.Visible = False
            Else
                CoverWinProgA11.Visible = False
                WinProgAbet11.Visible = True
                WinProgAArrowR11.Visible = True
                If WinProgAbet12.Value = 0 Then
                    CoverWinProgA12.Visible = True
                    WinProgAbet12.Visible = True
                    WinProgAArrowR12.Visible = False
                Else
                    CoverWinProgA12.Visible = False
                    WinProgAbet12.Visible = True
                    WinProgAArrowR12.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot A12 ends row A and leads into row B instead of a thirteenth slot. A zero here clears
    ''' and hides only B01 and the five GainLine controls. The rest of row B is cleared through
    ''' B01's own handler, and only when B01's value actually changes.
    ''' </summary>
    Private Sub WinProgAbet12_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgAbet12.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgAbet12.Value = 0 Then
                CoverWinProgA12.Visible = True
                WinProgAbet12.Visible = True
                WinProgAArrowR12.Visible = False
                ' If B01 was non-zero, this assignment runs the B01 handler, which zeroes B02 to
                ' B10 and hides B02. Hiding B01 on the next lines overrides the cover that handler
                ' just showed.
                WinProgBbet01.Value = 0
                CoverWinProgB01.Visible = False
                WinProgBbet01.Visible = False
                WinProgBArrowR01.Visible = False
                ' The gain lines depend on A12 alone: they are hidden whenever A12 is zero and
                ' shown whenever it is non-zero, whatever row B holds.
                GainLine01.Visible = False
                GainLine02.Visible = False
                GainLine03.Visible = False
                GainLine04.Visible = False
                GainLine05.Visible = False
            Else
                CoverWinProgA12.Visible = False
                WinProgAbet12.Visible = True
                WinProgAArrowR12.Visible = True
                GainLine01.Visible = True
                GainLine02.Visible = True
                GainLine03.Visible = True
                GainLine04.Visible = True
                GainLine05.Visible = True
                ' Row B starts from B01 just as a next slot does in row A: covered with no arrow
                ' when zero, filled with its arrow otherwise.
                If WinProgBbet01.Value = 0 Then
                    CoverWinProgB01.Visible = True
                    WinProgBbet01.Visible = True
                    WinProgBArrowR01.Visible = False
                Else
                    CoverWinProgB01.Visible = False
                    WinProgBbet01.Visible = True
                    WinProgBArrowR01.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot B01 heads row B, which runs from B01 to B10, so a zero here clears the nine later
    ''' values and hides B02. Unlike A01 it enables or disables no option. B01 itself is revealed or
    ''' hidden by A12's handler.
    ''' </summary>
    Private Sub WinProgBbet01_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgBbet01.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgBbet01.Value = 0 Then
                CoverWinProgB01.Visible = True
                WinProgBbet01.Visible = True
                WinProgBArrowR01.Visible = False
                WinProgBbet02.Value = 0
                WinProgBbet03.Value = 0
                WinProgBbet04.Value = 0
                WinProgBbet05.Value = 0
                WinProgBbet06.Value = 0
                WinProgBbet07.Value = 0
                WinProgBbet08.Value = 0
                WinProgBbet09.Value = 0
                WinProgBbet10.Value = 0
                ' B02 is hidden after the zeroing for the same reason as in row A: a nested B02
                ' handler would otherwise leave its cover and control showing.
                CoverWinProgB02.Visible = False
                WinProgBbet02.Visible = False
                WinProgBArrowR02.Visible = False
            Else
                CoverWinProgB01.Visible = False
                WinProgBbet01.Visible = True
                WinProgBArrowR01.Visible = True
                If WinProgBbet02.Value = 0 Then
                    CoverWinProgB02.Visible = True
                    WinProgBbet02.Visible = True
                    WinProgBArrowR02.Visible = False
                Else
                    CoverWinProgB02.Visible = False
                    WinProgBbet02.Visible = True
                    WinProgBArrowR02.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot B02: a zero clears B03 through B10 and hides B03. Example: with B01 to B03 at 2, 4 and
    ''' 6, setting B02 to 0 zeroes B03, whose handler hides B04. This handler then hides B03,
    ''' leaving B01 filled and B02 covered.
    ''' </summary>
    Private Sub WinProgBbet02_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgBbet02.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgBbet02.Value = 0 Then
                CoverWinProgB02.Visible = True
                WinProgBbet02.Visible = True
                WinProgBArrowR02.Visible = False
                WinProgBbet03.Value = 0
                WinProgBbet04.Value = 0
                WinProgBbet05.Value = 0
                WinProgBbet06.Value = 0
                WinProgBbet07.Value = 0
                WinProgBbet08.Value = 0
                WinProgBbet09.Value = 0
                WinProgBbet10.Value = 0
                CoverWinProgB03.Visible = False
                WinProgBbet03.Visible = False
                WinProgBArrowR03.Visible = False
            Else
                CoverWinProgB02.Visible = False
                WinProgBbet02.Visible = True
                WinProgBArrowR02.Visible = True
                If WinProgBbet03.Value = 0 Then
                    CoverWinProgB03.Visible = True
                    WinProgBbet03.Visible = True
                    WinProgBArrowR03.Visible = False
                Else
                    CoverWinProgB03.Visible = False
                    WinProgBbet03.Visible = True
                    WinProgBArrowR03.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot B03: a zero clears B04 through B10 and hides B04; a non-zero value reveals B04 covered
    ''' or filled according to its value.
    ''' </summary>
    Private Sub WinProgBbet03_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgBbet03.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgBbet03.Value = 0 Then
                CoverWinProgB03.Visible = True
                WinProgBbet03.Visible = True
                WinProgBArrowR03.Visible = False
                WinProgBbet04.Value = 0
                WinProgBbet05.Value = 0
                WinProgBbet06.Value = 0
                WinProgBbet07.Value = 0
                WinProgBbet08.Value = 0
                WinProgBbet09.Value = 0
                WinProgBbet10.Value = 0
                CoverWinProgB04.Visible = False
                WinProgBbet04.Visible = False
                WinProgBArrowR04.Visible = False
            Else
                CoverWinProgB03.Visible = False
                WinProgBbet03.Visible = True
                WinProgBArrowR03.Visible = True
                If WinProgBbet04.Value = 0 Then
                    CoverWinProgB04.Visible = True
                    WinProgBbet04.Visible = True
                    WinProgBArrowR04.Visible = False
                Else
                    CoverWinProgB04.Visible = False
                    WinProgBbet04.Visible = True
                    WinProgBArrowR04.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot B04: a zero clears B05 through B10 and hides B05; a non-zero value reveals B05.
    ''' </summary>
    Private Sub WinProgBbet04_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgBbet04.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgBbet04.Value = 0 Then
                CoverWinProgB04.Visible = True
                WinProgBbet04.Visible = True
                WinProgBArrowR04.Visible = False
                ' Only the first later slot whose value actually changes runs a nested handler;
                ' the remaining assignments find zeros already in place.
                WinProgBbet05.Value = 0
                WinProgBbet06.Value = 0
                WinProgBbet07.Value = 0
                WinProgBbet08.Value = 0
                WinProgBbet09.Value = 0
                WinProgBbet10.Value = 0
                CoverWinProgB05.Visible = False
                WinProgBbet05.Visible = False
                WinProgBArrowR05.Visible = False
            Else
                CoverWinProgB04.Visible = False
                WinProgBbet04.Visible = True
                WinProgBArrowR04.Visible = True
                If WinProgBbet05.Value = 0 Then
                    CoverWinProgB05.Visible = True
                    WinProgBbet05.Visible = True
                    WinProgBArrowR05.Visible = False
                Else
                    CoverWinProgB05.Visible = False
                    WinProgBbet05.Visible = True
                    WinProgBArrowR05.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot B05: a zero clears B06 through B10 and hides B06. Example: entering 9 in B05 while B06
    ''' is 0 shows B06 covered, and B07 onward stay hidden until B06 is given a value.
    ''' </summary>
    Private Sub WinProgBbet05_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgBbet05.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgBbet05.Value = 0 Then
                CoverWinProgB05.Visible = True
                WinProgBbet05.Visible = True
                WinProgBArrowR05.Visible = False
                WinProgBbet06.Value = 0
                WinProgBbet07.Value = 0
                WinProgBbet08.Value = 0
                WinProgBbet09.Value = 0
                WinProgBbet10.Value = 0
                CoverWinProgB06.Visible = False
                WinProgBbet06.Visible = False
                WinProgBArrowR06.Visible = False
            Else
                CoverWinProgB05.Visible = False
                WinProgBbet05.Visible = True
                WinProgBArrowR05.Visible = True
                If WinProgBbet06.Value = 0 Then
                    CoverWinProgB06.Visible = True
                    WinProgBbet06.Visible = True
                    WinProgBArrowR06.Visible = False
                Else
                    CoverWinProgB06.Visible = False
                    WinProgBbet06.Visible = True
                    WinProgBArrowR06.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot B06: a zero clears B07 through B10 and hides B07; a non-zero value reveals B07.
    ''' </summary>
    Private Sub WinProgBbet06_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgBbet06.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgBbet06.Value = 0 Then
                CoverWinProgB06.Visible = True
                WinProgBbet06.Visible = True
                WinProgBArrowR06.Visible = False
                WinProgBbet07.Value = 0
                WinProgBbet08.Value = 0
                WinProgBbet09.Value = 0
                WinProgBbet10.Value = 0
                CoverWinProgB07.Visible = False
                WinProgBbet07.Visible = False
                WinProgBArrowR07.Visible = False
            Else
                CoverWinProgB06.Visible = False
                WinProgBbet06.Visible = True
                WinProgBArrowR06.Visible = True
                If WinProgBbet07.Value = 0 Then
                    CoverWinProgB07.Visible = True
                    WinProgBbet07.Visible = True
                    WinProgBArrowR07.Visible = False
                Else
                    CoverWinProgB07.Visible = False
                    WinProgBbet07.Visible = True
                    WinProgBArrowR07.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot B07: a zero clears B08, B09 and B10 and hides B08; a non-zero value reveals B08 in the
    ''' look its value calls for.
    ''' </summary>
    Private Sub WinProgBbet07_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgBbet07.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgBbet07.Value = 0 Then
                CoverWinProgB07.Visible = True
                WinProgBbet07.Visible = True
                WinProgBArrowR07.Visible = False
                WinProgBbet08.Value = 0
                WinProgBbet09.Value = 0
                WinProgBbet10.Value = 0
                CoverWinProgB08.Visible = False
                WinProgBbet08.Visible = False
                WinProgBArrowR08.Visible = False
            Else
                CoverWinProgB07.Visible = False
                WinProgBbet07.Visible = True
                WinProgBArrowR07.Visible = True
                If WinProgBbet08.Value = 0 Then
                    CoverWinProgB08.Visible = True
                    WinProgBbet08.Visible = True
                    WinProgBArrowR08.Visible = False
                Else
                    CoverWinProgB08.Visible = False
                    WinProgBbet08.Visible = True
                    WinProgBArrowR08.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slot B08: a zero clears B09 and B10, the end of row B, and hides B09; a non-zero value
    ''' reveals B09.
    ''' </summary>
    Private Sub WinProgBbet08_ValueChanged(sender As Object, e As System.EventArgs) Handles WinProgBbet08.ValueChanged
        '    Wager Progression Spreads
        If FormLoaded = "Yes" Then
            If WinProgBbet08.Value = 0 Then
                CoverWinProgB08.Visible = True
                WinProgBbet08.Visible = True
                WinProgBArrowR08.Visible = False
                ' B10 is the last slot any handler here zeroes, so row B's cascade stops at this
                ' point.
                WinProgBbet09.Value = 0
                WinProgBbet10.Value = 0
                CoverWinProgB09.Visible = False
                WinProgBbet09.Visible = False
                WinProgBArrowR09.Visible = False
            Else
                CoverWinProgB08.Visible = False
                WinProgBbet08.Visible = True
                WinProgBArrowR08.Visible = True
                If WinProgBbet09.Value = 0 Then
                    CoverWinProgB09.Visible = True
                    WinProgBbet09.Visible = True
                    WinProgBArrowR09.Visible = False
                Else
                    CoverWinProgB09.Visible = False
                    WinProgBbet09.Visible = True
                    WinProgBArrowR09.Visible = True
                End If
            End If
        End If
    End Sub
#End Region
End Class
