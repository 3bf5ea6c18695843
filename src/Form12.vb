Public Class Form12

    ' The startup form: it stands where Form14 opens (Form14_Shown moves Form14 to
    ' NextFormLocation), shows Form14 and stays hidden. Form14 closes it when the program ends.
    Private Sub Form12_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        NextFormLocation = Me.Location
        Me.Hide()
        Form14.Show()

    End Sub

End Class
