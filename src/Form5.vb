''' <summary>
''' Builds the split-hand play strategy page on StrategyPage. It sets the titles, grid size and
''' instructions, adds the headings with an empty extra column, then adds 33 clickable rows sent to
''' Cell_Click, each row's cells numbered from 560 up by 10 (row 32 starts at 880).
''' </summary>
Public Class Form5
    Inherits StrategyPage

    ''' <summary>
    ''' Rows 0 to 32 of block 560 (hard 5 to 19, A,2 to A,9, 2,2 to T,T, A,A).
    ''' </summary>
    Public Sub New()
        Me.Text = "Play Strategy - Split Hand"
        Label1.Text = "PLAY STRATEGY - SPLIT HAND"
        Label1.Width = 484
        GridPanel.Size = New Size(484, 511)
        Label3.Text = "Click a cell to change the play of a split hand with its second card against the dealer's up card. Each click steps to the next play its row allows. Grey rows (hard 18 and 19) always stand. The game rules on the right may play some letters otherwise (no surrender plays R as H or S). Finished makes the simulation play this table; Cancel puts back the table as it was when the page opened."
        Dim Row As Integer
        ADDgridHEADINGS(GridPanel, "")
        For Row = 0 To 32
            ' Column 23 of TWOcardHAND and TWOcardLETTERS feeds this page, where Form3 reads
            ' column 24 for the dealt hand.
            ADDgridROW(GridPanel, Row, TWOcardHAND(Row, 23), 560 + 10 * Row, TWOcardLETTERS(Row, 23), AddressOf Cell_Click)
        Next
    End Sub

End Class
