''' <summary>
''' Builds the grid for the split-hand-after-hit strategy page on the shared StrategyPage. Each of
''' its 22 rows covers ten cells of block 890. A Doubled row, limited to S and R, covers cells 1154
''' to 1163, and every cell click goes to Cell_Click.
''' </summary>
Public Class Form9
    Inherits StrategyPage

    ''' <summary>
    ''' Rows 0 to 21 of block 890 (hard 6 to 19, soft 13 to 20), then the doubled row 1154 to 1163.
    ''' </summary>
    Public Sub New()
        Me.Text = "Play Strategy - Split Hand After Hit"
        Label1.Text = "PLAY STRATEGY - SPLIT HAND AFTER HIT"
        Label1.Width = 484
        GridPanel.Size = New Size(484, 376)
        Label3.Text = "Click a cell to change the play of a split hand after it has taken a card. Each click steps to the next play its row allows. Grey rows (hard 18, 19 and soft 20) always stand. The Doubled row stands (S) or surrenders (R) a doubled split hand of 9 to 17. The game rules on the right may play some letters otherwise (no surrender plays R as H or S). Finished makes the simulation play this table; Cancel puts back the table as it was when the page opened."
        Dim Row As Integer
        ADDgridHEADINGS(GridPanel, "")
        For Row = 0 To 21
            ' Each row's first cell is 890 + 10 × Row. For example, row 14 starts at 1030, which
            ' TABLEcellHAND reads as soft 13.
            ADDgridROW(GridPanel, Row, AFTERhitHAND(Row), 890 + 10 * Row, AFTERhitLETTERS(Row), AddressOf Cell_Click)
        Next
        ' Row position 22 is passed over, so the Doubled row sits one row below soft 20.
        ADDgridROW(GridPanel, 23, "Doubled", 1154, "SR", AddressOf Cell_Click)
    End Sub

End Class
