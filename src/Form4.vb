''' <summary>
''' Builds the after-hit play strategy page on StrategyPage. It sets the titles, grid size and
''' instructions, and adds the headings with an empty extra column. It then adds one clickable row
''' per hand, sent to Cell_Click, with each row's cells numbered from 340 up by 10 per row (row 21
''' starts at 550).
''' </summary>
Public Class Form4
    Inherits StrategyPage

    ''' <summary>
    ''' Rows 0 to 21 of block 340 (hard 6 to 19, soft 13 to 20), then the doubled row 1144 to 1153.
    ''' </summary>
    Public Sub New()
        Me.Text = "Play Strategy - Dealt Hand After Hit"
        Label1.Text = "PLAY STRATEGY - DEALT HAND AFTER HIT"
        Label1.Width = 484
        GridPanel.Size = New Size(484, 376)
        Label3.Text = "Click a cell to change the play of a dealt hand after it has taken a card. Each click steps to the next play its row allows. Grey rows (hard 18, 19 and soft 20) always stand. The Doubled row stands (S) or surrenders (R) a doubled hand of 9 to 17. The game rules on the right may play some letters otherwise (no surrender plays R as H or S). Finished makes the simulation play this table; Cancel puts back the table as it was when the page opened."
        Dim Row As Integer
        ADDgridHEADINGS(GridPanel, "")
        For Row = 0 To 21
            ADDgridROW(GridPanel, Row, AFTERhitHAND(Row), 340 + 10 * Row, AFTERhitLETTERS(Row), AddressOf Cell_Click)
        Next
        ' Grid row 22 stays empty, so Doubled sits one row apart from the 22 hand rows.
        ADDgridROW(GridPanel, 23, "Doubled", 1144, "SR", AddressOf Cell_Click)
    End Sub

End Class
