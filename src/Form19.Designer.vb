<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form19
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonFinished As System.Windows.Forms.Button
    Friend WithEvents FinishedTip As System.Windows.Forms.Label
    Friend WithEvents ResetTip As System.Windows.Forms.Label
    Friend WithEvents CancelTip As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Question1 As System.Windows.Forms.Button
    Friend WithEvents BankrollForm19UpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents HelpTip1 As System.Windows.Forms.Label
    Friend WithEvents InitialBetUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonGuide As System.Windows.Forms.Button
    Friend WithEvents DeviationUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialBetUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DeviationUpDownNeg12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NewSession2 As System.Windows.Forms.Label
    Friend WithEvents NewSessionNeg8 As System.Windows.Forms.Label
    Friend WithEvents NewSessionNeg7 As System.Windows.Forms.Label
    Friend WithEvents NewSessionNeg6 As System.Windows.Forms.Label
    Friend WithEvents NewSessionNeg5 As System.Windows.Forms.Label
    Friend WithEvents NewSessionNeg4 As System.Windows.Forms.Label
    Friend WithEvents NewSessionNeg3 As System.Windows.Forms.Label
    Friend WithEvents InitialBetUpDownNeg8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialBetUpDownNeg7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialBetUpDownNeg6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialBetUpDownNeg5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialBetUpDownNeg4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialBetUpDownNeg3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NewSessionNeg2 As System.Windows.Forms.Label
    Friend WithEvents InitialBetUpDownNeg2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialBetUpDownNeg1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NewSession8 As System.Windows.Forms.Label
    Friend WithEvents NewSession7 As System.Windows.Forms.Label
    Friend WithEvents NewSession6 As System.Windows.Forms.Label
    Friend WithEvents NewSession5 As System.Windows.Forms.Label
    Friend WithEvents NewSession4 As System.Windows.Forms.Label
    Friend WithEvents NewSession3 As System.Windows.Forms.Label
    Friend WithEvents InitialBetUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialBetUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialBetUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialBetUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialBetUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialBetUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Question1HelpPanel As System.Windows.Forms.Panel
    Friend WithEvents StartBetForm19UpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Question1Close As System.Windows.Forms.Label
    Friend WithEvents Question1Help As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
End Class
