' Picks hit, stand or surrender for a hard hand. It matches the player's hard total and the
' dealer's up card to one module-level strategy cell and writes "H", "S" or "R" into the shared
' STRATEGY variable. Everything it reads and writes is module state: H1HARDCOUNT, VDCARDA (an ace
' is compared as 1, every ten-value card as 10) and the P-prefixed cells such as P15D9. Those must
' be filled before the call, and STRATEGY read after it. Control runs through one long ElseIf
' chain whose stand and surrender branches jump by GoTo to labels at the end, while hit matches
' and every unmatched case fall through to the default "H".
Partial Module Module3_Strategy_Dealt_Hand

    ''' <summary>
    ''' The chain is checked top to bottom in three groups: hit tests for totals 12 to 16, then
    ''' stand tests for 12 to 17, then surrender tests for 12 to 17. A given total and up card
    ''' select exactly one cell, and that cell holds one string, so at most one branch in the whole
    ''' chain can be true and reordering the groups would not change the result. For example,
    ''' H1HARDCOUNT = 16, VDCARDA = 10 and P16DT = "R" fail the hit and stand tests for that cell
    ''' and reach the surrender branch, giving STRATEGY = "R".
    ''' </summary>
    Public Sub HITorSTANDorSURhard121314151617NoPairs()

        '*******sums up the possible hard totals for each player's hand, then chooses best strategy based on dealer up card**************

        '*******this sub for hands of 2 cards that do not contain a pair**************

        'first for having a total of 12
        If H1HARDCOUNT = 12 And VDCARDA = 2 And P12D2 = "H" Then
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 3 And P12D3 = "H" Then
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 4 And P12D4 = "H" Then
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 5 And P12D5 = "H" Then
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 6 And P12D6 = "H" Then
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 7 And P12D7 = "H" Then
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 8 And P12D8 = "H" Then
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 9 And P12D9 = "H" Then
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 10 And P12DT = "H" Then
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 1 And P12DA = "H" Then

            '13
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 2 And P13D2 = "H" Then
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 3 And P13D3 = "H" Then
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 4 And P13D4 = "H" Then
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 5 And P13D5 = "H" Then
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 6 And P13D6 = "H" Then
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 7 And P13D7 = "H" Then
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 8 And P13D8 = "H" Then
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 9 And P13D9 = "H" Then
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 10 And P13DT = "H" Then
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 1 And P13DA = "H" Then

            '14
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 2 And P14D2 = "H" Then
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 3 And P14D3 = "H" Then
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 4 And P14D4 = "H" Then
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 5 And P14D5 = "H" Then
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 6 And P14D6 = "H" Then
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 7 And P14D7 = "H" Then
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 8 And P14D8 = "H" Then
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 9 And P14D9 = "H" Then
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 10 And P14DT = "H" Then
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 1 And P14DA = "H" Then

            '15
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 2 And P15D2 = "H" Then
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 3 And P15D3 = "H" Then
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 4 And P15D4 = "H" Then
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 5 And P15D5 = "H" Then
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 6 And P15D6 = "H" Then
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 7 And P15D7 = "H" Then
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 8 And P15D8 = "H" Then
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 9 And P15D9 = "H" Then
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 10 And P15DT = "H" Then
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 1 And P15DA = "H" Then

            '16
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 2 And P16D2 = "H" Then
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 3 And P16D3 = "H" Then
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 4 And P16D4 = "H" Then
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 5 And P16D5 = "H" Then
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 6 And P16D6 = "H" Then
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 7 And P16D7 = "H" Then
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 8 And P16D8 = "H" Then
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 9 And P16D9 = "H" Then
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 10 And P16DT = "H" Then
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 1 And P16DA = "H" Then

            '************************************** 

            'for standing on 12 
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 2 And P12D2 = "S" Then
            ' Stand matches leave the chain by jumping to StrategyStand rather than falling out
            ' past End If, because falling out would reach the assignment that sets "H".
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 3 And P12D3 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 4 And P12D4 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 5 And P12D5 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 6 And P12D6 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 7 And P12D7 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 8 And P12D8 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 9 And P12D9 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 10 And P12DT = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 1 And P12DA = "S" Then
            ' An ace up card is tested as VDCARDA = 1 and reads the DA cell, so an ace stored as
            ' any other number matches no branch in this chain and ends with the default hit.
            GoTo StrategyStand

            '13
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 2 And P13D2 = "S" Then
            ' Each condition uses the non-short-circuit And, so all three parts are evaluated on
            ' every test; that costs nothing here because they only read variables, but a function
            ' call placed in a condition would run once per test.
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 3 And P13D3 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 4 And P13D4 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 5 And P13D5 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 6 And P13D6 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 7 And P13D7 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 8 And P13D8 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 9 And P13D9 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 10 And P13DT = "S" Then
            ' VDCARDA = 10 selects the DT cell, so face cards must already be reduced to 10 when
            ' VDCARDA is set; a raw value such as 12 or 13 matches nothing and falls through to
            ' hit.
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 1 And P13DA = "S" Then
            GoTo StrategyStand

            '14
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 2 And P14D2 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 3 And P14D3 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 4 And P14D4 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 5 And P14D5 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 6 And P14D6 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 7 And P14D7 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 8 And P14D8 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 9 And P14D9 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 10 And P14DT = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 1 And P14DA = "S" Then
            ' Example: H1HARDCOUNT = 14 with VDCARDA = 1 and P14DA = "S" skips the hit test for
            ' that cell, because the cell is not "H", and lands on this jump, giving "S".
            GoTo StrategyStand

            '15
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 2 And P15D2 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 3 And P15D3 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 4 And P15D4 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 5 And P15D5 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 6 And P15D6 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 7 And P15D7 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 8 And P15D8 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 9 And P15D9 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 10 And P15DT = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 1 And P15DA = "S" Then
            ' A 15 whose cell holds any value other than "H", "S" or "R" matches no branch in any
            ' group and ends as a hit.
            GoTo StrategyStand

            '16 and 17
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 2 And P16D2 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 3 And P16D3 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 4 And P16D4 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 5 And P16D5 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 6 And P16D6 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 7 And P16D7 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 8 And P16D8 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 9 And P16D9 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 10 And P16DT = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 1 And P16DA = "S" Then
            ' The 16 rows are the last hard totals that appear in all three groups; each cell is
            ' read up to three times, once per group, until one comparison succeeds.
            GoTo StrategyStand

        ElseIf H1HARDCOUNT = 17 And VDCARDA = 2 And P17D2 = "S" Then
            ' Total 17 appears only in the stand and surrender groups. A 17 whose cell says "H"
            ' matches nothing and still ends as "H" through the default after End If, so the
            ' result for 17 is the same as if hit rows existed for it.
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 3 And P17D3 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 4 And P17D4 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 5 And P17D5 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 6 And P17D6 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 7 And P17D7 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 8 And P17D8 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 9 And P17D9 = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 10 And P17DT = "S" Then
            GoTo StrategyStand
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 1 And P17DA = "S" Then
            ' The surrender tests below are only reached when no stand condition held for the
            ' current total and up card.
            GoTo StrategyStand

            '************************************** 

            'for surrendering on 12 
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 2 And P12D2 = "R" Then
            ' Reaching the surrender group means the selected cell was not "S" and, for totals 12
            ' to 16, not "H"; only an exact "R" is acted on here.
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 3 And P12D3 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 4 And P12D4 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 5 And P12D5 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 6 And P12D6 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 7 And P12D7 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 8 And P12D8 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 9 And P12D9 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 10 And P12DT = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 12 And VDCARDA = 1 And P12DA = "R" Then
            GoTo StrategySurrender

            '13
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 2 And P13D2 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 3 And P13D3 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 4 And P13D4 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 5 And P13D5 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 6 And P13D6 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 7 And P13D7 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 8 And P13D8 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 9 And P13D9 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 10 And P13DT = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 13 And VDCARDA = 1 And P13DA = "R" Then
            ' Example: H1HARDCOUNT = 13, VDCARDA = 1 and P13DA = "R" reach this jump, and STRATEGY
            ' becomes "R".
            GoTo StrategySurrender

            '14
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 2 And P14D2 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 3 And P14D3 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 4 And P14D4 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 5 And P14D5 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 6 And P14D6 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 7 And P14D7 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 8 And P14D8 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 9 And P14D9 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 10 And P14DT = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 14 And VDCARDA = 1 And P14DA = "R" Then
            GoTo StrategySurrender

            '15
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 2 And P15D2 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 3 And P15D3 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 4 And P15D4 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 5 And P15D5 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 6 And P15D6 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 7 And P15D7 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 8 And P15D8 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 9 And P15D9 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 10 And P15DT = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 15 And VDCARDA = 1 And P15DA = "R" Then
            ' Each surrender row jumps to the same label, so the only thing separating one row
            ' from another is which cell is compared with "R".
            GoTo StrategySurrender

            '16 and 17
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 2 And P16D2 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 3 And P16D3 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 4 And P16D4 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 5 And P16D5 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 6 And P16D6 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 7 And P16D7 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 8 And P16D8 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 9 And P16D9 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 10 And P16DT = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 16 And VDCARDA = 1 And P16DA = "R" Then
            ' A 16 against an ace only surrenders when P16DA is exactly "R"; if it holds "S" the
            ' stand group already caught it, and if it holds "H" the empty hit branch did.
            GoTo StrategySurrender

        ElseIf H1HARDCOUNT = 17 And VDCARDA = 2 And P17D2 = "R" Then
            ' Surrender rows for 17 mirror the stand rows for 17 one for one, and the two groups
            ' cannot both be true for the same cell.
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 3 And P17D3 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 4 And P17D4 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 5 And P17D5 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 6 And P17D6 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 7 And P17D7 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 8 And P17D8 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 9 And P17D9 = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 10 And P17DT = "R" Then
            GoTo StrategySurrender
        ElseIf H1HARDCOUNT = 17 And VDCARDA = 1 And P17DA = "R" Then
            ' This is the final test. A hand that gets past it, whether its total is outside 12 to
            ' 17, its up card is outside 1 to 10, or its cell holds another value, leaves the If
            ' block with no branch taken.
            GoTo StrategySurrender

        End If
        ' Reached both by an empty-bodied hit match and by no match at all. For example,
        ' H1HARDCOUNT = 16, VDCARDA = 7 and P16D7 = "H" end the chain here, and so does
        ' H1HARDCOUNT = 20 with any up card, since no row tests 20.
        STRATEGY = "H"
        ' Without this Exit Sub, execution would run on into the labels below and STRATEGY would
        ' be overwritten first with "S" and then with "R".
        Exit Sub
' Target of every stand jump. Control arrives here directly from the matching branch, so nothing
' between that branch and this label runs.
StrategyStand:
        ' STRATEGY is the only output; the strategy cells and the hand values are read but never
        ' changed.
        STRATEGY = "S"
        ' Stops the stand path before it reaches the surrender label, which would otherwise
        ' replace "S" with "R".
        Exit Sub
' Target of every surrender jump, reached only from the surrender group.
StrategySurrender:
        ' Last statement before End Sub, so no Exit Sub is needed, and STRATEGY keeps "R" for the
        ' caller to read.
        STRATEGY = "R"

    End Sub

End Module
