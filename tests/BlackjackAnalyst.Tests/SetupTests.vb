Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Blackjack_Analyst
Imports Xunit

Public Class SetupTests

    Private Const Slot As Integer = 50

    ' Answers the next showing of a dialog as a user would: makes the choices, then runs one of its
    ' handlers (ProgramStart.WhenShown runs the handler alone).
    Private Shared Sub WhenShownChoose(ByVal dialog As Form, ByVal choose As Action, ByVal name As String)
        Dim shown As EventHandler = Nothing
        shown = Sub(s, e)
                    If Not dialog.Visible Then Return
                    RemoveHandler dialog.VisibleChanged, shown
                    dialog.BeginInvoke(New Action(Sub()
                                                      choose()
                                                      ProgramStart.Handler(dialog, name)
                                                  End Sub))
                End Sub
        AddHandler dialog.VisibleChanged, shown
    End Sub

    Private Shared Sub ChooseSlot(ByVal description As String)
        Dim dialog = Blackjack_Analyst.My.MyProject.Forms.Form8
        dialog.ListBox1.SelectedIndex = Slot - 1
        dialog.TextBox1.Text = description
    End Sub

    ' Runs Form14's own FormClosing handler with an args object kept here, and puts back the run
    ' counters it overwrites.
    Private Shared Function CloseMain(ByVal main As Form14) As FormClosingEventArgs
        Dim e As New FormClosingEventArgs(CloseReason.UserClosing, False)
        Dim counts = New Object() {SimStopCount, SimulationCount, HandCount, SimStop, BetStrategyUsing, CardSimulation}
        Try
            GetType(Form14).GetMethod("Form14_FormClosing", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main, New Object() {main, e})
        Finally
            SimStopCount = CInt(counts(0)) : SimulationCount = CInt(counts(1)) : HandCount = CInt(counts(2))
            SimStop = CStr(counts(3)) : BetStrategyUsing = CStr(counts(4)) : CardSimulation = CStr(counts(5))
        End Try
        Return e
    End Function

    ' Save from the File menu, change a rule, a strategy cell and the bet strategy pages, import the
    ' setup back: all of it returns, applied, with its description shown.
    <Fact>
    Public Sub SaveThenImportBringsTheSetupBack()
        Dim main = ProgramStart.Run()
        Dim forms = Blackjack_Analyst.My.MyProject.Forms
        Dim rules = forms.Form2
        Dim cell = PlayStrategy(100)
        Dim deviation = forms.Form19.DeviationUpDown1.Value
        Dim current = PlayStrategyCurrent
        Dim reset = ResetSimulation
        Try
            WhenShownChoose(forms.Form8, Sub() ChooseSlot("Test setup"), "Button1_Click")
            ProgramStart.WhenShown(forms.Form11, "Button1_Click")
            ProgramStart.Handler(main, "SaveMenu_Click")
            Assert.Equal("Save", SaveOrImport)

            rules.RadioButton18.Checked = True
            SETplayOPTIONSperRULES()
            PlayStrategy(100) = If(cell = "H", "S", "H")
            forms.Form19.DeviationUpDown1.Value = deviation + 4
            main.RadioButton4.Checked = True
            PlayStrategyCurrent = "changed"

            WhenShownChoose(forms.Form8, Sub() forms.Form8.ListBox1.SelectedIndex = Slot - 1, "Button1_Click")
            ProgramStart.WhenShown(forms.Form11, "Button1_Click")
            ProgramStart.Handler(main, "ImportMenu_Click")

            Assert.Equal("Import", SaveOrImport)
            Assert.True(rules.RadioButton17.Checked)
            Assert.Equal("Yes", DealerStand17)
            Assert.Equal(cell, PlayStrategy(100))
            Assert.Equal(deviation, forms.Form19.DeviationUpDown1.Value)
            Assert.Equal(deviation, forms.Form19.DeviationUpDown2.Value)
            Assert.True(main.RadioButton3.Checked)
            Assert.Equal("Test setup", PlayStrategyCurrent)
            Assert.Equal("CURRENT SETUP: Test setup", main.Label37.Text)
            Assert.Equal("Yes", ResetSimulation)
        Finally
            rules.RadioButton17.Checked = True
            PlayStrategy(100) = cell
            forms.Form19.DeviationUpDown1.Value = deviation
            main.RadioButton3.Checked = True
            SETplayOPTIONSperRULES()
            PLAYstrategyTOarray()
            SETplaySTRATEGYperRULES()
            PlayStrategyCurrent = current
            main.Label37.Text = "CURRENT SETUP: " & current
            ResetSimulation = reset
            File.Delete(SetupFile(Slot))
        End Try
    End Sub

    ' Exit, "Save...": the save dialog saves, and "OK" to "Return to Analyst?" keeps the window.
    <Fact>
    Public Sub ExitSaveThenReturnKeepsTheWindow()
        Dim main = ProgramStart.Run()
        Dim forms = Blackjack_Analyst.My.MyProject.Forms
        Dim current = PlayStrategyCurrent
        Try
            ProgramStart.WhenShown(forms.Form11, "Button1_Click")
            WhenShownChoose(forms.Form8, Sub()
                                             ChooseSlot("Saved on exit")
                                             ProgramStart.WhenShown(forms.Form11, "Button1_Click")
                                         End Sub, "Button1_Click")

            Dim e = CloseMain(main)

            Assert.True(e.Cancel)
            Assert.Equal("Save", SaveOrImport)
            Assert.Equal("Description=Saved on exit", File.ReadAllLines(SetupFile(Slot))(0))
        Finally
            PlayStrategyCurrent = current
            main.Label37.Text = "CURRENT SETUP: " & current
            File.Delete(SetupFile(Slot))
        End Try
    End Sub

    ' Exit, "Save...", then Cancel in the save dialog: nothing saved, the window stays, and no
    ' earlier save counts (SaveOrImport is reset when the dialog opens).
    <Fact>
    Public Sub ExitSaveCancelledKeepsTheWindow()
        Dim main = ProgramStart.Run()
        Dim forms = Blackjack_Analyst.My.MyProject.Forms
        Dim prompts = 0
        ' A second prompt (the after-save one) would be a fault: it is counted and answered "OK".
        Dim count As EventHandler = Sub(s, a)
                                        If Not forms.Form11.Visible Then Return
                                        prompts += 1
                                        If prompts > 1 Then forms.Form11.BeginInvoke(New Action(Sub() ProgramStart.Handler(forms.Form11, "Button1_Click")))
                                    End Sub
        AddHandler forms.Form11.VisibleChanged, count
        SaveOrImport = "Save"
        Try
            ProgramStart.WhenShown(forms.Form11, "Button1_Click")
            ProgramStart.WhenShown(forms.Form8, "Button2_Click")

            Dim e = CloseMain(main)

            Assert.True(e.Cancel)
            Assert.Equal("", SaveOrImport)
            Assert.Equal(1, prompts)
        Finally
            RemoveHandler forms.Form11.VisibleChanged, count
        End Try
    End Sub

    ' Exit, the third answer: the window stays and the save dialog does not open.
    <Fact>
    Public Sub ExitReturnKeepsTheWindow()
        Dim main = ProgramStart.Run()
        Dim forms = Blackjack_Analyst.My.MyProject.Forms
        Dim before = SaveOrImport
        SaveOrImport = "none"
        ProgramStart.WhenShown(forms.Form11, "Button3_Click")

        Dim e = CloseMain(main)

        Assert.True(e.Cancel)
        Assert.Equal("Return", MessageResponse)
        Assert.Equal("none", SaveOrImport)
        SaveOrImport = before
    End Sub

End Class
