Partial Module Module3_Strategy_Dealt_Hand


    ''' <summary>
    ''' Always overwrites STRATEGY, and only ever with "H" or "R". Callers get hit whenever no
    ''' surrender cell applies, including for hands this routine does not cover.
    ''' </summary>
    Public Sub HITorSURhard567()
        ' Each hard count and dealer card selects a single table cell, and that cell holds one
        ' value, so at most one branch can match. Reordering the hit and surrender blocks does not
        ' change the result. The dealer card is 1 for an ace and 10 for a ten-value card, read
        ' from the T and A tables.
        If (H1HARDCOUNT = 5 And VDCARDA = 2 And P5D2 = "H") Then
            ' Each test joins its terms with And, which in Visual Basic does not short-circuit, so
            ' every term of a condition is evaluated and the order of terms inside one condition
            ' changes nothing. The hit tests run through dealer 2 to 9, then ten, then ace, for
            ' each of hard 5, 6 and 7.
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 3 And P5D3 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 4 And P5D4 = "H") Then
            ' Example: a hard 5 against a dealer 4 with P5D4 = "H" fails the first two tests and
            ' stops at this one, giving "H".
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 5 And P5D5 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 6 And P5D6 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 7 And P5D7 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 8 And P5D8 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 9 And P5D9 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 10 And P5DT = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 1 And P5DA = "H") Then
            ' A dealer value outside 1 to 10, or a hard count other than 5, 6 or 7, fails every
            ' test in both blocks and reaches the final Else.
            STRATEGY = "H"

        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 2 And P6D2 = "H") Then
            ' Hard 6 rows also require VH1CARD1 <> VH1CARD2. A hand of two equal cards totalling
            ' 6, such as 3 and 3, never reads P6D2 through P6DA in either block and gets "H" from
            ' the Else, whatever those cells hold. A 2 and a 4 does read the row.
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 3 And P6D3 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 4 And P6D4 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 5 And P6D5 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 6 And P6D6 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 7 And P6D7 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 8 And P6D8 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 9 And P6D9 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 10 And P6DT = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 1 And P6DA = "H") Then
            STRATEGY = "H"

        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 2 And P7D2 = "H") Then
            ' Hard 7 has no equal-card test, so any hand whose hard count is 7 reads the P7 row.
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 3 And P7D3 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 4 And P7D4 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 5 And P7D5 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 6 And P7D6 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 7 And P7D7 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 8 And P7D8 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 9 And P7D9 = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 10 And P7DT = "H") Then
            STRATEGY = "H"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 1 And P7DA = "H") Then
            STRATEGY = "H"

        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 2 And P5D2 = "R") Then
            ' The surrender block repeats the count, dealer and card conditions with "R". A cell
            ' holding "R" fails its hit test above and matches its surrender test here. Example: a
            ' hard 5 against a dealer ten with P5DT = "R" fails every hit test, then matches the
            ' ninth surrender test, giving "R".
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 3 And P5D3 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 4 And P5D4 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 5 And P5D5 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 6 And P5D6 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 7 And P5D7 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 8 And P5D8 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 9 And P5D9 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 10 And P5DT = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 1 And P5DA = "R") Then
            STRATEGY = "R"

        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 2 And P6D2 = "R") Then
            ' The same equal-card exclusion applies here, so a hand of two equal cards totalling 6
            ' can never get "R" from this routine.
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 3 And P6D3 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 4 And P6D4 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 5 And P6D5 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 6 And P6D6 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 7 And P6D7 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 8 And P6D8 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 9 And P6D9 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 10 And P6DT = "R") Then
            ' Example: VH1CARD1 = 2, VH1CARD2 = 4, VDCARDA = 10 and P6DT = "R" pass the
            ' unequal-card term and land here. With 3 and 3 instead, the same cell is skipped and
            ' the result is "H".
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 1 And P6DA = "R") Then
            STRATEGY = "R"

        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 2 And P7D2 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 3 And P7D3 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 4 And P7D4 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 5 And P7D5 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 6 And P7D6 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 7 And P7D7 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 8 And P7D8 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 9 And P7D9 = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 10 And P7DT = "R") Then
            STRATEGY = "R"
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 1 And P7DA = "R") Then
            ' Example: a hard 7 against an ace with P7DA = "R" fails all thirty hit tests and
            ' every earlier surrender test, then matches this last one.
            STRATEGY = "R"
        Else
            ' Also reached when the selected cell holds any value other than "H" or "R". Such a
            ' cell fails both of its tests, so it yields "H" just as a hit cell does.
            STRATEGY = "H"
        End If

    End Sub

End Module
