' Decides, from shared module-level state, what the player does after a hit on a regular or a
' split hand, and whether the dealer draws, stands or busts. Both player subs read HXLOCOUNT,
' HXHICOUNT, HXHARDCOUNT, SixCard20 and VHXCARD6, may call a strategy sub and then read STRATEGY,
' and write DECISION, HXSTANDCOUNT and sometimes DDHANDX. DEALERdrawDECISION reads DCOUNT1,
' DCOUNT2, the two VDCARD values and the DealerPeek, DealerPushCount and DealerStand17 rules, and
' writes ResultDealer and sometimes DCOUNT. All counts have to be set before a call, because
' nothing here computes them.
Partial Module Module1_General

    ''' <summary>
    ''' Only the value "Yes" counts; together with VHXCARD6 above zero it makes the player stand
    ''' before any strategy table is used.
    ''' </summary>
    Public SixCard20 As String
    ''' <summary>
    ''' Compared with "With10only" and "WithAonly"; any other value checks for a dealer blackjack
    ''' with the ace in either position.
    ''' </summary>
    Public DealerPeek As String
    ''' <summary>
    ''' At 21, a dealer total of 22 busts; any other value makes 22 a "STAND ON 22" result.
    ''' </summary>
    Public DealerPushCount As Integer
    ''' <summary>
    ''' "No" makes the dealer draw when the soft count DCOUNT2 is exactly 17; any other value stands
    ''' on it.
    ''' </summary>
    Public DealerStand17 As String
    ''' <summary>
    ''' Receives one of "BUST", "STAND", "STAND ON 22", "DRAW" or "BLACKJACK".
    ''' </summary>
    Public ResultDealer As String
    Public VDCARDA As Integer
    Public VDCARDB As Integer
    Public VHXCARD6 As Integer
    ''' <summary>
    ''' Written only on stand results and on the blackjack paths that assign it, so after "DRAW" or
    ''' "BUST" it keeps its earlier value.
    ''' </summary>
    Public DCOUNT As Integer
    ''' <summary>
    ''' For a hard dealer hand DCOUNT1 equals DCOUNT2; when they differ, DCOUNT2 is tried first and
    ''' DCOUNT1 is the fallback and the bust test.
    ''' </summary>
    Public DCOUNT1 As Integer
    Public DCOUNT2 As Integer
    Public HXHICOUNT As Integer
    Public HXLOCOUNT As Integer
    ''' <summary>
    ''' The total recorded alongside STAND, SURRENDER and BUST; HIT and DOUBLED leave it unchanged.
    ''' </summary>
    Public HXSTANDCOUNT As Integer
    Public HXHARDCOUNT As Integer
    ''' <summary>
    ''' Read right after each strategy call; "H", "S" and "D" are tested, and any other value falls
    ''' to each chain's last branch.
    ''' </summary>
    Public STRATEGY As String
    Public DECISION As String
    Public DDHANDX As Integer

    'Decide the player's next action after a HIT.

    Sub PLAYERdrawDECIDEafterHIT()

        ' First chain sorts soft hands; when both counts are equal it does nothing, and the second
        ' chain runs on HXHARDCOUNT as it already stands.
        If HXLOCOUNT = HXHICOUNT Then 'Player hand is not soft.
        ElseIf HXLOCOUNT > 21 And HXHICOUNT > 21 Then '21 busts after hit

            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "BUST"
            Exit Sub

        ElseIf SixCard20 = "Yes" And VHXCARD6 > 0 And HXHICOUNT < 22 Then

            ' With SixCard20 = "Yes", a sixth card (VHXCARD6 > 0) stands on a total under 21
            ' before any strategy table is consulted; a soft 21 stands on 21.
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf SixCard20 = "Yes" And VHXCARD6 > 0 And HXLOCOUNT < 21 Then

            ' Reached only when HXHICOUNT is 22 or more, so the six-card stand falls back to
            ' HXLOCOUNT: HXHICOUNT 25 and HXLOCOUNT 15 stands on 15.
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf HXHICOUNT > 21 And HXLOCOUNT < 22 Then

            HXHARDCOUNT = HXLOCOUNT

        ElseIf HXLOCOUNT = HXHICOUNT Then

            HXHARDCOUNT = HXHICOUNT

        ElseIf 19 < HXHICOUNT And HXHICOUNT < 22 Then 'STAND 20 21

            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf 16 < HXHICOUNT And HXHICOUNT < 20 Then 'Strategy that applies to soft pair hands 17 18 19

            Call HITorSTANDorDDsoft171819afterHIT()

            If STRATEGY = "H" Then

                DECISION = "HIT"
                Exit Sub

            ElseIf STRATEGY = "S" Then

                HXSTANDCOUNT = HXHICOUNT
                DECISION = "STAND"
                Exit Sub

            Else

                DECISION = "DOUBLED" 'Recording DD for monetary calculations
                DDHANDX = 2 'Placeholder to total CARDCOUNT
                Exit Sub

            End If

        Else 'Strategy that applies to soft pair hands 13 14 15 16

            Call HITorDDsoft13141516afterHIT()

            If STRATEGY = "H" Then

                DECISION = "HIT"
                Exit Sub

            Else

                DECISION = "DOUBLED" 'Recording for monetary calculations
                DDHANDX = 2 'Placeholder to total CARDCOUNT
                Exit Sub

            End If

        End If

        'Beginning non-ace hand strategies after hit

        If SixCard20 = "Yes" And VHXCARD6 > 0 And HXHARDCOUNT < 21 Then

            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf 5 < HXHARDCOUNT And HXHARDCOUNT < 12 Then

            Call HITorDDorSURhard67891011afterHIT()

            If STRATEGY = "H" Then

                DECISION = "HIT"
                Exit Sub

            ElseIf STRATEGY = "D" Then

                DECISION = "DOUBLED" 'Recording DD for monetary calculations
                DDHANDX = 2 'Placeholder to tally total hand in CARDCOUNT

            Else

                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
                Exit Sub

            End If

        ElseIf 11 < HXHARDCOUNT And HXHARDCOUNT < 18 Then

            Call HITorSTANDorSURhard121314151617afterHIT()

            If STRATEGY = "H" Then

                DECISION = "HIT"
                Exit Sub

            ElseIf STRATEGY = "S" Then

                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "STAND"
                Exit Sub

            Else

                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
                Exit Sub

            End If

        ElseIf 17 < HXHARDCOUNT And HXHARDCOUNT < 22 Then

            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
            Exit Sub

        Else

            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "BUST"
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Same decision flow as PLAYERdrawDECIDEafterHIT, step for step, but every strategy table it
    ''' consults is the split-hand variant, so changes to one sub usually need the same change here.
    ''' </summary>
    Sub SPLIThandPLAYERdrawDECIDEafterHIT()

        If HXLOCOUNT = HXHICOUNT Then 'Player hand is not soft.
        ElseIf HXLOCOUNT > 21 And HXHICOUNT > 21 Then '21 busts after hit

            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "BUST"
            Exit Sub

        ElseIf SixCard20 = "Yes" And VHXCARD6 > 0 And HXHICOUNT < 22 Then

            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf SixCard20 = "Yes" And VHXCARD6 > 0 And HXLOCOUNT < 21 Then

            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf HXHICOUNT > 21 And HXLOCOUNT < 22 Then

            HXHARDCOUNT = HXLOCOUNT

        ElseIf HXLOCOUNT = HXHICOUNT Then

            HXHARDCOUNT = HXHICOUNT

        ElseIf 19 < HXHICOUNT And HXHICOUNT < 22 Then 'STAND 20 21

            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf 16 < HXHICOUNT And HXHICOUNT < 20 Then 'Strategy that applies to soft pair hands 17 18 19

            Call SPLIThandHITorSTANDorDDsoft171819afterHIT()

            If STRATEGY = "H" Then

                DECISION = "HIT"
                Exit Sub

            ElseIf STRATEGY = "S" Then

                HXSTANDCOUNT = HXHICOUNT
                DECISION = "STAND"
                Exit Sub

            Else

                DECISION = "DOUBLED" 'Recording DD for monetary calculations
                DDHANDX = 2 'Placeholder to total CARDCOUNT
                Exit Sub

            End If

        Else 'Strategy that applies to soft pair hands 13 14 15 16

            Call SPLIThandHITorDDsoft13141516afterHIT()

            If STRATEGY = "H" Then

                DECISION = "HIT"
                Exit Sub

            Else

                DECISION = "DOUBLED" 'Recording for monetary calculations
                DDHANDX = 2 'Placeholder to total CARDCOUNT
                Exit Sub

            End If

        End If

        'Beginning non-ace hand strategies after hit

        If SixCard20 = "Yes" And VHXCARD6 > 0 And HXHARDCOUNT < 21 Then

            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf 5 < HXHARDCOUNT And HXHARDCOUNT < 12 Then

            Call SPLIThandHITorDDorSURhard67891011afterHIT()

            If STRATEGY = "H" Then

                DECISION = "HIT"
                Exit Sub

            ElseIf STRATEGY = "D" Then

                DECISION = "DOUBLED" 'Recording DD for monetary calculations
                DDHANDX = 2 'Placeholder to tally total hand in CARDCOUNT

            Else

                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
                Exit Sub

            End If

        ElseIf 11 < HXHARDCOUNT And HXHARDCOUNT < 18 Then

            Call SPLIThandHITorSTANDorSURhard121314151617afterHIT()

            If STRATEGY = "H" Then

                DECISION = "HIT"
                Exit Sub

            ElseIf STRATEGY = "S" Then

                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "STAND"
                Exit Sub

            Else

                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
                Exit Sub

            End If

        ElseIf 17 < HXHARDCOUNT And HXHARDCOUNT < 22 Then

            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
            Exit Sub

        Else

            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "BUST"
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Sets ResultDealer from the dealer's counts and house rules; a hard hand is judged on DCOUNT1
    ''' alone, a soft hand first checks for blackjack, then tries DCOUNT2 before DCOUNT1.
    ''' </summary>
    Sub DEALERdrawDECISION()

        'Begin dealer's strategy for drawing cards:
        'Determine dealer has a no-peek house rule - check for dealer natural.

        If DCOUNT1 = DCOUNT2 Then 'Dealer hand is not soft.

            If DealerPushCount = 21 Then

                If DCOUNT1 > 21 Then

                    ResultDealer = "BUST"

                ElseIf 16 < DCOUNT1 And DCOUNT1 < 22 Then

                    DCOUNT = DCOUNT1
                    ResultDealer = "STAND"

                Else

                    ResultDealer = "DRAW"

                End If

            Else

                If DCOUNT1 > 22 Then

                    ResultDealer = "BUST"

                ElseIf DCOUNT1 = 22 Then 'Dealer Stands on 22

                    DCOUNT = DCOUNT1
                    ResultDealer = "STAND ON 22"

                ElseIf 16 < DCOUNT1 And DCOUNT1 < 22 Then

                    DCOUNT = DCOUNT1
                    ResultDealer = "STAND"

                Else

                    ResultDealer = "DRAW"

                End If

            End If

        Else 'Begin dealer's strategy when the second dealer hand is not equal to the first dealer hand making it a soft hand.

            If DealerPeek = "With10only" Then

                If VDCARDA = 1 And VDCARDB = 10 Then

                    DCOUNT = DCOUNT2
                    ResultDealer = "BLACKJACK"
                    Exit Sub

                End If

            End If


            ' Any DealerPeek other than "WithAonly", including "With10only", reaches the Else,
            ' which accepts the ace in either position and does not set DCOUNT.
            If DealerPeek = "WithAonly" Then

                If VDCARDA = 10 And VDCARDB = 1 Then

                    DCOUNT = DCOUNT2
                    ResultDealer = "BLACKJACK"
                    Exit Sub

                End If

            Else

                If VDCARDA = 1 And VDCARDB = 10 Then

                    ResultDealer = "BLACKJACK"
                    Exit Sub

                End If

                If VDCARDA = 10 And VDCARDB = 1 Then

                    ResultDealer = "BLACKJACK"
                    Exit Sub

                End If

            End If

            ' Soft totals: DCOUNT1 above 21 busts; otherwise DCOUNT2 is tried as the stand total
            ' and DCOUNT1 is the fallback.
            If DealerPushCount = 21 Then

                If DCOUNT1 > 21 Then

                    ResultDealer = "BUST"

                ElseIf DealerStand17 = "No" Then

                    ' Drawing on soft 17: DCOUNT2 17 with DCOUNT1 7 gives "DRAW", while DCOUNT2 27
                    ' with DCOUNT1 17 fails the DCOUNT2 test and stands on 17.
                    If DCOUNT2 = 17 Then

                        ResultDealer = "DRAW"

                    ElseIf 17 < DCOUNT2 And DCOUNT2 < 22 Then

                        DCOUNT = DCOUNT2
                        ResultDealer = "STAND"

                    ElseIf 16 < DCOUNT1 And DCOUNT1 < 22 Then

                        DCOUNT = DCOUNT1
                        ResultDealer = "STAND"

                    Else

                        ResultDealer = "DRAW"

                    End If

                Else

                    ' Standing on soft 17: DCOUNT2 17 to 21 stands on DCOUNT2; DCOUNT2 25 with
                    ' DCOUNT1 15 fails both tests and draws.
                    If 16 < DCOUNT2 And DCOUNT2 < 22 Then

                        DCOUNT = DCOUNT2
                        ResultDealer = "STAND"

                    ElseIf 16 < DCOUNT1 And DCOUNT1 < 22 Then

                        DCOUNT = DCOUNT1
                        ResultDealer = "STAND"

                    Else

                        ResultDealer = "DRAW"

                    End If

                End If

            Else

                ' Same soft logic as above, except DCOUNT1 of exactly 22 stands and only 23 and up
                ' bust.
                If DCOUNT1 > 22 Then

                    ResultDealer = "BUST"

                ElseIf DCOUNT1 = 22 Then 'Dealer Stands on 22

                    DCOUNT = DCOUNT1
                    ResultDealer = "STAND ON 22"

                ElseIf DealerStand17 = "No" Then

                    If DCOUNT2 = 17 Then

                        ResultDealer = "DRAW"

                    ElseIf 17 < DCOUNT2 And DCOUNT2 < 22 Then

                        DCOUNT = DCOUNT2
                        ResultDealer = "STAND"

                    ElseIf 16 < DCOUNT1 And DCOUNT1 < 22 Then

                        DCOUNT = DCOUNT1
                        ResultDealer = "STAND"

                    Else

                        ResultDealer = "DRAW"

                    End If

                Else

                    If 16 < DCOUNT2 And DCOUNT2 < 22 Then

                        DCOUNT = DCOUNT2
                        ResultDealer = "STAND"

                    ElseIf 16 < DCOUNT1 And DCOUNT1 < 22 Then

                        DCOUNT = DCOUNT1
                        ResultDealer = "STAND"

                    Else

                        ResultDealer = "DRAW"

                    End If

                End If

            End If

        End If

    End Sub

End Module
