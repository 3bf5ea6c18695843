Imports System.Globalization

Partial Module Module1_General

#Region " Saved Setups"

    ''' <summary>
    ''' A setup is saved in one of the slots 1 to SetupSlots, as the text file SetupFile(slot) under
    ''' the program's data folder: one "name=value" line per item, the description first. It holds
    ''' every setting control of the rule and bet strategy pages (by page and control name, so that
    ''' controls added later are kept too), the bet strategy selected on Form14, the play strategy
    ''' table and the preset arrays that Form6 fills.
    ''' </summary>
    Public Const SetupSlots As Integer = 50

    Public Function SetupFile(ByVal Slot As Integer) As String
        Return "C:\BlackjackAnalyst\Setups\Setup" & Slot & ".txt"
    End Function

    ''' <summary>
    ''' Puts each slot's description in SavedFileDescription(slot); "" for an empty slot.
    ''' </summary>
    Public Sub LISTsavedSETUPS()
        Dim Slot As Integer
        For Slot = 1 To SetupSlots
            SavedFileDescription(Slot) = ""
            If My.Computer.FileSystem.FileExists(SetupFile(Slot)) Then
                Using Reader As New System.IO.StreamReader(SetupFile(Slot))
                    Dim First As String = Reader.ReadLine()
                    If First IsNot Nothing AndAlso First.StartsWith("Description=") Then SavedFileDescription(Slot) = First.Substring(12)
                End Using
            End If
        Next
    End Sub

    Public Sub SAVEsetup(ByVal Slot As Integer, ByVal Description As String)
        Dim Lines As New List(Of String)
        Lines.Add("Description=" & Description)

        Dim Item As KeyValuePair(Of String, Control)
        For Each Item In SetupControls()
            Dim Prop As String
            For Each Prop In SetupProperties(Item.Key, Item.Value)
                Lines.Add(Item.Key & "." & Prop & "=" & ControlState(Item.Value, Prop))
            Next
        Next

        Dim Stored As KeyValuePair(Of String, String())
        Dim Index As Integer
        For Each Stored In SetupArrays()
            For Index = 0 To Stored.Value.Length - 1
                If Stored.Value(Index) IsNot Nothing Then Lines.Add(Stored.Key & "(" & Index & ")=" & Stored.Value(Index))
            Next
        Next
        Lines.Add("PrimaryProgression=" & PrimaryProgression)
        Lines.Add("AfterWinLoss=" & AfterWinLoss)
        Lines.Add("PreSetStrategyBank=" & PreSetStrategyBank.ToString("R", CultureInfo.InvariantCulture))

        My.Computer.FileSystem.CreateDirectory("C:\BlackjackAnalyst\Setups")
        System.IO.File.WriteAllLines(SetupFile(Slot), Lines)
        SavedFileDescription(Slot) = Description
    End Sub

    ''' <summary>
    ''' Reads a saved setup back into the pages and arrays, then applies the rules and the table as
    ''' the Game Rules page's Finished does.
    ''' </summary>
    Public Sub LOADsetup(ByVal Slot As Integer)
        Dim Lines() As String = System.IO.File.ReadAllLines(SetupFile(Slot))
        Dim Controls As Dictionary(Of String, Control) = SetupControls()
        Dim Arrays As Dictionary(Of String, String()) = SetupArrays()
        Dim Line, Key, Value, Description As String
        Dim At As Integer
        Description = ""

        ' A control's handlers may move other controls (ranges, linked boxes), so the controls are
        ' set again until a pass changes nothing.
        Dim Pass As Integer
        For Pass = 1 To 4
            Dim Changed As Boolean = False
            For Each Line In Lines
                At = Line.IndexOf("=")
                If At < 1 Then Continue For
                Key = Line.Substring(0, At)
                Value = Line.Substring(At + 1)
                At = Key.LastIndexOf(".")
                If At > 0 AndAlso Controls.ContainsKey(Key.Substring(0, At)) Then
                    If SETcontrolSTATE(Controls(Key.Substring(0, At)), Key.Substring(At + 1), Value) Then Changed = True
                End If
            Next
            If Changed = False Then Exit For
        Next

        Dim Stored() As String
        For Each Stored In Arrays.Values
            Array.Clear(Stored, 0, Stored.Length)
        Next
        For Each Line In Lines
            At = Line.IndexOf("=")
            If At < 1 Then Continue For
            Key = Line.Substring(0, At)
            Value = Line.Substring(At + 1)
            At = Key.IndexOf("(")
            If At > 0 AndAlso Key.EndsWith(")") AndAlso Arrays.ContainsKey(Key.Substring(0, At)) Then
                Arrays(Key.Substring(0, At))(CInt(Key.Substring(At + 1, Key.Length - At - 2))) = Value
            ElseIf Key = "Description" Then
                Description = Value
            ElseIf Key = "PrimaryProgression" Then
                PrimaryProgression = Value
            ElseIf Key = "AfterWinLoss" Then
                AfterWinLoss = Value
            ElseIf Key = "PreSetStrategyBank" Then
                PreSetStrategyBank = Double.Parse(Value, CultureInfo.InvariantCulture)
            End If
        Next

        SETplayOPTIONSperRULES()
        Dim SR As Integer
        For SR = 0 To 1163
            ColorCode = PlayStrategy(SR)
            STRATEGYcolorCODE()
            StrategyColor(SR) = ColorChange
        Next
        PLAYstrategyTOarray()
        SETplaySTRATEGYperRULES()
        Form14.SETbasicRULESlabels()
        Dim Splits As Boolean = (Form2.RadioButton8.Checked = False)
        Form14.SplitHandMenu.Enabled = Splits
        Form14.SplitHandToolStrip1.Enabled = Splits
        Form14.SplitHandAfterHitMenu.Enabled = Splits
        Form14.SplitHandAfterHitToolStrip1.Enabled = Splits

        ResetSimulation = "Yes"
        PlayStrategyCurrent = Description
    End Sub

    ''' <summary>
    ''' The setting controls of the rule and bet strategy pages, keyed "FormN.ControlName", plus
    ''' Form14's six bet strategy buttons.
    ''' </summary>
    Private Function SetupControls() As Dictionary(Of String, Control)
        Dim Found As New Dictionary(Of String, Control)
        Dim Page As Form
        For Each Page In New Form() {Form2, Form6, Form13, Form18, Form19, Form20, Form21}
            FINDsettingCONTROLS(Page.Name, Page, Found)
        Next
        Dim Button As Control
        For Each Button In New Control() {Form14.RadioButton3, Form14.RadioButton4, Form14.RadioButton5, _
                                          Form14.BalanceDevStratRadioButton, Form14.GainLossRunStratRadioButton, Form14.LongRunPreSetBetStrategy}
            Found("Form14." & Button.Name) = Button
        Next
        Return Found
    End Function

    ''' <summary>
    ''' Walks a page's controls. The up-down and combo boxes are not entered, because their inner
    ''' edit boxes are parts of them.
    ''' </summary>
    Private Sub FINDsettingCONTROLS(ByVal PageName As String, ByVal Parent As Control, ByVal Found As Dictionary(Of String, Control))
        Dim Child As Control
        For Each Child In Parent.Controls
            If TypeOf Child Is UpDownBase Or TypeOf Child Is CheckBox Or TypeOf Child Is RadioButton Or TypeOf Child Is ComboBox _
               Or (TypeOf Child Is TextBox AndAlso DirectCast(Child, TextBox).ReadOnly = False AndAlso DirectCast(Child, TextBox).Multiline = False) Then
                If Child.Name <> "" Then Found(PageName & "." & Child.Name) = Child
            Else
                FINDsettingCONTROLS(PageName, Child, Found)
            End If
        Next
    End Sub

    ''' <summary>
    ''' What is stored of a control. A NumericUpDown's range is kept with its value, because pages
    ''' such as Form19 move the ranges. Form2's Enabled states are part of its rules snapshot.
    ''' </summary>
    Private Function SetupProperties(ByVal Key As String, ByVal Item As Control) As String()
        Dim Props As New List(Of String)
        If TypeOf Item Is NumericUpDown Then
            Props.AddRange(New String() {"Minimum", "Maximum", "Value"})
        ElseIf TypeOf Item Is DomainUpDown Then
            If DirectCast(Item, DomainUpDown).SelectedIndex >= 0 Then Props.Add("SelectedIndex") Else Props.Add("Text")
        ElseIf TypeOf Item Is CheckBox Or TypeOf Item Is RadioButton Then
            Props.Add("Checked")
        Else
            Props.Add("Text")
        End If
        If Key.StartsWith("Form2.") Then Props.Add("Enabled")
        Return Props.ToArray()
    End Function

    Private Function ControlState(ByVal Item As Control, ByVal Prop As String) As String
        Select Case Prop
            Case "Minimum"
                Return DirectCast(Item, NumericUpDown).Minimum.ToString(CultureInfo.InvariantCulture)
            Case "Maximum"
                Return DirectCast(Item, NumericUpDown).Maximum.ToString(CultureInfo.InvariantCulture)
            Case "Value"
                Return DirectCast(Item, NumericUpDown).Value.ToString(CultureInfo.InvariantCulture)
            Case "SelectedIndex"
                Return DirectCast(Item, DomainUpDown).SelectedIndex.ToString(CultureInfo.InvariantCulture)
            Case "Checked"
                If TypeOf Item Is RadioButton Then Return DirectCast(Item, RadioButton).Checked.ToString
                Return DirectCast(Item, CheckBox).Checked.ToString
            Case "Enabled"
                Return Item.Enabled.ToString
            Case Else
                Return Item.Text
        End Select
    End Function

    ''' <summary>
    ''' Sets one stored state, unless the control already holds it; True when it set something.
    ''' </summary>
    Private Function SETcontrolSTATE(ByVal Item As Control, ByVal Prop As String, ByVal Value As String) As Boolean
        If ControlState(Item, Prop) = Value Then Return False
        Select Case Prop
            Case "Minimum", "Maximum", "Value"
                Dim UpDown As NumericUpDown = DirectCast(Item, NumericUpDown)
                Dim Number As Decimal = Decimal.Parse(Value, CultureInfo.InvariantCulture)
                If Prop = "Minimum" Then
                    UpDown.Minimum = Number
                ElseIf Prop = "Maximum" Then
                    UpDown.Maximum = Number
                Else
                    UpDown.Value = Math.Min(Math.Max(Number, UpDown.Minimum), UpDown.Maximum)
                End If
            Case "SelectedIndex"
                Dim UpDown As DomainUpDown = DirectCast(Item, DomainUpDown)
                Dim Index As Integer = CInt(Value)
                If Index < UpDown.Items.Count Then UpDown.SelectedIndex = Index
            Case "Checked"
                If TypeOf Item Is RadioButton Then
                    DirectCast(Item, RadioButton).Checked = Boolean.Parse(Value)
                Else
                    DirectCast(Item, CheckBox).Checked = Boolean.Parse(Value)
                End If
            Case "Enabled"
                Item.Enabled = Boolean.Parse(Value)
            Case Else
                ' A DomainUpDown whose text is one of its items is set by selecting that item.
                If TypeOf Item Is DomainUpDown AndAlso DirectCast(Item, DomainUpDown).Items.IndexOf(Value) >= 0 Then
                    DirectCast(Item, DomainUpDown).SelectedIndex = DirectCast(Item, DomainUpDown).Items.IndexOf(Value)
                Else
                    Item.Text = Value
                End If
        End Select
        Return True
    End Function

    ''' <summary>
    ''' The arrays a setup keeps, by name: the play strategy table and Form6's preset diagram.
    ''' </summary>
    Private Function SetupArrays() As Dictionary(Of String, String())
        Return New Dictionary(Of String, String()) From { _
            {"PlayStrategy", PlayStrategy}, {"PreSetStrategy", PreSetStrategy}, {"PreSetStrategySavedColor", PreSetStrategySavedColor}, _
            {"LineLossHorizVis", LineLossHorizVis}, {"LineLossHorizEnd", LineLossHorizEnd}, {"ArrowRedLeftVis", ArrowRedLeftVis}, _
            {"LineLossDownVis", LineLossDownVis}, {"LineHorizontalRed", LineHorizontalRed}, {"ArrowRedAtSides", ArrowRedAtSides}, _
            {"LineVerticalToStart", LineVerticalToStart}, {"LineDownVis", LineDownVis}, {"ArrowRedUpVis", ArrowRedUpVis}, _
            {"ArrowBlackRightVis", ArrowBlackRightVis}, {"LineHorizontalRedStartX", LineHorizontalRedStartX}, _
            {"LineHorizontalRedStartY", LineHorizontalRedStartY}, {"LineHorizontalRedEndX", LineHorizontalRedEndX}}
    End Function

#End Region

End Module
