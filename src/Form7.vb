Public Class Form7

    ''' <summary>
    ''' Shown last by Game Rules' Finished: OK ends the visit to the Game Rules page, as Cancel does
    ''' on its own path. Both dialogs end through their DialogResult, as Form2's Cancel button does:
    ''' under Mono, hiding the two nested dialogs alone leaves Form14 disabled.
    ''' </summary>
    Private Sub ButtonOK_Click(sender As Object, e As System.EventArgs) Handles ButtonOK.Click
        Me.DialogResult = DialogResult.OK
        Form2.DialogResult = DialogResult.OK
        Form2.Hide()
        Form15.Hide()
        Form14.Label57.Enabled = True
    End Sub

End Class
