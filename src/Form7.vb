Public Class Form7

    ''' <summary>
    ''' Shown last by Game Rules' Finished: OK ends the visit to the Game Rules page.
    ''' </summary>
    Private Sub ButtonOK_Click(sender As Object, e As System.EventArgs) Handles ButtonOK.Click
        Me.Hide()
        Form2.Hide()
        Form15.Hide()
        Form14.Label57.Enabled = True
    End Sub

End Class
