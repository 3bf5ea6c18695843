Partial Module Module2_Simulation_Code

    'PRESET BET STRATEGIES: SHORT RUNS (FORM6), ON BALANCE (FORM19), FLAT DURING RUNS (FORM20),
    'LONG RUNS (FORM21)

    ''' <summary>
    ''' Form6 step whose bet is wagered on the next hand: 101 to 109 down the primary column (101 is
    ''' the Start bet), 100 + 10r + c along the secondary row r.
    ''' </summary>
    Public PresetShortPosition As Integer
    ''' <summary>
    ''' Form19 ranges kept by RadioButton2 (negative) and RadioButton4 (positive); 0 = none.
    ''' </summary>
    Public PresetBalanceHeldNeg As Integer
    Public PresetBalanceHeldPos As Integer

    Private PresetShortSteps As New Dictionary(Of Integer, System.Windows.Forms.DomainUpDown)

#Region "Preset for Short Runs (Form6)"

    Public Function PRESETshortBANKROLL() As Double
        ' Before the first Finished the page's own bankroll applies.
        If PreSetStrategyBank > 0 Then Return PreSetStrategyBank
        Return Form6.NumericUpDown7.Value
    End Function

    ''' <summary>
    ''' Bet of Form6 step k, 0 where the step reads "To Start". PreSetStrategy(k) holds the index
    ''' Finished saved; a step never saved (or saved as -1) is read from its selector's text.
    ''' </summary>
    Public Function PRESETshortSTEPbet(ByVal k As Integer) As Double
        If Not PresetShortSteps.ContainsKey(k) Then
            PresetShortSteps(k) = CType(Form6.Controls.Find("NumericUpDown" & k, True)(0), System.Windows.Forms.DomainUpDown)
        End If
        Dim box As System.Windows.Forms.DomainUpDown = PresetShortSteps(k)
        Dim idx As Integer = -1
        If PreSetStrategy(k) <> "" Then idx = CInt(PreSetStrategy(k))
        Dim choice As String = box.Text
        If idx >= 0 And idx < box.Items.Count Then choice = CStr(box.Items(idx))
        If choice = "To Start" Then Return 0
        Return Val(choice)
    End Function

    Public Sub PRESETshortSTART()
        BETINITL = PRESETshortSTEPbet(101)
        BETHAND1 = BETINITL
        MINBET = 0
        PresetShortPosition = 101
    End Sub

    ''' <summary>
    ''' The primary result (Loss or Gain, Form6 RadioButton3/4) moves down the column, the other
    ''' result along the row of the current column step. A primary result inside a row goes back
    ''' to Start (RadioButton1, "StartBet") or to the next column step (RadioButton2). "To Start",
    ''' the end of a row and the end of the column give the Start bet.
    ''' </summary>
    Public Sub PRESETshortNEXT()
        If WLAmountNet = 0 Then Exit Sub
        Dim lossPrimary As Boolean = PrimaryProgression = "Loss"
        If PrimaryProgression = "" Then lossPrimary = Form6.RadioButton3.Checked
        Dim toStart As Boolean = AfterWinLoss = "StartBet"
        If AfterWinLoss = "" Then toStart = Form6.RadioButton1.Checked
        Dim primary As Boolean = (WLAmountNet < 0) = lossPrimary

        Dim p As Integer = PresetShortPosition
        Dim nextStep As Integer = 101
        If p >= 101 And p <= 109 Then
            Dim row As Integer = p - 100
            If primary Then
                If row < 9 Then nextStep = p + 1
            Else
                nextStep = 100 + 10 * row + 1
            End If
        ElseIf p >= 111 And p <= 199 And p Mod 10 <> 0 Then
            Dim row As Integer = (p - 100) \ 10
            If Not primary Then
                If p Mod 10 < 9 Then nextStep = p + 1
            ElseIf Not toStart And row < 9 Then
                nextStep = 101 + row
            End If
        End If

        BETHAND1 = PRESETshortSTEPbet(nextStep)
        If BETHAND1 = 0 Then
            nextStep = 101
            BETHAND1 = BETINITL
        End If
        PresetShortPosition = nextStep
    End Sub

#End Region

#Region "Preset on Balance (Form19)"

    Public Function PRESETbalanceBANKROLL() As Double
        Return Form19.BankrollForm19UpDown.Value
    End Function

    Public Sub PRESETbalanceSTART()
        BETINITL = Form19.StartBetForm19UpDown.Value
        BETHAND1 = BETINITL
        MINBET = 0
        PresetBalanceHeldNeg = 0
        PresetBalanceHeldPos = 0
    End Sub

    ''' <summary>
    ''' Positive range k is "More Than" DeviationUpDown(2k-2) "To" DeviationUpDown(2k-1) with
    ''' InitialBetUpDownk; negative range k is "Less Than" DeviationUpDownNeg(2k-2) "To"
    ''' DeviationUpDownNeg(2k-1). A Progress of 0 wagers the Start bet. A range with bet 0 ("NEW
    ''' SESSION") or a Progress beyond the last range ends the session.
    ''' </summary>
    Public Sub PRESETbalanceNEXT()
        Dim f As Form19 = Form19
        Dim range As Integer = 0
        Dim bet As Decimal = 0

        If Progress = 0 Then
            BETHAND1 = BETINITL
            Exit Sub
        ElseIf Progress > 0 Then
            PresetBalanceHeldNeg = 0
            Dim dev() As Decimal = {f.DeviationUpDown0.Value, f.DeviationUpDown1.Value, f.DeviationUpDown2.Value, f.DeviationUpDown3.Value,
                                    f.DeviationUpDown4.Value, f.DeviationUpDown5.Value, f.DeviationUpDown6.Value, f.DeviationUpDown7.Value,
                                    f.DeviationUpDown8.Value, f.DeviationUpDown9.Value, f.DeviationUpDown10.Value, f.DeviationUpDown11.Value,
                                    f.DeviationUpDown12.Value, f.DeviationUpDown13.Value, f.DeviationUpDown14.Value, f.DeviationUpDown15.Value}
            Dim bets() As Decimal = {0, f.InitialBetUpDown1.Value, f.InitialBetUpDown2.Value, f.InitialBetUpDown3.Value, f.InitialBetUpDown4.Value,
                                     f.InitialBetUpDown5.Value, f.InitialBetUpDown6.Value, f.InitialBetUpDown7.Value, f.InitialBetUpDown8.Value}
            For k As Integer = 1 To 8
                If Progress > dev(2 * k - 2) And Progress <= dev(2 * k - 1) Then range = k
            Next
            ' RadioButton4 keeps the furthest range reached until the balance turns negative.
            If range > 0 And f.RadioButton4.Checked And PresetBalanceHeldPos > range Then range = PresetBalanceHeldPos
            PresetBalanceHeldPos = range
            bet = bets(range)
        Else
            PresetBalanceHeldPos = 0
            Dim dev() As Decimal = {f.DeviationUpDownNeg0.Value, f.DeviationUpDownNeg1.Value, f.DeviationUpDownNeg2.Value, f.DeviationUpDownNeg3.Value,
                                    f.DeviationUpDownNeg4.Value, f.DeviationUpDownNeg5.Value, f.DeviationUpDownNeg6.Value, f.DeviationUpDownNeg7.Value,
                                    f.DeviationUpDownNeg8.Value, f.DeviationUpDownNeg9.Value, f.DeviationUpDownNeg10.Value, f.DeviationUpDownNeg11.Value,
                                    f.DeviationUpDownNeg12.Value, f.DeviationUpDownNeg13.Value, f.DeviationUpDownNeg14.Value, f.DeviationUpDownNeg15.Value}
            Dim bets() As Decimal = {0, f.InitialBetUpDownNeg1.Value, f.InitialBetUpDownNeg2.Value, f.InitialBetUpDownNeg3.Value, f.InitialBetUpDownNeg4.Value,
                                     f.InitialBetUpDownNeg5.Value, f.InitialBetUpDownNeg6.Value, f.InitialBetUpDownNeg7.Value, f.InitialBetUpDownNeg8.Value}
            For k As Integer = 1 To 8
                If Progress < dev(2 * k - 2) And Progress >= dev(2 * k - 1) Then range = k
            Next
            ' RadioButton2 keeps the furthest range reached until the balance turns positive.
            If range > 0 And f.RadioButton2.Checked And PresetBalanceHeldNeg > range Then range = PresetBalanceHeldNeg
            PresetBalanceHeldNeg = range
            bet = bets(range)
        End If

        If bet = 0 Then
            BetSessionEnd = "SESSION END. BALANCE OUTSIDE RANGE"
            BETHAND1 = BETINITL
        Else
            BETHAND1 = bet
        End If
    End Sub

#End Region

#Region "Flat Bets During Runs (Form20)"

    Public Function FLATrunsBANKROLL() As Double
        Return Form20.BankrollForm20UpDown.Value
    End Function

    Private Function FLATlossBets() As Decimal()
        Dim f As Form20 = Form20
        Return New Decimal() {0, f.BetAtLossLevelA.Value, f.BetAtLossLevelB.Value, f.BetAtLossLevelC.Value, f.BetAtLossLevelD.Value,
                              f.BetAtLossLevelE.Value, f.BetAtLossLevelF.Value, f.BetAtLossLevelG.Value, f.BetAtLossLevelH.Value,
                              f.BetAtLossLevelI.Value, f.BetAtLossLevelJ.Value, f.BetAtLossLevelK.Value, f.BetAtLossLevelL.Value, f.BetAtLossLevelM.Value}
    End Function

    Private Function FLATgainBets() As Decimal()
        Dim f As Form20 = Form20
        Return New Decimal() {0, f.BetAtGainLevelA.Value, f.BetAtGainLevelB.Value, f.BetAtGainLevelC.Value, f.BetAtGainLevelD.Value,
                              f.BetAtGainLevelE.Value, f.BetAtGainLevelF.Value, f.BetAtGainLevelG.Value, f.BetAtGainLevelH.Value,
                              f.BetAtGainLevelI.Value, f.BetAtGainLevelJ.Value, f.BetAtGainLevelK.Value, f.BetAtGainLevelL.Value, f.BetAtGainLevelM.Value}
    End Function

    ''' <summary>
    ''' The start bet, and as minimum and maximum the smallest and largest bet of the used levels.
    ''' </summary>
    Public Sub FLATrunsSTART()
        BETINITL = Form20.StartPresetFlatDuringRuns.Value
        BETHAND1 = BETINITL
        MINBET = BETINITL
        MAXBET = BETINITL
        For Each b As Decimal In FLATlossBets().Concat(FLATgainBets())
            If b > 0 And b < MINBET Then MINBET = b
            If b > MAXBET Then MAXBET = b
        Next
        CurrentBetLevel = 100
        BetLevel101LossRunCount = 0 : BetLevel102LossRunCount = 0 : BetLevel103LossRunCount = 0 : BetLevel104LossRunCount = 0
        BetLevel105LossRunCount = 0 : BetLevel106LossRunCount = 0 : BetLevel107LossRunCount = 0 : BetLevel108LossRunCount = 0
        BetLevel109LossRunCount = 0 : BetLevel110LossRunCount = 0 : BetLevel111LossRunCount = 0 : BetLevel112LossRunCount = 0
        BetLevel113LossRunCount = 0
        BetLevel201GainRunCount = 0 : BetLevel202GainRunCount = 0 : BetLevel203GainRunCount = 0 : BetLevel204GainRunCount = 0
        BetLevel205GainRunCount = 0 : BetLevel206GainRunCount = 0 : BetLevel207GainRunCount = 0 : BetLevel208GainRunCount = 0
        BetLevel209GainRunCount = 0 : BetLevel210GainRunCount = 0 : BetLevel211GainRunCount = 0 : BetLevel212GainRunCount = 0
        BetLevel213GainRunCount = 0
    End Sub

    ''' <summary>
    ''' Counts one more loss played at loss level 101 to 113 and returns the count.
    ''' </summary>
    Private Function FLATlossRunCount(ByVal level As Integer) As Integer
        Select Case level
            Case 101 : BetLevel101LossRunCount += 1 : Return BetLevel101LossRunCount
            Case 102 : BetLevel102LossRunCount += 1 : Return BetLevel102LossRunCount
            Case 103 : BetLevel103LossRunCount += 1 : Return BetLevel103LossRunCount
            Case 104 : BetLevel104LossRunCount += 1 : Return BetLevel104LossRunCount
            Case 105 : BetLevel105LossRunCount += 1 : Return BetLevel105LossRunCount
            Case 106 : BetLevel106LossRunCount += 1 : Return BetLevel106LossRunCount
            Case 107 : BetLevel107LossRunCount += 1 : Return BetLevel107LossRunCount
            Case 108 : BetLevel108LossRunCount += 1 : Return BetLevel108LossRunCount
            Case 109 : BetLevel109LossRunCount += 1 : Return BetLevel109LossRunCount
            Case 110 : BetLevel110LossRunCount += 1 : Return BetLevel110LossRunCount
            Case 111 : BetLevel111LossRunCount += 1 : Return BetLevel111LossRunCount
            Case 112 : BetLevel112LossRunCount += 1 : Return BetLevel112LossRunCount
            Case Else : BetLevel113LossRunCount += 1 : Return BetLevel113LossRunCount
        End Select
    End Function

    ''' <summary>
    ''' Counts one more gain played at gain level 201 to 213 and returns the count.
    ''' </summary>
    Private Function FLATgainRunCount(ByVal level As Integer) As Integer
        Select Case level
            Case 201 : BetLevel201GainRunCount += 1 : Return BetLevel201GainRunCount
            Case 202 : BetLevel202GainRunCount += 1 : Return BetLevel202GainRunCount
            Case 203 : BetLevel203GainRunCount += 1 : Return BetLevel203GainRunCount
            Case 204 : BetLevel204GainRunCount += 1 : Return BetLevel204GainRunCount
            Case 205 : BetLevel205GainRunCount += 1 : Return BetLevel205GainRunCount
            Case 206 : BetLevel206GainRunCount += 1 : Return BetLevel206GainRunCount
            Case 207 : BetLevel207GainRunCount += 1 : Return BetLevel207GainRunCount
            Case 208 : BetLevel208GainRunCount += 1 : Return BetLevel208GainRunCount
            Case 209 : BetLevel209GainRunCount += 1 : Return BetLevel209GainRunCount
            Case 210 : BetLevel210GainRunCount += 1 : Return BetLevel210GainRunCount
            Case 211 : BetLevel211GainRunCount += 1 : Return BetLevel211GainRunCount
            Case 212 : BetLevel212GainRunCount += 1 : Return BetLevel212GainRunCount
            Case Else : BetLevel213GainRunCount += 1 : Return BetLevel213GainRunCount
        End Select
    End Function

    ''' <summary>
    ''' CaseSelectValue for the level with the same letter (index 1 = A) on the other side, or the
    ''' last used level there when that letter is unused (bet 0).
    ''' </summary>
    Private Function FLATsameLetter(ByVal index As Integer, ByVal bets() As Decimal) As Integer
        Do While index > 1 And bets(index) = 0
            index -= 1
        Loop
        Return 14 - index
    End Function

    ''' <summary>
    ''' Loss levels 101-113 (A-M), gain levels 201-213, 100 = Start. The first result from Start
    ''' enters level A of its run. At a level, each result of the run counts, and at LossesNum /
    ''' GainsNum the bet goes to the level LossesGoTo / GainsGoTo names. A gain ending a loss run
    ''' follows Panel2 (ON GAIN GO TO), a loss ending a gain run Panel4 (ON LOSS GO TO).
    ''' </summary>
    Public Sub FLATrunsNEXT()
        If WLAmountNet = 0 Then Exit Sub
        Dim f As Form20 = Form20
        Dim level As Integer = CurrentBetLevel

        If WLAmountNet < 0 Then
            Dim lossBets() As Decimal = FLATlossBets()
            If level >= 101 And level <= 113 Then
                Dim num() As Decimal = {0, f.LossesNumAtLevelA.Value, f.LossesNumAtLevelB.Value, f.LossesNumAtLevelC.Value, f.LossesNumAtLevelD.Value,
                                        f.LossesNumAtLevelE.Value, f.LossesNumAtLevelF.Value, f.LossesNumAtLevelG.Value, f.LossesNumAtLevelH.Value,
                                        f.LossesNumAtLevelI.Value, f.LossesNumAtLevelJ.Value, f.LossesNumAtLevelK.Value, f.LossesNumAtLevelL.Value, f.LossesNumAtLevelM.Value}
                Dim goToLevel() As Decimal = {0, f.LossesGoToAtLevelA.Value, f.LossesGoToAtLevelB.Value, f.LossesGoToAtLevelC.Value, f.LossesGoToAtLevelD.Value,
                                         f.LossesGoToAtLevelE.Value, f.LossesGoToAtLevelF.Value, f.LossesGoToAtLevelG.Value, f.LossesGoToAtLevelH.Value,
                                         f.LossesGoToAtLevelI.Value, f.LossesGoToAtLevelJ.Value, f.LossesGoToAtLevelK.Value, f.LossesGoToAtLevelL.Value, f.LossesGoToAtLevelM.Value}
                BETHAND1 = lossBets(level - 100)
                If FLATlossRunCount(level) >= num(level - 100) Then
                    CaseSelectValue = CInt(goToLevel(level - 100))
                    CaseSelectGoToLossRunBetLevel()
                End If
            ElseIf level >= 201 And level <= 213 And f.OnLossToStartBetButton.Checked Then
                CurrentBetLevel = 100
                BETHAND1 = BETINITL
            ElseIf level >= 201 And level <= 213 And f.OnLossToSameLevelButton.Checked Then
                CaseSelectValue = FLATsameLetter(level - 200, lossBets)
                CaseSelectGoToLossRunBetLevel()
            Else
                CaseSelectValue = 13
                CaseSelectGoToLossRunBetLevel()
            End If
        Else
            Dim gainBets() As Decimal = FLATgainBets()
            If level >= 201 And level <= 213 Then
                Dim num() As Decimal = {0, f.GainsNumAtLevelA.Value, f.GainsNumAtLevelB.Value, f.GainsNumAtLevelC.Value, f.GainsNumAtLevelD.Value,
                                        f.GainsNumAtLevelE.Value, f.GainsNumAtLevelF.Value, f.GainsNumAtLevelG.Value, f.GainsNumAtLevelH.Value,
                                        f.GainsNumAtLevelI.Value, f.GainsNumAtLevelJ.Value, f.GainsNumAtLevelK.Value, f.GainsNumAtLevelL.Value, f.GainsNumAtLevelM.Value}
                Dim goToLevel() As Decimal = {0, f.GainsGoToAtLevelA.Value, f.GainsGoToAtLevelB.Value, f.GainsGoToAtLevelC.Value, f.GainsGoToAtLevelD.Value,
                                         f.GainsGoToAtLevelE.Value, f.GainsGoToAtLevelF.Value, f.GainsGoToAtLevelG.Value, f.GainsGoToAtLevelH.Value,
                                         f.GainsGoToAtLevelI.Value, f.GainsGoToAtLevelJ.Value, f.GainsGoToAtLevelK.Value, f.GainsGoToAtLevelL.Value, f.GainsGoToAtLevelM.Value}
                BETHAND1 = gainBets(level - 200)
                If FLATgainRunCount(level) >= num(level - 200) Then
                    CaseSelectValue = CInt(goToLevel(level - 200))
                    CaseSelectGoToGainRunBetLevel()
                End If
            ElseIf level >= 101 And level <= 113 And f.OnGainToStartBetButton.Checked Then
                CurrentBetLevel = 100
                BETHAND1 = BETINITL
            ElseIf level >= 101 And level <= 113 And f.OnGainToSameLevelButton.Checked Then
                CaseSelectValue = FLATsameLetter(level - 100, gainBets)
                CaseSelectGoToGainRunBetLevel()
            Else
                CaseSelectValue = 13
                CaseSelectGoToGainRunBetLevel()
            End If
        End If
    End Sub

#End Region

#Region "Preset for Long Runs (Form21)"

    Public Function PRESETlongBANKROLL() As Double
        Return Form21.BankrollPresetBetsLongRuns.Value
    End Function

    Public Sub PRESETlongSTART()
        BETINITL = Form21.StartPresetBetLongRuns.Value
        BETHAND1 = BETINITL
        MINBET = 0
        PresetPositionLR = 100
    End Sub

    ''' <summary>
    ''' Gain positions 101-122 (WinProgA 01-12, WinProgB 01-10), loss positions 201-222, 100 =
    ''' Start. A result that continues the run steps to the next position, the first result from
    ''' Start to 101 or 201. A loss in a run of gains follows Panel6, a gain in a run of losses
    ''' Panel3 (Start, BET A of the new run, or back the set number of levels). A step of 0
    ''' ("START"), the step after B10 and a go-back below the first step give the Start bet.
    ''' </summary>
    Public Sub PRESETlongNEXT()
        If WLAmountNet = 0 Then Exit Sub
        Dim f As Form21 = Form21
        Dim p As Integer = PresetPositionLR
        Dim target As Integer

        If WLAmountNet > 0 Then
            If p >= 101 And p <= 122 Then
                target = p + 1
            ElseIf p >= 201 And p <= 222 Then
                If f.OnGainToBetAButton.Checked Then
                    target = 101
                ElseIf f.OnGainGoBackButton.Checked Then
                    target = p - CInt(f.GoBackNumberOfLevelsInLosses.Value)
                Else
                    target = 100
                End If
            Else
                target = 101
            End If
        Else
            If p >= 201 And p <= 222 Then
                target = p + 1
            ElseIf p >= 101 And p <= 122 Then
                If f.OnLossToBetAButton.Checked Then
                    target = 201
                ElseIf f.OnLossGoBackButton.Checked Then
                    target = p - CInt(f.GoBackNumberOfLevelsInGains.Value)
                Else
                    target = 100
                End If
            Else
                target = 201
            End If
        End If

        BETHAND1 = 0
        GoBackToPosition = target
        If target >= 101 And target <= 122 Then GainRunLevelGoBackPosition()
        If target >= 201 And target <= 222 Then LossRunLevelGoBackPosition()
        If BETHAND1 = 0 Then
            PresetPositionLR = 100
            BETHAND1 = BETINITL
        End If
    End Sub

#End Region

End Module
