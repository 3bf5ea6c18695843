Imports System.Reflection
Imports System.Windows.Forms
Imports Blackjack_Analyst

' Starts the program as My.Application does (Form12, the startup form) and pumps messages until
' Form14 is up. The default instances are the program's own (My.Forms), shared by all tests.
Public Module ProgramStart

    Public Function Run() As Form14
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim forms = Blackjack_Analyst.My.MyProject.Forms
        If Not forms.Form14.Visible Then forms.Form12.Show()
        Pump(Function() forms.Form14.Visible)
        Return forms.Form14
    End Function

    Public Sub Pump(ByVal done As Func(Of Boolean))
        Dim limit = DateTime.Now.AddSeconds(20)
        Do Until done() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ' Runs one of a form's own event handlers, as its control's event would.
    Public Sub Handler(ByVal target As Object, ByVal name As String)
        Dim t = target.GetType()
        Dim m = t.GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Do While m Is Nothing     'a private handler of a base class, such as StrategyPage's
            t = t.BaseType
            m = t.GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Loop
        Dim args = m.GetParameters()
        m.Invoke(target, New Object() {Nothing, If(args(1).ParameterType Is GetType(FormClosingEventArgs), New FormClosingEventArgs(CloseReason.UserClosing, False), EventArgs.Empty)})
    End Sub

    ' Answers the next showing of a (modal) dialog by running one of its handlers once it is up.
    Public Sub WhenShown(ByVal dialog As Form, ByVal name As String)
        Dim shown As EventHandler = Nothing
        shown = Sub(s, e)
                    If Not dialog.Visible Then Return
                    RemoveHandler dialog.VisibleChanged, shown
                    dialog.BeginInvoke(New Action(Sub() Handler(dialog, name)))
                End Sub
        AddHandler dialog.VisibleChanged, shown
    End Sub

End Module
