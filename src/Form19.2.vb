' Handles the events of a settings window that holds two ladders of fifteen paired deviation
' spinners (one rising, one falling), eight initial-bet spinners on each side, four radio buttons,
' bankroll and starting-bet spinners and a pop-up help panel. The ValueChanged handlers feed one
' another: changing one spinner rewrites the range or value of its neighbour, which raises that
' neighbour's own ValueChanged, so one edit can ripple down a ladder. Cancel discards edits by
' writing the saved In* values back through the same chain, then hides the window and re-enables a
' label on Form14. The guide and help controls only change visibility, colours and focus.
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Form19

    ''' <summary>
    ''' Discards the user's edits. It sets the shared navigation flags, copies the window position
    ''' into NextFormLocation, reloads every control from the saved In* values and then hides the
    ''' form. The reload is not a passive copy: each Value assignment below raises ValueChanged, and
    ''' the handlers further down rewrite the ranges and values of neighbouring spinners.
    ''' </summary>
    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click

        ResetSimulation = "No"
        ToSimulationFrom = "InSim"
        ToStrategyPageFirstTime = "No"


        NextFormLocation = Location


        ' The help panel is closed first so the form reopens without it, and the hover tip works
        ' again, because Question1_MouseHover only shows HelpTip1 while the panel is hidden.
        Question1HelpPanel.Visible = False

        'Restore defaults
        RadioButton1.Checked = CBool(InRadioButton1Set)
        ' CBool accepts a Boolean, a number (any non-zero is True) or text such as True or False;
        ' other text throws InvalidCastException. If two stored flags are true and their buttons
        ' share a container, the later assignment wins, because checking a radio button unchecks
        ' its siblings.
        RadioButton2.Checked = CBool(InRadioButton2Set)
        RadioButton3.Checked = CBool(InRadioButton3Set)
        RadioButton4.Checked = CBool(InRadioButton4Set)

        ' NumericUpDown.Value throws ArgumentOutOfRangeException outside Minimum..Maximum, so the
        ' saved bankroll and starting bet must fit the ranges these two spinners already have;
        ' their ranges are not reset here.
        BankrollForm19UpDown.Value = InBankForm19
        StartBetForm19UpDown.Value = InStartBetForm19

        ' Ranges are restored before values so each saved value has its bounds in place. Setting a
        ' Minimum above the current value, or a Maximum below it, moves the value to that bound,
        ' and that move raises ValueChanged on the spinner.
        DeviationUpDown1.Minimum = InDeviationPos1Min
        DeviationUpDown2.Minimum = InDeviationPos2Min
        DeviationUpDown3.Minimum = InDeviationPos3Min
        DeviationUpDown4.Minimum = InDeviationPos4Min
        DeviationUpDown5.Minimum = InDeviationPos5Min
        DeviationUpDown6.Minimum = InDeviationPos6Min
        DeviationUpDown7.Minimum = InDeviationPos7Min
        DeviationUpDown8.Minimum = InDeviationPos8Min
        DeviationUpDown9.Minimum = InDeviationPos9Min
        DeviationUpDown10.Minimum = InDeviationPos10Min
        DeviationUpDown11.Minimum = InDeviationPos11Min
        DeviationUpDown12.Minimum = InDeviationPos12Min
        DeviationUpDown13.Minimum = InDeviationPos13Min
        DeviationUpDown14.Minimum = InDeviationPos14Min
        DeviationUpDown15.Minimum = InDeviationPos15Min

        DeviationUpDown1.Maximum = InDeviationPos1Max
        DeviationUpDown2.Maximum = InDeviationPos2Max
        DeviationUpDown3.Maximum = InDeviationPos3Max
        DeviationUpDown4.Maximum = InDeviationPos4Max
        DeviationUpDown5.Maximum = InDeviationPos5Max
        DeviationUpDown6.Maximum = InDeviationPos6Max
        DeviationUpDown7.Maximum = InDeviationPos7Max
        DeviationUpDown8.Maximum = InDeviationPos8Max
        DeviationUpDown9.Maximum = InDeviationPos9Max
        DeviationUpDown10.Maximum = InDeviationPos10Max
        DeviationUpDown11.Maximum = InDeviationPos11Max
        DeviationUpDown12.Maximum = InDeviationPos12Max
        DeviationUpDown13.Maximum = InDeviationPos13Max
        DeviationUpDown14.Maximum = InDeviationPos14Max
        DeviationUpDown15.Maximum = InDeviationPos15Max

        ' Values go in ascending order because each odd spinner's handler overwrites the next even
        ' spinner's Minimum, Maximum and Value and raises the next odd spinner's Minimum. For
        ' example, once DeviationUpDown1 takes 2, DeviationUpDown2 is pinned to 2..2, so the next
        ' line succeeds only if InDeviationPos2 is also 2, and InDeviationPos3 must then be at
        ' least 3.
        DeviationUpDown1.Value = InDeviationPos1
        DeviationUpDown2.Value = InDeviationPos2
        DeviationUpDown3.Value = InDeviationPos3
        DeviationUpDown4.Value = InDeviationPos4
        DeviationUpDown5.Value = InDeviationPos5
        DeviationUpDown6.Value = InDeviationPos6
        DeviationUpDown7.Value = InDeviationPos7
        DeviationUpDown8.Value = InDeviationPos8
        DeviationUpDown9.Value = InDeviationPos9
        DeviationUpDown10.Value = InDeviationPos10
        DeviationUpDown11.Value = InDeviationPos11
        DeviationUpDown12.Value = InDeviationPos12
        DeviationUpDown13.Value = InDeviationPos13
        DeviationUpDown14.Value = InDeviationPos14
        DeviationUpDown15.Value = InDeviationPos15

        ' A handler runs only when a value actually changes. If a box already holds its saved
        ' value, the enabled state and NewSession marks of the boxes after it stay as they were.
        ' Assigning 0 to boxes 2 to 7 zeroes and disables the later boxes through those handlers.
        InitialBetUpDown1.Value = InInitialBetPos1
        InitialBetUpDown2.Value = InInitialBetPos2
        InitialBetUpDown3.Value = InInitialBetPos3
        InitialBetUpDown4.Value = InInitialBetPos4
        InitialBetUpDown5.Value = InInitialBetPos5
        InitialBetUpDown6.Value = InInitialBetPos6
        InitialBetUpDown7.Value = InInitialBetPos7
        InitialBetUpDown8.Value = InInitialBetPos8

        ' The falling ladder is restored the same way, ranges first and then values from Neg1 to
        ' Neg15. Each odd spinner pins the next even one to its value and caps the following odd
        ' one at that value minus 1, so the saved values must follow that pattern.
        DeviationUpDownNeg1.Minimum = InDeviationNeg1Min
        DeviationUpDownNeg2.Minimum = InDeviationNeg2Min
        DeviationUpDownNeg3.Minimum = InDeviationNeg3Min
        DeviationUpDownNeg4.Minimum = InDeviationNeg4Min
        DeviationUpDownNeg5.Minimum = InDeviationNeg5Min
        DeviationUpDownNeg6.Minimum = InDeviationNeg6Min
        DeviationUpDownNeg7.Minimum = InDeviationNeg7Min
        DeviationUpDownNeg8.Minimum = InDeviationNeg8Min
        DeviationUpDownNeg9.Minimum = InDeviationNeg9Min
        DeviationUpDownNeg10.Minimum = InDeviationNeg10Min
        DeviationUpDownNeg11.Minimum = InDeviationNeg11Min
        DeviationUpDownNeg12.Minimum = InDeviationNeg12Min
        DeviationUpDownNeg13.Minimum = InDeviationNeg13Min
        DeviationUpDownNeg14.Minimum = InDeviationNeg14Min
        DeviationUpDownNeg15.Minimum = InDeviationNeg15Min

        DeviationUpDownNeg1.Maximum = InDeviationNeg1Max
        DeviationUpDownNeg2.Maximum = InDeviationNeg2Max
        DeviationUpDownNeg3.Maximum = InDeviationNeg3Max
        DeviationUpDownNeg4.Maximum = InDeviationNeg4Max
        DeviationUpDownNeg5.Maximum = InDeviationNeg5Max
        DeviationUpDownNeg6.Maximum = InDeviationNeg6Max
        DeviationUpDownNeg7.Maximum = InDeviationNeg7Max
        DeviationUpDownNeg8.Maximum = InDeviationNeg8Max
        DeviationUpDownNeg9.Maximum = InDeviationNeg9Max
        DeviationUpDownNeg10.Maximum = InDeviationNeg10Max
        DeviationUpDownNeg11.Maximum = InDeviationNeg11Max
        DeviationUpDownNeg12.Maximum = InDeviationNeg12Max
        DeviationUpDownNeg13.Maximum = InDeviationNeg13Max
        DeviationUpDownNeg14.Maximum = InDeviationNeg14Max
        DeviationUpDownNeg15.Maximum = InDeviationNeg15Max

        DeviationUpDownNeg1.Value = InDeviationNeg1
        DeviationUpDownNeg2.Value = InDeviationNeg2
        DeviationUpDownNeg3.Value = InDeviationNeg3
        DeviationUpDownNeg4.Value = InDeviationNeg4
        DeviationUpDownNeg5.Value = InDeviationNeg5
        DeviationUpDownNeg6.Value = InDeviationNeg6
        DeviationUpDownNeg7.Value = InDeviationNeg7
        DeviationUpDownNeg8.Value = InDeviationNeg8
        DeviationUpDownNeg9.Value = InDeviationNeg9
        DeviationUpDownNeg10.Value = InDeviationNeg10
        DeviationUpDownNeg11.Value = InDeviationNeg11
        DeviationUpDownNeg12.Value = InDeviationNeg12
        DeviationUpDownNeg13.Value = InDeviationNeg13
        DeviationUpDownNeg14.Value = InDeviationNeg14
        DeviationUpDownNeg15.Value = InDeviationNeg15

        InitialBetUpDownNeg1.Value = InInitialBetNeg1
        InitialBetUpDownNeg2.Value = InInitialBetNeg2
        InitialBetUpDownNeg3.Value = InInitialBetNeg3
        InitialBetUpDownNeg4.Value = InInitialBetNeg4
        InitialBetUpDownNeg5.Value = InInitialBetNeg5
        InitialBetUpDownNeg6.Value = InInitialBetNeg6
        InitialBetUpDownNeg7.Value = InInitialBetNeg7
        InitialBetUpDownNeg8.Value = InInitialBetNeg8

        ' Moving focus to Label6 takes it off whichever spinner or button was last used before the
        ' form is hidden; the panel handlers use the same label for this.
        Label6.Focus()

        ' Hide keeps the form instance and its controls alive, so the restored values are what
        ' appears when the form is shown again.
        Me.Hide()
        Form14.Label57.Enabled = True

    End Sub

    ''' <summary>
    ''' The tip and the black border appear only while the full help panel is closed, so hovering
    ''' never puts the tip over an open panel.
    ''' </summary>
    Private Sub Question1_MouseHover(sender As Object, e As EventArgs) Handles Question1.MouseHover

        If Question1HelpPanel.Visible = False Then
            Question1.FlatAppearance.BorderColor = Color.Black
            HelpTip1.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' The border and tip are reset on leave even when the panel is open, which undoes whatever the
    ''' hover handler set.
    ''' </summary>
    Private Sub Question1_MouseLeave(sender As Object, e As EventArgs) Handles Question1.MouseLeave


        Question1.FlatAppearance.BorderColor = Color.Lavender
        HelpTip1.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the full help panel in place of the tip and gives it focus; it stays open until
    ''' Question1Close or Cancel hides it.
    ''' </summary>
    Private Sub Question1_Click(sender As Object, e As EventArgs) Handles Question1.Click


        Question1HelpPanel.Visible = True
        HelpTip1.Visible = False
        Question1HelpPanel.Focus()
    End Sub

    ''' <summary>
    ''' The close control shows a single-line border only while hovered, as its only hover feedback.
    ''' </summary>
    Private Sub Question1Close_MouseHover(sender As Object, e As EventArgs) Handles Question1Close.MouseHover
        Question1Close.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Question1Close_MouseLeave(sender As Object, e As EventArgs) Handles Question1Close.MouseLeave
        Question1Close.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Once the panel is hidden, hovering Question1 can show HelpTip1 again.
    ''' </summary>
    Private Sub Question1Close_Click(sender As Object, e As EventArgs) Handles Question1Close.Click
        Question1HelpPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Darkens to OrangeRed while hovered; the leave handler restores LightSalmon.
    ''' </summary>
    Private Sub ButtonGuide_MouseHover(sender As Object, e As EventArgs) Handles ButtonGuide.MouseHover
        ButtonGuide.BackColor = Color.OrangeRed
    End Sub

    Private Sub ButtonGuide_MouseLeave(sender As Object, e As EventArgs) Handles ButtonGuide.MouseLeave
        ButtonGuide.BackColor = Color.LightSalmon
    End Sub

    Private Sub ButtonGuide_Click(sender As Object, e As EventArgs) Handles ButtonGuide.Click
        ' Offset of the guide window from this form: with this form at (100, 200) the guide opens
        ' at (125, 231).
        Dim p1 As New Point(25, 31)

        ' The guide is repositioned only when it is hidden, so a guide that is already open keeps
        ' its place; either way it is then shown and focused.
        If Form10.Visible = False Then


            ' Adding a Size to a Point is the supported Point arithmetic, hence the cast of p1 to
            ' Size.
            Form10.Location = Me.Location + CType(p1, Size)
            Form10.Activate()
            Form10.Visible = True
        End If

        Form10.Visible = True
        Form10.Focus()

    End Sub

    ''' <summary>
    ''' Hovering or leaving either panel moves focus to Label6 unless Form10 reports focus.
    ''' Form.Focused is true only when the form itself holds focus, not when one of its child
    ''' controls does.
    ''' </summary>
    Private Sub Panel1_MouseHover(sender As Object, e As EventArgs) Handles Panel1.MouseHover
        If Form10.Focused = False Then
            Label6.Focus()
        End If
    End Sub

    Private Sub Panel1_MouseLeave(sender As Object, e As EventArgs) Handles Panel1.MouseLeave
        If Form10.Focused = False Then
            Label6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same focus move as the Panel1 handlers, applied to Panel2.
    ''' </summary>
    Private Sub Panel2_MouseHover(sender As Object, e As EventArgs) Handles Panel2.MouseHover
        If Form10.Focused = False Then
            Label6.Focus()
        End If
    End Sub

    Private Sub Panel2_MouseLeave(sender As Object, e As EventArgs) Handles Panel2.MouseLeave
        If Form10.Focused = False Then
            Label6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Spinner 1 drives the first pair: DeviationUpDown2 is pinned to exactly this value (Minimum =
    ''' Maximum = Value), and DeviationUpDown3 may not go below this value plus 1. Raising 1 from 3
    ''' to 5 pins 2 at 5, and 2's handler lifts 3 to 6 if it was lower. Lowering 1 from 5 to 3 pins
    ''' 2 at 3 and only relaxes 3's Minimum to 4, leaving its value alone.
    ''' </summary>
    Private Sub DeviationUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown1.ValueChanged

        ' Minimum is written before Maximum. On a rise, the clamp to the new Minimum moves
        ' DeviationUpDown2 up and fires its handler; on a fall, the clamp to the new Maximum does
        ' the same.
        DeviationUpDown2.Minimum = DeviationUpDown1.Value
        DeviationUpDown2.Maximum = DeviationUpDown1.Value
        DeviationUpDown2.Value = DeviationUpDown1.Value
        ' This runs after DeviationUpDown2 has settled; a Minimum above DeviationUpDown3's value
        ' would move that value up and fire its handler.
        DeviationUpDown3.Minimum = DeviationUpDown2.Value + 1

    End Sub

    ''' <summary>
    ''' Keeps DeviationUpDown3 strictly above the pinned pair. Minimum is raised before Value
    ''' because Value cannot be set below Minimum.
    ''' </summary>
    Private Sub DeviationUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown2.ValueChanged

        If DeviationUpDown3.Value < DeviationUpDown2.Value + 1 Then

            DeviationUpDown3.Minimum = DeviationUpDown2.Value + 1
            DeviationUpDown3.Value = DeviationUpDown2.Value + 1


        End If


    End Sub


    ''' <summary>
    ''' Same pinning as the handler for spinner 1, applied to the second pair: 4 mirrors 3, and 5
    ''' must be at least 4's value plus 1.
    ''' </summary>
    Private Sub DeviationUpDown3_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown3.ValueChanged
        DeviationUpDown4.Minimum = DeviationUpDown3.Value
        DeviationUpDown4.Maximum = DeviationUpDown3.Value
        DeviationUpDown4.Value = DeviationUpDown3.Value
        DeviationUpDown5.Minimum = DeviationUpDown4.Value + 1
    End Sub

    ''' <summary>
    ''' Fires when DeviationUpDown3_ValueChanged pins 4. A rise makes 5 climb to one above the pair;
    ''' a fall leaves 5 unchanged. The last line of that handler then raises 5's Minimum.
    ''' </summary>
    Private Sub DeviationUpDown4_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown4.ValueChanged
        If DeviationUpDown5.Value < DeviationUpDown4.Value + 1 Then
            DeviationUpDown5.Value = DeviationUpDown4.Value + 1

        End If

    End Sub

    ''' <summary>
    ''' Third pair: 6 mirrors 5, and 7 is kept at least one above it.
    ''' </summary>
    Private Sub DeviationUpDown5_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown5.ValueChanged

        DeviationUpDown6.Minimum = DeviationUpDown5.Value
        DeviationUpDown6.Maximum = DeviationUpDown5.Value
        DeviationUpDown6.Value = DeviationUpDown5.Value
        DeviationUpDown7.Minimum = DeviationUpDown6.Value + 1

    End Sub

    ''' <summary>
    ''' Lifts 7 only when the pinned pair has risen to or past it.
    ''' </summary>
    Private Sub DeviationUpDown6_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown6.ValueChanged

        If DeviationUpDown7.Value < DeviationUpDown6.Value + 1 Then
            DeviationUpDown7.Value = DeviationUpDown6.Value + 1

        End If


    End Sub

    ''' <summary>
    ''' Fourth pair: 8 mirrors 7, and 9's Minimum is one above.
    ''' </summary>
    Private Sub DeviationUpDown7_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown7.ValueChanged

        DeviationUpDown8.Minimum = DeviationUpDown7.Value
        DeviationUpDown8.Maximum = DeviationUpDown7.Value
        DeviationUpDown8.Value = DeviationUpDown7.Value
        DeviationUpDown9.Minimum = DeviationUpDown8.Value + 1

    End Sub

    ''' <summary>
    ''' Lifts 9 only when it has fallen to or below the pair value.
    ''' </summary>
    Private Sub DeviationUpDown8_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown8.ValueChanged

        If DeviationUpDown9.Value < DeviationUpDown8.Value + 1 Then
            DeviationUpDown9.Value = DeviationUpDown8.Value + 1

        End If

    End Sub

    ''' <summary>
    ''' Fifth pair: 10 mirrors 9, and 11's Minimum is one above.
    ''' </summary>
    Private Sub DeviationUpDown9_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown9.ValueChanged

        DeviationUpDown10.Minimum = DeviationUpDown9.Value
        DeviationUpDown10.Maximum = DeviationUpDown9.Value
        DeviationUpDown10.Value = DeviationUpDown9.Value
        DeviationUpDown11.Minimum = DeviationUpDown10.Value + 1

    End Sub

    ''' <summary>
    ''' Lifts 11 to one above the pair when needed.
    ''' </summary>
    Private Sub DeviationUpDown10_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown10.ValueChanged

        If DeviationUpDown11.Value < DeviationUpDown10.Value + 1 Then
            DeviationUpDown11.Value = DeviationUpDown10.Value + 1

        End If

    End Sub

    ''' <summary>
    ''' Sixth pair: 12 mirrors 11, and 13's Minimum is one above.
    ''' </summary>
    Private Sub DeviationUpDown11_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown11.ValueChanged

        DeviationUpDown12.Minimum = DeviationUpDown11.Value
        DeviationUpDown12.Maximum = DeviationUpDown11.Value
        DeviationUpDown12.Value = DeviationUpDown11.Value
        DeviationUpDown13.Minimum = DeviationUpDown12.Value + 1

    End Sub

    ''' <summary>
    ''' Lifts 13 to one above the pair when needed.
    ''' </summary>
    Private Sub DeviationUpDown12_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown12.ValueChanged

        If DeviationUpDown13.Value < DeviationUpDown12.Value + 1 Then
            DeviationUpDown13.Value = DeviationUpDown12.Value + 1

        End If

    End Sub

    ''' <summary>
    ''' Seventh pair: 14 mirrors 13, and DeviationUpDown15, which has no partner, gets its Minimum
    ''' one above.
    ''' </summary>
    Private Sub DeviationUpDown13_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown13.ValueChanged

        DeviationUpDown14.Minimum = DeviationUpDown13.Value
        DeviationUpDown14.Maximum = DeviationUpDown13.Value
        DeviationUpDown14.Value = DeviationUpDown13.Value
        DeviationUpDown15.Minimum = DeviationUpDown14.Value + 1

    End Sub

    ''' <summary>
    ''' Lifts 15 to one above the pair when needed.
    ''' </summary>
    Private Sub DeviationUpDown14_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown14.ValueChanged

        If DeviationUpDown15.Value < DeviationUpDown14.Value + 1 Then
            DeviationUpDown15.Value = DeviationUpDown14.Value + 1

        End If

    End Sub

    ''' <summary>
    ''' DeviationUpDown15 ends the rising ladder, so it also checks itself against 14 and pushes any
    ''' value below 14's value plus 1 back up.
    ''' </summary>
    Private Sub DeviationUpDown15_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDown15.ValueChanged

        If DeviationUpDown15.Value < DeviationUpDown14.Value + 1 Then
            DeviationUpDown15.Value = DeviationUpDown14.Value + 1

        End If


    End Sub

    ''' <summary>
    ''' Mirror of the rising ladder: Neg2 is pinned to Neg1's value and Neg3 is capped at that value
    ''' minus 1, so each pair lies strictly below the one before. For example, Neg1 = -2 pins Neg2
    ''' at -2 and caps Neg3 at -3.
    ''' </summary>
    Private Sub DeviationUpDownNeg1_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg1.ValueChanged

        DeviationUpDownNeg2.Minimum = DeviationUpDownNeg1.Value
        DeviationUpDownNeg2.Maximum = DeviationUpDownNeg1.Value
        DeviationUpDownNeg2.Value = DeviationUpDownNeg1.Value
        DeviationUpDownNeg3.Maximum = DeviationUpDownNeg2.Value - 1


    End Sub

    ''' <summary>
    ''' Pulls Neg3 down to one below the pair when it sits too high; the last line of
    ''' DeviationUpDownNeg1_ValueChanged then lowers its Maximum.
    ''' </summary>
    Private Sub DeviationUpDownNeg2_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg2.ValueChanged

        If DeviationUpDownNeg3.Value > DeviationUpDownNeg2.Value - 1 Then
            DeviationUpDownNeg3.Value = DeviationUpDownNeg2.Value - 1

        End If


    End Sub

    ''' <summary>
    ''' Second falling pair: Neg4 mirrors Neg3, and Neg5 is capped one below.
    ''' </summary>
    Private Sub DeviationUpDownNeg3_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg3.ValueChanged

        DeviationUpDownNeg4.Minimum = DeviationUpDownNeg3.Value
        DeviationUpDownNeg4.Maximum = DeviationUpDownNeg3.Value
        DeviationUpDownNeg4.Value = DeviationUpDownNeg3.Value
        DeviationUpDownNeg5.Maximum = DeviationUpDownNeg4.Value - 1

    End Sub

    ''' <summary>
    ''' Lowers Neg5 only when the pinned pair has dropped to or below it.
    ''' </summary>
    Private Sub DeviationUpDownNeg4_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg4.ValueChanged

        If DeviationUpDownNeg5.Value > DeviationUpDownNeg4.Value - 1 Then
            DeviationUpDownNeg5.Value = DeviationUpDownNeg4.Value - 1

        End If


    End Sub

    ''' <summary>
    ''' Third falling pair: Neg6 mirrors Neg5, and Neg7 is capped one below.
    ''' </summary>
    Private Sub DeviationUpDownNeg5_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg5.ValueChanged


        DeviationUpDownNeg6.Minimum = DeviationUpDownNeg5.Value
        DeviationUpDownNeg6.Maximum = DeviationUpDownNeg5.Value
        DeviationUpDownNeg6.Value = DeviationUpDownNeg5.Value
        DeviationUpDownNeg7.Maximum = DeviationUpDownNeg6.Value - 1


    End Sub

    ''' <summary>
    ''' Lowers Neg7 to one below the pair when needed.
    ''' </summary>
    Private Sub DeviationUpDownNeg6_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg6.ValueChanged

        If DeviationUpDownNeg7.Value > DeviationUpDownNeg6.Value - 1 Then
            DeviationUpDownNeg7.Value = DeviationUpDownNeg6.Value - 1

        End If

    End Sub

    ''' <summary>
    ''' Fourth falling pair: Neg8 mirrors Neg7, and Neg9 is capped one below.
    ''' </summary>
    Private Sub DeviationUpDownNeg7_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg7.ValueChanged
        DeviationUpDownNeg8.Minimum = DeviationUpDownNeg7.Value
        DeviationUpDownNeg8.Maximum = DeviationUpDownNeg7.Value
        DeviationUpDownNeg8.Value = DeviationUpDownNeg7.Value
        DeviationUpDownNeg9.Maximum = DeviationUpDownNeg8.Value - 1

    End Sub

    ''' <summary>
    ''' Lowers Neg9 to one below the pair when needed.
    ''' </summary>
    Private Sub DeviationUpDownNeg8_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg8.ValueChanged
        If DeviationUpDownNeg9.Value > DeviationUpDownNeg8.Value - 1 Then
            DeviationUpDownNeg9.Value = DeviationUpDownNeg8.Value - 1

        End If

    End Sub

    ''' <summary>
    ''' Fifth falling pair: Neg10 mirrors Neg9, and Neg11 is capped one below.
    ''' </summary>
    Private Sub DeviationUpDownNeg9_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg9.ValueChanged

        DeviationUpDownNeg10.Minimum = DeviationUpDownNeg9.Value
        DeviationUpDownNeg10.Maximum = DeviationUpDownNeg9.Value
        DeviationUpDownNeg10.Value = DeviationUpDownNeg9.Value
        DeviationUpDownNeg11.Maximum = DeviationUpDownNeg10.Value - 1
    End Sub

    ''' <summary>
    ''' Lowers Neg11 to one below the pair when needed.
    ''' </summary>
    Private Sub DeviationUpDownNeg10_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg10.ValueChanged
        If DeviationUpDownNeg11.Value > DeviationUpDownNeg10.Value - 1 Then
            DeviationUpDownNeg11.Value = DeviationUpDownNeg10.Value - 1

        End If
    End Sub

    ''' <summary>
    ''' Sixth falling pair: Neg12 mirrors Neg11, and Neg13 is capped one below.
    ''' </summary>
    Private Sub DeviationUpDownNeg11_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg11.ValueChanged

        DeviationUpDownNeg12.Minimum = DeviationUpDownNeg11.Value
        DeviationUpDownNeg12.Maximum = DeviationUpDownNeg11.Value
        DeviationUpDownNeg12.Value = DeviationUpDownNeg11.Value
        DeviationUpDownNeg13.Maximum = DeviationUpDownNeg12.Value - 1

    End Sub

    ''' <summary>
    ''' Lowers Neg13 to one below the pair when needed.
    ''' </summary>
    Private Sub DeviationUpDownNeg12_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg12.ValueChanged
        If DeviationUpDownNeg13.Value > DeviationUpDownNeg12.Value - 1 Then
            DeviationUpDownNeg13.Value = DeviationUpDownNeg12.Value - 1

        End If
    End Sub

    ''' <summary>
    ''' Seventh falling pair: Neg14 mirrors Neg13, and the unpaired Neg15 is capped one below.
    ''' </summary>
    Private Sub DeviationUpDownNeg13_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg13.ValueChanged
        DeviationUpDownNeg14.Minimum = DeviationUpDownNeg13.Value
        DeviationUpDownNeg14.Maximum = DeviationUpDownNeg13.Value
        DeviationUpDownNeg14.Value = DeviationUpDownNeg13.Value
        DeviationUpDownNeg15.Maximum = DeviationUpDownNeg14.Value - 1

    End Sub

    ''' <summary>
    ''' Lowers Neg15 to one below the pair when needed.
    ''' </summary>
    Private Sub DeviationUpDownNeg14_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg14.ValueChanged
        If DeviationUpDownNeg15.Value > DeviationUpDownNeg14.Value - 1 Then
            DeviationUpDownNeg15.Value = DeviationUpDownNeg14.Value - 1

        End If
    End Sub

    ''' <summary>
    ''' Neg15 ends the falling ladder, so it checks itself against Neg14 and pushes any value above
    ''' Neg14's value minus 1 back down.
    ''' </summary>
    Private Sub DeviationUpDownNeg15_ValueChanged(sender As Object, e As EventArgs) Handles DeviationUpDownNeg15.ValueChanged
        If DeviationUpDownNeg15.Value > DeviationUpDownNeg14.Value - 1 Then
            DeviationUpDownNeg15.Value = DeviationUpDownNeg14.Value - 1

        End If

    End Sub

    ''' <summary>
    ''' A zero in box 2 ends the bet sequence there: boxes 3 to 8 are zeroed and disabled, and every
    ''' NewSession mark from 2 on is shown. Writing 0 needs each later box's Minimum to be 0 or
    ''' less. A non-zero value hides only NewSession2 and enables only box 3, so later boxes open
    ''' one at a time as each earlier one becomes non-zero.
    ''' </summary>
    Private Sub InitialBetUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles InitialBetUpDown2.ValueChanged

        If InitialBetUpDown2.Value = 0 Then
            ' This fires InitialBetUpDown3_ValueChanged only if box 3 was not already 0; that
            ' handler then repeats the same clearing for boxes 4 to 8.
            InitialBetUpDown3.Value = 0
            InitialBetUpDown4.Value = 0
            InitialBetUpDown5.Value = 0
            InitialBetUpDown6.Value = 0
            InitialBetUpDown7.Value = 0
            InitialBetUpDown8.Value = 0
            NewSession2.Visible = True
            NewSession3.Visible = True
            NewSession4.Visible = True
            NewSession5.Visible = True
            NewSession6.Visible = True
            NewSession7.Visible = True
            NewSession8.Visible = True
            InitialBetUpDown3.Enabled = False
            InitialBetUpDown4.Enabled = False
            InitialBetUpDown5.Enabled = False
            InitialBetUpDown6.Enabled = False
            InitialBetUpDown7.Enabled = False
            InitialBetUpDown8.Enabled = False
        Else
            NewSession2.Visible = False
            InitialBetUpDown3.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Same rule one step further: a zero in box 3 clears and locks boxes 4 to 8 and shows
    ''' NewSession3 to NewSession8.
    ''' </summary>
    Private Sub InitialBetUpDown3_ValueChanged(sender As Object, e As EventArgs) Handles InitialBetUpDown3.ValueChanged
        If InitialBetUpDown3.Value = 0 Then
            InitialBetUpDown4.Value = 0
            InitialBetUpDown5.Value = 0
            InitialBetUpDown6.Value = 0
            InitialBetUpDown7.Value = 0
            InitialBetUpDown8.Value = 0
            NewSession3.Visible = True
            NewSession4.Visible = True
            NewSession5.Visible = True
            NewSession6.Visible = True
            NewSession7.Visible = True
            NewSession8.Visible = True
            InitialBetUpDown4.Enabled = False
            InitialBetUpDown5.Enabled = False
            InitialBetUpDown6.Enabled = False
            InitialBetUpDown7.Enabled = False
            InitialBetUpDown8.Enabled = False
        Else
            NewSession3.Visible = False
            InitialBetUpDown4.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Example: setting box 4 to 0 zeroes and disables boxes 5 to 8 and shows NewSession4 to
    ''' NewSession8. Setting box 4 back to 10 hides NewSession4 and enables box 5, but box 5 is
    ''' still 0, so NewSession5 to NewSession8 stay visible.
    ''' </summary>
    Private Sub InitialBetUpDown4_ValueChanged(sender As Object, e As EventArgs) Handles InitialBetUpDown4.ValueChanged
        If InitialBetUpDown4.Value = 0 Then

            InitialBetUpDown5.Value = 0
            InitialBetUpDown6.Value = 0
            InitialBetUpDown7.Value = 0
            InitialBetUpDown8.Value = 0
            NewSession4.Visible = True
            NewSession5.Visible = True
            NewSession6.Visible = True
            NewSession7.Visible = True
            NewSession8.Visible = True
            InitialBetUpDown5.Enabled = False
            InitialBetUpDown6.Enabled = False
            InitialBetUpDown7.Enabled = False
            InitialBetUpDown8.Enabled = False
        Else
            NewSession4.Visible = False
            InitialBetUpDown5.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' A zero in box 5 clears and locks boxes 6 to 8; a non-zero value unlocks only box 6.
    ''' </summary>
    Private Sub InitialBetUpDown5_ValueChanged(sender As Object, e As EventArgs) Handles InitialBetUpDown5.ValueChanged
        If InitialBetUpDown5.Value = 0 Then

            InitialBetUpDown6.Value = 0
            InitialBetUpDown7.Value = 0
            InitialBetUpDown8.Value = 0
            NewSession5.Visible = True
            NewSession6.Visible = True
            NewSession7.Visible = True
            NewSession8.Visible = True
            InitialBetUpDown6.Enabled = False
            InitialBetUpDown7.Enabled = False
            InitialBetUpDown8.Enabled = False
        Else
            NewSession5.Visible = False
            InitialBetUpDown6.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' A zero in box 6 clears and locks boxes 7 and 8; a non-zero value unlocks only box 7.
    ''' </summary>
    Private Sub InitialBetUpDown6_ValueChanged(sender As Object, e As EventArgs) Handles InitialBetUpDown6.ValueChanged
        If InitialBetUpDown6.Value = 0 Then

            InitialBetUpDown7.Value = 0
            InitialBetUpDown8.Value = 0
            NewSession6.Visible = True
            NewSession7.Visible = True
            NewSession8.Visible = True
            InitialBetUpDown7.Enabled = False
            InitialBetUpDown8.Enabled = False
        Else
            NewSession6.Visible = False
            InitialBetUpDown7.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' A zero in box 7 clears and locks box 8; a non-zero value unlocks it.
    ''' </summary>
    Private Sub InitialBetUpDown7_ValueChanged(sender As Object, e As EventArgs) Handles InitialBetUpDown7.ValueChanged
        If InitialBetUpDown7.Value = 0 Then

            InitialBetUpDown8.Value = 0
            NewSession7.Visible = True
            NewSession8.Visible = True
            InitialBetUpDown8.Enabled = False
        Else
            NewSession7.Visible = False
            InitialBetUpDown8.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Box 8 is the last box, so only its own NewSession8 mark follows its value; there is no later
    ''' box to clear or unlock.
    ''' </summary>
    Private Sub InitialBetUpDown8_ValueChanged(sender As Object, e As EventArgs) Handles InitialBetUpDown8.ValueChanged
        If InitialBetUpDown8.Value = 0 Then

            NewSession8.Visible = True

        Else
            NewSession8.Visible = False

        End If
    End Sub


End Class
