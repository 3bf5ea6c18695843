Partial Module Module2_Simulation_Code

    'CALCULATED BET STRATEGIES: ON RESULT (FORM13) AND ON BALANCE (FORM18)

    ''' <summary>
    ''' State of the Calculated on Result strategy within a session. CalcHoldUntil is "GAIN" or
    ''' "LOSS" while the MAXIMUM or MINIMUM BET (CalcHoldBet) is kept until that result (Form13's
    ''' Max/Min...Til check boxes), else "". CalcSeriesNet is the net of the current Oscar's Grind
    ''' series.
    ''' </summary>
    Public CalcHoldUntil As String
    Public CalcHoldBet As Double
    Public CalcSeriesNet As Double

    Public Const CalcBetOverMax As String = "END OF SESSION. CALC BET > MAX BET"

    Public Function CALCresultBANKROLL() As Double
        Return Form13.NumericUpDown7c.Value
    End Function

    Public Sub CALCresultSTART()
        BETINITL = Form13.NumericUpDown9.Value
        BETHAND1 = BETINITL
        MINBET = Form13.NumericUpDown62.Value
        MAXBET = Form13.NumericUpDown8.Value
        CalcHoldUntil = ""
        CalcSeriesNet = 0
    End Sub

    ''' <summary>
    ''' The next initial bet from the last hand's net result, by Form13's formulas:
    ''' after a LOSS, RadioButton6: NumericUpDown12 x the previous initial bet +/- NumericUpDown5,
    ''' or RadioButton7: NumericUpDown3 x the net loss +/- NumericUpDown2; after a GAIN,
    ''' RadioButton8: NumericUpDown4 x the previous initial bet +/- NumericUpDown6, or
    ''' RadioButton9: NumericUpDown7 x the net gain +/- NumericUpDown10. A push keeps the bet.
    ''' Then the loss limit and profit goal caps (CALCresultCAP), rounding up (CheckBox3) or down
    ''' (CheckBox4), and the MINIMUM / MAXIMUM BET. Every next bet, a held one too, is capped.
    ''' </summary>
    Public Sub CALCresultNEXT()
        Dim CalcBet As Double
        Dim Loss As Boolean = WLAmountNet < 0

        If WLAmountNet = 0 Then Exit Sub

        ' Oscar's Grind: a series that is up one START BET starts again at the START BET.
        If Form13.RadioButton4.Checked = True Then
            CalcSeriesNet = CalcSeriesNet + WLAmountNet
            If CalcSeriesNet >= BETINITL Then
                CalcSeriesNet = 0
                CalcHoldUntil = ""
                BETHAND1 = CALCresultCAP(BETINITL)
                Exit Sub
            End If
        End If

        ' A held MAXIMUM or MINIMUM BET stays until the awaited result comes.
        If (CalcHoldUntil = "GAIN" And Loss) Or (CalcHoldUntil = "LOSS" And Not Loss) Then
            BETHAND1 = CALCresultCAP(CalcHoldBet)
            Exit Sub
        End If
        CalcHoldUntil = ""

        If Loss Then
            If Form13.RadioButton6.Checked = True Then
                CalcBet = Form13.NumericUpDown12.Value * BETHAND1 + SIGNof(Form13.DomainUpDown1) * Form13.NumericUpDown5.Value
            Else
                CalcBet = Form13.NumericUpDown3.Value * Math.Abs(WLAmountNet) + SIGNof(Form13.DomainUpDown3) * Form13.NumericUpDown2.Value
            End If
        Else
            If Form13.RadioButton8.Checked = True Then
                CalcBet = Form13.NumericUpDown4.Value * BETHAND1 + SIGNof(Form13.DomainUpDown2) * Form13.NumericUpDown6.Value
            Else
                CalcBet = Form13.NumericUpDown7.Value * WLAmountNet + SIGNof(Form13.DomainUpDown4) * Form13.NumericUpDown10.Value
            End If
        End If

        CalcBet = Math.Round(CALCresultCAP(CalcBet), 2)
        If Form13.CheckBox3.Checked = True Then
            CalcBet = Math.Ceiling(CalcBet)
        ElseIf Form13.CheckBox4.Checked = True Then
            CalcBet = Math.Floor(CalcBet)
        End If

        If MAXBET > 0 And CalcBet > MAXBET Then
            If (Loss And Form13.MaxBetTilGainCheckBox.Checked = True) Or (Not Loss And Form13.MaxBetTilLossCheckBox.Checked = True) Then
                CalcHoldBet = MAXBET
                BETHAND1 = MAXBET
                CalcHoldUntil = If(Loss, "GAIN", "LOSS")
            Else
                BetSessionEnd = CalcBetOverMax
                BETHAND1 = BETINITL
            End If
        ElseIf CalcBet < MINBET Then
            If (Loss And Form13.MinBetTilGainCheckBox.Checked = True) Or (Not Loss And Form13.MinBetTilLossCheckBox.Checked = True) Then
                CalcHoldBet = MINBET
                BETHAND1 = CALCresultCAP(MINBET)
                CalcHoldUntil = If(Loss, "GAIN", "LOSS")
            Else
                BETHAND1 = CALCresultCAP(BETINITL)
            End If
        Else
            BETHAND1 = CalcBet
        End If
    End Sub

    ''' <summary>
    ''' Caps a next bet so that neither losing nor winning it passes the session's loss limit
    ''' (Form13's CheckBox1) or profit goal (CheckBox2).
    ''' </summary>
    Private Function CALCresultCAP(ByVal CalcBet As Double) As Double
        If Form13.CheckBox1.Checked = True And Progress - CalcBet < 0 - LOSSLIMITINCR Then
            CalcBet = Progress + LOSSLIMITINCR
        End If
        If Form13.CheckBox2.Checked = True And Progress + CalcBet > INCRGOAL Then
            CalcBet = INCRGOAL - Progress
        End If
        Return CalcBet
    End Function

    ''' <summary>
    ''' +1 for "Add", -1 for "Subtract" (the Add/Subtract boxes of Form13 and Form18).
    ''' </summary>
    Public Function SIGNof(ByVal box As DomainUpDown) As Double
        If box.Text = "Subtract" Then
            Return -1
        Else
            Return 1
        End If
    End Function

    Public Function CALCbalanceBANKROLL() As Double
        Return Form18.BankrollForm18UpDown.Value
    End Function

    Public Sub CALCbalanceSTART()
        BETINITL = Form18.StartBetForm18UpDown.Value
        BETHAND1 = BETINITL
        MINBET = Form18.MinBetForm18UpDown.Value
        MAXBET = Form18.MaxBetForm18UpDown.Value
    End Sub

    ''' <summary>
    ''' The next initial bet from the session's progress, by NextBetCalcForSessionBalanceProgress
    ''' with Form18's factors; above MAXIMUM BET the session ends.
    ''' </summary>
    Public Sub CALCbalanceNEXT()
        GainMult = Form18.GainMultUpDown.Value
        GainAddSubtFactor = SIGNof(Form18.GainAddSubtUpDown)
        GainBetIncrement = Form18.GainIncrementUpDown.Value
        DeficitMult = Form18.DeficitMultUpDown.Value
        DeficitAddSubtFactor = SIGNof(Form18.DeficitAddSubtUpDown)
        DeficitBetIncrement = Form18.DeficitIncrementUpDown.Value
        NextBetCalcForSessionBalanceProgress()
        If MAXBET > 0 And NextBetOnProgress > MAXBET Then
            BetSessionEnd = CalcBetOverMax
            BETHAND1 = BETINITL
        Else
            BETHAND1 = NextBetOnProgress
        End If
    End Sub

End Module
