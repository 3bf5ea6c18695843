Partial Module Module2_Simulation_Code

    ''' <summary>
    ''' The bet strategies as the simulation uses them. BetStrategyToUse names the one selected on
    ''' Form14: "CalcOnResult" (RadioButton3, Form13), "CalcOnBalance" (RadioButton5, Form18),
    ''' "PresetShortRuns" (RadioButton4, Form6), "PresetOnBalance" (BalanceDevStratRadioButton,
    ''' Form19), "FlatDuringRuns" (GainLossRunStratRadioButton, Form20) and "PresetLongRuns"
    ''' (LongRunPreSetBetStrategy, Form21). Each strategy has a BANKROLL function, a START sub (a
    ''' new session: BETINITL, BETHAND1, MINBET and MAXBET, and its own state) and a NEXT sub (after
    ''' each dealt hand, with WLAmountNet, BALANCE and Progress set: BETHAND1 for the next hand).
    ''' </summary>
    Public MAXBET As Double                 'largest bet the strategy allows; 0 = no limit
    Public BetSessionEnd As String          'status text when the bet strategy ends the session, else ""

    Public Function SELECTEDbetSTRATEGY() As String
        If Form14.RadioButton3.Checked = True Then
            Return "CalcOnResult"
        ElseIf Form14.RadioButton5.Checked = True Then
            Return "CalcOnBalance"
        ElseIf Form14.RadioButton4.Checked = True Then
            Return "PresetShortRuns"
        ElseIf Form14.BalanceDevStratRadioButton.Checked = True Then
            Return "PresetOnBalance"
        ElseIf Form14.GainLossRunStratRadioButton.Checked = True Then
            Return "FlatDuringRuns"
        Else
            Return "PresetLongRuns"
        End If
    End Function

    Public Function BETstrategyBANKROLL() As Double
        Select Case BetStrategyToUse
            Case "CalcOnResult" : Return CALCresultBANKROLL()
            Case "CalcOnBalance" : Return CALCbalanceBANKROLL()
            Case "PresetShortRuns" : Return PRESETshortBANKROLL()
            Case "PresetOnBalance" : Return PRESETbalanceBANKROLL()
            Case "FlatDuringRuns" : Return FLATrunsBANKROLL()
            Case Else : Return PRESETlongBANKROLL()
        End Select
    End Function

    Public Sub BETstrategySTART()
        BetSessionEnd = ""
        MAXBET = 0
        Select Case BetStrategyToUse
            Case "CalcOnResult" : CALCresultSTART()
            Case "CalcOnBalance" : CALCbalanceSTART()
            Case "PresetShortRuns" : PRESETshortSTART()
            Case "PresetOnBalance" : PRESETbalanceSTART()
            Case "FlatDuringRuns" : FLATrunsSTART()
            Case Else : PRESETlongSTART()
        End Select
    End Sub

    Public Sub BETstrategyNEXT()
        BetSessionEnd = ""
        Select Case BetStrategyToUse
            Case "CalcOnResult" : CALCresultNEXT()
            Case "CalcOnBalance" : CALCbalanceNEXT()
            Case "PresetShortRuns" : PRESETshortNEXT()
            Case "PresetOnBalance" : PRESETbalanceNEXT()
            Case "FlatDuringRuns" : FLATrunsNEXT()
            Case Else : PRESETlongNEXT()
        End Select
    End Sub

End Module
