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

End Module
