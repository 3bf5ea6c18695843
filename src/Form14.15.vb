Partial Class Form14
    Inherits System.Windows.Forms.Form

    Private Sub SIMULATIONstepTHRU()
    End Sub

End Class
