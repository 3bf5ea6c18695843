Partial Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start: a new simulation after Reset (or when the rules, strategies or bet strategy were
    ''' changed), otherwise the run goes on from where it stopped or ended. Timer1_Tick plays the
    ''' hands; its end paths unlock the controls again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CriticalError = "Yes" Or ForceStop = "Yes" Or Timer1.Enabled = True Then Exit Sub
        If RadioButton1.Checked = True Then
            FileOpenErrorHands()
            FileOpenErrorSessions()
            If CriticalError = "Yes" Then Exit Sub
        End If
        ' A newly selected bet strategy counts even after a Cancel set ResetSimulation back to "No".
        If SELECTEDbetSTRATEGY() <> BetStrategyToUse Then ResetSimulation = "Yes"
        If ResetSimulation = "Yes" Then NEWsimulation()

        ' Only NumericUpDown2's ValueChanged keeps the hands per session, so a change of
        ' HandsPerSessionUpDown alone is read here.
        HandsPerSessionMax = CInt(HandsPerSessionUpDown.Value)

        ' A Practice run stopped by Stop goes on counting its hands; the end path keeps the count
        ' in SimStopCount. In Test mode the end path has already set SimulationCount.
        If RadioButton2.Checked = True And SimStop = "Yes" Then HandCount = SimStopCount Else HandCount = 0
        SimStop = "No"
        SimComplete = "No"
        NewHand = "No"
        InfoLab64.Text = ""
        InfoLab66.Text = ""
        InfoLab64.ForeColor = SystemColors.WindowText
        If RadioButton2.Checked = True Then HandStepThru = "Yes" Else HandStepThru = "No"

        ' Both graph modes go on from the first session not yet plotted.
        SessionsNextPlot = Math.Max(SessionsNextPlot, SessionsNextPlotRunning - 1)
        SessionsNextPlotRunning = SessionsNextPlot + 1

        LOCKcontrols()

        If RadioButton1.Checked = True Then
            ' A new simulation starts the files again; a run that goes on adds to them.
            If DealtHandResultsWriter IsNot Nothing Then DealtHandResultsWriter.Close()
            If SessionResultsWriter IsNot Nothing Then SessionResultsWriter.Close()
            DealtHandResultsWriter = New System.IO.StreamWriter(DealtHandResultsFile, HANDNU > 1)
            SessionResultsWriter = New System.IO.StreamWriter(SessionResultsFile, HANDNU > 1)
            If DealtHandResultsWriter.BaseStream.Length = 0 Then
                DealtHandResultsWriter.WriteLine("Dealt Hand,Session,Initial Bet,Total Bet,Net Result,Balance,Session Progress,Player Cards,Player Count,Decision,Result,Dealer Cards,Dealer Count,Dealer Result,Insurance")
            End If
            If SessionResultsWriter.BaseStream.Length = 0 Then
                SessionResultsWriter.WriteLine("Session,Dealt Hands,Start Balance,End Balance,Session Result,Max Gain,Max Loss,End Reason")
            End If
            Timer1.Interval = 1
        End If

        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' What the end paths of Timer1_Tick and Stop enable again, and the run inputs, which only
    ''' Reset enables again.
    ''' </summary>
    Private Sub LOCKcontrols()
        Dim c As Object
        For Each c In New Object() {BetStrategyQuestion, DelayQuestion, ModeQuestion, SessionQuestion, GraphOptionsQuestion, ExportQuestion,
                RepeatSequenceCards, GameRulesMenu, GameRulesToolStrip, DealtHandMenu, DealtHandToolStrip1, DealtHandAfterHitMenu,
                DealtHandAfterHitToolStrip1, SplitHandMenu, SplitHandToolStrip1, SplitHandAfterHitMenu, SplitHandAfterHitToolStrip1,
                ImportMenu, ImportToolStrip, SaveMenu, SaveToolStrip, AdjustBettingToolStrip, AdjustPlayToolStrip1, BasicStrategyToolStrip1,
                SetBasicStrategyMenu, BettingStrategyMenu, PlayStrategyMenu, ExportDataButton, GainLossExportMenu, Button1, Button6,
                RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, BalanceDevStratRadioButton, GainLossRunStratRadioButton,
                LongRunPreSetBetStrategy, NumericUpDown2, HandsPerSessionUpDown, SessionPGNumUpDown, SessionLLNumUpDown,
                SessionMaxLRunCntUpDown, SessionMaxGRunCntUpDown}
            c.Enabled = False
        Next
        Button9.Enabled = True
        Button9.BackColor = Color.Yellow
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        NEWsimulation()
    End Sub

    ''' <summary>
    ''' Every page disables Label57 when it opens and enables it when it ends: the new simulation a
    ''' Finished (or Import) asked for starts here, before a Cancel or the User Guide sets
    ''' ResetSimulation back to "No".
    ''' </summary>
    Private Sub Label57_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label57.EnabledChanged
        If Label57.Enabled = True And ResetSimulation = "Yes" Then NEWsimulation()
    End Sub

    ''' <summary>
    ''' Clears the results, the charts and the statistics and sets up a new simulation with the
    ''' selected bet strategy's bankroll and start bet.
    ''' </summary>
    Private Sub NEWsimulation()
        Dim Lab As Label
        CLEARcardsANDdata()
        For Each Lab In New Label() {InfoLab31, InfoLab32, InfoLab33, InfoLab34, InfoLab59, InfoLab83, InfoLab84, InfoLab85, InfoLab86, SessionGainPCLabel, SessionsWLLabel}
            Lab.Text = ""
        Next
        Label36.Visible = False
        InfoLab64.ForeColor = SystemColors.WindowText
        Chart2.Series("Series2").Points.Clear()
        SessionBalancesChart.Series("Series2").Points.Clear()
        For Each A As Array In New Array() {ChartBalance, SessionStartBal, SessionBal, SessionResult, SessionEndBal, MaxSessionGain, MaxSessionLoss,
                GainsInRun, LossesInRun, TotalGainsInRunsOf, TotalLossesInRunsOf, TotalGainsInRunsOfDisp, TotalLossesInRunsOfDisp, GainRunQtyCount, LossRunQtyCount}
            Array.Clear(A, 0, A.Length)
        Next
        StDealt = 0 : StPlayed = 0 : StSplitHands = 0 : StDoubled = 0 : StDoubledWon = 0 : StWon = 0 : StLost = 0 : StPushed = 0
        StPlayerBJ = 0 : StDealerBJ = 0 : StPlayerBust = 0 : StDealerBust = 0 : StSurrender = 0 : StNetGains = 0 : StNetLosses = 0
        StGoalMet = 0 : StLossLimit = 0 : StSessWon = 0 : StSessLost = 0
        StTotalGains = 0 : StTotalLosses = 0 : StTotalBets = 0 : StTotalInitial = 0
        RunPBJ = 0 : MaxRunPBJ = 0 : RunDBJ = 0 : MaxRunDBJ = 0 : RunPBust = 0 : MaxRunPBust = 0 : RunDBust = 0 : MaxRunDBust = 0
        RunLen = 0 : RunSign = 0 : MaxGainRun = 0 : MaxLossRun = 0
        SessHands = 0 : SessGainRun = 0 : SessLossRun = 0 : SessMaxGain = 0 : SessMaxLoss = 0

        HANDNU = 1
        HandCount = 0
        SimulationCount = 0
        SimStopCount = 0
        SessionCurrent = 1
        SessionsNextPlot = 1
        SessionsNextPlotRunning = 2
        ForceStop = "No"
        ResetSimulation = "No"
        ShuffleNext = True

        BetStrategyToUse = SELECTEDbetSTRATEGY()
        BALANCE = BETstrategyBANKROLL()
        SessionStartBal(1) = BALANCE
        Progress = 0
        WLAmountNet = 0
        MINBET = 0
        BETstrategySTART()
        InfoLab1.Text = Format(BALANCE, "0.00")
        InfoLab52.Text = Format(BALANCE, "0.00")
        InfoLab83.Text = Format(BETINITL, "0.00")
        If MINBET > 0 Then InfoLab84.Text = Format(MINBET, "0.00")
        If MAXBET > 0 Then InfoLab85.Text = Format(MAXBET, "0.00")

        Button1.Enabled = True
        NumericUpDown2.Enabled = True
        HandsPerSessionUpDown.Enabled = True
        SessionPGNumUpDown.Enabled = True
        SessionLLNumUpDown.Enabled = True
        SessionMaxLRunCntUpDown.Enabled = True
        SessionMaxGRunCntUpDown.Enabled = True
    End Sub

    ''' <summary>
    ''' Test shows the graphs; Practice shows the cards in their place and allows the delay
    ''' slider and Stop After Dealt Hand. The designer checks RadioButton1 before the other
    ''' controls exist, so nothing is done until the form has its handle.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        Dim Practice As Boolean = RadioButton2.Checked
        If Me.IsHandleCreated = False Then Exit Sub
        TrackBar1.Enabled = Practice
        StopAfterDealtHandCheckbox.Enabled = Practice
        HandBalancesGraphButton.Visible = Not Practice
        SessionBalancesGraphButton.Visible = Not Practice
        Panel20.Visible = Not Practice
        Panel21.Visible = Not Practice
        GraphUIPanel.Visible = Not Practice
        Panel7.Visible = Not Practice And Not HandBalancesGraphButton.Enabled
        SessionGraphPanel.Visible = Not Practice And Not SessionBalancesGraphButton.Enabled
    End Sub

#Region " Displays"

    Private Function PCT(ByVal Part As Double, ByVal Whole As Double) As String
        If Whole = 0 Then Return "0.00"
        Return Format(100 * Part / Whole, "0.00")
    End Function

    ''' <summary>
    ''' The Game Statistics and Strategy Results tabs after each dealt hand.
    ''' </summary>
    Private Sub SHOWstatistics()
        Dim AvgNet As Double = (StTotalGains + StTotalLosses) / StDealt
        InfoLab25.Text = CStr(StDealt)
        InfoLab56.Text = CStr(StSplitHands)
        InfoLab24.Text = Format(InitialBet, "0.00")
        InfoLab57.Text = CStr(StDoubled)
        InfoLab11.Text = Format(TotalBet, "0.00")
        InfoLab53.Text = StWon & " / " & StLost
        InfoLab12.Text = Format(WLAmountNet, "0.00")
        InfoLab55.Text = CStr(StPushed)
        InfoLab61.Text = PCT(StWon, StPlayed)
        InfoLab34.Text = StPlayerBJ & " / " & StDealerBJ
        InfoLab58.Text = PCT(StDoubledWon, StDoubled)
        InfoLab43.Text = CStr(MaxRunPBJ)
        InfoLab31.Text = PCT(StPlayerBust, StPlayed)
        InfoLab44.Text = CStr(MaxRunDBJ)
        InfoLab32.Text = PCT(StDealerBust, StDealt)
        InfoLab45.Text = CStr(MaxRunPBust)
        InfoLab33.Text = PCT(StSurrender, StPlayed)
        InfoLab46.Text = CStr(MaxRunDBust)
        InfoLab52.Text = Format(BALANCE, "0.00")
        InfoLab86.Text = Format(Progress, "0.00")
        SessionGainPCLabel.Text = PCT(StSessWon, StSessWon + StSessLost)
        SessionsWLLabel.Text = StSessWon & " / " & StSessLost
        InfoLab59.Text = StGoalMet & " / " & StLossLimit
        InfoLab54.Text = StNetGains & " / " & StNetLosses
        LabelGainsLosses.Text = Format(StTotalGains, "0.00") & " / " & Format(StTotalLosses, "0.00")
        InfoLab41.Text = MaxGainRun & " / " & MaxLossRun
        LabelTotalAllBets.Text = Format(StTotalBets, "0.00")
        LabelAvgInitialBetDealtHand.Text = Format(StTotalInitial / StDealt, "0.00")
        LabelAvgTotalBetDealtHand.Text = Format(StTotalBets / StDealt, "0.00")
        LabelAvgNetDealtHand.Text = Format(AvgNet, "0.00")
        LabelAvgNetAvgInitialBet.Text = PCT(AvgNet, StTotalInitial / StDealt)
        InfoLab42.Text = PCT(AvgNet, StTotalBets / StDealt)
    End Sub

    ''' <summary>
    ''' The Gain / Loss Runs tab: rows 1 to 19 are runs of that many dealt hands, row 20 the
    ''' longer runs.
    ''' </summary>
    Private Sub SHOWruns()
        Dim r, n As Integer
        Dim GainCount, LossCount As Integer
        Dim Gains, Losses As Double
        Dim AllGains As Double = TotalGainsInRunsOf.Sum(), AllLosses As Double = TotalLossesInRunsOf.Sum()
        For r = 1 To 20
            GainCount = 0 : LossCount = 0 : Gains = 0 : Losses = 0
            For n = r To If(r = 20, 1150, r)
                GainCount = GainCount + GainRunQtyCount(n)
                LossCount = LossCount + LossRunQtyCount(n)
                Gains = Gains + TotalGainsInRunsOf(n)
                Losses = Losses + TotalLossesInRunsOf(n)
            Next
            If RunLabels(0, r) Is Nothing Then
                For n = 0 To 5
                    RunLabels(n, r) = Controls.Find({"GainRunCount", "LossRunCount", "LabelGain", "LabelLoss", "PCTotalGain", "PCTotalLoss"}(n) & r, True)(0)
                Next
            End If
            RunLabels(0, r).Text = CStr(GainCount)
            RunLabels(1, r).Text = CStr(LossCount)
            RunLabels(2, r).Text = Format(Gains, "0.00")
            RunLabels(3, r).Text = Format(Losses, "0.00")
            RunLabels(4, r).Text = PCT(Gains, AllGains)
            RunLabels(5, r).Text = PCT(Losses, AllLosses)
        Next
    End Sub

    ''' <summary>
    ''' Practice mode: the cards, counts, bets, decisions and results of the dealt hand, the split
    ''' hands and the dealer.
    ''' </summary>
    Private Sub SHOWcards()
        Dim h, i As Integer
        Dim Lab As Label
        Dim Show As Boolean
        Dim Cards As Label()() = {New Label() {PcardLab27, PcardLab28, PcardLab29, PcardLab30, PcardLab31, PcardLab32, PcardLab33, PcardLab34, PcardLab35},
            New Label() {PcardLab37, PcardLab38, PcardLab65, PcardLab66, PcardLab67, PcardLab68, PcardLab69, PcardLab70, PcardLab71},
            New Label() {PcardLab84, PcardLab83, PcardLab80, PcardLab79, PcardLab78, PcardLab77, PcardLab76, PcardLab75, PcardLab74},
            New Label() {PcardLab96, PcardLab95, PcardLab92, PcardLab91, PcardLab90, PcardLab89, PcardLab88, PcardLab87, PcardLab86}}
        Dim Rows As Label()() = {New Label() {InfoLab6, PcardCntLab49, PcardCntLab56, InfoLab2, InfoLab13, Label74, Label80, Label28, Label27, Label21},
            New Label() {InfoLab7, PcardCntLab50, PcardCntLab57, InfoLab3, InfoLab14, Label73, Label1, Label29, Label32},
            New Label() {InfoLab8, PcardCntLab82, PcardCntLab81, InfoLab4, InfoLab15, Label71, Label2, Label30, Label33},
            New Label() {InfoLab9, PcardCntLab94, PcardCntLab93, InfoLab5, InfoLab16, Label69, Label7, Label31, Label34}}
        Dim DCards As Label() = {DcardLab39, DcardLab40, DcardLab41, DcardLab42, DcardLab43, DcardLab44, DcardLab45, DcardLab46, DcardLab47}

        For h = 0 To 3
            Show = h < NumHands
            For Each Lab In Rows(h)
                Lab.Visible = Show
            Next
            For i = 0 To 8
                Show = h < NumHands And i < HandN(h)
                Cards(h)(i).Visible = Show
                If Show Then CARDlabel(Cards(h)(i), HandText(h, i))
            Next
            If h < NumHands Then
                Rows(h)(0).Text = Format(HandBet(h), "0.00")
                Rows(h)(1).Text = CStr(LOWcount(h))
                If BESTcount(h) <> LOWcount(h) Then Rows(h)(2).Text = CStr(BESTcount(h)) Else Rows(h)(2).Text = ""
                Rows(h)(3).Text = DECISIONname(HandPlay(h))
                ColorCode = HandPlay(h)
                STRATEGYcolorCODE()
                Rows(h)(3).BackColor = ColorChange
                If HandEnd(h) = "STAND" Then
                    If HandNet(h) > 0 Then Rows(h)(4).Text = "WIN " Else If HandNet(h) < 0 Then Rows(h)(4).Text = "LOSE " Else Rows(h)(4).Text = "PUSH "
                Else
                    Rows(h)(4).Text = HandEnd(h) & " "
                End If
                Rows(h)(4).Text = Rows(h)(4).Text & Format(HandNet(h), "0.00")
            End If
        Next

        For i = 0 To 8
            DCards(i).Visible = i < HandN(Dealer)
            If i < HandN(Dealer) Then CARDlabel(DCards(i), HandText(Dealer, i))
        Next
        For Each Lab In New Label() {Label81, Label8, Label26, DcardCntLab51, DcardCntLab58, InfoLab17}
            Lab.Visible = True
        Next
        DcardCntLab51.Text = CStr(LOWcount(Dealer))
        If BESTcount(Dealer) <> LOWcount(Dealer) Then DcardCntLab58.Text = CStr(BESTcount(Dealer)) Else DcardCntLab58.Text = ""
        If ResultDealer = "STAND" Then InfoLab17.Text = "STAND " & DCOUNT Else InfoLab17.Text = ResultDealer
        InfoLab10.Visible = DealerPeeked
        Label36.Visible = Shuffled
        For Each Lab In New Label() {Label46, InfoLab92, Label45, InfoLab93}
            Lab.Visible = InsBet > 0
        Next
        InfoLab92.Text = Format(InsBet, "0.00")
        InfoLab93.Text = Format(InsNet, "0.00")
    End Sub

    Private CardFont As New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
    Private RunLabels(5, 20) As Control

    Private Sub CARDlabel(ByVal Lab As Label, ByVal Text As String)
        Lab.Text = Text
        If Text.EndsWith(ChrW(&H2665)) Or Text.EndsWith(ChrW(&H2666)) Then Lab.ForeColor = Color.Red Else Lab.ForeColor = Color.Black
        If Lab.Font.Size <> CardFont.Size Then Lab.Font = CardFont
    End Sub

    Private Function DECISIONname(ByVal Letter As String) As String
        Select Case Letter
            Case "H" : Return "HIT"
            Case "S" : Return "STAND"
            Case "D" : Return "DOUBLE"
            Case "P" : Return "SPLIT"
            Case "R" : Return "SURRENDER"
            Case "BJ" : Return "BLACKJACK"
        End Select
        Return Letter
    End Function

#End Region

End Class
