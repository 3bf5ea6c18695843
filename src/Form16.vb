''' <summary>
''' Export choices dialog. OK and Cancel hide it rather than close it, so the same instance keeps
''' its selections between showings; the outcome is left in MessageResponse3 as "OK" or "Cancel".
''' </summary>
Public Class Form16

    ''' <summary>
    ''' Saves the four radio buttons as Boolean text for Cancel to restore. It also sets the file
    ''' names and warning line, because CheckedChanged does not fire when the selection is
    ''' unchanged.
    ''' </summary>
    Private Sub Form16_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        'This code is executed each time the form is shown.
        If Not Me.Visible Then Exit Sub

        'Store the settings shown on the form
        'The settings will be restored if the 'cancel' button is selected.
        OpenDealtHandResultsIn = Me.OpenDealtHandResults.Checked.ToString
        OpenSessionResultsIn = Me.OpenSessionResults.Checked.ToString
        UseGnumericSSIn = Me.UseGnumericSS.Checked.ToString
        UseOtherSSIn = Me.UseOtherSS.Checked.ToString

        'Code to display the file name according the the spreadsheet program selected (Gnumeric or Other).
        If Me.UseGnumericSS.Checked Then
            ' These names must match the ones set in UseGnumericSS_CheckedChanged.
            Me.OpenDealtHandResults.Text = "Dealt_Hand_Results_Gnumeric.csv"
            Me.OpenSessionResults.Text = "Session_Results_Gnumeric.csv"

            'Display the Gnumeric warning message that only 100,000 records will be displayed
            Label3.Visible = True
        Else
            Me.OpenDealtHandResults.Text = "Dealt_Hand_Results.csv"
            Me.OpenSessionResults.Text = "Session_Results.csv"

            'Turn off the Gnumeric warning message since we are using the Other spreadsheet
            If Not UseGnumericSS.Enabled Then 'The Gnumeric program is damaged or not available 
                Label3.Visible = True
                ' Reached only with Other selected and Gnumeric disabled. This text stays until
                ' UseGnumericSS_CheckedChanged writes the row-limit warning back.
                Label3.Text = "Gnumeric Spreadsheet program not found"
            Else
                Label3.Visible = False
            End If
        End If

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        'Set the message to OK and hide the form.

        'Turn off the help message if visible
        If ExportHelpLabel.Visible = True Then
            ExportHelpClose.SendToBack()
            ExportHelpLabel.Visible = False
            ExportHelpClose.Visible = False
        End If

        'MessageResponse3 receives the OK or Cancel response for the Form_Export form

        MessageResponse3 = "OK"
        'Give a non-button control focus - set control to the left of the OK button (in this case it is Label1)
        Label1.Focus()
        Me.Hide()

    End Sub
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        'Set the message to cancel and hide the form.

        'MessageResponse3 receives the OK or Cancel response for the Form_Export form

        'Turn off the help message if visible
        If ExportHelpLabel.Visible = True Then
            ExportHelpClose.SendToBack()
            ExportHelpLabel.Visible = False
            ExportHelpClose.Visible = False
        End If

        MessageResponse3 = "Cancel"

        'Restore the form to the original state when canceled
        Me.OpenDealtHandResults.Checked = OpenDealtHandResultsIn
        Me.OpenSessionResults.Checked = OpenSessionResultsIn
        ' Assigning a changed value raises UseGnumericSS_CheckedChanged, which puts the file names
        ' and warning line back in step. Setting a radio button True unchecks its sibling, so each
        ' pair ends as it was saved.
        Me.UseGnumericSS.Checked = UseGnumericSSIn
        Me.UseOtherSS.Checked = UseOtherSSIn


        'Give a non-button control focus - set control to the left of the cancel button (in this case it is Label1)
        Label1.Focus()
        Me.Hide()

    End Sub
    Private Sub ButtonOK_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOK.MouseHover
        'Change the color of the button as the cursor hovers over an "Enabled" button.
        Dim clr As System.Drawing.Color
        If ButtonOK.Enabled = True Then ButtonOK.BackColor = Color.SpringGreen
    End Sub
    Private Sub ButtonOK_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOK.MouseLeave
        'Change the color of the button as the cursor leaves an "Enabled" button.
        Dim clr As System.Drawing.Color
        If ButtonOK.Enabled = True Then ButtonOK.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub ButtonCancel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.MouseHover
        'Change the color of the button as the cursor hovers over an "Enabled" button.
        Dim clr As System.Drawing.Color
        If ButtonCancel.Enabled = True Then ButtonCancel.BackColor = Color.LightCoral
    End Sub
    Private Sub ButtonCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.MouseLeave
        'Change the color of the button as the cursor leaves an "Enabled" button.
        Dim clr As System.Drawing.Color
        If ButtonCancel.Enabled = True Then ButtonCancel.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub ExportQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportQuestion.Click
        'Display export help
        ExportHelpLabel.Visible = True
        ExportHelpClose.Visible = True
        ' The help label covers almost the whole panel, so Close must sit above it to be seen and
        ' clicked.
        ExportHelpClose.BringToFront()
        ExportQuestion.FlatAppearance.BorderColor = Color.LightYellow
        ' Disabled so the help can't be reopened while it is showing; ExportHelpClose_Click
        ' enables it again.
        ExportQuestion.Enabled = False

    End Sub

    Private Sub ExportQuestion_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportQuestion.MouseHover
        'Display the Export Help Tip - will be the parent ExportQuestion
        ExportQuestion.FlatAppearance.BorderColor = Color.Black
        HelpTipExport.Visible = True
    End Sub

    Private Sub ExportQuestion_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportQuestion.MouseLeave
        'Turn off the Help Tip - will be the parent ExportQuestion
        ExportQuestion.FlatAppearance.BorderColor = Color.LightYellow
        HelpTipExport.Visible = False
    End Sub


    ''' <summary>
    ''' This also handles OK and Cancel, so the help is hidden and the question button enabled again
    ''' whenever the dialog is dismissed.
    ''' </summary>
    Private Sub ExportHelpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportHelpClose.Click, ButtonOK.Click, ButtonCancel.Click
        'Turn off the help message ExportHelpClose.Visible
        ExportHelpClose.SendToBack()
        ExportHelpLabel.Visible = False
        ExportHelpClose.Visible = False
        ExportQuestion.Enabled = True
    End Sub

    Private Sub ExportHelpClose_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportHelpClose.MouseHover
        ExportHelpClose.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub ExportHelpClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportHelpClose.MouseLeave
        ExportHelpClose.BorderStyle = BorderStyle.None
    End Sub

    Private Sub UseGnumericSS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseGnumericSS.CheckedChanged
        ' This fires on uncheck too. Choosing Other unchecks this sibling, which is why UseOtherSS
        ' needs no handler of its own.
        If Me.UseGnumericSS.Checked Then 'Program will use Gnumeric spreadsheet program
            Me.OpenDealtHandResults.Text = "Dealt_Hand_Results_Gnumeric.csv"
            Me.OpenSessionResults.Text = "Session_Results_Gnumeric.csv"
            'Display the Gnumeric warning message that only 100,000 records will be displayed
            Label3.Visible = True
            ' The text is reset because the Shown handler may have replaced it with the not-found
            ' message.
            Label3.Text = "Gnumeric will display a Maximum of 100,000 results"
        Else 'Program will use another spreadsheet progam
            Me.OpenDealtHandResults.Text = "Dealt_Hand_Results.csv"
            Me.OpenSessionResults.Text = "Session_Results.csv"
            'Turn off the Gnumeric warning message since we are using the Other spreadsheet
            Label3.Visible = False
        End If
    End Sub

End Class
