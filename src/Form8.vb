Public Class Form8

    ''' <summary>
    ''' The shared Save / Import dialog. The caller shows Panel1 (the description) for Save and hides
    ''' it for Import. SaveOrImport becomes "Save" or "Import" only when that was done; Cancel
    ''' leaves it "".
    ''' </summary>
    Private Sub Form8_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then Exit Sub
        If UserGuideOpened = "Yes" Then
            Form10.Visible = True
            Me.Focus()
        End If
        SaveOrImport = ""

        LISTsavedSETUPS()
        ListBox1.Items.Clear()
        Dim Slot As Integer
        For Slot = 1 To SetupSlots
            If SavedFileDescription(Slot) = "" Then
                ListBox1.Items.Add(Slot & ".  (empty)")
            Else
                ListBox1.Items.Add(Slot & ".  " & SavedFileDescription(Slot))
            End If
        Next
        ListBox1.SelectedIndex = -1
        TextBox1.Text = ""
        If Panel1.Visible = True Then Button1.Text = "Save" Else Button1.Text = "Import"
        Button1.Enabled = False
    End Sub

    ''' <summary>
    ''' Save may use any slot; Import only one that holds a setup.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim Slot As Integer = ListBox1.SelectedIndex + 1
        Button1.Enabled = Slot > 0 And (Panel1.Visible = True Or SavedFileDescription(Slot) <> "")
    End Sub

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        Dim Slot As Integer = ListBox1.SelectedIndex + 1
        If Slot < 1 Then Exit Sub

        If Panel1.Visible = True Then
            Dim Description As String = TextBox1.Text.Trim
            If Description = "" Then Description = "Setup " & Slot
            SAVEsetup(Slot, Description)
            SaveOrImport = "Save"
            PlayStrategyCurrent = Description
            Form14.Label37.Text = "CURRENT SETUP: " & PlayStrategyCurrent
        Else
            If SavedFileDescription(Slot) = "" Then Exit Sub
            LOADsetup(Slot)
            SaveOrImport = "Import"
        End If

        Form14.Label57.Enabled = True
        ' Under Mono a modal dialog ended by Hide alone leaves the other windows disabled; the
        ' DialogResult ends it as a dialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub Button2_Click(sender As Object, e As System.EventArgs) Handles Button2.Click
        Form14.Label57.Enabled = True
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

End Class
