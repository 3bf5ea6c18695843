Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The negative side's session bets, as InitialBetUpDown2-8 on the positive side. They form a
    ''' prefix: a zero ends the list, so every later bet is zeroed (which runs this handler for it
    ''' in turn), shows NEW SESSION and is disabled. A nonzero bet hides its own NEW SESSION label
    ''' and enables only the very next box.
    ''' </summary>
    Private Sub InitialBetUpDownNeg_ValueChanged(sender As Object, e As EventArgs) Handles InitialBetUpDownNeg2.ValueChanged,
                InitialBetUpDownNeg3.ValueChanged, InitialBetUpDownNeg4.ValueChanged, InitialBetUpDownNeg5.ValueChanged,
                InitialBetUpDownNeg6.ValueChanged, InitialBetUpDownNeg7.ValueChanged, InitialBetUpDownNeg8.ValueChanged
        Dim bets() As NumericUpDown = {Nothing, InitialBetUpDownNeg1, InitialBetUpDownNeg2, InitialBetUpDownNeg3, InitialBetUpDownNeg4,
                                       InitialBetUpDownNeg5, InitialBetUpDownNeg6, InitialBetUpDownNeg7, InitialBetUpDownNeg8}
        Dim newSession() As Label = {Nothing, Nothing, NewSessionNeg2, NewSessionNeg3, NewSessionNeg4, NewSessionNeg5, NewSessionNeg6,
                                     NewSessionNeg7, NewSessionNeg8}
        Dim k As Integer = Array.IndexOf(bets, sender)

        If bets(k).Value = 0 Then
            For j As Integer = k + 1 To 8
                bets(j).Value = 0
            Next
            For j As Integer = k To 8
                newSession(j).Visible = True
            Next
            For j As Integer = k + 1 To 8
                bets(j).Enabled = False
            Next
        Else
            newSession(k).Visible = False
            If k < 8 Then bets(k + 1).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Finished and Cancel end Form14's ShowDialog with Hide, which under Mono leaves Form14
    ''' disabled; a DialogResult enables it again (on Windows it changes nothing).
    ''' </summary>
    Private Sub Form19_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False And Me.Modal = True Then Me.DialogResult = DialogResult.OK
    End Sub

End Class
