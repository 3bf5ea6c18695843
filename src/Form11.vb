Public Class Form11

    ''' <summary>
    ''' The shared message dialog: its callers set the texts and read MessageResponse. Each button
    ''' ends the dialog through DialogResult: under Mono, a modal dialog ended by Hide alone leaves
    ''' Form14 disabled.
    ''' </summary>
    Private Sub Form11_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then MessageResponse = ""
    End Sub

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        MessageResponse = "OK"
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub Button2_Click(sender As Object, e As System.EventArgs) Handles Button2.Click
        MessageResponse = "Cancel"
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub Button3_Click(sender As Object, e As System.EventArgs) Handles Button3.Click
        MessageResponse = "Return"
        Me.DialogResult = DialogResult.Abort
    End Sub

End Class
