' Declares three labels for this form and, when the form's Load event fires, sets FormLoaded to
' the string "Yes".
Option Explicit On

Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Math
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label

#Region "FREQUENTLY NEEDED SUBROUTINES"


    ''' <summary>
    ''' Handles the base form's Load event, which runs before the form is first displayed.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        FormLoaded = "Yes"

        Exit Sub


    End Sub

#End Region


End Class
