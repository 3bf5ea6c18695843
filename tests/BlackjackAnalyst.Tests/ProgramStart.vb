Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms
Imports Blackjack_Analyst
Imports Xunit

' Starts the program as My.Application does (Form12, the startup form) and pumps messages until
' Form14 is up, then drives it as a user does. The default instances are the program's own
' (My.Forms), shared by all tests.
Public Module ProgramStart

    Friend ReadOnly Property Forms As Blackjack_Analyst.My.MyProject.MyForms = Blackjack_Analyst.My.MyProject.Forms

    Public Function Run() As Form14
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        If Not Forms.Form14.Visible Then Forms.Form12.Show()
        Pump(Function() Forms.Form14.Visible)
        Return Forms.Form14
    End Function

    Public Sub Pump(ByVal done As Func(Of Boolean))
        Dim limit = DateTime.Now.AddSeconds(20)
        Do Until done() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ' A mouse click on a control that has no PerformClick (a label, a grid cell): its Click event.
    Public Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ' What went wrong in answers: an exception, or a dialog left open (ended, so the test fails, not waits).
    Public ReadOnly Faults As New List(Of String)

    ' Answers the next showing of a (modal) dialog: runs answer inside its message loop once it is up.
    Public Sub WhenShown(ByVal dialog As Form, ByVal answer As Action)
        Dim shown As EventHandler = Nothing
        shown = Sub(s, e)
                    If Not dialog.Visible Then Return
                    RemoveHandler dialog.VisibleChanged, shown
                    dialog.BeginInvoke(
                        Sub()
                            dialog.DialogResult = DialogResult.None     'what an earlier showing ended with
                            Try
                                answer()
                            Catch ex As Exception
                                Faults.Add(dialog.Name & ": " & ex.Message)
                            End Try
                            If dialog.Visible And dialog.DialogResult = DialogResult.None Then
                                Faults.Add(dialog.Name & " was left open")
                                dialog.DialogResult = DialogResult.Cancel
                            End If
                        End Sub)
                End Sub
        AddHandler dialog.VisibleChanged, shown
    End Sub

    ' Clicks what opens a modal page, answers the page through its own controls, and returns when
    ' the page has ended.
    Public Sub Open(ByVal page As Form, ByVal click As Action, ByVal answer As Action)
        Dim answered = False
        Faults.Clear()
        WhenShown(page, Sub()
                            answered = True
                            answer()
                        End Sub)
        click()
        Assert.True(answered, page.Name & " was not shown")
        Assert.Empty(Faults)
    End Sub

    ' Game Rules from the main window's menu: change makes the choices on the page, then Finished
    ' and Form7's OK apply them.
    Public Sub SetRules(ByVal change As Action)
        Dim main = Run()
        Open(Forms.Form2, AddressOf main.GameRulesMenu.PerformClick,
            Sub()
                change()
                WhenShown(Forms.Form7, AddressOf Forms.Form7.ButtonOK.PerformClick)
                Forms.Form2.ButtonFinished.PerformClick()
            End Sub)
    End Sub

    ' A page from its menu item: choose makes the choices, then the named button ends the page.
    Public Sub Visit(ByVal page As Form, ByVal menu As ToolStripItem, ByVal choose As Action, ByVal button As String)
        Open(page, AddressOf menu.PerformClick,
            Sub()
                choose()
                CType(page.Controls.Find(button, True)(0), Button).PerformClick()
            End Sub)
    End Sub

    ' A play strategy page from its menu item: clicks the cells, then leaves by a button.
    Public Sub OpenClickLeave(ByVal menu As ToolStripItem, ByVal page As StrategyPage, ByVal leave As Button, ByVal ParamArray cells As Integer())
        Open(page, AddressOf menu.PerformClick,
            Sub()
                For Each index In cells
                    Click(page.Controls("GridPanel").Controls.OfType(Of StrategyCell)().First(Function(c) c.Index = index))
                Next
                leave.PerformClick()
            End Sub)
    End Sub

    ' A bet strategy page back to its defaults (Reset, Finished), and Calculated on Result.
    Public Sub ResetPage(ByVal page As Form, ByVal menu As ToolStripItem)
        Visit(page, menu, Sub() CType(page.Controls.Find("ButtonReset", True)(0), Button).PerformClick(), "ButtonFinished")
        Run().RadioButton3.Checked = True
    End Sub

    ' One dealt hand's result as the engine reports it to the bet strategy, then its next bet.
    Public Function NextBet(ByVal net As Double, ByVal sessionProgress As Double) As Double
        WLAmountNet = net
        BALANCE = BALANCE + net
        Progress = sessionProgress
        BETstrategyNEXT()
        Return BETHAND1
    End Function

    ' Start, then messages until the run has stopped or ended.
    Public Sub Start()
        Dim main = Run()
        main.Button1.PerformClick()
        Pump(Function() Not main.Timer1.Enabled)
        Assert.False(main.Timer1.Enabled)
    End Sub

    ' Reset, then a Test-mode run of the given hands; the rows of the dealt-hand file, in columns.
    Public Function TestRun(ByVal hands As Integer) As String()()
        Dim main = Run()
        main.Button6.PerformClick()
        main.RadioButton1.Checked = True
        main.NumericUpDown2.Value = hands
        Start()
        Return HandRows()
    End Function

    Public Function HandRows() As String()()
        Return IO.File.ReadAllLines(DealtHandResultsFile).Skip(1).Select(Function(l) l.Split(","c)).ToArray()
    End Function

End Module
