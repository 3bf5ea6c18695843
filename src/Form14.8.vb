' Exports the simulation results and manages the form controls that go with them. The export
' handler closes the result writers when RadioButton1 is selected. It then copies the dealt-hand
' and session CSV files, trims each copy to 100001 lines and shows Form16 modally. After that it
' opens the chosen copy in an external spreadsheet program, or opens its folder in Explorer. Once
' the spreadsheet is launched, Timer2 polls the running processes for the stored window title and
' keeps the export button disabled until that window has been seen and has then gone. The other
' handlers keep the run-count and hands-per-session spinners consistent, copy spinner values into
' shared settings, switch between the two graph panels and show or hide the help panels.
Imports System.Linq
Imports System.IO
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for both the export button and the gain/loss export menu item. Each source file is
    ''' handled on its own, so a missing one only produces a message and the Form16 dialog is still
    ''' shown.
    ''' </summary>
    Private Sub ExportDataButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportDataButton.Click, GainLossExportMenu.Click
        Dim InputCsv As List(Of String)
        Dim exportfilename As String
        Dim InputGainLossCsv As List(Of String)
        Dim gainlosscsv As String

        ' In any other mode the files are copied as they stand, without closing the writers first.
        If RadioButton1.Checked = True Then
            'close the open file so that the contents so far get written to the Dealt_Hand_Results.csv file
            DealtHandResultsWriter.Close()
            SessionResultsWriter.Close()
        End If

        ' if only gainloss session data was collected there may not be year csv data or vice versa
        If My.Computer.FileSystem.FileExists("C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results.csv") Then
            ' The overwrite flag is True, so any earlier copy is replaced. Only the copy is
            ' trimmed, and the source file keeps all its lines.
            My.Computer.FileSystem.CopyFile("C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results.csv", _
                                             "C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results_Gnumeric.csv", True)
            exportfilename = "C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results_Gnumeric.csv"
            ' ReadAllLines loads the whole file into memory before any trimming.
            InputCsv = File.ReadAllLines(exportfilename).ToList()
            ' Strip out any extra lines starting with line 100002
            If InputCsv.Count > 100001 Then
                ' Keeps indices 0 through 100000, which are the first 100001 lines. For example,
                ' 150000 lines gives RemoveRange(100001, 49999) and leaves 100001 lines. A file of
                ' 100001 lines or fewer is written back unchanged.
                InputCsv.RemoveRange(100001, InputCsv.Count - 100001)
            End If
            ' The copy is rewritten even when no lines were removed.
            File.WriteAllLines(exportfilename, InputCsv.ToArray())
        Else
            ' The message names the copy, although the check that failed was on the original file.
            MsgBox("- Dealt_Hand_Results_Gnumeric.csv - File Not Found")
        End If

        If My.Computer.FileSystem.FileExists("C:\BlackjackAnalyst\Session_Data\Session_Results.csv") Then
            ' Applies the same copy-and-trim steps to the session results file.
            My.Computer.FileSystem.CopyFile("C:\BlackjackAnalyst\Session_Data\Session_Results.csv", _
                                             "C:\BlackjackAnalyst\Session_Data\Session_Results_Gnumeric.csv", True)
            gainlosscsv = "C:\BlackjackAnalyst\Session_Data\Session_Results_Gnumeric.csv"
            InputGainLossCsv = File.ReadAllLines(gainlosscsv).ToList()
            ' Strip out any extra lines starting with line 100002
            If InputGainLossCsv.Count > 100001 Then
                InputGainLossCsv.RemoveRange(100001, InputGainLossCsv.Count - 100001)
            End If
            File.WriteAllLines(gainlosscsv, InputGainLossCsv.ToArray())
        Else
            MsgBox("- Session_Results_Gnumeric.csv - File Not Found")
        End If

        ' The dialog is modal, so the code below runs only after Form16 closes, and it reads that
        ' form's check boxes at that point.
        Form16.ShowDialog()


        ' Nothing is opened unless the shared response equals "OK". Any other value skips straight
        ' to the focus change at the end.
        If MessageResponse3 = "OK" Then
            ' OpenDealtHandResults selects the dealt-hand copy. Otherwise the session copy is
            ' used.
            If Form16.OpenDealtHandResults.Checked = True Then
                If Form16.UseGnumericSS.Checked = True Then
                    ' is Gnumeric loaded on user drive
                    If My.Computer.FileSystem.FileExists("C:\Program Files\Gnumeric\1.10.16\bin\gnumeric.exe") Then
                        If My.Computer.FileSystem.FileExists("C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results_Gnumeric.csv") Then
                            ' The title is stored before launch so that Timer2_Tick can compare it
                            ' with each process's main window title. It must match the title the
                            ' spreadsheet window shows exactly, or the button is never re-enabled.
                            GnumericWindowTitle = "Dealt_Hand_Results_Gnumeric.csv - Gnumeric"
                            System.Diagnostics.Process.Start("C:\Program Files\Gnumeric\1.10.16\bin\gnumeric.exe", "C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results_Gnumeric.csv")
                            ' Start Timer2 to monitor for Gnumeric window closing. When it closes Timer2 will enable the Export button
                            Timer2.Enabled = True
                        Else
                            MsgBox("- Dealt_Hand_Results_Gnumeric.csv - File Not Found")
                        End If
                    Else
                        ' The Program Files folder is tried first, then Program Files (x86). The
                        ' not-found message appears only when neither folder has the executable.
                        If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Gnumeric\1.10.16\bin\gnumeric.exe") Then
                            ' is Gnumeric loaded into Programs(x86) on user drive
                            If My.Computer.FileSystem.FileExists("C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results_Gnumeric.csv") Then
                                GnumericWindowTitle = "Dealt_Hand_Results_Gnumeric.csv - Gnumeric"
                                System.Diagnostics.Process.Start("C:\Program Files (x86)\Gnumeric\1.10.16\bin\gnumeric.exe", "C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results_Gnumeric.csv")
                                ' Start Timer2 to monitor for Gnumeric window closing. When it closes Timer2 will enable the Export button
                                Timer2.Enabled = True
                            Else
                                MsgBox("- Dealt_Hand_Results_Gnumeric.csv - File Not Found")
                            End If

                        Else
                            MsgBox("Gnumeric Spreadsheet program not found")
                        End If
                    End If
                Else
                    ' This branch checks that the original file exists but then opens only its
                    ' folder, not the file.
                    If My.Computer.FileSystem.FileExists("C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results.csv") Then
                        Dim file1 As String = "Explorer.exe"
                        ' Path.Combine yields C:\BlackjackAnalyst\Dealt_Hand_Data. Chr(34) wraps
                        ' it in double quotes so Explorer receives it as a single argument.
                        Dim argument2 As String = Chr(34) & System.IO.Path.Combine("C:\", "BlackjackAnalyst\Dealt_Hand_Data") & Chr(34)
                        Process.Start(file1, argument2)
                    Else
                        MsgBox("- Dealt_Hand_Results.csv - File Not Found")
                    End If
                End If

            Else
                ' Uses the same launch logic as the dealt-hand branch, with the session file and
                ' its window title.
                If Form16.UseGnumericSS.Checked = True Then
                    ' is Gnumeric loaded on user drive
                    If My.Computer.FileSystem.FileExists("C:\Program Files\Gnumeric\1.10.16\bin\gnumeric.exe") Then
                        If My.Computer.FileSystem.FileExists("C:\BlackjackAnalyst\Session_Data\Session_Results_Gnumeric.csv") Then
                            GnumericWindowTitle = "Session_Results_Gnumeric.csv - Gnumeric"
                            System.Diagnostics.Process.Start("C:\Program Files\Gnumeric\1.10.16\bin\gnumeric.exe", "C:\BlackjackAnalyst\Session_Data\Session_Results_Gnumeric.csv")
                            ' Start Timer2 to monitor for Gnumeric window closing. When it closes Timer2 will enable the Export button
                            Timer2.Enabled = True
                        Else
                            MsgBox("- Session_Results_Gnumeric.csv - File Not Found")
                        End If
                    Else
                        If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Gnumeric\1.10.16\bin\gnumeric.exe") Then
                            ' is Gnumeric loaded into Programs(x86) on user drive
                            If My.Computer.FileSystem.FileExists("C:\BlackjackAnalyst\Session_Data\Session_Results_Gnumeric.csv") Then
                                GnumericWindowTitle = "Session_Results_Gnumeric.csv - Gnumeric"
                                System.Diagnostics.Process.Start("C:\Program Files (x86)\Gnumeric\1.10.16\bin\gnumeric.exe", "C:\BlackjackAnalyst\Session_Data\Session_Results_Gnumeric.csv")
                                ' Start Timer2 to monitor for Gnumeric window closing. When it closes Timer2 will enable the Export button
                                Timer2.Enabled = True
                            Else
                                MsgBox("- Session_Results_Gnumeric.csv - File Not Found")
                            End If

                        Else
                            MsgBox("Gnumeric Spreadsheet program not found")
                        End If
                    End If
                Else
                    If My.Computer.FileSystem.FileExists("C:\BlackjackAnalyst\Session_Data\Session_Results.csv") Then
                        Dim file1 As String = "Explorer.exe"
                        Dim argument2 As String = Chr(34) & System.IO.Path.Combine("C:\", "BlackjackAnalyst\Session_Data") & Chr(34)
                        Process.Start(file1, argument2)
                    Else
                        MsgBox("- Session_Results.csv - File Not Found")
                    End If
                End If
            End If
        End If
        ' Runs on every path, including when the dialog response is not "OK".
        Button1.Focus()

    End Sub

    ''' <summary>
    ''' Enabled only by the export handler, right after it launches the spreadsheet.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        'Timer2 fires every 1 second and searches for the Gnumeric Spreadsheet window. When it
        ' is no longer detected, it will enable the Export button
        Cursor.Current = Cursors.AppStarting
        ' The button is set to disabled and magenta again on every tick while the handler waits
        ' for the window.
        ExportDataButton.Enabled = False
        ExportDataButton.Text = "Export in Progress"
        ExportDataButton.BackColor = Color.Magenta

        ' Static keeps this flag between ticks. It records that the window was found at least
        ' once, so a tick that runs before the spreadsheet window appears does not re-enable the
        ' button.
        Static GnumericSeen As Boolean
        ' The "0" seed lets the process scan run at least once. The While repeats only when the
        ' last scanned title is "0".
        Dim WindowTitle As String = "0"
        While WindowTitle = "0"
            ' The ListView is cleared and refilled with every process's main window title on each
            ' pass.
            ListView1.Items.Clear()
            Dim CurrentProcess As System.Diagnostics.Process
            For Each CurrentProcess In System.Diagnostics.Process.GetProcesses(My.Computer.Name)
                ' Reading a process's properties can raise an error. With this in place, execution
                ' continues at the next statement instead of leaving the handler.
                On Error Resume Next
                ListView1.Items.Add(CurrentProcess.MainWindowTitle)
                ' watch for the Gnumeric spreadsheet window. While it is open, note it and break out of the loop;
                ' once it has been seen and then closes, return Export button to normal function and disable the timer function
                WindowTitle = CurrentProcess.MainWindowTitle
                If WindowTitle = GnumericWindowTitle Then
                    GnumericSeen = True
                    ' Leaves the handler with the button still disabled. The timer keeps ticking
                    ' until a scan no longer finds the title.
                    Exit Sub
                End If
            Next
        End While
        ' Reached only when no process showed the title. If the window was never seen, nothing
        ' changes and polling continues.
        If GnumericSeen Then
            ' Cleared so that the next export starts as not yet seen.
            GnumericSeen = False
            Timer2.Enabled = False
            ExportDataButton.Enabled = True
            ExportDataButton.Text = "Export Results"
            ExportDataButton.BackColor = Color.Pink
        End If

    End Sub

    Private Sub ExportDataButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportDataButton.MouseHover
        ExportDataButton.BackColor = Color.Salmon
    End Sub

    Private Sub ExportDataButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportDataButton.MouseLeave
        ExportDataButton.BackColor = Color.Pink
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' HandsPerSessionMax takes the hands-per-session value as it stands before the clamp
        ' below.
        HandsPerSessionMax = CInt(HandsPerSessionUpDown.Value)
        ' Keep the HandsPerSession field from exceeding the number of SimRuns
        If NumericUpDown2.Value < HandsPerSessionUpDown.Value Then
            ' Setting this Value raises HandsPerSessionUpDown_ValueChanged, whose own check then
            ' finds nothing to change.
            HandsPerSessionUpDown.Value = NumericUpDown2.Value
        End If
        ' SimulationLimit follows the spinner on every change, including changes made by code.
        SimulationLimit = CInt(NumericUpDown2.Value)

    End Sub

    ''' <summary>
    ''' Performs the matching check when hands per session is edited directly. For example, with a
    ''' run count of 500, an entry of 800 is set back to 500. That assignment raises this handler
    ''' again, but the second call sees equal values and stops.
    ''' </summary>
    Private Sub HandsPerSessionUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HandsPerSessionUpDown.ValueChanged
        ' Keep the HandsPerSession field from exceeding the number of SimRuns
        If HandsPerSessionUpDown.Value > NumericUpDown2.Value Then
            HandsPerSessionUpDown.Value = NumericUpDown2.Value
        End If
    End Sub

    ''' <summary>
    ''' Wired to both MouseHover and MouseLeave. Unless Form10 has focus, it moves focus to the
    ''' track bar when that is enabled, and to Label10 otherwise.
    ''' </summary>
    Private Sub SessionsPanel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles SessionsPanel.MouseLeave, SessionsPanel.MouseHover
        If Form10.Focused = False Then
            If TrackBar1.Enabled = True Then
                TrackBar1.Focus()
            Else
                Label10.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The session and hand graph buttons act as a pair of tabs. The active button is disabled, 30
    ''' high and sits on an 8-pixel steel-blue strip. The inactive one is enabled, 25 high and has a
    ''' 5-pixel lavender strip.
    ''' </summary>
    Private Sub SessionBalancesGraphButton_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SessionBalancesGraphButton.Click
        SessionGraphPanel.Visible = True
        GraphUIPanel.Visible = True
        Panel7.Visible = False
        SessionBalancesGraphButton.Enabled = False
        SessionBalancesGraphButton.BackColor = Color.LightSteelBlue
        Panel21.Visible = True
        Panel21.BringToFront()
        Panel21.Height = 8
        SessionBalancesGraphButton.Height = 30

        Panel21.BackColor = Color.LightSteelBlue
        HandBalancesGraphButton.Enabled = True
        HandBalancesGraphButton.BackColor = Color.MistyRose
        Panel20.Height = 5
        HandBalancesGraphButton.Height = 25
        Panel20.BackColor = Color.Lavender
    End Sub

    ''' <summary>
    ''' Mirrors SessionBalancesGraphButton_Click1 with the roles swapped, showing Panel7 in place of
    ''' SessionGraphPanel.
    ''' </summary>
    Private Sub HandBalancesGraphButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HandBalancesGraphButton.Click
        Panel7.Visible = True
        GraphUIPanel.Visible = True
        SessionGraphPanel.Visible = False
        HandBalancesGraphButton.Enabled = False
        HandBalancesGraphButton.BackColor = Color.LightSteelBlue
        Panel20.Visible = True
        Panel20.BringToFront()
        Panel20.Height = 8
        HandBalancesGraphButton.Height = 30

        Panel20.BackColor = Color.LightSteelBlue
        SessionBalancesGraphButton.Enabled = True
        SessionBalancesGraphButton.BackColor = Color.MistyRose
        Panel21.Height = 5
        SessionBalancesGraphButton.Height = 25
        Panel21.BackColor = Color.Lavender
    End Sub

    Private Sub GraphAfterRun_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphAfterRun.CheckedChanged
        ' Changes are ignored while InitialStart is 2 or less.
        If InitialStart > 2 Then
            If GraphAfterRun.Checked = True Then
                ' When checked, both limits rise to 1,000,000 and every stop-condition check box
                ' is cleared and locked.
                NumericUpDown2.Maximum = 1000000
                HandsPerSessionUpDown.Maximum = 1000000
                SessionEndStopCheckBox.Checked = False
                SessionEndStopCheckBox.Enabled = False
                RunCntReachedCheckBox.Checked = False
                RunCntReachedCheckBox.Enabled = False
                CheckBox2.Checked = False
                CheckBox3.Checked = False
                CheckBox4.Checked = False
                CheckBox5.Checked = False
                CheckBox6.Checked = False
                CheckBox2.Enabled = False
                CheckBox3.Enabled = False
                CheckBox4.Enabled = False
                CheckBox5.Enabled = False
                CheckBox6.Enabled = False
            Else
                ' When unchecked, a run count above 100,000 is cut to 100,000. Hands per session
                ' is lowered first if it also exceeds 100,000. Setting NumericUpDown2.Value raises
                ' its ValueChanged handler, which updates SimulationLimit.
                If NumericUpDown2.Value > 100000 Then
                    If HandsPerSessionUpDown.Value > 100000 Then
                        HandsPerSessionUpDown.Value = 100000
                        HandsPerSessionUpDown.Maximum = 100000
                    End If
                    NumericUpDown2.Value = 100000
                    NumericUpDown2.Maximum = 100000
                End If
                ' The maximums are reset to 100,000 on every uncheck, even when the values were
                ' already in range.
                NumericUpDown2.Maximum = 100000
                HandsPerSessionUpDown.Maximum = 100000
                SessionEndStopCheckBox.Enabled = True
                RunCntReachedCheckBox.Enabled = True
                CheckBox2.Enabled = True
                CheckBox3.Enabled = True
                CheckBox5.Enabled = True
                ' CheckBox4 and CheckBox6 stay disabled while any of these three strategy options
                ' is selected. The other boxes are re-enabled but remain unchecked.
                If RadioButton4.Checked = True Or BalanceDevStratRadioButton.Checked = True _
                                                                                Or LongRunPreSetBetStrategy.Checked = True Then
                    CheckBox4.Enabled = False
                    CheckBox6.Enabled = False
                Else
                    CheckBox4.Enabled = True
                    CheckBox6.Enabled = True
                End If
            End If
        End If
    End Sub

    Private Sub ExportQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportQuestion.Click
        ' The export help opens only after a simulation has stopped or completed. Otherwise the
        ' click only moves focus.
        If SimStop = "Yes" Or SimComplete = "Yes" Then
            ' The other help panels and the hover tip are hidden so that only the export help
            ' shows inside Panel4.
            HelpTipExport.Visible = False
            BetStrategyHelpPanel.Visible = False
            DelayHelpPanel.Visible = False
            ModeHelpPanel.Visible = False
            SessionsHelpPanel.Visible = False
            GraphOptionsHelpPanel.Visible = False
            ExportResultsHelpPanel.Visible = True
            Panel4.BringToFront()
            Panel4.Visible = True
        End If
        Label10.Focus()
    End Sub

    Private Sub ExportQuestion_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportQuestion.MouseHover
        ' The hover tip appears only while the full export help is closed.
        If ExportResultsHelpPanel.Visible = False Then
            ExportQuestion.FlatAppearance.BorderColor = Color.Black
            HelpTipExport.Visible = True
        End If
    End Sub

    Private Sub ExportQuestion_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportQuestion.MouseLeave
        ExportQuestion.FlatAppearance.BorderColor = Color.Lavender
        HelpTipExport.Visible = False
    End Sub

    Private Sub ExportResultsHelpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportResultsHelpClose.Click
        ExportResultsHelpPanel.Visible = False
        Panel4.Visible = False
    End Sub

    Private Sub ExportResultsHelpClose_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportResultsHelpClose.MouseHover
        ExportResultsHelpClose.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub ExportResultsHelpClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportResultsHelpClose.MouseLeave
        ExportResultsHelpClose.BorderStyle = BorderStyle.None
    End Sub

    Private Sub RepeatSequenceCards_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepeatSequenceCards.Click
        TrackBar1.Focus()
        ' ShuffleOptionOKd is set to "No" and Label57 is disabled before Form17 is shown modally.
        ' This handler does not touch either of them afterwards.
        ShuffleOptionOKd = "No"
        Label57.Enabled = False
        Form17.ShowDialog()
    End Sub

    Private Sub GenInstructionsToolStripMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenInstructionsToolStripMenu.Click
        HelpOnStartPanel.Visible = True
    End Sub

    Private Sub SessionPGNumUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SessionPGNumUpDown.ValueChanged
        ' This value is stored as a Double. The other session spinners below convert with CInt,
        ' which rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4.
        INCRGOAL = CDbl(SessionPGNumUpDown.Value)

    End Sub

    Private Sub SessionLLNumUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SessionLLNumUpDown.ValueChanged
        LOSSLIMITINCR = CInt(SessionLLNumUpDown.Value)
    End Sub

    Private Sub SessionMaxLRunCntUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SessionMaxLRunCntUpDown.ValueChanged
        MaxLRunCnt = CInt(SessionMaxLRunCntUpDown.Value)
    End Sub

    Private Sub SessionMaxGRunCntUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SessionMaxGRunCntUpDown.ValueChanged
        MaxGRunCnt = CInt(SessionMaxGRunCntUpDown.Value)
    End Sub

    ''' <summary>
    ''' Shared by the menu item and the toolbar button. It passes a web address to Process.Start,
    ''' which opens it through the system's default handler.
    ''' </summary>
    Private Sub ToolStripBuyButton_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpgradeToolStripMenu.Click, ToolStripBuyButton.Click
        System.Diagnostics.Process.Start("http://www.simvendor.example/analyze.htm")
    End Sub
End Class
