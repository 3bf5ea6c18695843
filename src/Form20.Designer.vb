Partial Class Form20
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form20))
        Me.Question1HelpPanel = New System.Windows.Forms.Panel()
        Me.Question1Close = New System.Windows.Forms.Label()
        Me.Question1Help = New System.Windows.Forms.Label()
        Me.ButtonGuide = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.HelpTip1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BankrollForm20UpDown = New System.Windows.Forms.NumericUpDown()
        Me.ButtonFinished = New System.Windows.Forms.Button()
        Me.FinishedTip = New System.Windows.Forms.Label()
        Me.ResetTip = New System.Windows.Forms.Label()
        Me.CancelTip = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelLossesGoToAtM = New System.Windows.Forms.Label()
        Me.LabelLossesGoToAtL = New System.Windows.Forms.Label()
        Me.LabelLossesGoToAtK = New System.Windows.Forms.Label()
        Me.LabelLossesGoToAtJ = New System.Windows.Forms.Label()
        Me.LabelLossesGoToAtI = New System.Windows.Forms.Label()
        Me.LabelLossesGoToAtH = New System.Windows.Forms.Label()
        Me.LabelLossesGoToAtG = New System.Windows.Forms.Label()
        Me.LabelLossesGoToAtF = New System.Windows.Forms.Label()
        Me.LabelLossesGoToAtE = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.NoSplitDuringLossesCheckBox = New System.Windows.Forms.CheckBox()
        Me.BetNoSplitDuringLosses = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.NoDDduringLossesCheckBox = New System.Windows.Forms.CheckBox()
        Me.BetNoDDduringLosses = New System.Windows.Forms.NumericUpDown()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.NoSplitDuringGainsCheckBox = New System.Windows.Forms.CheckBox()
        Me.BetNoSplitDuringGains = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.NoDDduringGainsCheckBox = New System.Windows.Forms.CheckBox()
        Me.BetNoDDduringGains = New System.Windows.Forms.NumericUpDown()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.OnLossToSameLevelButton = New System.Windows.Forms.RadioButton()
        Me.OnLossToBetLevelAButton = New System.Windows.Forms.RadioButton()
        Me.OnLossToStartBetButton = New System.Windows.Forms.RadioButton()
        Me.BetAtGainLevelA = New System.Windows.Forms.NumericUpDown()
        Me.BetAtLossLevelA = New System.Windows.Forms.NumericUpDown()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel72 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LineLossLeft1 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NoBetsGainRunLevelM = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.OnGainToSameLevelButton = New System.Windows.Forms.RadioButton()
        Me.OnGainToBetLevelAButton = New System.Windows.Forms.RadioButton()
        Me.OnGainToStartBetButton = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StartPresetFlatDuringRuns = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LabelGainsGoToAtM = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LossesNumAtLevelA = New System.Windows.Forms.NumericUpDown()
        Me.LabelGainsGoToAtL = New System.Windows.Forms.Label()
        Me.LossLevelLetterM = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GainLevelLetterM = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelGainsGoToAtK = New System.Windows.Forms.Label()
        Me.LossLevelLetterL = New System.Windows.Forms.Label()
        Me.LossLevelLetterK = New System.Windows.Forms.Label()
        Me.LabelGainsGoToAtJ = New System.Windows.Forms.Label()
        Me.LossLevelLetterJ = New System.Windows.Forms.Label()
        Me.LossLevelLetterI = New System.Windows.Forms.Label()
        Me.GainLevelLetterL = New System.Windows.Forms.Label()
        Me.LossLevelLetterH = New System.Windows.Forms.Label()
        Me.LossLevelLetterG = New System.Windows.Forms.Label()
        Me.LabelGainsGoToAtI = New System.Windows.Forms.Label()
        Me.LossLevelLetterF = New System.Windows.Forms.Label()
        Me.LossesNumAtLevelB = New System.Windows.Forms.NumericUpDown()
        Me.LabelGainsGoToAtH = New System.Windows.Forms.Label()
        Me.LossLevelLetterE = New System.Windows.Forms.Label()
        Me.LossesNumAtLevelC = New System.Windows.Forms.NumericUpDown()
        Me.GainLevelLetterK = New System.Windows.Forms.Label()
        Me.LossesNumAtLevelD = New System.Windows.Forms.NumericUpDown()
        Me.LossLevelLetterD = New System.Windows.Forms.Label()
        Me.LabelGainsGoToAtG = New System.Windows.Forms.Label()
        Me.LossesNumAtLevelE = New System.Windows.Forms.NumericUpDown()
        Me.LossesNumAtLevelF = New System.Windows.Forms.NumericUpDown()
        Me.LabelGainsGoToAtF = New System.Windows.Forms.Label()
        Me.LossLevelLetterC = New System.Windows.Forms.Label()
        Me.LossesNumAtLevelG = New System.Windows.Forms.NumericUpDown()
        Me.GainLevelLetterJ = New System.Windows.Forms.Label()
        Me.LossesNumAtLevelH = New System.Windows.Forms.NumericUpDown()
        Me.LossesNumAtLevelI = New System.Windows.Forms.NumericUpDown()
        Me.LabelGainsGoToAtE = New System.Windows.Forms.Label()
        Me.LossesNumAtLevelJ = New System.Windows.Forms.NumericUpDown()
        Me.LossLevelLetterB = New System.Windows.Forms.Label()
        Me.LabelGainsGoToAtD = New System.Windows.Forms.Label()
        Me.LossesNumAtLevelK = New System.Windows.Forms.NumericUpDown()
        Me.LossesNumAtLevelL = New System.Windows.Forms.NumericUpDown()
        Me.GainLevelLetterI = New System.Windows.Forms.Label()
        Me.LossLevelLetterA = New System.Windows.Forms.Label()
        Me.LossesNumAtLevelM = New System.Windows.Forms.NumericUpDown()
        Me.LabelGainsGoToAtC = New System.Windows.Forms.Label()
        Me.NoBetsLossRunLevelC = New System.Windows.Forms.Label()
        Me.NoBetsLossRunLevelE = New System.Windows.Forms.Label()
        Me.LabelGainsGoToAtB = New System.Windows.Forms.Label()
        Me.NoBetsLossRunLevelD = New System.Windows.Forms.Label()
        Me.GainLevelLetterH = New System.Windows.Forms.Label()
        Me.NoBetsLossRunLevelF = New System.Windows.Forms.Label()
        Me.NoBetsLossRunLevelG = New System.Windows.Forms.Label()
        Me.LabelGainsGoToAtA = New System.Windows.Forms.Label()
        Me.NoBetsLossRunLevelI = New System.Windows.Forms.Label()
        Me.GainsNumAtLevelM = New System.Windows.Forms.NumericUpDown()
        Me.NoBetsLossRunLevelH = New System.Windows.Forms.Label()
        Me.GainLevelLetterG = New System.Windows.Forms.Label()
        Me.NoBetsLossRunLevelJ = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.NoBetsLossRunLevelK = New System.Windows.Forms.Label()
        Me.NoBetsLossRunLevelM = New System.Windows.Forms.Label()
        Me.GainsNumAtLevelL = New System.Windows.Forms.NumericUpDown()
        Me.NoBetsLossRunLevelL = New System.Windows.Forms.Label()
        Me.GainLevelLetterF = New System.Windows.Forms.Label()
        Me.NoBetsLossRunLevelB = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.LossesGoToAtLevelM = New System.Windows.Forms.NumericUpDown()
        Me.LossesGoToAtLevelL = New System.Windows.Forms.NumericUpDown()
        Me.GainsNumAtLevelK = New System.Windows.Forms.NumericUpDown()
        Me.LossesGoToAtLevelK = New System.Windows.Forms.NumericUpDown()
        Me.GainLevelLetterE = New System.Windows.Forms.Label()
        Me.LossesGoToAtLevelJ = New System.Windows.Forms.NumericUpDown()
        Me.GainsNumAtLevelJ = New System.Windows.Forms.NumericUpDown()
        Me.LossesGoToAtLevelI = New System.Windows.Forms.NumericUpDown()
        Me.LossesGoToAtLevelH = New System.Windows.Forms.NumericUpDown()
        Me.GainLevelLetterD = New System.Windows.Forms.Label()
        Me.LossesGoToAtLevelG = New System.Windows.Forms.NumericUpDown()
        Me.GainsNumAtLevelI = New System.Windows.Forms.NumericUpDown()
        Me.LossesGoToAtLevelF = New System.Windows.Forms.NumericUpDown()
        Me.NoBetsGainRunLevelF = New System.Windows.Forms.Label()
        Me.GainLevelLetterC = New System.Windows.Forms.Label()
        Me.LossesGoToAtLevelE = New System.Windows.Forms.NumericUpDown()
        Me.GainsGoToAtLevelF = New System.Windows.Forms.NumericUpDown()
        Me.LabelLossesGoToAtD = New System.Windows.Forms.Label()
        Me.GainsNumAtLevelH = New System.Windows.Forms.NumericUpDown()
        Me.LabelLossesGoToAtC = New System.Windows.Forms.Label()
        Me.GainsGoToAtLevelG = New System.Windows.Forms.NumericUpDown()
        Me.LabelLossesGoToAtA = New System.Windows.Forms.Label()
        Me.GainsNumAtLevelG = New System.Windows.Forms.NumericUpDown()
        Me.LabelLossesGoToAtB = New System.Windows.Forms.Label()
        Me.NoBetsGainRunLevelD = New System.Windows.Forms.Label()
        Me.BetAtLossLevelB = New System.Windows.Forms.NumericUpDown()
        Me.GainLevelLetterB = New System.Windows.Forms.Label()
        Me.BetAtLossLevelC = New System.Windows.Forms.NumericUpDown()
        Me.NoBetsGainRunLevelG = New System.Windows.Forms.Label()
        Me.BetAtLossLevelD = New System.Windows.Forms.NumericUpDown()
        Me.GainsNumAtLevelF = New System.Windows.Forms.NumericUpDown()
        Me.BetAtLossLevelE = New System.Windows.Forms.NumericUpDown()
        Me.GainsGoToAtLevelE = New System.Windows.Forms.NumericUpDown()
        Me.BetAtLossLevelF = New System.Windows.Forms.NumericUpDown()
        Me.GainLevelLetterA = New System.Windows.Forms.Label()
        Me.BetAtLossLevelG = New System.Windows.Forms.NumericUpDown()
        Me.GainsGoToAtLevelH = New System.Windows.Forms.NumericUpDown()
        Me.BetAtLossLevelH = New System.Windows.Forms.NumericUpDown()
        Me.GainsNumAtLevelE = New System.Windows.Forms.NumericUpDown()
        Me.BetAtLossLevelI = New System.Windows.Forms.NumericUpDown()
        Me.NoBetsGainRunLevelE = New System.Windows.Forms.Label()
        Me.BetAtLossLevelJ = New System.Windows.Forms.NumericUpDown()
        Me.GainsNumAtLevelD = New System.Windows.Forms.NumericUpDown()
        Me.BetAtLossLevelK = New System.Windows.Forms.NumericUpDown()
        Me.NoBetsGainRunLevelI = New System.Windows.Forms.Label()
        Me.BetAtLossLevelL = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.BetAtLossLevelM = New System.Windows.Forms.NumericUpDown()
        Me.GainsGoToAtLevelD = New System.Windows.Forms.NumericUpDown()
        Me.LossesGoToAtLevelD = New System.Windows.Forms.NumericUpDown()
        Me.GainsNumAtLevelC = New System.Windows.Forms.NumericUpDown()
        Me.LossesGoToAtLevelC = New System.Windows.Forms.NumericUpDown()
        Me.GainsGoToAtLevelI = New System.Windows.Forms.NumericUpDown()
        Me.LossesGoToAtLevelB = New System.Windows.Forms.NumericUpDown()
        Me.NoBetsGainRunLevelB = New System.Windows.Forms.Label()
        Me.LossesGoToAtLevelA = New System.Windows.Forms.NumericUpDown()
        Me.NoBetsGainRunLevelC = New System.Windows.Forms.Label()
        Me.NoBetsGainRunLevelK = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.NoBetsGainRunLevelH = New System.Windows.Forms.Label()
        Me.GainsGoToAtLevelA = New System.Windows.Forms.NumericUpDown()
        Me.GainsNumAtLevelB = New System.Windows.Forms.NumericUpDown()
        Me.GainsGoToAtLevelK = New System.Windows.Forms.NumericUpDown()
        Me.GainsGoToAtLevelC = New System.Windows.Forms.NumericUpDown()
        Me.GainsGoToAtLevelL = New System.Windows.Forms.NumericUpDown()
        Me.NoBetsGainRunLevelL = New System.Windows.Forms.Label()
        Me.GainsGoToAtLevelB = New System.Windows.Forms.NumericUpDown()
        Me.GainsGoToAtLevelJ = New System.Windows.Forms.NumericUpDown()
        Me.GainsGoToAtLevelM = New System.Windows.Forms.NumericUpDown()
        Me.NoBetsGainRunLevelJ = New System.Windows.Forms.Label()
        Me.BetAtGainLevelM = New System.Windows.Forms.NumericUpDown()
        Me.GainsNumAtLevelA = New System.Windows.Forms.NumericUpDown()
        Me.BetAtGainLevelL = New System.Windows.Forms.NumericUpDown()
        Me.BetAtGainLevelK = New System.Windows.Forms.NumericUpDown()
        Me.BetAtGainLevelJ = New System.Windows.Forms.NumericUpDown()
        Me.BetAtGainLevelI = New System.Windows.Forms.NumericUpDown()
        Me.BetAtGainLevelH = New System.Windows.Forms.NumericUpDown()
        Me.BetAtGainLevelG = New System.Windows.Forms.NumericUpDown()
        Me.BetAtGainLevelF = New System.Windows.Forms.NumericUpDown()
        Me.BetAtGainLevelE = New System.Windows.Forms.NumericUpDown()
        Me.BetAtGainLevelD = New System.Windows.Forms.NumericUpDown()
        Me.BetAtGainLevelC = New System.Windows.Forms.NumericUpDown()
        Me.BetAtGainLevelB = New System.Windows.Forms.NumericUpDown()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Question1 = New System.Windows.Forms.Button()
        Me.Question1HelpPanel.SuspendLayout()
        CType(Me.BankrollForm20UpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.BetNoSplitDuringLosses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetNoDDduringLosses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.BetNoSplitDuringGains, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetNoDDduringGains, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.BetAtGainLevelA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.StartPresetFlatDuringRuns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesNumAtLevelM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtLossLevelM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossesGoToAtLevelA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsGoToAtLevelM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtGainLevelM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainsNumAtLevelA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtGainLevelL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtGainLevelK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtGainLevelJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtGainLevelI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtGainLevelH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtGainLevelG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtGainLevelF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtGainLevelE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtGainLevelD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtGainLevelC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetAtGainLevelB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Question1HelpPanel
        '
        Me.Question1HelpPanel.BackColor = System.Drawing.Color.OrangeRed
        Me.Question1HelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Question1HelpPanel.Controls.Add(Me.Question1Close)
        Me.Question1HelpPanel.Controls.Add(Me.Question1Help)
        Me.Question1HelpPanel.Location = New System.Drawing.Point(200, 321)
        Me.Question1HelpPanel.Name = "Question1HelpPanel"
        Me.Question1HelpPanel.Size = New System.Drawing.Size(586, 206)
        Me.Question1HelpPanel.TabIndex = 3317
        Me.Question1HelpPanel.Visible = False
        '
        'Question1Close
        '
        Me.Question1Close.AutoSize = True
        Me.Question1Close.BackColor = System.Drawing.Color.OldLace
        Me.Question1Close.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question1Close.ForeColor = System.Drawing.Color.Red
        Me.Question1Close.Location = New System.Drawing.Point(529, 179)
        Me.Question1Close.Name = "Question1Close"
        Me.Question1Close.Size = New System.Drawing.Size(42, 13)
        Me.Question1Close.TabIndex = 2729
        Me.Question1Close.Text = "Close"
        '
        'Question1Help
        '
        Me.Question1Help.BackColor = System.Drawing.Color.OldLace
        Me.Question1Help.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question1Help.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Question1Help.Location = New System.Drawing.Point(3, 3)
        Me.Question1Help.Margin = New System.Windows.Forms.Padding(3)
        Me.Question1Help.Name = "Question1Help"
        Me.Question1Help.Size = New System.Drawing.Size(578, 198)
        Me.Question1Help.TabIndex = 2726
        Me.Question1Help.Text = resources.GetString("Question1Help.Text")
        '
        'ButtonGuide
        '
        Me.ButtonGuide.BackColor = System.Drawing.Color.LightSalmon
        Me.ButtonGuide.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.ButtonGuide.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonGuide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGuide.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGuide.Location = New System.Drawing.Point(923, 1)
        Me.ButtonGuide.Name = "ButtonGuide"
        Me.ButtonGuide.Size = New System.Drawing.Size(86, 24)
        Me.ButtonGuide.TabIndex = 3315
        Me.ButtonGuide.TabStop = False
        Me.ButtonGuide.Text = "User Guide"
        Me.ButtonGuide.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Lavender
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(511, 21)
        Me.Label6.TabIndex = 3314
        Me.Label6.Text = "PRESET FLAT BET STRATEGY DURING LOSS AND GAIN RUNS"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'HelpTip1
        '
        Me.HelpTip1.AutoSize = True
        Me.HelpTip1.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTip1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTip1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTip1.Location = New System.Drawing.Point(549, 11)
        Me.HelpTip1.Name = "HelpTip1"
        Me.HelpTip1.Size = New System.Drawing.Size(31, 15)
        Me.HelpTip1.TabIndex = 3307
        Me.HelpTip1.Text = "Help"
        Me.HelpTip1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTip1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(460, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(74, 17)
        Me.Label2.TabIndex = 2385
        Me.Label2.Text = "BANKROLL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label2, "Enter the amount available for Bets at the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start of the simulation ( " & _
                "100 - 100,000 )")
        Me.Label2.UseCompatibleTextRendering = True
        '
        'BankrollForm20UpDown
        '
        Me.BankrollForm20UpDown.BackColor = System.Drawing.SystemColors.Window
        Me.BankrollForm20UpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankrollForm20UpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankrollForm20UpDown.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BankrollForm20UpDown.Location = New System.Drawing.Point(456, 42)
        Me.BankrollForm20UpDown.Margin = New System.Windows.Forms.Padding(2)
        Me.BankrollForm20UpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.BankrollForm20UpDown.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BankrollForm20UpDown.Name = "BankrollForm20UpDown"
        Me.BankrollForm20UpDown.Size = New System.Drawing.Size(90, 26)
        Me.BankrollForm20UpDown.TabIndex = 1
        Me.BankrollForm20UpDown.TabStop = False
        Me.BankrollForm20UpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BankrollForm20UpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'ButtonFinished
        '
        Me.ButtonFinished.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonFinished.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFinished.Location = New System.Drawing.Point(869, 566)
        Me.ButtonFinished.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonFinished.Name = "ButtonFinished"
        Me.ButtonFinished.Size = New System.Drawing.Size(110, 42)
        Me.ButtonFinished.TabIndex = 0
        Me.ButtonFinished.TabStop = False
        Me.ButtonFinished.Text = "Finished"
        Me.ButtonFinished.UseCompatibleTextRendering = True
        Me.ButtonFinished.UseVisualStyleBackColor = False
        '
        'FinishedTip
        '
        Me.FinishedTip.BackColor = System.Drawing.SystemColors.Info
        Me.FinishedTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinishedTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinishedTip.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FinishedTip.Location = New System.Drawing.Point(741, 578)
        Me.FinishedTip.Name = "FinishedTip"
        Me.FinishedTip.Size = New System.Drawing.Size(124, 30)
        Me.FinishedTip.TabIndex = 2950
        Me.FinishedTip.Text = "Keep changes and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set as BET STRATEGY"
        Me.FinishedTip.Visible = False
        '
        'ResetTip
        '
        Me.ResetTip.BackColor = System.Drawing.SystemColors.Info
        Me.ResetTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResetTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ResetTip.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ResetTip.Location = New System.Drawing.Point(543, 591)
        Me.ResetTip.Name = "ResetTip"
        Me.ResetTip.Size = New System.Drawing.Size(67, 17)
        Me.ResetTip.TabIndex = 3310
        Me.ResetTip.Text = "Set Defaults"
        Me.ResetTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResetTip.Visible = False
        '
        'CancelTip
        '
        Me.CancelTip.BackColor = System.Drawing.SystemColors.Info
        Me.CancelTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CancelTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CancelTip.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelTip.Location = New System.Drawing.Point(148, 591)
        Me.CancelTip.Name = "CancelTip"
        Me.CancelTip.Size = New System.Drawing.Size(119, 17)
        Me.CancelTip.TabIndex = 3311
        Me.CancelTip.Text = "Discard changes (ESC)"
        Me.CancelTip.Visible = False
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(34, 566)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(110, 42)
        Me.ButtonCancel.TabIndex = 3308
        Me.ButtonCancel.TabStop = False
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseCompatibleTextRendering = True
        Me.ButtonCancel.UseVisualStyleBackColor = False
        '
        'ButtonReset
        '
        Me.ButtonReset.BackColor = System.Drawing.Color.Violet
        Me.ButtonReset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonReset.Location = New System.Drawing.Point(479, 578)
        Me.ButtonReset.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(60, 30)
        Me.ButtonReset.TabIndex = 3309
        Me.ButtonReset.TabStop = False
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseCompatibleTextRendering = True
        Me.ButtonReset.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtM)
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtL)
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtK)
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtJ)
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtI)
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtH)
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtG)
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtF)
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtE)
        Me.Panel1.Controls.Add(Me.Question1HelpPanel)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.BankrollForm20UpDown)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelA)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelA)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel72)
        Me.Panel1.Controls.Add(Me.Panel36)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.LineLossLeft1)
        Me.Panel1.Controls.Add(Me.Panel22)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.NoBetsGainRunLevelM)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.StartPresetFlatDuringRuns)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtM)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelA)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtL)
        Me.Panel1.Controls.Add(Me.LossLevelLetterM)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.GainLevelLetterM)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtK)
        Me.Panel1.Controls.Add(Me.LossLevelLetterL)
        Me.Panel1.Controls.Add(Me.LossLevelLetterK)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtJ)
        Me.Panel1.Controls.Add(Me.LossLevelLetterJ)
        Me.Panel1.Controls.Add(Me.LossLevelLetterI)
        Me.Panel1.Controls.Add(Me.GainLevelLetterL)
        Me.Panel1.Controls.Add(Me.LossLevelLetterH)
        Me.Panel1.Controls.Add(Me.LossLevelLetterG)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtI)
        Me.Panel1.Controls.Add(Me.LossLevelLetterF)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelB)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtH)
        Me.Panel1.Controls.Add(Me.LossLevelLetterE)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelC)
        Me.Panel1.Controls.Add(Me.GainLevelLetterK)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelD)
        Me.Panel1.Controls.Add(Me.LossLevelLetterD)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtG)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelE)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelF)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtF)
        Me.Panel1.Controls.Add(Me.LossLevelLetterC)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelG)
        Me.Panel1.Controls.Add(Me.GainLevelLetterJ)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelH)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelI)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtE)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelJ)
        Me.Panel1.Controls.Add(Me.LossLevelLetterB)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtD)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelK)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelL)
        Me.Panel1.Controls.Add(Me.GainLevelLetterI)
        Me.Panel1.Controls.Add(Me.LossLevelLetterA)
        Me.Panel1.Controls.Add(Me.LossesNumAtLevelM)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtC)
        Me.Panel1.Controls.Add(Me.NoBetsLossRunLevelC)
        Me.Panel1.Controls.Add(Me.NoBetsLossRunLevelE)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtB)
        Me.Panel1.Controls.Add(Me.NoBetsLossRunLevelD)
        Me.Panel1.Controls.Add(Me.GainLevelLetterH)
        Me.Panel1.Controls.Add(Me.NoBetsLossRunLevelF)
        Me.Panel1.Controls.Add(Me.NoBetsLossRunLevelG)
        Me.Panel1.Controls.Add(Me.LabelGainsGoToAtA)
        Me.Panel1.Controls.Add(Me.NoBetsLossRunLevelI)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelM)
        Me.Panel1.Controls.Add(Me.NoBetsLossRunLevelH)
        Me.Panel1.Controls.Add(Me.GainLevelLetterG)
        Me.Panel1.Controls.Add(Me.NoBetsLossRunLevelJ)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.NoBetsLossRunLevelK)
        Me.Panel1.Controls.Add(Me.NoBetsLossRunLevelM)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelL)
        Me.Panel1.Controls.Add(Me.NoBetsLossRunLevelL)
        Me.Panel1.Controls.Add(Me.GainLevelLetterF)
        Me.Panel1.Controls.Add(Me.NoBetsLossRunLevelB)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelM)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelL)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelK)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelK)
        Me.Panel1.Controls.Add(Me.GainLevelLetterE)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelJ)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelJ)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelI)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelH)
        Me.Panel1.Controls.Add(Me.GainLevelLetterD)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelG)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelI)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelF)
        Me.Panel1.Controls.Add(Me.NoBetsGainRunLevelF)
        Me.Panel1.Controls.Add(Me.GainLevelLetterC)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelE)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelF)
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtD)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelH)
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtC)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelG)
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtA)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelG)
        Me.Panel1.Controls.Add(Me.LabelLossesGoToAtB)
        Me.Panel1.Controls.Add(Me.NoBetsGainRunLevelD)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelB)
        Me.Panel1.Controls.Add(Me.GainLevelLetterB)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelC)
        Me.Panel1.Controls.Add(Me.NoBetsGainRunLevelG)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelD)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelF)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelE)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelE)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelF)
        Me.Panel1.Controls.Add(Me.GainLevelLetterA)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelG)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelH)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelH)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelE)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelI)
        Me.Panel1.Controls.Add(Me.NoBetsGainRunLevelE)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelJ)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelD)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelK)
        Me.Panel1.Controls.Add(Me.NoBetsGainRunLevelI)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelL)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.BetAtLossLevelM)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelD)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelD)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelC)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelC)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelI)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelB)
        Me.Panel1.Controls.Add(Me.NoBetsGainRunLevelB)
        Me.Panel1.Controls.Add(Me.LossesGoToAtLevelA)
        Me.Panel1.Controls.Add(Me.NoBetsGainRunLevelC)
        Me.Panel1.Controls.Add(Me.NoBetsGainRunLevelK)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.NoBetsGainRunLevelH)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelA)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelB)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelK)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelC)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelL)
        Me.Panel1.Controls.Add(Me.NoBetsGainRunLevelL)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelB)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelJ)
        Me.Panel1.Controls.Add(Me.GainsGoToAtLevelM)
        Me.Panel1.Controls.Add(Me.NoBetsGainRunLevelJ)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelM)
        Me.Panel1.Controls.Add(Me.GainsNumAtLevelA)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelL)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelK)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelJ)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelI)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelH)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelG)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelF)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelE)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelD)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelC)
        Me.Panel1.Controls.Add(Me.BetAtGainLevelB)
        Me.Panel1.Location = New System.Drawing.Point(10, 32)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(991, 528)
        Me.Panel1.TabIndex = 3316
        '
        'LabelLossesGoToAtM
        '
        Me.LabelLossesGoToAtM.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelLossesGoToAtM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLossesGoToAtM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelLossesGoToAtM.Location = New System.Drawing.Point(33, 493)
        Me.LabelLossesGoToAtM.Name = "LabelLossesGoToAtM"
        Me.LabelLossesGoToAtM.Size = New System.Drawing.Size(33, 26)
        Me.LabelLossesGoToAtM.TabIndex = 3520
        Me.LabelLossesGoToAtM.Text = "A"
        Me.LabelLossesGoToAtM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLossesGoToAtM.Visible = False
        '
        'LabelLossesGoToAtL
        '
        Me.LabelLossesGoToAtL.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelLossesGoToAtL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLossesGoToAtL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelLossesGoToAtL.Location = New System.Drawing.Point(33, 463)
        Me.LabelLossesGoToAtL.Name = "LabelLossesGoToAtL"
        Me.LabelLossesGoToAtL.Size = New System.Drawing.Size(33, 26)
        Me.LabelLossesGoToAtL.TabIndex = 3519
        Me.LabelLossesGoToAtL.Text = "A"
        Me.LabelLossesGoToAtL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLossesGoToAtL.Visible = False
        '
        'LabelLossesGoToAtK
        '
        Me.LabelLossesGoToAtK.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelLossesGoToAtK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLossesGoToAtK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelLossesGoToAtK.Location = New System.Drawing.Point(33, 433)
        Me.LabelLossesGoToAtK.Name = "LabelLossesGoToAtK"
        Me.LabelLossesGoToAtK.Size = New System.Drawing.Size(33, 26)
        Me.LabelLossesGoToAtK.TabIndex = 3518
        Me.LabelLossesGoToAtK.Text = "A"
        Me.LabelLossesGoToAtK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLossesGoToAtK.Visible = False
        '
        'LabelLossesGoToAtJ
        '
        Me.LabelLossesGoToAtJ.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelLossesGoToAtJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLossesGoToAtJ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelLossesGoToAtJ.Location = New System.Drawing.Point(33, 403)
        Me.LabelLossesGoToAtJ.Name = "LabelLossesGoToAtJ"
        Me.LabelLossesGoToAtJ.Size = New System.Drawing.Size(33, 26)
        Me.LabelLossesGoToAtJ.TabIndex = 3517
        Me.LabelLossesGoToAtJ.Text = "A"
        Me.LabelLossesGoToAtJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLossesGoToAtJ.Visible = False
        '
        'LabelLossesGoToAtI
        '
        Me.LabelLossesGoToAtI.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelLossesGoToAtI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLossesGoToAtI.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelLossesGoToAtI.Location = New System.Drawing.Point(33, 373)
        Me.LabelLossesGoToAtI.Name = "LabelLossesGoToAtI"
        Me.LabelLossesGoToAtI.Size = New System.Drawing.Size(33, 26)
        Me.LabelLossesGoToAtI.TabIndex = 3516
        Me.LabelLossesGoToAtI.Text = "A"
        Me.LabelLossesGoToAtI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLossesGoToAtI.Visible = False
        '
        'LabelLossesGoToAtH
        '
        Me.LabelLossesGoToAtH.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelLossesGoToAtH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLossesGoToAtH.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelLossesGoToAtH.Location = New System.Drawing.Point(33, 343)
        Me.LabelLossesGoToAtH.Name = "LabelLossesGoToAtH"
        Me.LabelLossesGoToAtH.Size = New System.Drawing.Size(33, 26)
        Me.LabelLossesGoToAtH.TabIndex = 3515
        Me.LabelLossesGoToAtH.Text = "A"
        Me.LabelLossesGoToAtH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLossesGoToAtH.Visible = False
        '
        'LabelLossesGoToAtG
        '
        Me.LabelLossesGoToAtG.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelLossesGoToAtG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLossesGoToAtG.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelLossesGoToAtG.Location = New System.Drawing.Point(33, 313)
        Me.LabelLossesGoToAtG.Name = "LabelLossesGoToAtG"
        Me.LabelLossesGoToAtG.Size = New System.Drawing.Size(33, 26)
        Me.LabelLossesGoToAtG.TabIndex = 3514
        Me.LabelLossesGoToAtG.Text = "A"
        Me.LabelLossesGoToAtG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLossesGoToAtG.Visible = False
        '
        'LabelLossesGoToAtF
        '
        Me.LabelLossesGoToAtF.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelLossesGoToAtF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLossesGoToAtF.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelLossesGoToAtF.Location = New System.Drawing.Point(33, 283)
        Me.LabelLossesGoToAtF.Name = "LabelLossesGoToAtF"
        Me.LabelLossesGoToAtF.Size = New System.Drawing.Size(33, 26)
        Me.LabelLossesGoToAtF.TabIndex = 3513
        Me.LabelLossesGoToAtF.Text = "A"
        Me.LabelLossesGoToAtF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLossesGoToAtF.Visible = False
        '
        'LabelLossesGoToAtE
        '
        Me.LabelLossesGoToAtE.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelLossesGoToAtE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLossesGoToAtE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelLossesGoToAtE.Location = New System.Drawing.Point(33, 253)
        Me.LabelLossesGoToAtE.Name = "LabelLossesGoToAtE"
        Me.LabelLossesGoToAtE.Size = New System.Drawing.Size(33, 26)
        Me.LabelLossesGoToAtE.TabIndex = 3512
        Me.LabelLossesGoToAtE.Text = "A"
        Me.LabelLossesGoToAtE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelLossesGoToAtE.Visible = False
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label42)
        Me.Panel9.Controls.Add(Me.Label44)
        Me.Panel9.Controls.Add(Me.NoSplitDuringLossesCheckBox)
        Me.Panel9.Controls.Add(Me.BetNoSplitDuringLosses)
        Me.Panel9.Controls.Add(Me.Label46)
        Me.Panel9.Controls.Add(Me.NoDDduringLossesCheckBox)
        Me.Panel9.Controls.Add(Me.BetNoDDduringLosses)
        Me.Panel9.Location = New System.Drawing.Point(393, 197)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(202, 119)
        Me.Panel9.TabIndex = 3643
        Me.Panel9.Visible = False
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Lavender
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label42.Location = New System.Drawing.Point(4, 4)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(144, 17)
        Me.Label42.TabIndex = 3651
        Me.Label42.Text = "DURING LOSS RUNS :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.UseCompatibleTextRendering = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Lavender
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.Location = New System.Drawing.Point(21, 93)
        Me.Label44.Name = "Label44"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

    End Sub

End Class
