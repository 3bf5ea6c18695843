Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Private Form6Parts As Dictionary(Of String, Control)

    ''' <summary>
    ''' Each time the page is hidden (Finished, Cancel) the dialog ends. Each time it is shown: the
    ''' user guide comes back if the menu hid it, the page opens where Finished or Cancel left it,
    ''' a step whose designer text was never selected gets the matching index (so Finished saves
    ''' it), the state Cancel restores is taken, and the progression is drawn from the step
    ''' choices (Finished and Cancel leave the loss panels shown for their snapshot).
    ''' </summary>
    Private Sub Form6_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then
            ' Finished and Cancel end Form14's ShowDialog with Hide, which under Mono leaves Form14
            ' disabled; a DialogResult enables it again (on Windows it changes nothing).
            If Me.Modal = True Then Me.DialogResult = DialogResult.OK
            Exit Sub
        End If
        If UserGuideOpened = "Yes" Then
            Form10.Visible = True
            Me.Focus()
        End If
        If ToStrategyPageFirstTime = "No" Then Me.Location = NextFormLocation

        For k As Integer = 101 To 199
            If k Mod 10 <> 0 Or k < 110 Then
                Dim box As DomainUpDown = CType(Part("NumericUpDown" & k), DomainUpDown)
                If box.SelectedIndex = -1 And box.Items.IndexOf(box.Text) >= 0 Then box.SelectedIndex = box.Items.IndexOf(box.Text)
                InPreSetStrategy(k) = CStr(box.SelectedIndex)
            End If
        Next
        InPreSetStrategyBank = NumericUpDown7.Value
        If RadioButton3.Checked = True Then InPrimaryProgression = "Loss" Else InPrimaryProgression = "Win"
        If RadioButton1.Checked = True Then InAfterWinLoss = "StartBet" Else InAfterWinLoss = "LossProgBet"
        DrawProgression()
    End Sub

    ''' <summary>
    ''' Labels 5, 16, 17 and 18, over the Loss captions, show while Gain is the PRIMARY RUN
    ''' (as on Cancel).
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Label5.Visible = RadioButton4.Checked
        Label16.Visible = RadioButton4.Checked
        Label17.Visible = RadioButton4.Checked
        Label18.Visible = RadioButton4.Checked
    End Sub

    ''' <summary>
    ''' A step selector's choice, or the choice of what follows an interrupted secondary run
    ''' (RadioButton1 Revert to Start Bet / RadioButton2 Advance to Next Bet), redraws the
    ''' progression. Focus on a step redraws it too.
    ''' </summary>
    Private Sub StepSelector_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown102.SelectedItemChanged, NumericUpDown103.SelectedItemChanged, NumericUpDown104.SelectedItemChanged, NumericUpDown105.SelectedItemChanged, NumericUpDown106.SelectedItemChanged,
                NumericUpDown107.SelectedItemChanged, NumericUpDown108.SelectedItemChanged, NumericUpDown109.SelectedItemChanged, NumericUpDown111.SelectedItemChanged, NumericUpDown112.SelectedItemChanged,
                NumericUpDown113.SelectedItemChanged, NumericUpDown114.SelectedItemChanged, NumericUpDown115.SelectedItemChanged, NumericUpDown116.SelectedItemChanged, NumericUpDown117.SelectedItemChanged,
                NumericUpDown118.SelectedItemChanged, NumericUpDown119.SelectedItemChanged, NumericUpDown121.SelectedItemChanged, NumericUpDown122.SelectedItemChanged, NumericUpDown123.SelectedItemChanged,
                NumericUpDown124.SelectedItemChanged, NumericUpDown125.SelectedItemChanged, NumericUpDown126.SelectedItemChanged, NumericUpDown127.SelectedItemChanged, NumericUpDown128.SelectedItemChanged,
                NumericUpDown129.SelectedItemChanged, NumericUpDown131.SelectedItemChanged, NumericUpDown132.SelectedItemChanged, NumericUpDown133.SelectedItemChanged, NumericUpDown134.SelectedItemChanged,
                NumericUpDown135.SelectedItemChanged, NumericUpDown136.SelectedItemChanged, NumericUpDown137.SelectedItemChanged, NumericUpDown138.SelectedItemChanged, NumericUpDown139.SelectedItemChanged,
                NumericUpDown141.SelectedItemChanged, NumericUpDown142.SelectedItemChanged, NumericUpDown143.SelectedItemChanged, NumericUpDown144.SelectedItemChanged, NumericUpDown145.SelectedItemChanged,
                NumericUpDown146.SelectedItemChanged, NumericUpDown147.SelectedItemChanged, NumericUpDown148.SelectedItemChanged, NumericUpDown149.SelectedItemChanged, NumericUpDown151.SelectedItemChanged,
                NumericUpDown152.SelectedItemChanged, NumericUpDown153.SelectedItemChanged, NumericUpDown154.SelectedItemChanged, NumericUpDown155.SelectedItemChanged, NumericUpDown156.SelectedItemChanged,
                NumericUpDown157.SelectedItemChanged, NumericUpDown158.SelectedItemChanged, NumericUpDown159.SelectedItemChanged, NumericUpDown161.SelectedItemChanged, NumericUpDown162.SelectedItemChanged,
                NumericUpDown163.SelectedItemChanged, NumericUpDown164.SelectedItemChanged, NumericUpDown165.SelectedItemChanged, NumericUpDown166.SelectedItemChanged, NumericUpDown167.SelectedItemChanged,
                NumericUpDown168.SelectedItemChanged, NumericUpDown169.SelectedItemChanged, NumericUpDown171.SelectedItemChanged, NumericUpDown172.SelectedItemChanged, NumericUpDown173.SelectedItemChanged,
                NumericUpDown174.SelectedItemChanged, NumericUpDown175.SelectedItemChanged, NumericUpDown176.SelectedItemChanged, NumericUpDown177.SelectedItemChanged, NumericUpDown178.SelectedItemChanged,
                NumericUpDown179.SelectedItemChanged, NumericUpDown181.SelectedItemChanged, NumericUpDown182.SelectedItemChanged, NumericUpDown183.SelectedItemChanged, NumericUpDown184.SelectedItemChanged,
                NumericUpDown185.SelectedItemChanged, NumericUpDown186.SelectedItemChanged, NumericUpDown187.SelectedItemChanged, NumericUpDown188.SelectedItemChanged, NumericUpDown189.SelectedItemChanged,
                NumericUpDown191.SelectedItemChanged, NumericUpDown192.SelectedItemChanged, NumericUpDown193.SelectedItemChanged, NumericUpDown194.SelectedItemChanged, NumericUpDown195.SelectedItemChanged,
                NumericUpDown196.SelectedItemChanged, NumericUpDown197.SelectedItemChanged, NumericUpDown198.SelectedItemChanged, NumericUpDown199.SelectedItemChanged, NumericUpDown102.GotFocus,
                NumericUpDown103.GotFocus, NumericUpDown104.GotFocus, NumericUpDown105.GotFocus, NumericUpDown106.GotFocus, NumericUpDown107.GotFocus,
                NumericUpDown108.GotFocus, NumericUpDown109.GotFocus, NumericUpDown111.GotFocus, NumericUpDown112.GotFocus, NumericUpDown113.GotFocus,
                NumericUpDown114.GotFocus, NumericUpDown115.GotFocus, NumericUpDown116.GotFocus, NumericUpDown117.GotFocus, NumericUpDown118.GotFocus,
                NumericUpDown119.GotFocus, NumericUpDown121.GotFocus, NumericUpDown122.GotFocus, NumericUpDown123.GotFocus, NumericUpDown124.GotFocus,
                NumericUpDown125.GotFocus, NumericUpDown126.GotFocus, NumericUpDown127.GotFocus, NumericUpDown128.GotFocus, NumericUpDown129.GotFocus,
                NumericUpDown131.GotFocus, NumericUpDown132.GotFocus, NumericUpDown133.GotFocus, NumericUpDown134.GotFocus, NumericUpDown135.GotFocus,
                NumericUpDown136.GotFocus, NumericUpDown137.GotFocus, NumericUpDown138.GotFocus, NumericUpDown139.GotFocus, NumericUpDown141.GotFocus,
                NumericUpDown142.GotFocus, NumericUpDown143.GotFocus, NumericUpDown144.GotFocus, NumericUpDown145.GotFocus, NumericUpDown146.GotFocus,
                NumericUpDown147.GotFocus, NumericUpDown148.GotFocus, NumericUpDown149.GotFocus, NumericUpDown151.GotFocus, NumericUpDown152.GotFocus,
                NumericUpDown153.GotFocus, NumericUpDown154.GotFocus, NumericUpDown155.GotFocus, NumericUpDown156.GotFocus, NumericUpDown157.GotFocus,
                NumericUpDown158.GotFocus, NumericUpDown159.GotFocus, NumericUpDown161.GotFocus, NumericUpDown162.GotFocus, NumericUpDown163.GotFocus,
                NumericUpDown164.GotFocus, NumericUpDown165.GotFocus, NumericUpDown166.GotFocus, NumericUpDown167.GotFocus, NumericUpDown168.GotFocus,
                NumericUpDown169.GotFocus, NumericUpDown171.GotFocus, NumericUpDown172.GotFocus, NumericUpDown173.GotFocus, NumericUpDown174.GotFocus,
                NumericUpDown175.GotFocus, NumericUpDown176.GotFocus, NumericUpDown177.GotFocus, NumericUpDown178.GotFocus, NumericUpDown179.GotFocus,
                NumericUpDown181.GotFocus, NumericUpDown182.GotFocus, NumericUpDown183.GotFocus, NumericUpDown184.GotFocus, NumericUpDown185.GotFocus,
                NumericUpDown186.GotFocus, NumericUpDown187.GotFocus, NumericUpDown188.GotFocus, NumericUpDown189.GotFocus, NumericUpDown191.GotFocus,
                NumericUpDown192.GotFocus, NumericUpDown193.GotFocus, NumericUpDown194.GotFocus, NumericUpDown195.GotFocus, NumericUpDown196.GotFocus,
                NumericUpDown197.GotFocus, NumericUpDown198.GotFocus, NumericUpDown199.GotFocus, RadioButton1.CheckedChanged
        DrawProgression()
    End Sub

    ''' <summary>
    ''' Draws the progression from the step choices. Column 10r is the primary run (101 is the Start
    ''' bet) and row 1r1-1r9 the secondary run begun at step 10r. A step shows while the one before
    ''' it (above in the column, left in the row, or 10r for 1r1) holds a bet; a step holding "To
    ''' Start" is green and ends its run. Black arrows lead along the runs, red down arrows down the
    ''' column. The red return path of a row with bets leads, when reverting, down and right into
    ''' its first "To Start" step (ArrowUp) or, when all nine are bets, up into "To Start" at the
    ''' end of the row; when advancing it leads left to the next column step (PanelLoss). Row 9 has
    ''' no next column step: its path, joined by the column's end at 109, always goes to Start.
    ''' </summary>
    Private Sub DrawProgression()
        If Me.IsHandleCreated = False Then Exit Sub
        Me.SuspendLayout()
        Dim revert As Boolean = RadioButton1.Checked
        Dim colShown As Boolean = True
        For r As Integer = 1 To 9
            Dim colStep As Control = Part("NumericUpDown" & (100 + r))
            Dim colBet As Boolean = colShown And colStep.Text <> "To Start"
            ShowStep(colStep, colShown)
            Part("Arrow" & (100 + r)).Visible = colBet

            Dim bets As Integer = 0
            Dim cellShown As Boolean = colBet
            For c As Integer = 1 To 9
                Dim cell As Control = Part("NumericUpDown" & (100 + 10 * r + c))
                Dim cellBet As Boolean = cellShown And cell.Text <> "To Start"
                ShowStep(cell, cellShown)
                Part("Arrow" & (100 + 10 * r + c)).Visible = cellBet
                If cellBet Then bets = c
                cellShown = cellBet
            Next

            Dim back As Boolean = revert And bets > 0
            If r = 9 Then back = colBet
            For c As Integer = 1 To 9
                Part("Line" & (100 + 10 * r + c)).Visible = back And c <= bets + 1
                If c > 1 Or r = 9 Then Part("ArrowUp" & (100 + 10 * r + c)).Visible = back And c = bets + 1
            Next
            Part("LineLoss" & r).Visible = back
            Part("LineUpToStart" & r).Visible = back And bets = 9
            Part("ArrowLossUp" & r).Visible = back And bets = 9
            Part("LabelToStart" & r).Visible = bets = 9
            Part("LineLossDown" & r).Visible = colBet
            If r < 9 Then
                Part("LineLoss" & r).Width = If(bets = 9, 777, 86 * bets + 1)
                Part("ArrowLossDown" & r).Visible = colBet
                Part("PanelLoss" & r).Visible = Not revert And bets > 0
                If bets > 0 Then Part("LineLossLeft" & r).Width = 64 + 86 * (bets - 1)
                For c As Integer = 1 To 9
                    Part("LineLoss" & (100 * r + 10 + c)).Visible = c <= bets
                Next
            Else
                Part("LineLoss9").Width = If(bets = 9, 862, 85 + 86 * bets)
            End If
            colShown = colBet
        Next
        Me.ResumeLayout()
    End Sub

    Private Sub ShowStep(ByVal box As Control, ByVal shown As Boolean)
        box.Visible = shown
        If box.Text = "To Start" Then box.BackColor = Color.PaleGreen Else box.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The page's controls by name, collected once from every container.
    ''' </summary>
    Private Function Part(ByVal name As String) As Control
        If Form6Parts Is Nothing Then
            Form6Parts = New Dictionary(Of String, Control)
            AddParts(Me)
        End If
        Return Form6Parts(name)
    End Function

    Private Sub AddParts(ByVal parent As Control)
        For Each c As Control In parent.Controls
            Form6Parts(c.Name) = c
            AddParts(c)
        Next
    End Sub

    '''-------------------------------------------'''
    ''' Finished and User Guide buttons, help
    '''-------------------------------------------'''
    Private Sub ButtonFinished_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFinished.MouseHover
        ButtonFinished.BackColor = Color.SpringGreen
        FinishedTip.Visible = True
    End Sub

    Private Sub ButtonFinished_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFinished.MouseLeave
        ButtonFinished.BackColor = Color.LightSteelBlue
        FinishedTip.Visible = False
    End Sub

    Private Sub ButtonGuide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGuide.MouseHover
        ButtonGuide.BackColor = Color.OrangeRed
    End Sub

    Private Sub ButtonGuide_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGuide.MouseLeave
        ButtonGuide.BackColor = Color.LightSalmon
    End Sub

    ''' <summary>
    ''' The guide opens 25, 31 from this page's corner when hidden, and is brought forward either way.
    ''' </summary>
    Private Sub ButtonGuide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGuide.Click
        If Form10.Visible = False Then
            Form10.Location = Me.Location + New Size(25, 31)
            Form10.Activate()
            Form10.Visible = True
        End If
        Form10.Visible = True
        Form10.Focus()
    End Sub

    ''' <summary>
    ''' Resting on the instruction line above the steps takes focus off a step selector, except while
    ''' the guide has focus.
    ''' </summary>
    Private Sub InstructionLabel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseHover, Label2.MouseHover, Label3.MouseHover
        If Form10.Focused = False Then NumericUpDown7.Focus()
    End Sub

    ''' <summary>
    ''' Question1 opens the help on the page's settings, Question2 the help on the steps; the hover
    ''' tip shows only while the panel is closed.
    ''' </summary>
    Private Sub Question_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Question1.Click, Question2.Click
        If sender Is Question1 Then
            Question1HelpPanel.Visible = True
            Question1HelpPanel.BringToFront()
            HelpTip1.Visible = False
        Else
            Question2HelpPanel.Visible = True
            Question2HelpPanel.BringToFront()
            HelpTip2.Visible = False
        End If
    End Sub

    Private Sub Question_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question1.MouseHover, Question2.MouseHover
        If sender Is Question1 And Question1HelpPanel.Visible = False Then HelpTip1.Visible = True
        If sender Is Question2 And Question2HelpPanel.Visible = False Then HelpTip2.Visible = True
        CType(sender, Button).FlatAppearance.BorderColor = Color.Black
    End Sub

    Private Sub Question_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question1.MouseLeave, Question2.MouseLeave
        HelpTip1.Visible = False
        HelpTip2.Visible = False
        CType(sender, Button).FlatAppearance.BorderColor = Color.Lavender
    End Sub

    Private Sub QuestionClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Question1Close.Click, Question2Close.Click
        If sender Is Question1Close Then Question1HelpPanel.Visible = False Else Question2HelpPanel.Visible = False
    End Sub

    Private Sub QuestionClose_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question1Close.MouseHover, Question2Close.MouseHover
        CType(sender, Label).BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub QuestionClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question1Close.MouseLeave, Question2Close.MouseLeave
        CType(sender, Label).BorderStyle = BorderStyle.None
    End Sub

End Class
