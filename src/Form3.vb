Public Class Form3
    Inherits StrategyPage

    ''' <summary>
    ''' Rows 0 to 33 of block 0 (hard 5 to 19, A,2 to A,T, 2,2 to T,T, A,A), and the insurance cell of each row against an ace, 1110 + row.
    ''' </summary>
    Public Sub New()
        Me.Text = "Play Strategy - Dealt Hand"
        Label1.Text = "PLAY STRATEGY - DEALT HAND"
        Label1.Width = 526
        GridPanel.Size = New Size(526, 526)
        Label3.Text = "Click a cell to change the play of that hand against the dealer's up card. Each click steps to the next play its row allows. Grey rows (hard 18, 19 and A,T) always stand. The Ins column is the insurance play when the dealer shows an ace. The game rules on the right may play some letters otherwise (no surrender plays R as H or S). Finished makes the simulation play this table; Cancel puts back the table as it was when the page opened."
        Dim Row As Integer
        ADDgridHEADINGS(GridPanel, "Ins")
        For Row = 0 To 33
            ADDgridROW(GridPanel, Row, TWOcardHAND(Row, 24), 10 * Row, TWOcardLETTERS(Row, 24), AddressOf Cell_Click)
            ADDgridCELL(GridPanel, Row, 10, 1110 + Row, "I-", AddressOf Cell_Click)
        Next
    End Sub

End Class
