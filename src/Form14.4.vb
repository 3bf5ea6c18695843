' Prepares the simulation form when it loads and when it is first shown. Load sets shared flags
' and checks for a Gnumeric install to set Form16's spreadsheet options. It then sets default
' picks on Form2, loads the default strategy file into PlayStrategy and StrategyColor, and runs
' the rule-based setup steps. SETbasicRULESlabels copies the BasicRule strings into matching
' labels on five forms, so the strings must be set before it runs. The Shown handler tries to open
' the two result CSV files exclusively, creates their folders when that fails, and sets the
' startup flags and the help panel.
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    Private Sub Form14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        CriticalError = "No"

        ShufflesRandomized = "Yes"

        SimFormShownFirstTime = "Yes"

        Dim GnumericFile As Boolean

        ' The Program Files path is checked first, then the Program Files (x86) path, both for
        ' version 1.10.16.
        GnumericFile = My.Computer.FileSystem.FileExists("C:\Program Files\Gnumeric\1.10.16\bin\gnumeric.exe")
        If GnumericFile = True Then
            GnumericInstalled = "Yes"
        Else
            GnumericFile = My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Gnumeric\1.10.16\bin\gnumeric.exe")
            If GnumericFile = True Then
                GnumericInstalled = "Yes"
            Else
                ' Only when neither path exists is the Gnumeric choice on Form16 unchecked and
                ' disabled, the other spreadsheet option checked, and a notice shown in Label3.
                GnumericInstalled = "No"
                Form16.UseGnumericSS.Checked = False
                Form16.UseOtherSS.Checked = True
                Form16.UseGnumericSS.Enabled = False
                Form16.Label3.Visible = True
                Form16.Label3.Text = "Gnumeric Spreadsheet program not found"
            End If
        End If

        ' On both charts, Series2 is drawn as a FastLine series and kept out of the legend.
        Chart2.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.FastLine
        Chart2.Series("Series2").IsVisibleInLegend = False
        SessionBalancesChart.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.FastLine
        SessionBalancesChart.Series("Series2").IsVisibleInLegend = False

        ResetSimulation = "Yes"

        InsuranceAll = "No"
        ' The index picks Items(5) and Items(4) need the boxes to already hold at least six and
        ' five items, or an ArgumentOutOfRangeException is raised.
        Form2.ComboBox1.Text = Form2.ComboBox1.Items(5).ToString
        Form2.ComboBox2.Text = Form2.ComboBox2.Items(4).ToString
        Form2.PlayerCard1SelectBox.Text = Form2.PlayerCard1SelectBox.Items(0).ToString
        Form2.PlayerCard2SelectBox.Text = Form2.PlayerCard2SelectBox.Items(0).ToString
        Form2.DealerUpCardSelectBox.Text = Form2.DealerUpCardSelectBox.Items(0).ToString

        ' Order matters here: the strategy codes are loaded before PLAYstrategyTOarray and
        ' SETplaySTRATEGYperRULES run, the same order the menu handler uses.
        SETplayOPTIONSperRULES()

        'SET BASIC PLAY RULES FOR DISPLAY AND SIMULATION

        SETbasicRULESlabels()

        'LOAD DEFAULT RULES PLAY STRATEGY AND SET COLORS FOR 4DECK-DS17-PEEK-LATESURR

        LOADbasicSTRATEGY()

        PLAYstrategyTOarray()

        SETplaySTRATEGYperRULES()

    End Sub

    ''' <summary>
    ''' The rule summaries on Form3, Form4, Form5, Form9 and this form, from BasicRule1 to BasicRule12.
    ''' </summary>
    Friend Sub SETbasicRULESlabels()

        ' The label-to-rule mapping is not in numeric order: InfoLab71 gets rule 6, InfoLab73 gets
        ' rule 5 and InfoLab75 gets rule 1, and the same mapping is repeated for each form.
        Form3.InfoLab71.Text = BasicRule6
        Form3.InfoLab72.Text = BasicRule7
        Form3.InfoLab73.Text = BasicRule5
        ' The comparison is against the exact string "Yes". In any other case the label is set to
        ' an empty string, so text from an earlier rule set does not stay on screen.
        If Surrender = "Yes" Then
            Form3.InfoLab74.Text = BasicRule11
        Else
            Form3.InfoLab74.Text = ""
        End If
        Form3.InfoLab75.Text = BasicRule1
        Form3.InfoLab76.Text = BasicRule3
        Form3.InfoLab77.Text = BasicRule2
        Form3.InfoLab78.Text = BasicRule4
        Form3.InfoLab79.Text = BasicRule8
        ' When MaxNumberSplits is 0, both labels that would show BasicRule9 and BasicRule10 are
        ' blanked together.
        If MaxNumberSplits = 0 Then
            Form3.InfoLab80.Text = ""
            Form3.InfoLab91.Text = ""
        Else
            Form3.InfoLab80.Text = BasicRule9
            Form3.InfoLab91.Text = BasicRule10
        End If

        Form3.InfoLab92.Text = BasicRule12

        Form4.InfoLab71.Text = BasicRule6
        Form4.InfoLab72.Text = BasicRule7
        Form4.InfoLab73.Text = BasicRule5
        If Surrender = "Yes" Then
            Form4.InfoLab74.Text = BasicRule11
        Else
            Form4.InfoLab74.Text = ""
        End If
        Form4.InfoLab75.Text = BasicRule1
        Form4.InfoLab76.Text = BasicRule3
        Form4.InfoLab77.Text = BasicRule2
        Form4.InfoLab78.Text = BasicRule4
        Form4.InfoLab79.Text = BasicRule8
        If MaxNumberSplits = 0 Then
            Form4.InfoLab80.Text = ""
            Form4.InfoLab91.Text = ""
        Else
            Form4.InfoLab80.Text = BasicRule9
            Form4.InfoLab91.Text = BasicRule10
        End If
        Form4.InfoLab92.Text = BasicRule12

        Form5.InfoLab71.Text = BasicRule6
        Form5.InfoLab72.Text = BasicRule7
        Form5.InfoLab73.Text = BasicRule5
        If Surrender = "Yes" Then
            Form5.InfoLab74.Text = BasicRule11
        Else
            Form5.InfoLab74.Text = ""
        End If
        Form5.InfoLab75.Text = BasicRule1
        Form5.InfoLab76.Text = BasicRule3
        Form5.InfoLab77.Text = BasicRule2
        Form5.InfoLab78.Text = BasicRule4
        Form5.InfoLab79.Text = BasicRule8
        If MaxNumberSplits = 0 Then
            Form5.InfoLab80.Text = ""
            Form5.InfoLab91.Text = ""
        Else
            Form5.InfoLab80.Text = BasicRule9
            Form5.InfoLab91.Text = BasicRule10
        End If
        Form5.InfoLab92.Text = BasicRule12

        InfoLab71.Text = BasicRule6
        InfoLab72.Text = BasicRule7
        InfoLab73.Text = BasicRule5
        If Surrender = "Yes" Then
            InfoLab74.Text = BasicRule11
        Else
            InfoLab74.Text = ""
        End If
        InfoLab75.Text = BasicRule1
        InfoLab76.Text = BasicRule3
        InfoLab77.Text = BasicRule2
        InfoLab78.Text = BasicRule4
        InfoLab79.Text = BasicRule8
        If MaxNumberSplits = 0 Then
            InfoLab80.Text = ""
            InfoLab91.Text = ""
        Else
            InfoLab80.Text = BasicRule9
            InfoLab91.Text = BasicRule10
        End If
        ' On this form, BasicRule12 goes to InfoLab95 rather than InfoLab92 as on the other four
        ' forms.
        InfoLab95.Text = BasicRule12

        Form9.InfoLab71.Text = BasicRule6
        Form9.InfoLab72.Text = BasicRule7
        Form9.InfoLab73.Text = BasicRule5
        If Surrender = "Yes" Then
            Form9.InfoLab74.Text = BasicRule11
        Else
            Form9.InfoLab74.Text = ""
        End If
        Form9.InfoLab75.Text = BasicRule1
        Form9.InfoLab76.Text = BasicRule3
        Form9.InfoLab77.Text = BasicRule2
        Form9.InfoLab78.Text = BasicRule4
        Form9.InfoLab79.Text = BasicRule8
        If MaxNumberSplits = 0 Then
            Form9.InfoLab80.Text = ""
            Form9.InfoLab91.Text = ""
        Else
            Form9.InfoLab80.Text = BasicRule9
            Form9.InfoLab91.Text = BasicRule10
        End If
        Form9.InfoLab92.Text = BasicRule12

    End Sub

    ''' <summary>
    ''' Reads the default play strategy, basic strategy for the default rules, into PlayStrategy.
    ''' </summary>
    Private Sub LOADbasicSTRATEGY()

        Dim DS17strategy As System.IO.StreamReader
        ' The name resolves against the program's folder, whatever the process's current working
        ' directory is. Each line holds one strategy code.
        DS17strategy = New System.IO.StreamReader(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "4Deck-DS17-Peek-LateSurr.txt"))
        Dim SR As Integer
        ' Exactly 1110 lines are read, into indexes 0 to 1109. If the file is shorter, ReadLine
        ' returns Nothing for the remaining lines, and those entries fall through to Wheat.
        For SR = 0 To 1109

            PlayStrategy(SR) = DS17strategy.ReadLine

            ' Each code gets a fixed colour. Any text other than the four single letters, such as
            ' a blank line, gets Wheat.
            If PlayStrategy(SR) = "H" Then
                StrategyColor(SR) = Color.LimeGreen

            ElseIf PlayStrategy(SR) = "D" Then
                StrategyColor(SR) = Color.LightBlue

            ElseIf PlayStrategy(SR) = "S" Then
                StrategyColor(SR) = Color.Crimson

            ElseIf PlayStrategy(SR) = "P" Then
                StrategyColor(SR) = Color.Orchid

            Else
                StrategyColor(SR) = Color.Wheat
            End If

        Next

        DS17strategy.Close()

        ' Indexes 1144 to 1163, which is 20 entries, are always set to "S" and crimson, whatever
        ' the file holds. Indexes 1110 to 1143 are not touched by this method.
        For SR = 1144 To 1163
            PlayStrategy(SR) = "S"
            StrategyColor(SR) = Color.Crimson
        Next

    End Sub

    Private Sub SetBasicStrategyMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBasicStrategyMenu.Click, BasicStrategyToolStrip1.Click

        LOADbasicSTRATEGY()
        ' The 34 entries from 1110 to 1143 are reset after reloading. At startup, Load does not
        ' clear them, so they keep whatever they held before.
        Array.Clear(PlayStrategy, 1110, 34)     'no insurance
        PLAYstrategyTOarray()
        SETplaySTRATEGYperRULES()
        ' The simulation is marked for reset, as Load does.
        ResetSimulation = "Yes"

        PlayStrategyCurrent = "Basic Play Strategy"
        Label37.Text = "CURRENT SETUP: " & PlayStrategyCurrent

    End Sub

    Private Sub Form14_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Each Try opens the file for read/write with a read/write lock and closes it at once. On
        ' any failure, the Catch creates the folder, which does nothing if the folder already
        ' exists, and leaves CriticalError as "No".
        If CriticalError = "No" Then    ' TEST IF CRITICAL FILE IS NOT FOUND OR CORRUPTED

            Try
                Dim fn As Short = FreeFile()
                FileOpen(fn, "C:\BlackjackAnalyst\Dealt_Hand_Data\Dealt_Hand_Results.csv", OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
                FileClose(fn)
            Catch ex As Exception
                My.Computer.FileSystem.CreateDirectory("C:\BlackjackAnalyst\Dealt_Hand_Data")
                CriticalError = "No"
            End Try

            Try
                Dim fn As Short = FreeFile()
                FileOpen(fn, "C:\BlackjackAnalyst\Session_Data\Session_Results.csv", OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
                FileClose(fn)
            Catch ex As Exception
                My.Computer.FileSystem.CreateDirectory("C:\BlackjackAnalyst\Session_Data")
                CriticalError = "No"
            End Try

        End If

        ' The form takes its position from the shared NextFormLocation.
        Location = NextFormLocation

        ToStrategyPageFirstTime = "Yes"

        SimStop = "Yes"

        MessageResponse2 = "No"

        ' This label text replaces anything set earlier. Choosing the basic strategy menu later
        ' changes it to "Basic Play Strategy".
        PlayStrategyCurrent = "Default Rules and Basic Play Strategy"
        Label37.Text = "CURRENT SETUP: " & PlayStrategyCurrent

        TrackBar1.Focus()

        ' CheckBox1 is always the opposite of GenInstruction: when the help panel is visible, the
        ' box is unchecked.
        If My.Settings.GenInstruction = True Then           'SET INSTRUCTIONS MESSAGE
            HelpOnStartPanel.Visible = True
            CheckBox1.Checked = False
        Else
            HelpOnStartPanel.Visible = False
            CheckBox1.Checked = True
        End If

    End Sub

End Class
