Imports System.IO
Imports System.Windows.Forms
Imports Blackjack_Analyst
Imports Xunit

Public Class SetupTests

    Private Const Slot As Integer = 50

    ' The save / import dialog answered as a user does: a slot, a description for a save, then its
    ' Save or Import button; the message that follows is answered "OK".
    Private Shared Sub ChooseSlot(ByVal description As String)
        Dim dialog = Forms.Form8
        ProgramStart.WhenShown(dialog,
            Sub()
                dialog.ListBox1.SelectedIndex = Slot - 1
                If description <> "" Then dialog.TextBox1.Text = description
                Answer(Function() Forms.Form11.Button1)
                dialog.Button1.PerformClick()
            End Sub)
    End Sub

    ' Form11's next showing answered by one of its buttons.
    Private Shared Sub Answer(ByVal button As Func(Of Button))
        ProgramStart.WhenShown(Forms.Form11, Sub() button().PerformClick())
    End Sub

    ' Save from the File menu, change a rule, a strategy cell, a bet strategy page and the bet
    ' strategy, play some hands, then import the setup back: all of it returns, applied, with its
    ' description shown, for a new simulation.
    <Fact>
    Public Sub SaveThenImportBringsTheSetupBack()
        Dim main = ProgramStart.Run()
        Dim cell = PlayStrategy(100)
        Dim deviation = Forms.Form19.DeviationUpDown1.Value
        Dim current = PlayStrategyCurrent
        Try
            ChooseSlot("Test setup")
            main.SaveMenu.PerformClick()
            Assert.Equal("Save", SaveOrImport)

            ProgramStart.SetRules(Sub() Forms.Form2.RadioButton18.Checked = True)
            ProgramStart.OpenClickLeave(main.DealtHandMenu, Forms.Form3, Forms.Form3.ButtonFinished, 100)
            Forms.Form19.DeviationUpDown1.Value = deviation + 4
            main.RadioButton4.Checked = True
            ProgramStart.TestRun(5)
            Assert.NotEqual(cell, PlayStrategy(100))

            ChooseSlot("")
            main.ImportMenu.PerformClick()

            Assert.Equal("Import", SaveOrImport)
            Assert.True(Forms.Form2.RadioButton17.Checked)
            Assert.Equal("Yes", DealerStand17)
            Assert.Equal(cell, PlayStrategy(100))
            Assert.Equal(deviation, Forms.Form19.DeviationUpDown1.Value)
            Assert.Equal(deviation, Forms.Form19.DeviationUpDown2.Value)
            Assert.True(main.RadioButton3.Checked)
            Assert.Equal("CURRENT SETUP: Test setup", main.Label37.Text)
            Assert.Equal(1, HANDNU)
            Assert.Equal("CalcOnResult", BetStrategyToUse)
        Finally
            main.SetBasicStrategyMenu.PerformClick()
            ProgramStart.SetRules(Sub() Forms.Form2.RadioButton17.Checked = True)
            Forms.Form19.DeviationUpDown1.Value = deviation
            main.RadioButton3.Checked = True
            PlayStrategyCurrent = current
            main.Label37.Text = "CURRENT SETUP: " & current
            File.Delete(SetupFile(Slot))
        End Try
    End Sub

    ' Exit from the File menu, each answer that keeps the window: "Return"; "Save..." then Cancel in
    ' the save dialog (nothing saved, no second prompt); "Save..." then Save, and "OK" to "Return to
    ' Analyst?".
    <Fact>
    Public Sub ExitAnswersThatKeepTheWindow()
        Dim main = ProgramStart.Run()
        Dim current = PlayStrategyCurrent
        Dim prompts = 0
        Dim count As EventHandler = Sub(s, a) If Forms.Form11.Visible Then prompts += 1
        AddHandler Forms.Form11.VisibleChanged, count
        Try
            Answer(Function() Forms.Form11.Button3)
            main.ExitMenu.PerformClick()
            Assert.True(main.Visible)
            Assert.Equal("Return", MessageResponse)

            Answer(Function() Forms.Form11.Button1)
            ProgramStart.WhenShown(Forms.Form8, AddressOf Forms.Form8.Button2.PerformClick)
            main.ExitMenu.PerformClick()
            Assert.True(main.Visible)
            Assert.Equal("", SaveOrImport)
            Assert.Equal(2, prompts)

            Answer(Function() Forms.Form11.Button1)
            ChooseSlot("Saved on exit")
            main.ExitMenu.PerformClick()
            Assert.True(main.Visible)
            Assert.Equal(4, prompts)
            Assert.Equal("Description=Saved on exit", File.ReadAllLines(SetupFile(Slot))(0))
        Finally
            RemoveHandler Forms.Form11.VisibleChanged, count
            PlayStrategyCurrent = current
            main.Label37.Text = "CURRENT SETUP: " & current
            File.Delete(SetupFile(Slot))
        End Try
    End Sub

    ' Exit answered "Exit": the window closes. The program then starts again for the other tests.
    <Fact>
    Public Sub ExitAnsweredExitClosesTheWindow()
        Dim main = ProgramStart.Run()
        Answer(Function() Forms.Form11.Button2)
        main.ExitMenu.PerformClick()

        Assert.False(main.Visible)
        Assert.True(main.IsDisposed)
        Assert.True(ProgramStart.Run().Visible)
    End Sub

End Class
