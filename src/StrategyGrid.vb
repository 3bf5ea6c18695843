''' <summary>
''' One cell of a play strategy page: a label that shows PlayStrategy(Index) and steps through
''' Letters when clicked. A cell with no Letters is display only.
''' </summary>
Friend Class StrategyCell
    Inherits System.Windows.Forms.Label

    Public Index As Integer
    Public Letters As String
End Class

''' <summary>
''' The grid shared by the play strategy pages Form3, Form4, Form5 and Form9. Each page builds its
''' rows with ADDgridROW and hands its cell clicks to STEPcell. Columns are the dealer up cards
''' 2 to 9, T, A, so a row of ten cells is PlayStrategy(First) to PlayStrategy(First + 9).
''' </summary>
Friend Module StrategyGrid

    ''' <summary>
    ''' The letters of the table when a page was shown, which Cancel puts back. The colours go to
    ''' InStrategyColor, and those of the insurance cells 1110 to 1143 to InInsurColor(0 to 33).
    ''' </summary>
    Public InPlayStrategy(1200) As String

    Private Const HandWidth As Integer = 64
    Private Const CellPitch As Integer = 42
    Private Const RowPitch As Integer = 15
    Private ReadOnly GridFont As New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)

    ''' <summary>
    ''' The heading row: the dealer up cards, and an extra column heading when there is one.
    ''' </summary>
    Friend Sub ADDgridHEADINGS(ByVal Grid As System.Windows.Forms.Panel, ByVal Extra As String)
        Dim Cards() As String = {"2", "3", "4", "5", "6", "7", "8", "9", "T", "A", Extra}
        Dim Col As Integer
        For Col = 0 To 10
            If Cards(Col) = "" Then Exit For
            Dim Heading As New System.Windows.Forms.Label
            Heading.Font = GridFont
            Heading.Location = New System.Drawing.Point(HandWidth + CellPitch * Col, 0)
            Heading.Size = New System.Drawing.Size(CellPitch - 2, 14)
            Heading.Text = Cards(Col)
            Heading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Grid.Controls.Add(Heading)
        Next
    End Sub

    ''' <summary>
    ''' A row of ten cells, First to First + 9, headed by the name of the hand. Letters empty
    ''' makes the row display only.
    ''' </summary>
    Friend Sub ADDgridROW(ByVal Grid As System.Windows.Forms.Panel, ByVal Row As Integer, ByVal Hand As String, ByVal First As Integer, ByVal Letters As String, ByVal Click As EventHandler)
        Dim Col As Integer
        Dim Header As New System.Windows.Forms.Label
        Header.Font = GridFont
        If Letters = "" Then Header.ForeColor = System.Drawing.Color.Gray
        Header.Location = New System.Drawing.Point(0, 16 + RowPitch * Row)
        Header.Size = New System.Drawing.Size(HandWidth - 4, 14)
        Header.Text = Hand
        Header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Grid.Controls.Add(Header)
        For Col = 0 To 9
            ADDgridCELL(Grid, Row, Col, First + Col, Letters, Click)
        Next
    End Sub

    ''' <summary>
    ''' One cell at row Row, column Col (0 to 9 the up cards 2 to A, 10 an extra column).
    ''' </summary>
    Friend Sub ADDgridCELL(ByVal Grid As System.Windows.Forms.Panel, ByVal Row As Integer, ByVal Col As Integer, ByVal Index As Integer, ByVal Letters As String, ByVal Click As EventHandler)
        Dim Cell As New StrategyCell
        Cell.Index = Index
        Cell.Letters = Letters
        Cell.Font = GridFont
        Cell.Location = New System.Drawing.Point(HandWidth + CellPitch * Col, 16 + RowPitch * Row)
        Cell.Name = "Cell" & Index
        Cell.Size = New System.Drawing.Size(CellPitch - 2, RowPitch - 1)
        Cell.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        If Letters = "" Then
            Cell.ForeColor = System.Drawing.Color.DimGray
        Else
            Cell.Cursor = System.Windows.Forms.Cursors.Hand
            AddHandler Cell.Click, Click
        End If
        SHOWcell(Cell)
        Grid.Controls.Add(Cell)
    End Sub

    ''' <summary>
    ''' Name of row Row of a two-card block (dealt or split hand): hard 5 to 19, then the soft
    ''' hands A,2 up, then the pairs 2,2 to T,T from row FirstPair, then A,A.
    ''' </summary>
    Friend Function TWOcardHAND(ByVal Row As Integer, ByVal FirstPair As Integer) As String
        If Row < 15 Then Return "Hard " & (Row + 5)
        If Row < FirstPair Then Return "A," & CARDname(Row - 13)
        If Row < FirstPair + 9 Then Return CARDname(Row - FirstPair + 2) & "," & CARDname(Row - FirstPair + 2)
        Return "A,A"
    End Function

    ''' <summary>
    ''' Letters a click steps through on row Row of a two-card block; "" for the rows that always
    ''' stand: hard 18 and 19, and A,T (row 23 of the dealt hand, a blackjack).
    ''' </summary>
    Friend Function TWOcardLETTERS(ByVal Row As Integer, ByVal FirstPair As Integer) As String
        If Row < 3 Then Return "HR"
        If Row < 7 Then Return "HDR"
        If Row < 13 Then Return "HSR"
        If Row < 15 Then Return ""
        If Row = 23 And FirstPair = 24 Then Return ""
        If Row < FirstPair Then Return "HSD"
        Return "HSDPR"
    End Function

    ''' <summary>
    ''' Name of row Row of an after-hit block: hard 6 to 19, then soft 13 to 20.
    ''' </summary>
    Friend Function AFTERhitHAND(ByVal Row As Integer) As String
        If Row < 14 Then Return "Hard " & (Row + 6)
        Return "Soft " & (Row - 1)
    End Function

    ''' <summary>
    ''' Letters of row Row of an after-hit block; "" for hard 18, 19 and soft 20, which always stand.
    ''' </summary>
    Friend Function AFTERhitLETTERS(ByVal Row As Integer) As String
        If Row < 6 Then Return "HDR"
        If Row < 12 Then Return "HSR"
        If Row < 14 Then Return ""
        If Row < 18 Then Return "HD"
        If Row < 21 Then Return "HSD"
        Return ""
    End Function

    Private Function CARDname(ByVal Card As Integer) As String
        If Card = 10 Then Return "T"
        Return CStr(Card)
    End Function

    ''' <summary>
    ''' A click: the next letter the cell's row allows (the first one when the cell holds another
    ''' letter) goes into PlayStrategy, with its colour into StrategyColor.
    ''' </summary>
    Friend Sub STEPcell(ByVal Cell As StrategyCell)
        If Cell.Letters = "" Then Exit Sub
        Dim Position As Integer = -1
        If PlayStrategy(Cell.Index) <> "" Then Position = Cell.Letters.IndexOf(PlayStrategy(Cell.Index))
        PlayStrategy(Cell.Index) = Cell.Letters.Substring((Position + 1) Mod Cell.Letters.Length, 1)
        ColorCode = PlayStrategy(Cell.Index)
        STRATEGYcolorCODE()
        StrategyColor(Cell.Index) = ColorChange
        SHOWcell(Cell)
    End Sub

    Private Sub SHOWcell(ByVal Cell As StrategyCell)
        Cell.Text = PlayStrategy(Cell.Index)
        Cell.BackColor = StrategyColor(Cell.Index)
    End Sub

    ''' <summary>
    ''' Shows every cell of a page as the table stands (an import or another page may have changed it).
    ''' </summary>
    Friend Sub SHOWgrid(ByVal Grid As System.Windows.Forms.Panel)
        Dim Item As System.Windows.Forms.Control
        For Each Item In Grid.Controls
            If TypeOf Item Is StrategyCell Then SHOWcell(CType(Item, StrategyCell))
        Next
    End Sub

    ''' <summary>
    ''' Keeps the whole table, letters and colours, as it is when a page is shown.
    ''' </summary>
    Friend Sub SNAPSHOTstrategy()
        Dim SR As Integer
        Array.Copy(PlayStrategy, InPlayStrategy, 1164)
        For SR = 0 To 1163
            If SR >= 1110 And SR <= 1143 Then
                InInsurColor(SR - 1110) = StrategyColor(SR)
            Else
                InStrategyColor(SR) = StrategyColor(SR)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Puts back the table kept by SNAPSHOTstrategy and shows it on the page's grid.
    ''' </summary>
    Friend Sub RESTOREstrategy(ByVal Grid As System.Windows.Forms.Panel)
        Dim SR As Integer
        Array.Copy(InPlayStrategy, PlayStrategy, 1164)
        For SR = 0 To 1163
            If SR >= 1110 And SR <= 1143 Then
                StrategyColor(SR) = InInsurColor(SR - 1110)
            Else
                StrategyColor(SR) = InStrategyColor(SR)
            End If
        Next
        SHOWgrid(Grid)
    End Sub

End Module
