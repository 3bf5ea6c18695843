''' <summary>
''' Dialog for choosing between randomized shuffles and a repeatable shuffle sequence driven by a
''' seed. The seed and the two radio-button states are captured in shared variables when the form is
''' shown, so that Cancel can put the controls back. OK copies the choice into shared flags
''' (ShufflesRandomized, SeedNumberRandom, ResetSimulation, ToSimulationFrom) and updates a status
''' label on Form14. Form14.Label57 is disabled while the dialog is open. A help panel is opened
''' from RandomizeQuestion and closed by its close control, OK or Cancel.
''' </summary>
Public Class Form17
    Private Sub Form17_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        ' Disabled on the main window while this dialog is open. OK and Cancel enable it again.
        Form14.Label57.Enabled = False
        ' Captures the values Cancel writes back, so edits made while the dialog is open are
        ' undone.
        SeedNumberRandomIn = SequenceSeedNumUpDown.Value
        ShuffleRandomButtonIn = ShuffleRandomButton.Checked
        ShuffleRepeatButtonIn = ShuffleRepeatButton.Checked
    End Sub
    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click
        ' RandomOptionsHelpClose_Click is also wired to this button's Click, so that handler
        ' additionally re-enables RandomizeQuestion.
        If RandomOptionsHelpLabel.Visible Then
            RandomOptionsHelpClose.SendToBack()
            RandomOptionsHelpLabel.Visible = False
            RandomOptionsHelpClose.Visible = False
        End If
        ' Repeat mode shows the seed on Form14. For example, seed 42 gives "Shuffle Sequence 42",
        ' because Str puts a leading space before non-negative numbers.
        If ShuffleRandomButton.Checked = False Then
            ShufflesRandomized = "No"
            Form14.ShuffleOptionSetLabel2.Text = "Shuffle Sequence" & Str(SequenceSeedNumUpDown.Value)
            Form14.ShuffleOptionSetLabel2.BackColor = Color.Yellow
        Else
            ShufflesRandomized = "Yes"
            Form14.ShuffleOptionSetLabel2.Text = "Shuffles Randomized"
            Form14.ShuffleOptionSetLabel2.BackColor = Color.LightSteelBlue
        End If
        ' The seed is stored in both modes, including when shuffles are randomized.
        SeedNumberRandom = SequenceSeedNumUpDown.Value
        MessageResponse4 = "OK"
        Label1.Focus()
        ShuffleOptionOKd = "Yes"
        ' OK always requests a simulation reset, while Cancel sets this flag to "No".
        ResetSimulation = "Yes"
        ToSimulationFrom = "Options"
        Me.Hide()
        ' Label57 is re-enabled only after the dialog is hidden, matching the disable in
        ' Form17_Shown.
        Form14.Label57.Enabled = True
    End Sub
    
    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        If RandomOptionsHelpLabel.Visible Then
            RandomOptionsHelpClose.SendToBack()
            RandomOptionsHelpLabel.Visible = False
            RandomOptionsHelpClose.Visible = False
        End If
        MessageResponse4 = "Cancel"
        ResetSimulation = "No"
        ToSimulationFrom = "Options"
        ' Restores the controls from the snapshot taken in Form17_Shown, so reopening shows the
        ' last accepted state instead of the abandoned edits.
        SequenceSeedNumUpDown.Value = SeedNumberRandomIn
        ShuffleRandomButton.Checked = ShuffleRandomButtonIn
        ShuffleRepeatButton.Checked = ShuffleRepeatButtonIn
        Label1.Focus()
        Me.Hide()
        Form14.Label57.Enabled = True
    End Sub

    Private Sub ButtonOK_MouseHover(sender As Object, e As System.EventArgs) Handles ButtonOK.MouseHover
        If ButtonOK.Enabled Then ButtonOK.BackColor = Color.SpringGreen
    End Sub
    
    Private Sub ButtonOK_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonOK.MouseLeave
        If ButtonOK.Enabled Then ButtonOK.BackColor = Color.LightSteelBlue
    End Sub
    Private Sub ButtonCancel_MouseHover(sender As Object, e As System.EventArgs) Handles ButtonCancel.MouseHover
        If ButtonCancel.Enabled Then ButtonCancel.BackColor = Color.LightCoral
    End Sub
    
    Private Sub ButtonCancel_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonCancel.MouseLeave
        If ButtonCancel.Enabled Then ButtonCancel.BackColor = Color.LightSteelBlue
    End Sub
    Private Sub ShuffleRandomButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ShuffleRandomButton.CheckedChanged
        ' Label3 is visible only when the random option is not checked, which is repeat mode.
        If ShuffleRandomButton.Checked Then
            Label3.Visible = False
        Else
            Label3.Visible = True
        End If
    End Sub

    Private Sub Panel1_MouseHover(sender As System.Object, e As System.EventArgs) Handles Label3.MouseHover, Panel1.MouseHover, MyBase.MouseHover
        ' Moves focus off the input controls whenever the pointer rests on the form, Panel1 or
        ' Label3.
        Label1.Focus()
    End Sub
    Private Sub RandomizeQuestion_Click(sender As System.Object, e As System.EventArgs) Handles RandomizeQuestion.Click
        RandomOptionsHelpLabel.Visible = True
        RandomOptionsHelpClose.Visible = True
        ' Keeps the close control above the help label. The close handler reverses this with
        ' SendToBack.
        RandomOptionsHelpClose.BringToFront()
        RandomizeQuestion.FlatAppearance.BorderColor = Color.LightYellow
        ' Disabled while the help is showing so it cannot be opened twice.
        ' RandomOptionsHelpClose_Click re-enables it.
        RandomizeQuestion.Enabled = False
    End Sub
    Private Sub RandomizeQuestion_MouseHover(sender As System.Object, e As System.EventArgs) Handles RandomizeQuestion.MouseHover
        RandomizeQuestion.FlatAppearance.BorderColor = Color.Black
        HelpTipRandomize.Visible = True
    End Sub
    Private Sub RandomizeQuestion_MouseLeave(sender As System.Object, e As System.EventArgs) Handles RandomizeQuestion.MouseLeave
        RandomizeQuestion.FlatAppearance.BorderColor = Color.LightYellow
        HelpTipRandomize.Visible = False
    End Sub

    ''' <summary>
    ''' Also handles the OK and Cancel clicks, so leaving the dialog by either button hides the help
    ''' and re-enables RandomizeQuestion.
    ''' </summary>
    Private Sub RandomOptionsHelpClose_Click(sender As System.Object, e As System.EventArgs) Handles RandomOptionsHelpClose.Click, ButtonOK.Click, ButtonCancel.Click
        RandomOptionsHelpClose.SendToBack()
        RandomOptionsHelpLabel.Visible = False
        RandomOptionsHelpClose.Visible = False
        RandomizeQuestion.Enabled = True
    End Sub
        
    Private Sub RandomOptionsHelpClose_MouseHover(sender As System.Object, e As System.EventArgs) Handles RandomOptionsHelpClose.MouseHover
        ' The border acts as hover feedback for the close control and is removed in the matching
        ' MouseLeave handler.
        RandomOptionsHelpClose.BorderStyle = BorderStyle.FixedSingle
    End Sub
    
    Private Sub RandomOptionsHelpClose_MouseLeave(sender As System.Object, e As System.EventArgs) Handles RandomOptionsHelpClose.MouseLeave
        RandomOptionsHelpClose.BorderStyle = BorderStyle.None
    End Sub
    
End Class
