' Handles the parts of Form14 that do not run the simulation itself: help popups, switching
' between three result views, resetting every result label, a saved instruction setting and focus
' handling. Each question button opens one help panel and Panel4, but only when SimStop or
' SimComplete holds the string "Yes". The matching close control then hides that help panel and
' Panel4 again. The three view buttons act as tabs, each showing one content panel and one of
' Panel17, Panel18 or Panel19 and hiding the rest. State shared with the rest of the class
' includes SimStop, SimComplete, BALANCE, InitialStart and My.Settings.GenInstruction.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Highlights the bet strategy question button and shows its hover tip; every question button
    ''' in this file repeats this pattern with its own panel and tip.
    ''' </summary>
    Private Sub BetStrategyQuestion_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetStrategyQuestion.MouseHover
        ' The border and tip change only while the matching help panel is closed; with that panel
        ' open, hovering does nothing.
        If BetStrategyHelpPanel.Visible = False Then
            BetStrategyQuestion.FlatAppearance.BorderColor = Color.Black
            HelpTipBetStrat.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Runs whether or not the help panel is open, so leaving the button always turns the border
    ''' back to Lavender and hides the tip, undoing any highlight set on hover.
    ''' </summary>
    Private Sub BetStrategyQuestion_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetStrategyQuestion.MouseLeave
        BetStrategyQuestion.FlatAppearance.BorderColor = Color.Lavender
        HelpTipBetStrat.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the bet strategy help; the other Question_Click handlers below differ only in which
    ''' help panel and tip they name.
    ''' </summary>
    Private Sub BetStrategyQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetStrategyQuestion.Click
        ' Help opens only when SimStop or SimComplete equals the string "Yes"; when both hold
        ' anything else, the click only moves focus. Or evaluates both comparisons, which has no
        ' side effects here.
        If SimStop = "Yes" Or SimComplete = "Yes" Then
            HelpTipBetStrat.Visible = False
            ' One of the six help panels is set visible and the other five hidden, so opening a
            ' second help replaces the first instead of stacking on top of it.
            BetStrategyHelpPanel.Visible = True
            DelayHelpPanel.Visible = False
            ModeHelpPanel.Visible = False
            SessionsHelpPanel.Visible = False
            GraphOptionsHelpPanel.Visible = False
            ExportResultsHelpPanel.Visible = False
            ' Raising Panel4 in z-order before showing it makes it draw over sibling controls that
            ' overlap its area.
            Panel4.BringToFront()
            Panel4.Visible = True
        End If
        ' Focus moves to Label10 on every click, including when the help stays closed, so the
        ' question button does not keep focus.
        Label10.Focus()
    End Sub

    ''' <summary>
    ''' A single-line border appears on the close control while the pointer is over it; the
    ''' MouseLeave handler below removes it.
    ''' </summary>
    Private Sub BetStrategyHelpClose_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetStrategyHelpClose.MouseHover
        BetStrategyHelpClose.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub BetStrategyHelpClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetStrategyHelpClose.MouseLeave
        BetStrategyHelpClose.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Also hides Panel4, which the question click brought to the front and showed; hiding only the
    ''' help panel would leave Panel4 shown.
    ''' </summary>
    Private Sub BetStrategyHelpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetStrategyHelpClose.Click
        BetStrategyHelpPanel.Visible = False
        Panel4.Visible = False
    End Sub

    ''' <summary>
    ''' Same guarded highlight as the bet strategy question, tied to DelayHelpPanel and
    ''' HelpTipDelay.
    ''' </summary>
    Private Sub DelayQuestion_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayQuestion.MouseHover
        If DelayHelpPanel.Visible = False Then
            DelayQuestion.FlatAppearance.BorderColor = Color.Black
            HelpTipDelay.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Always restores the Lavender border and hides the delay tip, whatever state the panel is in.
    ''' </summary>
    Private Sub DelayQuestion_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayQuestion.MouseLeave
        DelayQuestion.FlatAppearance.BorderColor = Color.Lavender
        HelpTipDelay.Visible = False
    End Sub

    ''' <summary>
    ''' Shows DelayHelpPanel under the same "Yes" check and hides the other five help panels.
    ''' </summary>
    Private Sub DelayQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayQuestion.Click
        If SimStop = "Yes" Or SimComplete = "Yes" Then
            HelpTipDelay.Visible = False
            BetStrategyHelpPanel.Visible = False
            DelayHelpPanel.Visible = True
            ModeHelpPanel.Visible = False
            SessionsHelpPanel.Visible = False
            GraphOptionsHelpPanel.Visible = False
            ExportResultsHelpPanel.Visible = False
            Panel4.BringToFront()
            Panel4.Visible = True
        End If
        Label10.Focus()
    End Sub


    ''' <summary>
    ''' Border feedback for the delay close control, matching the other close controls.
    ''' </summary>
    Private Sub DelayHelpClose_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayHelpClose.MouseHover
        DelayHelpClose.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub DelayHelpClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayHelpClose.MouseLeave
        DelayHelpClose.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Closes the delay help and Panel4; the other help panels were already hidden when this one
    ''' opened.
    ''' </summary>
    Private Sub DelayHelpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayHelpClose.Click
        DelayHelpPanel.Visible = False
        Panel4.Visible = False
    End Sub

    ''' <summary>
    ''' Highlights ModeQuestion and shows HelpTipMode only while ModeHelpPanel is closed.
    ''' </summary>
    Private Sub ModeQuestion_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeQuestion.MouseHover
        If ModeHelpPanel.Visible = False Then
            ModeQuestion.FlatAppearance.BorderColor = Color.Black
            HelpTipMode.Visible = True
        End If
    End Sub

    Private Sub ModeQuestion_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeQuestion.MouseLeave
        ModeQuestion.FlatAppearance.BorderColor = Color.Lavender
        HelpTipMode.Visible = False
    End Sub

    ''' <summary>
    ''' Mode help follows the same check, the same one-panel rule and the same Panel4 steps as the
    ''' other question buttons.
    ''' </summary>
    Private Sub ModeQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeQuestion.Click
        If SimStop = "Yes" Or SimComplete = "Yes" Then
            HelpTipMode.Visible = False
            BetStrategyHelpPanel.Visible = False
            DelayHelpPanel.Visible = False
            ModeHelpPanel.Visible = True
            SessionsHelpPanel.Visible = False
            GraphOptionsHelpPanel.Visible = False
            ExportResultsHelpPanel.Visible = False
            Panel4.BringToFront()
            Panel4.Visible = True
        End If
        Label10.Focus()
    End Sub

    ''' <summary>
    ''' Border on hover for the mode close control; removed again on MouseLeave.
    ''' </summary>
    Private Sub ModeHelpClose_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeHelpClose.MouseHover
        ModeHelpClose.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub ModeHelpClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeHelpClose.MouseLeave
        ModeHelpClose.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hides ModeHelpPanel together with Panel4.
    ''' </summary>
    Private Sub ModeHelpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeHelpClose.Click
        ModeHelpPanel.Visible = False
        Panel4.Visible = False
    End Sub

    ''' <summary>
    ''' Highlights SessionQuestion and shows HelpTipSessions only while SessionsHelpPanel is closed.
    ''' </summary>
    Private Sub SessionQuestion_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SessionQuestion.MouseHover
        If SessionsHelpPanel.Visible = False Then
            SessionQuestion.FlatAppearance.BorderColor = Color.Black
            HelpTipSessions.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Unconditional reset of the border and tip for the sessions question.
    ''' </summary>
    Private Sub SessionQuestion_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SessionQuestion.MouseLeave
        SessionQuestion.FlatAppearance.BorderColor = Color.Lavender
        HelpTipSessions.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the sessions help under the same "Yes" check, hiding the other five help panels.
    ''' </summary>
    Private Sub SessionQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SessionQuestion.Click
        If SimStop = "Yes" Or SimComplete = "Yes" Then
            HelpTipSessions.Visible = False
            BetStrategyHelpPanel.Visible = False
            DelayHelpPanel.Visible = False
            ModeHelpPanel.Visible = False
            SessionsHelpPanel.Visible = True
            GraphOptionsHelpPanel.Visible = False
            ExportResultsHelpPanel.Visible = False
            Panel4.BringToFront()
            Panel4.Visible = True
        End If
        Label10.Focus()
    End Sub

    ''' <summary>
    ''' Border feedback for the sessions close control.
    ''' </summary>
    Private Sub SessionsHelpClose_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SessionsHelpClose.MouseHover
        SessionsHelpClose.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub SessionsHelpClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SessionsHelpClose.MouseLeave
        SessionsHelpClose.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hides SessionsHelpPanel and Panel4.
    ''' </summary>
    Private Sub SessionsHelpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SessionsHelpClose.Click
        SessionsHelpPanel.Visible = False
        Panel4.Visible = False
    End Sub

    ''' <summary>
    ''' Highlights GraphOptionsQuestion only while GraphOptionsHelpPanel is closed.
    ''' </summary>
    Private Sub GraphOptionsQuestion_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphOptionsQuestion.MouseHover
        If GraphOptionsHelpPanel.Visible = False Then
            GraphOptionsQuestion.FlatAppearance.BorderColor = Color.Black
            HelpTipGraphOptions.Visible = True
        End If
    End Sub

    Private Sub GraphOptionsQuestion_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphOptionsQuestion.MouseLeave
        GraphOptionsQuestion.FlatAppearance.BorderColor = Color.Lavender
        HelpTipGraphOptions.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the graph options help; the same rule applies and the five other help panels are
    ''' hidden.
    ''' </summary>
    Private Sub GraphOptionsQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphOptionsQuestion.Click
        If SimStop = "Yes" Or SimComplete = "Yes" Then
            HelpTipGraphOptions.Visible = False
            BetStrategyHelpPanel.Visible = False
            DelayHelpPanel.Visible = False
            ModeHelpPanel.Visible = False
            SessionsHelpPanel.Visible = False
            GraphOptionsHelpPanel.Visible = True
            ExportResultsHelpPanel.Visible = False
            Panel4.BringToFront()
            Panel4.Visible = True
        End If
        Label10.Focus()
    End Sub

    ''' <summary>
    ''' Border feedback for the graph options close control.
    ''' </summary>
    Private Sub GraphOptionsHelpClose_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphOptionsHelpClose.MouseHover
        GraphOptionsHelpClose.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub GraphOptionsHelpClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphOptionsHelpClose.MouseLeave
        GraphOptionsHelpClose.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hides GraphOptionsHelpPanel and Panel4.
    ''' </summary>
    Private Sub GraphOptionsHelpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphOptionsHelpClose.Click
        GraphOptionsHelpPanel.Visible = False
        Panel4.Visible = False
    End Sub

    ''' <summary>
    ''' The start-up help close control uses the same hover border as the other close controls.
    ''' </summary>
    Private Sub HelpOnStartClose_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpOnStartClose.MouseHover
        HelpOnStartClose.BorderStyle = BorderStyle.FixedSingle
    End Sub

    ''' <summary>
    ''' Despite the handler name, its Handles clause binds it to HelpOnStartClose, whose border it
    ''' clears.
    ''' </summary>
    Private Sub StratHelpCloseButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpOnStartClose.MouseLeave
        HelpOnStartClose.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hides HelpOnStartPanel only; unlike the other close handlers it does not change Panel4.
    ''' </summary>
    Private Sub HelpOnStartClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpOnStartClose.Click
        HelpOnStartPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Resets the results display: text summaries become empty, gain and loss amounts become
    ''' "0.00", run counts become "0", and the card, count and info labels of four player hands and
    ''' the dealer are emptied and hidden. It changes controls only, not any simulation variables.
    ''' Being Public, it can also be called from outside this form.
    ''' </summary>
    Public Sub CLEARcardsANDdata()
        ' SIMULATION DATA - General Stats

        InfoLab1.Text = ""
        ' Summary labels are emptied rather than zeroed, so they show nothing until new results
        ' are written into them.
        InfoLab25.Text = ""
        InfoLab24.Text = ""
        LabelAvgInitialBetDealtHand.Text = ""
        LabelTotalAllBets.Text = ""
        LabelAvgTotalBetDealtHand.Text = ""
        LabelAvgNetDealtHand.Text = ""
        LabelAvgNetAvgInitialBet.Text = ""
        InfoLab11.Text = ""
        InfoLab53.Text = ""
        InfoLab54.Text = ""

        LabelGainsLosses.Text = ""
        ' The twenty gain amounts reset to the literal "0.00" instead of blank, so the gain/loss
        ' runs view shows zeros after a reset.
        LabelGain1.Text = "0.00"
        LabelGain2.Text = "0.00"
        LabelGain3.Text = "0.00"
        LabelGain4.Text = "0.00"
        LabelGain5.Text = "0.00"
        LabelGain6.Text = "0.00"
        LabelGain7.Text = "0.00"
        LabelGain8.Text = "0.00"
        LabelGain9.Text = "0.00"
        LabelGain10.Text = "0.00"
        LabelGain11.Text = "0.00"
        LabelGain12.Text = "0.00"
        LabelGain13.Text = "0.00"
        LabelGain14.Text = "0.00"
        LabelGain15.Text = "0.00"
        LabelGain16.Text = "0.00"
        LabelGain17.Text = "0.00"
        LabelGain18.Text = "0.00"
        LabelGain19.Text = "0.00"
        LabelGain20.Text = "0.00"

        ' All twenty PCTotalGain labels get the same "0.00" reset.
        PCTotalGain1.Text = "0.00"
        PCTotalGain2.Text = "0.00"
        PCTotalGain3.Text = "0.00"
        PCTotalGain4.Text = "0.00"
        PCTotalGain5.Text = "0.00"
        PCTotalGain6.Text = "0.00"
        PCTotalGain7.Text = "0.00"
        PCTotalGain8.Text = "0.00"
        PCTotalGain9.Text = "0.00"
        PCTotalGain10.Text = "0.00"
        PCTotalGain11.Text = "0.00"
        PCTotalGain12.Text = "0.00"
        PCTotalGain13.Text = "0.00"
        PCTotalGain14.Text = "0.00"
        PCTotalGain15.Text = "0.00"
        PCTotalGain16.Text = "0.00"
        PCTotalGain17.Text = "0.00"
        PCTotalGain18.Text = "0.00"
        PCTotalGain19.Text = "0.00"
        PCTotalGain20.Text = "0.00"

        ' The twenty loss amounts reset to "0.00" like the gains.
        LabelLoss1.Text = "0.00"
        LabelLoss2.Text = "0.00"
        LabelLoss3.Text = "0.00"
        LabelLoss4.Text = "0.00"
        LabelLoss5.Text = "0.00"
        LabelLoss6.Text = "0.00"
        LabelLoss7.Text = "0.00"
        LabelLoss8.Text = "0.00"
        LabelLoss9.Text = "0.00"
        LabelLoss10.Text = "0.00"
        LabelLoss11.Text = "0.00"
        LabelLoss12.Text = "0.00"
        LabelLoss13.Text = "0.00"
        LabelLoss14.Text = "0.00"
        LabelLoss15.Text = "0.00"
        LabelLoss16.Text = "0.00"
        LabelLoss17.Text = "0.00"
        LabelLoss18.Text = "0.00"
        LabelLoss19.Text = "0.00"
        LabelLoss20.Text = "0.00"

        ' The twenty PCTotalLoss labels follow the same "0.00" reset.
        PCTotalLoss1.Text = "0.00"
        PCTotalLoss2.Text = "0.00"
        PCTotalLoss3.Text = "0.00"
        PCTotalLoss4.Text = "0.00"
        PCTotalLoss5.Text = "0.00"
        PCTotalLoss6.Text = "0.00"
        PCTotalLoss7.Text = "0.00"
        PCTotalLoss8.Text = "0.00"
        PCTotalLoss9.Text = "0.00"
        PCTotalLoss10.Text = "0.00"
        PCTotalLoss11.Text = "0.00"
        PCTotalLoss12.Text = "0.00"
        PCTotalLoss13.Text = "0.00"
        PCTotalLoss14.Text = "0.00"
        PCTotalLoss15.Text = "0.00"
        PCTotalLoss16.Text = "0.00"
        PCTotalLoss17.Text = "0.00"
        PCTotalLoss18.Text = "0.00"
        PCTotalLoss19.Text = "0.00"
        PCTotalLoss20.Text = "0.00"

        ' Run counts reset to "0" with no decimals, unlike the amount labels above.
        GainRunCount1.Text = "0"
        GainRunCount2.Text = "0"
        GainRunCount3.Text = "0"
        GainRunCount4.Text = "0"
        GainRunCount5.Text = "0"
        GainRunCount6.Text = "0"
        GainRunCount7.Text = "0"
        GainRunCount8.Text = "0"
        GainRunCount9.Text = "0"
        GainRunCount10.Text = "0"
        GainRunCount11.Text = "0"
        GainRunCount12.Text = "0"
        GainRunCount13.Text = "0"
        GainRunCount14.Text = "0"
        GainRunCount15.Text = "0"
        GainRunCount16.Text = "0"
        GainRunCount17.Text = "0"
        GainRunCount18.Text = "0"
        GainRunCount19.Text = "0"
        GainRunCount20.Text = "0"

        ' Loss run counts, rows 1 to 20, also reset to "0".
        LossRunCount1.Text = "0"
        LossRunCount2.Text = "0"
        LossRunCount3.Text = "0"
        LossRunCount4.Text = "0"
        LossRunCount5.Text = "0"
        LossRunCount6.Text = "0"
        LossRunCount7.Text = "0"
        LossRunCount8.Text = "0"
        LossRunCount9.Text = "0"
        LossRunCount10.Text = "0"
        LossRunCount11.Text = "0"
        LossRunCount12.Text = "0"
        LossRunCount13.Text = "0"
        LossRunCount14.Text = "0"
        LossRunCount15.Text = "0"
        LossRunCount16.Text = "0"
        LossRunCount17.Text = "0"
        LossRunCount18.Text = "0"
        LossRunCount19.Text = "0"
        LossRunCount20.Text = "0"

        ' These seven summary labels are emptied together, with no Visible change.
        InfoLab55.Text = ""
        InfoLab56.Text = ""
        InfoLab57.Text = ""
        InfoLab58.Text = ""
        InfoLab12.Text = ""
        InfoLab61.Text = ""
        InfoLab52.Text = ""

        ' Six more summary labels emptied, again left visible.
        InfoLab41.Text = ""
        InfoLab42.Text = ""
        InfoLab43.Text = ""
        InfoLab44.Text = ""
        InfoLab45.Text = ""
        InfoLab46.Text = ""

        ' SIMULATION DATA - Hand 1
        PcardLab27.Text = ""
        ' Hand 1 has nine card labels, two count labels and three info labels; all are emptied
        ' here and hidden below.
        PcardLab28.Text = ""
        PcardLab29.Text = ""
        PcardLab30.Text = ""
        PcardLab31.Text = ""
        PcardLab32.Text = ""
        PcardLab33.Text = ""
        PcardLab34.Text = ""
        PcardLab35.Text = ""
        PcardCntLab49.Text = ""
        PcardCntLab56.Text = ""
        InfoLab2.Text = ""
        InfoLab6.Text = ""
        InfoLab13.Text = ""

        ' Besides losing their text, the count and info labels are hidden, so nothing of the hand
        ' shows until code elsewhere makes them visible again.
        PcardCntLab49.Visible = False
        PcardCntLab56.Visible = False
        InfoLab2.Visible = False
        InfoLab6.Visible = False
        InfoLab13.Visible = False

        ' Label21, Label74 and Label80 get no text change; they are only hidden.
        Label21.Visible = False
        Label74.Visible = False
        Label80.Visible = False

        ' Label28, Label27 and the nine Hand 1 card labels are hidden after being emptied above.
        Label28.Visible = False
        Label27.Visible = False
        PcardLab27.Visible = False
        PcardLab28.Visible = False
        PcardLab29.Visible = False
        PcardLab30.Visible = False
        PcardLab31.Visible = False
        PcardLab32.Visible = False
        PcardLab33.Visible = False
        PcardLab34.Visible = False
        PcardLab35.Visible = False

        ' SIMULATION DATA - Hand 2 
        PcardLab37.Text = ""
        ' Hand 2 repeats the Hand 1 reset with its own labels: nine card labels, two count labels
        ' and three info labels.
        PcardLab38.Text = ""
        PcardLab65.Text = ""
        PcardLab66.Text = ""
        PcardLab67.Text = ""
        PcardLab68.Text = ""
        PcardLab69.Text = ""
        PcardLab70.Text = ""
        PcardLab71.Text = ""
        PcardCntLab50.Text = ""
        PcardCntLab57.Text = ""
        InfoLab3.Text = ""
        InfoLab7.Text = ""
        InfoLab14.Text = ""

        ' Count and info labels for Hand 2 are hidden after being emptied.
        PcardCntLab50.Visible = False
        PcardCntLab57.Visible = False
        InfoLab3.Visible = False
        InfoLab7.Visible = False
        InfoLab14.Visible = False

        ' Four plain labels are hidden for this hand, against three for Hand 1.
        Label73.Visible = False
        Label1.Visible = False
        Label29.Visible = False
        Label32.Visible = False

        ' Hand 2 card labels are hidden after their text was cleared.
        PcardLab37.Visible = False
        PcardLab38.Visible = False
        PcardLab65.Visible = False
        PcardLab66.Visible = False
        PcardLab67.Visible = False
        PcardLab68.Visible = False
        PcardLab69.Visible = False
        PcardLab70.Visible = False
        PcardLab71.Visible = False

        'SIMULATION DATA - Hand 3 
        PcardLab84.Text = ""
        ' Hand 3 card labels are cleared in descending number order; the order has no effect,
        ' since each assignment stands alone.
        PcardLab83.Text = ""
        PcardLab80.Text = ""
        PcardLab79.Text = ""
        PcardLab78.Text = ""
        PcardLab77.Text = ""
        PcardLab76.Text = ""
        PcardLab75.Text = ""
        PcardLab74.Text = ""
        PcardCntLab82.Text = ""
        PcardCntLab81.Text = ""
        InfoLab4.Text = ""
        InfoLab8.Text = ""
        InfoLab15.Text = ""

        ' Count and info labels for Hand 3 are hidden the same way as for the first two hands.
        PcardCntLab82.Visible = False
        PcardCntLab81.Visible = False
        InfoLab4.Visible = False
        InfoLab8.Visible = False
        InfoLab15.Visible = False

        ' Label71, Label2, Label30 and Label33 are hidden only; their text is not touched.
        Label71.Visible = False
        Label2.Visible = False
        Label30.Visible = False
        Label33.Visible = False

        ' The nine Hand 3 card labels are hidden.
        PcardLab84.Visible = False
        PcardLab83.Visible = False
        PcardLab80.Visible = False
        PcardLab79.Visible = False
        PcardLab78.Visible = False
        PcardLab77.Visible = False
        PcardLab76.Visible = False
        PcardLab75.Visible = False
        PcardLab74.Visible = False

        ' SIMULATION DATA - Hand 4 
        PcardLab96.Text = ""
        ' Hand 4 follows the same clear-then-hide steps as Hand 3, again with card labels in
        ' descending number order.
        PcardLab95.Text = ""
        PcardLab92.Text = ""
        PcardLab91.Text = ""
        PcardLab90.Text = ""
        PcardLab89.Text = ""
        PcardLab88.Text = ""
        PcardLab87.Text = ""
        PcardLab86.Text = ""
        PcardCntLab94.Text = ""
        PcardCntLab93.Text = ""
        InfoLab5.Text = ""
        InfoLab9.Text = ""
        InfoLab16.Text = ""

        ' Count and info labels for Hand 4 are hidden.
        PcardCntLab94.Visible = False
        PcardCntLab93.Visible = False
        InfoLab5.Visible = False
        InfoLab9.Visible = False
        InfoLab16.Visible = False

        ' Four plain labels for Hand 4 are hidden without a text change.
        Label69.Visible = False
        Label7.Visible = False
        Label31.Visible = False
        Label34.Visible = False

        ' The nine Hand 4 card labels are hidden.
        PcardLab96.Visible = False
        PcardLab95.Visible = False
        PcardLab92.Visible = False
        PcardLab91.Visible = False
        PcardLab90.Visible = False
        PcardLab89.Visible = False
        PcardLab88.Visible = False
        PcardLab87.Visible = False
        PcardLab86.Visible = False

        ' SIMULATION DATA - Dealer Hand 
        DcardLab39.Text = ""
        ' The dealer has nine card labels, emptied and then hidden like the player hands.
        DcardLab40.Text = ""
        DcardLab41.Text = ""
        DcardLab42.Text = ""
        DcardLab43.Text = ""
        DcardLab44.Text = ""
        DcardLab45.Text = ""
        DcardLab46.Text = ""
        DcardLab47.Text = ""

        ' Hiding follows the clearing, so the dealer card area shows nothing after a reset.
        DcardLab39.Visible = False
        DcardLab40.Visible = False
        DcardLab41.Visible = False
        DcardLab42.Visible = False
        DcardLab43.Visible = False
        DcardLab44.Visible = False
        DcardLab45.Visible = False
        DcardLab46.Visible = False
        DcardLab47.Visible = False

        ' The two dealer count labels are emptied and hidden one right after the other.
        DcardCntLab51.Text = ""
        DcardCntLab58.Text = ""
        DcardCntLab51.Visible = False
        DcardCntLab58.Visible = False

        ' InfoLab17 and InfoLab10 are only hidden here; their text stays as it was.
        InfoLab17.Visible = False
        InfoLab10.Visible = False

        ' Four plain labels near the dealer hand are hidden without a text change.
        Label8.Visible = False
        Label81.Visible = False
        Label26.Visible = False
        Label36.Visible = False

        ' Hide for safety
        InfoLab66.Text = ""
        ' InfoLab66 and InfoLab64 get empty text, while Label45, Label46, InfoLab92 and InfoLab93
        ' are hidden without a text change.
        InfoLab64.Text = ""
        Label45.Visible = False
        Label46.Visible = False
        InfoLab92.Visible = False
        InfoLab93.Visible = False
    End Sub

    ''' <summary>
    ''' While InitialStart is 2 or less, each call just counts up; once it passes 2, every resize
    ''' hides Form10. Starting from 0, the first three calls raise it to 3 and every call from the
    ''' fourth on hides the form. The count stops at 3, so it cannot overflow.
    ''' </summary>
    Private Sub Form14_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If InitialStart > 2 Then
            ' The Visible check means that once Form10 is hidden, further resizes change nothing.
            If Form10.Visible = True Then
                Form10.Visible = False
            End If
        Else
            InitialStart = InitialStart + 1
        End If
    End Sub

    ''' <summary>
    ''' Stores the inverse of the check box: checking it writes GenInstruction = False, unchecking
    ''' it writes True.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            My.Settings.GenInstruction = False
        Else
            My.Settings.GenInstruction = True
        End If
        ' Save writes the setting to the user settings store right away; Reload then re-reads
        ' My.Settings from that store, so the values in memory match what was saved.
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Unchecking CheckBox3 while BALANCE is zero or below enables Button1. Checking the box, or
    ''' unchecking it with a positive balance, leaves Button1 as it is. For example, BALANCE = 0 and
    ''' the box unchecked enables Button1, while BALANCE = 5 changes nothing.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = False Then
            If BALANCE <= 0 Then
                Button1.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bound to both MouseHover and MouseLeave of Panel3, so focus is moved both when the pointer
    ''' settles on the panel and when it leaves.
    ''' </summary>
    Private Sub Panel3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel3.MouseHover, Panel3.MouseLeave
        ' Does nothing while Form10 has focus, so moving over Panel3 does not take focus away from
        ' that form.
        If Form10.Focused = False Then
            ' TrackBar1 gets focus when it is enabled; otherwise Label10 does, the same fallback
            ' the help clicks use.
            If TrackBar1.Enabled = True Then
                TrackBar1.Focus()
            Else
                Label10.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The color changes only while Button9 is enabled, so a disabled button keeps whatever
    ''' BackColor it had; hovering turns it red.
    ''' </summary>
    Private Sub Button9_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseHover
        If Button9.Enabled = True Then Button9.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Leaving turns it yellow, again only when enabled.
    ''' </summary>
    Private Sub Button9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        If Button9.Enabled = True Then Button9.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Selects the game stats view; all three view buttons use the same scheme.
    ''' </summary>
    Private Sub ButtonGameStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGameStats.Click
        ' The selected button turns LightSteelBlue and is disabled so it cannot be clicked again;
        ' the other two turn MistyRose and are enabled.
        ButtonGameStats.BackColor = Color.LightSteelBlue
        ButtonStrategyAnalysis.BackColor = Color.MistyRose
        ButtonGainLossRuns.BackColor = Color.MistyRose
        ButtonGameStats.Enabled = False
        ButtonStrategyAnalysis.Enabled = True
        ButtonGainLossRuns.Enabled = True
        ' The selected tab is 30 pixels high against 25 for the others, so it stands 5 pixels
        ' taller.
        ButtonGameStats.Height = 30
        ButtonStrategyAnalysis.Height = 25
        ButtonGainLossRuns.Height = 25
        ' Panel10 is shown together with Panel17. In each view, one content panel (two for
        ' gain/loss runs) and one of Panel17, Panel18 and Panel19 are visible.
        Panel10.Visible = True
        PanelStrategyAnalysis.Visible = False
        PanelGainLossRuns.Visible = False
        PanelHeaderGainLossRuns.Visible = False
        Panel17.Visible = True
        Panel18.Visible = False
        Panel19.Visible = False
    End Sub

    ''' <summary>
    ''' Strategy analysis view: PanelStrategyAnalysis and Panel18 are shown, while Panel10, both
    ''' gain/loss panels, Panel17 and Panel19 are hidden.
    ''' </summary>
    Private Sub ButtonStrategyAnalysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStrategyAnalysis.Click
        ButtonGameStats.BackColor = Color.MistyRose
        ButtonStrategyAnalysis.BackColor = Color.LightSteelBlue
        ButtonGainLossRuns.BackColor = Color.MistyRose
        ButtonGameStats.Enabled = True
        ButtonStrategyAnalysis.Enabled = False
        ButtonGainLossRuns.Enabled = True
        ButtonGameStats.Height = 25
        ButtonStrategyAnalysis.Height = 30
        ButtonGainLossRuns.Height = 25
        Panel10.Visible = False
        PanelStrategyAnalysis.Visible = True
        PanelGainLossRuns.Visible = False
        PanelHeaderGainLossRuns.Visible = False
        Panel17.Visible = False
        Panel18.Visible = True
        Panel19.Visible = False
    End Sub

    ''' <summary>
    ''' The gain/loss runs view shows two panels, the runs list and its header, plus Panel19.
    ''' </summary>
    Private Sub ButtonGainLossRuns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGainLossRuns.Click
        ButtonGameStats.BackColor = Color.MistyRose
        ButtonStrategyAnalysis.BackColor = Color.MistyRose
        ButtonGainLossRuns.BackColor = Color.LightSteelBlue
        ButtonGameStats.Enabled = True
        ButtonStrategyAnalysis.Enabled = True
        ButtonGainLossRuns.Enabled = False
        ButtonGameStats.Height = 25
        ButtonStrategyAnalysis.Height = 25
        ButtonGainLossRuns.Height = 30
        Panel10.Visible = False
        PanelStrategyAnalysis.Visible = False
        PanelGainLossRuns.Visible = True
        PanelHeaderGainLossRuns.Visible = True
        ' The runs panel takes focus before scrolling; the hover handler at the end of the file
        ' gives it the same focus.
        PanelGainLossRuns.Focus()
        ' Setting the scroll value to 1 and then to 0 leaves the list at its top, and the final
        ' assignment is always a change from a different value.
        PanelGainLossRuns.VerticalScroll.Value = 1
        PanelGainLossRuns.VerticalScroll.Value = 0
        Panel17.Visible = False
        Panel18.Visible = False
        Panel19.Visible = True
    End Sub

    ''' <summary>
    ''' One handler serves hover on PanelGainLossRuns and on every label of its twenty rows:
    ''' RunLabel, LabelGain, PCTotalGain, LabelLoss, PCTotalLoss, GainRunCount and LossRunCount,
    ''' rows 1 to 20.
    ''' </summary>
    Private Sub Panel2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunLabel20.MouseHover, RunLabel19.MouseHover, RunLabel18.MouseHover, RunLabel17.MouseHover, RunLabel16.MouseHover, RunLabel15.MouseHover, RunLabel14.MouseHover, RunLabel13.MouseHover, RunLabel12.MouseHover, RunLabel11.MouseHover, RunLabel10.MouseHover, RunLabel9.MouseHover, RunLabel8.MouseHover, RunLabel7.MouseHover, RunLabel6.MouseHover, RunLabel5.MouseHover, RunLabel4.MouseHover, RunLabel3.MouseHover, RunLabel2.MouseHover, RunLabel1.MouseHover, PanelGainLossRuns.MouseHover, PCTotalLoss20.MouseHover, PCTotalLoss19.MouseHover, PCTotalLoss18.MouseHover, PCTotalLoss17.MouseHover, PCTotalLoss16.MouseHover, PCTotalLoss15.MouseHover, PCTotalLoss14.MouseHover, PCTotalLoss13.MouseHover, PCTotalLoss12.MouseHover, PCTotalLoss11.MouseHover, PCTotalLoss10.MouseHover, PCTotalLoss9.MouseHover, PCTotalLoss8.MouseHover, PCTotalLoss7.MouseHover, PCTotalLoss6.MouseHover, PCTotalLoss5.MouseHover, PCTotalLoss4.MouseHover, PCTotalLoss3.MouseHover, PCTotalLoss2.MouseHover, PCTotalLoss1.MouseHover, LabelLoss20.MouseHover, LabelLoss19.MouseHover, LabelLoss18.MouseHover, LabelLoss17.MouseHover, LabelLoss16.MouseHover, LabelLoss15.MouseHover, LabelLoss14.MouseHover, LabelLoss13.MouseHover, LabelLoss12.MouseHover, LabelLoss11.MouseHover, LabelLoss10.MouseHover, LabelLoss9.MouseHover, LabelLoss8.MouseHover, LabelLoss7.MouseHover, LabelLoss6.MouseHover, LabelLoss5.MouseHover, LabelLoss4.MouseHover, LabelLoss3.MouseHover, LabelLoss2.MouseHover, LabelLoss1.MouseHover, PCTotalGain20.MouseHover, PCTotalGain19.MouseHover, PCTotalGain18.MouseHover, PCTotalGain17.MouseHover, PCTotalGain16.MouseHover, PCTotalGain15.MouseHover, PCTotalGain14.MouseHover, PCTotalGain13.MouseHover, PCTotalGain12.MouseHover, PCTotalGain11.MouseHover, PCTotalGain10.MouseHover, PCTotalGain9.MouseHover, PCTotalGain8.MouseHover, PCTotalGain7.MouseHover, PCTotalGain6.MouseHover, PCTotalGain5.MouseHover, PCTotalGain4.MouseHover, PCTotalGain3.MouseHover, PCTotalGain2.MouseHover, PCTotalGain1.MouseHover, LabelGain20.MouseHover, LabelGain19.MouseHover, LabelGain18.MouseHover, LabelGain17.MouseHover, LabelGain16.MouseHover, LabelGain15.MouseHover, LabelGain14.MouseHover, LabelGain13.MouseHover, LabelGain12.MouseHover, LabelGain11.MouseHover, LabelGain10.MouseHover, LabelGain9.MouseHover, LabelGain8.MouseHover, LabelGain7.MouseHover, LabelGain6.MouseHover, LabelGain5.MouseHover, LabelGain4.MouseHover, LabelGain3.MouseHover, LabelGain2.MouseHover, LabelGain1.MouseHover, LossRunCount20.MouseHover, LossRunCount19.MouseHover, LossRunCount18.MouseHover, LossRunCount17.MouseHover, LossRunCount16.MouseHover, LossRunCount15.MouseHover, LossRunCount14.MouseHover, LossRunCount13.MouseHover, LossRunCount12.MouseHover, LossRunCount11.MouseHover, LossRunCount10.MouseHover, LossRunCount9.MouseHover, LossRunCount8.MouseHover, LossRunCount7.MouseHover, LossRunCount6.MouseHover, LossRunCount5.MouseHover, LossRunCount4.MouseHover, LossRunCount3.MouseHover, LossRunCount2.MouseHover, LossRunCount1.MouseHover, GainRunCount20.MouseHover, GainRunCount19.MouseHover, GainRunCount18.MouseHover, GainRunCount17.MouseHover, GainRunCount16.MouseHover, GainRunCount15.MouseHover, GainRunCount14.MouseHover, GainRunCount13.MouseHover, GainRunCount12.MouseHover, GainRunCount11.MouseHover, GainRunCount10.MouseHover, GainRunCount9.MouseHover, GainRunCount8.MouseHover, GainRunCount7.MouseHover, GainRunCount6.MouseHover, GainRunCount5.MouseHover, GainRunCount4.MouseHover, GainRunCount3.MouseHover, GainRunCount2.MouseHover, GainRunCount1.MouseHover
        ' Hovering any of those labels gives focus to the scrollable panel itself, not to the
        ' label under the pointer.
        PanelGainLossRuns.Focus()
    End Sub

End Class
