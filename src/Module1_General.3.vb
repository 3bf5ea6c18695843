' Maps a strategy letter to a display color, and settles the final decision for a dealt or split
' hand from its high and low totals. Both decision routines read the same module-level totals and
' write HXSTANDCOUNT and DECISION. They differ only in which doubled-hand helper they call.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Math
Imports Microsoft.VisualBasic.FileIO.FileSystem

Partial Module Module1_General

    Public ColorChange As System.Drawing.Color

    Public ColorCode As String

    ''' <summary>
    ''' Sets ColorChange from ColorCode; any code other than the six listed letters falls through to
    ''' Wheat.
    ''' </summary>
    Public Sub STRATEGYcolorCODE()

        If ColorCode = "H" Then
            ColorChange = Color.LimeGreen
        ElseIf ColorCode = "D" Then
            ColorChange = Color.LightBlue
        ElseIf ColorCode = "S" Then
            ColorChange = Color.Crimson
        ElseIf ColorCode = "P" Then
            ColorChange = Color.Orchid
        ElseIf ColorCode = "I" Then
            ColorChange = Color.Yellow
        ElseIf ColorCode = "-" Then
            ColorChange = Color.Beige
        Else
            ColorChange = Color.Wheat
        End If

    End Sub

    Public Sub SURRENDERdoubleDECIDEdealtHAND()

        If HXLOCOUNT > 21 And HXHICOUNT > 21 Then   'Bust if both counts are over 21
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "BUST"


        ElseIf HXHICOUNT > 17 And HXHICOUNT < 22 Then
            ' The high total is checked before the low one, so a hand valid both ways stands on
            ' the high total.
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"

        ElseIf HXLOCOUNT > 17 And HXLOCOUNT < 22 Then
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "STAND"

        Else
            ' Reaching here, at least one total is under 18, so HXHARDCOUNT is always set. The
            ' high total is preferred, e.g. high 25 and low 15 gives 15.
            If HXHICOUNT < 18 Then
                HXHARDCOUNT = HXHICOUNT
            ElseIf HXLOCOUNT < 18 Then                                'This is anything less than 18
                HXHARDCOUNT = HXLOCOUNT
            End If

            ' Only hard totals 9 through 17 consult the doubled-hand helper.
            If 8 < HXHARDCOUNT And HXHARDCOUNT < 18 Then
                SURRENDERorSTANDdealtDOUBLED()
            End If

            ' STRATEGY is read only after that helper returns. Any value other than S surrenders.
            If STRATEGY = "S" Then
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "STAND"
            Else
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
            End If

        End If

    End Sub


    ''' <summary>
    ''' Applies the same rules as the dealt-hand routine, except that totals 9 through 17 go to the
    ''' split-hand helper.
    ''' </summary>
    Public Sub SURRENDERdoubleDECIDEsplitHAND()

        If HXLOCOUNT > 21 And HXHICOUNT > 21 Then   'Bust if both counts are over 21
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "BUST"

        ElseIf HXHICOUNT > 17 And HXHICOUNT < 22 Then
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"

        ElseIf HXLOCOUNT > 17 And HXLOCOUNT < 22 Then
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "STAND"

        Else
            ' As above, at least one total is under 18 here, with the high total taking
            ' precedence.
            If HXHICOUNT < 18 Then
                HXHARDCOUNT = HXHICOUNT
            ElseIf HXLOCOUNT < 18 Then                                'This is anything less than 18
                HXHARDCOUNT = HXLOCOUNT
            End If

            If 8 < HXHARDCOUNT And HXHARDCOUNT < 18 Then
                SURRENDERorSTANDsplitDOUBLED()
            End If

            If STRATEGY = "S" Then
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "STAND"
            Else
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
            End If

        End If
    End Sub

End Module
