Public Class Form15
    ''' <summary>
    ''' The border is reset whenever this help form is activated.
    ''' </summary>
    Private Sub Form15_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        'return the border of Question1 on Form2 to the color of the background
        Form2.Question1.FlatAppearance.BorderColor = Color.Lavender
    End Sub

    Private Sub Form15_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        StrategyHelp.Focus()
        ' Any selection is cleared so the read-only text does not open highlighted.
        StrategyHelp.DeselectAll()
        StrategyHelp.Refresh()
    End Sub

    Private Sub StratHelpCloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StratHelpCloseButton.Click
        ' The form is hidden, not closed, so the same instance can be shown again.
        Me.Visible = False
    End Sub

    Private Sub StratHelpCloseButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles StratHelpCloseButton.MouseHover
        StratHelpCloseButton.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub StratHelpCloseButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles StratHelpCloseButton.MouseLeave
        StratHelpCloseButton.BorderStyle = BorderStyle.None
    End Sub
End Class
