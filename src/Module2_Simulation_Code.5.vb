Partial Module Module2_Simulation_Code

    'PRESET BET STRATEGIES: SHORT RUNS (FORM6), ON BALANCE (FORM19), FLAT DURING RUNS (FORM20),
    'LONG RUNS (FORM21)

    Public Function PRESETshortBANKROLL() As Double
        Return PreSetStrategyBank
    End Function

    Public Sub PRESETshortSTART()
        BETINITL = Val(Form6.NumericUpDown101.Text)
        BETHAND1 = BETINITL
    End Sub

    Public Sub PRESETshortNEXT()
    End Sub

    Public Function PRESETbalanceBANKROLL() As Double
        Return Form19.BankrollForm19UpDown.Value
    End Function

    Public Sub PRESETbalanceSTART()
        BETINITL = Form19.StartBetForm19UpDown.Value
        BETHAND1 = BETINITL
    End Sub

    Public Sub PRESETbalanceNEXT()
    End Sub

    Public Function FLATrunsBANKROLL() As Double
        Return Form20.BankrollForm20UpDown.Value
    End Function

    Public Sub FLATrunsSTART()
        BETINITL = Form20.StartPresetFlatDuringRuns.Value
        BETHAND1 = BETINITL
    End Sub

    Public Sub FLATrunsNEXT()
    End Sub

    Public Function PRESETlongBANKROLL() As Double
        Return Form21.BankrollPresetBetsLongRuns.Value
    End Function

    Public Sub PRESETlongSTART()
        BETINITL = Form21.StartPresetBetLongRuns.Value
        BETHAND1 = BETINITL
    End Sub

    Public Sub PRESETlongNEXT()
    End Sub

End Module
