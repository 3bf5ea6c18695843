Partial Module Module2_Simulation_Code
    Public Function CALCresultBANKROLL() As Double
        Return Form13.NumericUpDown7c.Value
    End Function
    Public Sub CALCresultSTART()
        BETINITL = Form13.NumericUpDown9.Value
        BETHAND1 = BETINITL
    End Sub
    Public Sub CALCresultNEXT()
    End Sub
    Public Function CALCbalanceBANKROLL() As Double
        Return Form13.NumericUpDown7c.Value
    End Function
    Public Sub CALCbalanceSTART()
        CALCresultSTART()
    End Sub
    Public Sub CALCbalanceNEXT()
    End Sub
End Module
