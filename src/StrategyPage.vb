Partial Public Class StrategyPage
    Inherits System.Windows.Forms.Form

    'PLAY STRATEGY PAGE: the page of Form3, Form4, Form5 and Form9, each of which builds the grid of
    'its own block of the play strategy table.

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Sub Cell_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        STEPcell(CType(sender, StrategyCell))
    End Sub

    ''' <summary>
    ''' Shown fires only on the first showing, so the snapshot is taken here, on every showing.
    ''' </summary>
    Private Sub StrategyPage_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then Exit Sub
        If UserGuideOpened = "Yes" Then
            Form10.Visible = True
            Me.Focus()
        End If
        If ToStrategyPageFirstTime = "No" Then
            Me.Location = NextFormLocation
        End If
        SNAPSHOTstrategy()
        SHOWgrid(GridPanel)
    End Sub

    Private Sub ButtonFinished_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFinished.MouseHover
        ButtonFinished.BackColor = Color.SpringGreen
        FinishedTip.Visible = True
    End Sub

    Private Sub ButtonFinished_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFinished.MouseLeave
        ButtonFinished.BackColor = Color.LightSteelBlue
        FinishedTip.Visible = False
    End Sub

    ''' <summary>
    ''' The simulation plays the table from here on: the named cells and PlayStrategyRun are
    ''' filled again, less what the game rules forbid.
    ''' </summary>
    Private Sub ButtonFinished_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFinished.Click
        PLAYstrategyTOarray()
        SETplaySTRATEGYperRULES()
        ResetSimulation = "Yes"
        ToSimulationFrom = "InSim"
        NextFormLocation = Me.Location
        ToStrategyPageFirstTime = "No"
        FinishedTip.Visible = False
        Me.Hide()
        ' Under Mono, Hide alone ends ShowDialog but leaves Form14 disabled; a DialogResult
        ' re-enables it (on Windows it changes nothing, the dialog is already hidden).
        Me.DialogResult = DialogResult.OK
        Form14.Label57.Enabled = True
    End Sub

    Private Sub ButtonCancel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.MouseHover
        CancelTip.Visible = True
        ButtonCancel.BackColor = Color.Gold
    End Sub

    Private Sub ButtonCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.MouseLeave
        CancelTip.Visible = False
        ButtonCancel.BackColor = Color.LightSteelBlue
    End Sub

    ''' <summary>
    ''' Puts back the table as it was when the page was shown. The simulation's cells were not
    ''' touched by the clicks, so they need no refilling.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        RESTOREstrategy(GridPanel)
        ResetSimulation = "No"
        ToSimulationFrom = "InSim"
        NextFormLocation = Me.Location
        ToStrategyPageFirstTime = "No"
        CancelTip.Visible = False
        Me.Hide()
        Form14.Label57.Enabled = True
    End Sub

    Private Sub ButtonGuide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGuide.MouseHover
        ButtonGuide.BackColor = Color.OrangeRed
    End Sub

    Private Sub ButtonGuide_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGuide.MouseLeave
        ButtonGuide.BackColor = Color.LightSalmon
    End Sub

    Private Sub ButtonGuide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGuide.Click
        ' The guide is placed 25,31 from this form only when it is hidden. A guide that is already
        ' open keeps its position.
        If Form10.Visible = False Then
            Form10.Location = Me.Location + New Size(25, 31)
            Form10.Activate()
            Form10.Visible = True
        End If
        Form10.Visible = True
        Form10.Focus()
    End Sub

End Class
