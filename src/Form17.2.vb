Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' OK and Cancel end Form14's ShowDialog with Hide, which under Mono leaves Form14 disabled; a
    ''' DialogResult enables it again (on Windows it changes nothing).
    ''' </summary>
    Private Sub Form17_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False And Me.Modal = True Then Me.DialogResult = DialogResult.OK
    End Sub

End Class
