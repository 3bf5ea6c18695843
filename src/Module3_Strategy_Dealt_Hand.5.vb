Partial Module Module3_Strategy_Dealt_Hand

    ''' <summary>
    ''' Sets STRATEGY from a row of the play strategy table as the simulation plays it, against the
    ''' dealer up card. A letter that is not in Letters, the ones the caller handles, hits.
    ''' </summary>
    Private Sub TABLErowSTRATEGY(ByVal Block As Integer, ByVal Row As Integer, ByVal Letters As String)
        STRATEGY = PlayStrategyRun(Block + 10 * Row + DealerColumn())
        If Len(STRATEGY) <> 1 OrElse InStr(Letters, STRATEGY) = 0 Then STRATEGY = "H"
    End Sub

    ''' <summary>
    ''' Two-card decisions that the routines above do not cover (hard 8 to 11, soft hands, the other
    ''' pairs) and a split hand's first decision: STRATEGY ("H", "S", "D", "P" or "R") from the
    ''' table cell of the two cards. Block 0 is the dealt hand, 560 a split hand.
    ''' </summary>
    Public Sub TWOcardTABLEstrategy(ByVal Block As Integer, ByVal Card1 As Integer, ByVal Card2 As Integer)
        Dim FirstPair As Integer
        If Block = 0 Then FirstPair = 24 Else FirstPair = 23
        If Card1 = 1 And Card2 = 1 Then
            TABLErowSTRATEGY(Block, FirstPair + 9, "HSDPR")
        ElseIf Card1 = Card2 Then
            TABLErowSTRATEGY(Block, FirstPair + Card1 - 2, "HSDPR")
        ElseIf Card1 = 1 Or Card2 = 1 Then
            TABLErowSTRATEGY(Block, 13 + Card1 + Card2 - 1, "HSDR")
        Else
            TABLErowSTRATEGY(Block, Card1 + Card2 - 5, "HSDR")
        End If
    End Sub

    Public Sub HITorDDorSURhard67891011afterHIT()
        TABLErowSTRATEGY(340, HXHARDCOUNT - 6, "HDR")
    End Sub

    Public Sub HITorSTANDorSURhard121314151617afterHIT()
        TABLErowSTRATEGY(340, HXHARDCOUNT - 6, "HSR")
    End Sub

    Public Sub HITorSTANDorDDsoft171819afterHIT()
        TABLErowSTRATEGY(340, HXHICOUNT + 1, "HSD")
    End Sub

    Public Sub HITorDDsoft13141516afterHIT()
        TABLErowSTRATEGY(340, HXHICOUNT + 1, "HD")
    End Sub

    Public Sub SPLIThandHITorDDorSURhard67891011afterHIT()
        TABLErowSTRATEGY(890, HXHARDCOUNT - 6, "HDR")
    End Sub

    Public Sub SPLIThandHITorSTANDorSURhard121314151617afterHIT()
        TABLErowSTRATEGY(890, HXHARDCOUNT - 6, "HSR")
    End Sub

    Public Sub SPLIThandHITorSTANDorDDsoft171819afterHIT()
        TABLErowSTRATEGY(890, HXHICOUNT + 1, "HSD")
    End Sub

    Public Sub SPLIThandHITorDDsoft13141516afterHIT()
        TABLErowSTRATEGY(890, HXHICOUNT + 1, "HD")
    End Sub

    ''' <summary>
    ''' A doubled hand of 9 to 17 stands ("S") or surrenders ("R") by the doubled row.
    ''' </summary>
    Public Sub SURRENDERorSTANDdealtDOUBLED()
        If PlayStrategyRun(1144 + DealerColumn()) = "R" Then STRATEGY = "R" Else STRATEGY = "S"
    End Sub

    Public Sub SURRENDERorSTANDsplitDOUBLED()
        If PlayStrategyRun(1154 + DealerColumn()) = "R" Then STRATEGY = "R" Else STRATEGY = "S"
    End Sub

End Module
