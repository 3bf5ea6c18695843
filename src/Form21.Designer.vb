Partial Class Form21
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form21))
        Me.ResetTip = New System.Windows.Forms.Label()
        Me.CancelTip = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.ButtonGuide = New System.Windows.Forms.Button()
        Me.HelpTip1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonFinished = New System.Windows.Forms.Button()
        Me.FinishedTip = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.BankrollPresetBetsLongRuns = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WinProgAbet01 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Question1HelpPanel = New System.Windows.Forms.Panel()
        Me.Question1Close = New System.Windows.Forms.Label()
        Me.Question1Help = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NoSplitDuringLossesCheckBox = New System.Windows.Forms.CheckBox()
        Me.BetNoSplitDuringLosses = New System.Windows.Forms.NumericUpDown()
        Me.NoDDduringLossesCheckBox = New System.Windows.Forms.CheckBox()
        Me.BetNoDDduringLosses = New System.Windows.Forms.NumericUpDown()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GoBackNumberOfLevelsInLosses = New System.Windows.Forms.NumericUpDown()
        Me.OnGainGoBackButton = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.OnGainToBetAButton = New System.Windows.Forms.RadioButton()
        Me.OnGainToStartButton = New System.Windows.Forms.RadioButton()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.BetNoDDduringGains = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NoSplitDuringGainsCheckBox = New System.Windows.Forms.CheckBox()
        Me.BetNoSplitDuringGains = New System.Windows.Forms.NumericUpDown()
        Me.NoDDduringGainsCheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.LossLine05 = New System.Windows.Forms.Panel()
        Me.LossLine03 = New System.Windows.Forms.Panel()
        Me.LossLine01 = New System.Windows.Forms.Panel()
        Me.LossLine04 = New System.Windows.Forms.Panel()
        Me.LossLine02 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GoBackNumberOfLevelsInGains = New System.Windows.Forms.NumericUpDown()
        Me.OnLossGoBackButton = New System.Windows.Forms.RadioButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.OnLossToBetAButton = New System.Windows.Forms.RadioButton()
        Me.OnLossToStartButton = New System.Windows.Forms.RadioButton()
        Me.LossProgAArrowR12 = New System.Windows.Forms.Panel()
        Me.WinProgAArrowR12 = New System.Windows.Forms.Panel()
        Me.GainLine05 = New System.Windows.Forms.Panel()
        Me.GainLine03 = New System.Windows.Forms.Panel()
        Me.GainLine01 = New System.Windows.Forms.Panel()
        Me.GainLine04 = New System.Windows.Forms.Panel()
        Me.GainLine02 = New System.Windows.Forms.Panel()
        Me.LossProgBArrowR10 = New System.Windows.Forms.Panel()
        Me.LossProgBArrowR09 = New System.Windows.Forms.Panel()
        Me.LossProgBArrowR08 = New System.Windows.Forms.Panel()
        Me.LossProgBArrowR07 = New System.Windows.Forms.Panel()
        Me.LossProgBArrowR06 = New System.Windows.Forms.Panel()
        Me.LossProgBArrowR05 = New System.Windows.Forms.Panel()
        Me.LossProgBArrowR04 = New System.Windows.Forms.Panel()
        Me.LossProgBArrowR03 = New System.Windows.Forms.Panel()
        Me.LossProgBArrowR01 = New System.Windows.Forms.Panel()
        Me.LossProgBArrowR02 = New System.Windows.Forms.Panel()
        Me.CoverLossProgB09 = New System.Windows.Forms.Label()
        Me.CoverLossProgB10 = New System.Windows.Forms.Label()
        Me.CoverLossProgB05 = New System.Windows.Forms.Label()
        Me.CoverLossProgB08 = New System.Windows.Forms.Label()
        Me.CoverLossProgB07 = New System.Windows.Forms.Label()
        Me.CoverLossProgB06 = New System.Windows.Forms.Label()
        Me.CoverLossProgB01 = New System.Windows.Forms.Label()
        Me.CoverLossProgB04 = New System.Windows.Forms.Label()
        Me.CoverLossProgB03 = New System.Windows.Forms.Label()
        Me.CoverLossProgB02 = New System.Windows.Forms.Label()
        Me.LossProgAArrowR11 = New System.Windows.Forms.Panel()
        Me.LossProgAArrowR10 = New System.Windows.Forms.Panel()
        Me.LossProgAArrowR09 = New System.Windows.Forms.Panel()
        Me.LossProgAArrowR08 = New System.Windows.Forms.Panel()
        Me.LossProgAArrowR07 = New System.Windows.Forms.Panel()
        Me.LossProgAArrowR06 = New System.Windows.Forms.Panel()
        Me.LossProgAArrowR05 = New System.Windows.Forms.Panel()
        Me.LossProgAArrowR04 = New System.Windows.Forms.Panel()
        Me.LossProgAArrowR03 = New System.Windows.Forms.Panel()
        Me.LossProgAArrowR01 = New System.Windows.Forms.Panel()
        Me.LossProgAArrowR02 = New System.Windows.Forms.Panel()
        Me.CoverLossProgA09 = New System.Windows.Forms.Label()
        Me.CoverLossProgA12 = New System.Windows.Forms.Label()
        Me.CoverLossProgA11 = New System.Windows.Forms.Label()
        Me.CoverLossProgA10 = New System.Windows.Forms.Label()
        Me.CoverLossProgA05 = New System.Windows.Forms.Label()
        Me.CoverLossProgA08 = New System.Windows.Forms.Label()
        Me.CoverLossProgA07 = New System.Windows.Forms.Label()
        Me.CoverLossProgA06 = New System.Windows.Forms.Label()
        Me.CoverLossProgA01 = New System.Windows.Forms.Label()
        Me.CoverLossProgA04 = New System.Windows.Forms.Label()
        Me.CoverLossProgA03 = New System.Windows.Forms.Label()
        Me.CoverLossProgA02 = New System.Windows.Forms.Label()
        Me.WinProgBArrowR10 = New System.Windows.Forms.Panel()
        Me.WinProgBArrowR09 = New System.Windows.Forms.Panel()
        Me.WinProgBArrowR08 = New System.Windows.Forms.Panel()
        Me.WinProgBArrowR07 = New System.Windows.Forms.Panel()
        Me.WinProgBArrowR06 = New System.Windows.Forms.Panel()
        Me.WinProgBArrowR05 = New System.Windows.Forms.Panel()
        Me.WinProgBArrowR04 = New System.Windows.Forms.Panel()
        Me.WinProgBArrowR03 = New System.Windows.Forms.Panel()
        Me.WinProgBArrowR02 = New System.Windows.Forms.Panel()
        Me.WinProgBArrowR01 = New System.Windows.Forms.Panel()
        Me.CoverWinProgB09 = New System.Windows.Forms.Label()
        Me.CoverWinProgB10 = New System.Windows.Forms.Label()
        Me.CoverWinProgB05 = New System.Windows.Forms.Label()
        Me.CoverWinProgB08 = New System.Windows.Forms.Label()
        Me.CoverWinProgB07 = New System.Windows.Forms.Label()
        Me.CoverWinProgB06 = New System.Windows.Forms.Label()
        Me.CoverWinProgB01 = New System.Windows.Forms.Label()
        Me.CoverWinProgB04 = New System.Windows.Forms.Label()
        Me.CoverWinProgB03 = New System.Windows.Forms.Label()
        Me.CoverWinProgB02 = New System.Windows.Forms.Label()
        Me.WinProgAArrowR11 = New System.Windows.Forms.Panel()
        Me.WinProgAArrowR10 = New System.Windows.Forms.Panel()
        Me.WinProgAArrowR09 = New System.Windows.Forms.Panel()
        Me.WinProgAArrowR08 = New System.Windows.Forms.Panel()
        Me.WinProgAArrowR07 = New System.Windows.Forms.Panel()
        Me.WinProgAArrowR06 = New System.Windows.Forms.Panel()
        Me.WinProgAArrowR05 = New System.Windows.Forms.Panel()
        Me.WinProgAArrowR04 = New System.Windows.Forms.Panel()
        Me.CoverWinProgA09 = New System.Windows.Forms.Label()
        Me.CoverWinProgA12 = New System.Windows.Forms.Label()
        Me.CoverWinProgA11 = New System.Windows.Forms.Label()
        Me.CoverWinProgA10 = New System.Windows.Forms.Label()
        Me.CoverWinProgA05 = New System.Windows.Forms.Label()
        Me.CoverWinProgA08 = New System.Windows.Forms.Label()
        Me.CoverWinProgA07 = New System.Windows.Forms.Label()
        Me.CoverWinProgA06 = New System.Windows.Forms.Label()
        Me.WinProgAArrowR03 = New System.Windows.Forms.Panel()
        Me.WinProgAArrowR02 = New System.Windows.Forms.Panel()
        Me.WinProgAArrowR01 = New System.Windows.Forms.Panel()
        Me.CoverWinProgA01 = New System.Windows.Forms.Label()
        Me.CoverWinProgA04 = New System.Windows.Forms.Label()
        Me.CoverWinProgA03 = New System.Windows.Forms.Label()
        Me.CoverWinProgA02 = New System.Windows.Forms.Label()
        Me.LossProgBgoto15 = New System.Windows.Forms.Label()
        Me.WinProgBgoto15 = New System.Windows.Forms.Label()
        Me.LossProgBbet10 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgBbet09 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgBbet08 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgBbet07 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgBbet06 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgBbet05 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgBbet04 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgBbet03 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgBbet02 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgBbet01 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgBbet10 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgBbet09 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgBbet08 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgBbet07 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgBbet06 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgBbet05 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgBbet04 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgBbet03 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgBbet02 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgBbet01 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgAbet12 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgAbet11 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgAbet10 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgAbet09 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgAbet08 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgAbet07 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgAbet06 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgAbet05 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgAbet04 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgAbet03 = New System.Windows.Forms.NumericUpDown()
        Me.LossProgAbet02 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LossProgAbet01 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgAbet12 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgAbet11 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgAbet10 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgAbet09 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgAbet08 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgAbet07 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgAbet06 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgAbet05 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgAbet04 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgAbet03 = New System.Windows.Forms.NumericUpDown()
        Me.WinProgAbet02 = New System.Windows.Forms.NumericUpDown()
        Me.StartPresetBetLongRuns = New System.Windows.Forms.NumericUpDown()
        Me.Question1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.BankrollPresetBetsLongRuns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgAbet01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Question1HelpPanel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.BetNoSplitDuringLosses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetNoDDduringLosses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.GoBackNumberOfLevelsInLosses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        CType(Me.BetNoDDduringGains, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetNoSplitDuringGains, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.GoBackNumberOfLevelsInGains, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgBbet10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgBbet09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgBbet08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgBbet07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgBbet06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgBbet05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgBbet04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgBbet03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgBbet02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgBbet01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgBbet10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgBbet09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgBbet08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgBbet07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgBbet06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgBbet05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgBbet04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgBbet03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgBbet02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgBbet01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgAbet12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgAbet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgAbet10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgAbet09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgAbet08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgAbet07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgAbet06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgAbet05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgAbet04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgAbet03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgAbet02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LossProgAbet01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgAbet12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgAbet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgAbet10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgAbet09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgAbet08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgAbet07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgAbet06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgAbet05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgAbet04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgAbet03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinProgAbet02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartPresetBetLongRuns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.ResetTip.TabIndex = 2957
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
        Me.CancelTip.TabIndex = 2956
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
        Me.ButtonCancel.TabIndex = 2954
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
        Me.ButtonReset.TabIndex = 2953
        Me.ButtonReset.TabStop = False
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseCompatibleTextRendering = True
        Me.ButtonReset.UseVisualStyleBackColor = False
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
        Me.ButtonGuide.TabIndex = 2958
        Me.ButtonGuide.TabStop = False
        Me.ButtonGuide.Text = "User Guide"
        Me.ButtonGuide.UseVisualStyleBackColor = False
        '
        'HelpTip1
        '
        Me.HelpTip1.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTip1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTip1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTip1.Location = New System.Drawing.Point(389, 14)
        Me.HelpTip1.Name = "HelpTip1"
        Me.HelpTip1.Size = New System.Drawing.Size(31, 17)
        Me.HelpTip1.TabIndex = 3357
        Me.HelpTip1.Text = "Help"
        Me.HelpTip1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTip1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(353, 21)
        Me.Label2.TabIndex = 3354
        Me.Label2.Text = "PRESET BET STRATEGY FOR LONG RUNS"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'ButtonFinished
        '
        Me.ButtonFinished.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonFinished.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFinished.Location = New System.Drawing.Point(869, 566)
        Me.ButtonFinished.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonFinished.Name = "ButtonFinished"
        Me.ButtonFinished.Size = New System.Drawing.Size(110, 42)
        Me.ButtonFinished.TabIndex = 2100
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
        Me.FinishedTip.TabIndex = 2949
        Me.FinishedTip.Text = "Keep changes and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set as BET STRATEGY"
        Me.FinishedTip.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Lavender
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label19.Location = New System.Drawing.Point(131, 221)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(74, 18)
        Me.Label19.TabIndex = 2912
        Me.Label19.Text = "BANKROLL"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label19, "Enter the amount available for Bets at the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start of the simulation ( 100 - 100,000 )")
        Me.Label19.UseCompatibleTextRendering = True
        '
        'BankrollPresetBetsLongRuns
        '
        Me.BankrollPresetBetsLongRuns.BackColor = System.Drawing.SystemColors.Window
        Me.BankrollPresetBetsLongRuns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankrollPresetBetsLongRuns.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankrollPresetBetsLongRuns.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BankrollPresetBetsLongRuns.Location = New System.Drawing.Point(126, 242)
        Me.BankrollPresetBetsLongRuns.Margin = New System.Windows.Forms.Padding(2)
        Me.BankrollPresetBetsLongRuns.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.BankrollPresetBetsLongRuns.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BankrollPresetBetsLongRuns.Name = "BankrollPresetBetsLongRuns"
        Me.BankrollPresetBetsLongRuns.Size = New System.Drawing.Size(90, 26)
        Me.BankrollPresetBetsLongRuns.TabIndex = 0
        Me.BankrollPresetBetsLongRuns.TabStop = False
        Me.BankrollPresetBetsLongRuns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BankrollPresetBetsLongRuns.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Lavender
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(28, 221)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(74, 18)
        Me.Label4.TabIndex = 3478
        Me.Label4.Text = "START BET"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label4, "Enter the Bet wagered on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "first hand of a session ( 1 - 10,000 )")
        Me.Label4.UseCompatibleTextRendering = True
        '
        'WinProgAbet01
        '
        Me.WinProgAbet01.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgAbet01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgAbet01.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgAbet01.Location = New System.Drawing.Point(58, 31)
        Me.WinProgAbet01.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgAbet01.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgAbet01.Name = "WinProgAbet01"
        Me.WinProgAbet01.Size = New System.Drawing.Size(61, 24)
        Me.WinProgAbet01.TabIndex = 3479
        Me.WinProgAbet01.TabStop = False
        Me.WinProgAbet01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Lavender
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(66, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(274, 22)
        Me.Label6.TabIndex = 3498
        Me.Label6.Text = "BET A            INITIAL BETS IN RUN OF GAINS"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Question1HelpPanel)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel21)
        Me.Panel1.Controls.Add(Me.Panel20)
        Me.Panel1.Controls.Add(Me.Panel19)
        Me.Panel1.Controls.Add(Me.Panel18)
        Me.Panel1.Controls.Add(Me.LossLine05)
        Me.Panel1.Controls.Add(Me.LossLine03)
        Me.Panel1.Controls.Add(Me.LossLine01)
        Me.Panel1.Controls.Add(Me.LossLine04)
        Me.Panel1.Controls.Add(Me.LossLine02)
        Me.Panel1.Controls.Add(Me.Panel12)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.LossProgAArrowR12)
        Me.Panel1.Controls.Add(Me.WinProgAArrowR12)
        Me.Panel1.Controls.Add(Me.GainLine05)
        Me.Panel1.Controls.Add(Me.GainLine03)
        Me.Panel1.Controls.Add(Me.GainLine01)
        Me.Panel1.Controls.Add(Me.GainLine04)
        Me.Panel1.Controls.Add(Me.GainLine02)
        Me.Panel1.Controls.Add(Me.LossProgBArrowR10)
        Me.Panel1.Controls.Add(Me.LossProgBArrowR09)
        Me.Panel1.Controls.Add(Me.LossProgBArrowR08)
        Me.Panel1.Controls.Add(Me.LossProgBArrowR07)
        Me.Panel1.Controls.Add(Me.LossProgBArrowR06)
        Me.Panel1.Controls.Add(Me.LossProgBArrowR05)
        Me.Panel1.Controls.Add(Me.LossProgBArrowR04)
        Me.Panel1.Controls.Add(Me.LossProgBArrowR03)
        Me.Panel1.Controls.Add(Me.LossProgBArrowR01)
        Me.Panel1.Controls.Add(Me.LossProgBArrowR02)
        Me.Panel1.Controls.Add(Me.CoverLossProgB09)
        Me.Panel1.Controls.Add(Me.CoverLossProgB10)
        Me.Panel1.Controls.Add(Me.CoverLossProgB05)
        Me.Panel1.Controls.Add(Me.CoverLossProgB08)
        Me.Panel1.Controls.Add(Me.CoverLossProgB07)
        Me.Panel1.Controls.Add(Me.CoverLossProgB06)
        Me.Panel1.Controls.Add(Me.CoverLossProgB01)
        Me.Panel1.Controls.Add(Me.CoverLossProgB04)
        Me.Panel1.Controls.Add(Me.CoverLossProgB03)
        Me.Panel1.Controls.Add(Me.CoverLossProgB02)
        Me.Panel1.Controls.Add(Me.LossProgAArrowR11)
        Me.Panel1.Controls.Add(Me.LossProgAArrowR10)
        Me.Panel1.Controls.Add(Me.LossProgAArrowR09)
        Me.Panel1.Controls.Add(Me.LossProgAArrowR08)
        Me.Panel1.Controls.Add(Me.LossProgAArrowR07)
        Me.Panel1.Controls.Add(Me.LossProgAArrowR06)
        Me.Panel1.Controls.Add(Me.LossProgAArrowR05)
        Me.Panel1.Controls.Add(Me.LossProgAArrowR04)
        Me.Panel1.Controls.Add(Me.LossProgAArrowR03)
        Me.Panel1.Controls.Add(Me.LossProgAArrowR01)
        Me.Panel1.Controls.Add(Me.LossProgAArrowR02)
        Me.Panel1.Controls.Add(Me.CoverLossProgA09)
        Me.Panel1.Controls.Add(Me.CoverLossProgA12)
        Me.Panel1.Controls.Add(Me.CoverLossProgA11)
        Me.Panel1.Controls.Add(Me.CoverLossProgA10)
        Me.Panel1.Controls.Add(Me.CoverLossProgA05)
        Me.Panel1.Controls.Add(Me.CoverLossProgA08)
        Me.Panel1.Controls.Add(Me.CoverLossProgA07)
        Me.Panel1.Controls.Add(Me.CoverLossProgA06)
        Me.Panel1.Controls.Add(Me.CoverLossProgA01)
        Me.Panel1.Controls.Add(Me.CoverLossProgA04)
        Me.Panel1.Controls.Add(Me.CoverLossProgA03)
        Me.Panel1.Controls.Add(Me.CoverLossProgA02)
        Me.Panel1.Controls.Add(Me.WinProgBArrowR10)
        Me.Panel1.Controls.Add(Me.WinProgBArrowR09)
        Me.Panel1.Controls.Add(Me.WinProgBArrowR08)
        Me.Panel1.Controls.Add(Me.WinProgBArrowR07)
        Me.Panel1.Controls.Add(Me.WinProgBArrowR06)
        Me.Panel1.Controls.Add(Me.WinProgBArrowR05)
        Me.Panel1.Controls.Add(Me.WinProgBArrowR04)
        Me.Panel1.Controls.Add(Me.WinProgBArrowR03)
        Me.Panel1.Controls.Add(Me.WinProgBArrowR02)
        Me.Panel1.Controls.Add(Me.WinProgBArrowR01)
        Me.Panel1.Controls.Add(Me.CoverWinProgB09)
        Me.Panel1.Controls.Add(Me.CoverWinProgB10)
        Me.Panel1.Controls.Add(Me.CoverWinProgB05)
        Me.Panel1.Controls.Add(Me.CoverWinProgB08)
        Me.Panel1.Controls.Add(Me.CoverWinProgB07)
        Me.Panel1.Controls.Add(Me.CoverWinProgB06)
        Me.Panel1.Controls.Add(Me.CoverWinProgB01)
        Me.Panel1.Controls.Add(Me.CoverWinProgB04)
        Me.Panel1.Controls.Add(Me.CoverWinProgB03)
        Me.Panel1.Controls.Add(Me.CoverWinProgB02)
        Me.Panel1.Controls.Add(Me.WinProgAArrowR11)
        Me.Panel1.Controls.Add(Me.WinProgAArrowR10)
        Me.Panel1.Controls.Add(Me.WinProgAArrowR09)
        Me.Panel1.Controls.Add(Me.WinProgAArrowR08)
        Me.Panel1.Controls.Add(Me.WinProgAArrowR07)
        Me.Panel1.Controls.Add(Me.WinProgAArrowR06)
        Me.Panel1.Controls.Add(Me.WinProgAArrowR05)
        Me.Panel1.Controls.Add(Me.WinProgAArrowR04)
        Me.Panel1.Controls.Add(Me.CoverWinProgA09)
        Me.Panel1.Controls.Add(Me.CoverWinProgA12)
        Me.Panel1.Controls.Add(Me.CoverWinProgA11)
        Me.Panel1.Controls.Add(Me.CoverWinProgA10)
        Me.Panel1.Controls.Add(Me.CoverWinProgA05)
        Me.Panel1.Controls.Add(Me.CoverWinProgA08)
        Me.Panel1.Controls.Add(Me.CoverWinProgA07)
        Me.Panel1.Controls.Add(Me.CoverWinProgA06)
        Me.Panel1.Controls.Add(Me.WinProgAArrowR03)
        Me.Panel1.Controls.Add(Me.WinProgAArrowR02)
        Me.Panel1.Controls.Add(Me.WinProgAArrowR01)
        Me.Panel1.Controls.Add(Me.CoverWinProgA01)
        Me.Panel1.Controls.Add(Me.CoverWinProgA04)
        Me.Panel1.Controls.Add(Me.CoverWinProgA03)
        Me.Panel1.Controls.Add(Me.CoverWinProgA02)
        Me.Panel1.Controls.Add(Me.LossProgBgoto15)
        Me.Panel1.Controls.Add(Me.WinProgBgoto15)
        Me.Panel1.Controls.Add(Me.LossProgBbet10)
        Me.Panel1.Controls.Add(Me.LossProgBbet09)
        Me.Panel1.Controls.Add(Me.LossProgBbet08)
        Me.Panel1.Controls.Add(Me.LossProgBbet07)
        Me.Panel1.Controls.Add(Me.LossProgBbet06)
        Me.Panel1.Controls.Add(Me.LossProgBbet05)
        Me.Panel1.Controls.Add(Me.LossProgBbet04)
        Me.Panel1.Controls.Add(Me.LossProgBbet03)
        Me.Panel1.Controls.Add(Me.LossProgBbet02)
        Me.Panel1.Controls.Add(Me.LossProgBbet01)
        Me.Panel1.Controls.Add(Me.WinProgBbet10)
        Me.Panel1.Controls.Add(Me.WinProgBbet09)
        Me.Panel1.Controls.Add(Me.WinProgBbet08)
        Me.Panel1.Controls.Add(Me.WinProgBbet07)
        Me.Panel1.Controls.Add(Me.WinProgBbet06)
        Me.Panel1.Controls.Add(Me.WinProgBbet05)
        Me.Panel1.Controls.Add(Me.WinProgBbet04)
        Me.Panel1.Controls.Add(Me.WinProgBbet03)
        Me.Panel1.Controls.Add(Me.WinProgBbet02)
        Me.Panel1.Controls.Add(Me.WinProgBbet01)
        Me.Panel1.Controls.Add(Me.LossProgAbet12)
        Me.Panel1.Controls.Add(Me.LossProgAbet11)
        Me.Panel1.Controls.Add(Me.LossProgAbet10)
        Me.Panel1.Controls.Add(Me.LossProgAbet09)
        Me.Panel1.Controls.Add(Me.LossProgAbet08)
        Me.Panel1.Controls.Add(Me.LossProgAbet07)
        Me.Panel1.Controls.Add(Me.LossProgAbet06)
        Me.Panel1.Controls.Add(Me.LossProgAbet05)
        Me.Panel1.Controls.Add(Me.LossProgAbet04)
        Me.Panel1.Controls.Add(Me.LossProgAbet03)
        Me.Panel1.Controls.Add(Me.LossProgAbet02)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.LossProgAbet01)
        Me.Panel1.Controls.Add(Me.WinProgAbet12)
        Me.Panel1.Controls.Add(Me.WinProgAbet11)
        Me.Panel1.Controls.Add(Me.WinProgAbet10)
        Me.Panel1.Controls.Add(Me.WinProgAbet09)
        Me.Panel1.Controls.Add(Me.WinProgAbet08)
        Me.Panel1.Controls.Add(Me.WinProgAbet07)
        Me.Panel1.Controls.Add(Me.WinProgAbet06)
        Me.Panel1.Controls.Add(Me.WinProgAbet05)
        Me.Panel1.Controls.Add(Me.WinProgAbet04)
        Me.Panel1.Controls.Add(Me.WinProgAbet03)
        Me.Panel1.Controls.Add(Me.WinProgAbet02)
        Me.Panel1.Controls.Add(Me.StartPresetBetLongRuns)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.BankrollPresetBetsLongRuns)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.WinProgAbet01)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Location = New System.Drawing.Point(11, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(990, 513)
        Me.Panel1.TabIndex = 3500
        '
        'Question1HelpPanel
        '
        Me.Question1HelpPanel.BackColor = System.Drawing.Color.OrangeRed
        Me.Question1HelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Question1HelpPanel.Controls.Add(Me.Question1Close)
        Me.Question1HelpPanel.Controls.Add(Me.Question1Help)
        Me.Question1HelpPanel.Location = New System.Drawing.Point(220, 278)
        Me.Question1HelpPanel.Name = "Question1HelpPanel"
        Me.Question1HelpPanel.Size = New System.Drawing.Size(555, 234)
        Me.Question1HelpPanel.TabIndex = 3901
        Me.Question1HelpPanel.Visible = False
        '
        'Question1Close
        '
        Me.Question1Close.AutoSize = True
        Me.Question1Close.BackColor = System.Drawing.Color.OldLace
        Me.Question1Close.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question1Close.ForeColor = System.Drawing.Color.Red
        Me.Question1Close.Location = New System.Drawing.Point(497, 207)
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
        Me.Question1Help.Size = New System.Drawing.Size(547, 226)
        Me.Question1Help.TabIndex = 2726
        Me.Question1Help.Text = resources.GetString("Question1Help.Text")
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(0, 254)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(15, 1)
        Me.Panel5.TabIndex = 4110
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(104, 254)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(23, 1)
        Me.Panel4.TabIndex = 4109
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.NoSplitDuringLossesCheckBox)
        Me.Panel2.Controls.Add(Me.BetNoSplitDuringLosses)
        Me.Panel2.Controls.Add(Me.NoDDduringLossesCheckBox)
        Me.Panel2.Controls.Add(Me.BetNoDDduringLosses)
        Me.Panel2.Location = New System.Drawing.Point(602, 269)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(348, 104)
        Me.Panel2.TabIndex = 4108
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Lavender
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(9, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(191, 17)
        Me.Label3.TabIndex = 3644
        Me.Label3.Text = "DURING RUN OF LOSSES :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'NoSplitDuringLossesCheckBox
        '
        Me.NoSplitDuringLossesCheckBox.AutoSize = True
        Me.NoSplitDuringLossesCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NoSplitDuringLossesCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NoSplitDuringLossesCheckBox.Location = New System.Drawing.Point(11, 52)
        Me.NoSplitDuringLossesCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NoSplitDuringLossesCheckBox.Name = "NoSplitDuringLossesCheckBox"
        Me.NoSplitDuringLossesCheckBox.Size = New System.Drawing.Size(252, 19)
        Me.NoSplitDuringLossesCheckBox.TabIndex = 3642
        Me.NoSplitDuringLossesCheckBox.TabStop = False
        Me.NoSplitDuringLossesCheckBox.Text = " No SPLIT PAIRS On Initial Bet      >"
        Me.ToolTip1.SetToolTip(Me.NoSplitDuringLossesCheckBox, "Use Hard Count No Pairs Bet Strategy")
        Me.NoSplitDuringLossesCheckBox.UseCompatibleTextRendering = True
        Me.NoSplitDuringLossesCheckBox.UseVisualStyleBackColor = True
        '
        'BetNoSplitDuringLosses
        '
        Me.BetNoSplitDuringLosses.BackColor = System.Drawing.SystemColors.Window
        Me.BetNoSplitDuringLosses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetNoSplitDuringLosses.Enabled = False
        Me.BetNoSplitDuringLosses.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BetNoSplitDuringLosses.Location = New System.Drawing.Point(268, 51)
        Me.BetNoSplitDuringLosses.Margin = New System.Windows.Forms.Padding(2)
        Me.BetNoSplitDuringLosses.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetNoSplitDuringLosses.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BetNoSplitDuringLosses.Name = "BetNoSplitDuringLosses"
        Me.BetNoSplitDuringLosses.Size = New System.Drawing.Size(65, 22)
        Me.BetNoSplitDuringLosses.TabIndex = 3643
        Me.BetNoSplitDuringLosses.TabStop = False
        Me.BetNoSplitDuringLosses.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetNoSplitDuringLosses.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NoDDduringLossesCheckBox
        '
        Me.NoDDduringLossesCheckBox.AutoSize = True
        Me.NoDDduringLossesCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NoDDduringLossesCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NoDDduringLossesCheckBox.Location = New System.Drawing.Point(11, 28)
        Me.NoDDduringLossesCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NoDDduringLossesCheckBox.Name = "NoDDduringLossesCheckBox"
        Me.NoDDduringLossesCheckBox.Size = New System.Drawing.Size(256, 19)
        Me.NoDDduringLossesCheckBox.TabIndex = 3640
        Me.NoDDduringLossesCheckBox.TabStop = False
        Me.NoDDduringLossesCheckBox.Text = " No DOUBLE DOWN On Initial Bet   >"
        Me.ToolTip1.SetToolTip(Me.NoDDduringLossesCheckBox, "HIT Dealt Hand instead of Double Down")
        Me.NoDDduringLossesCheckBox.UseCompatibleTextRendering = True
        Me.NoDDduringLossesCheckBox.UseVisualStyleBackColor = True
        '
        'BetNoDDduringLosses
        '
        Me.BetNoDDduringLosses.BackColor = System.Drawing.SystemColors.Window
        Me.BetNoDDduringLosses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetNoDDduringLosses.Enabled = False
        Me.BetNoDDduringLosses.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BetNoDDduringLosses.Location = New System.Drawing.Point(268, 26)
        Me.BetNoDDduringLosses.Margin = New System.Windows.Forms.Padding(2)
        Me.BetNoDDduringLosses.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetNoDDduringLosses.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BetNoDDduringLosses.Name = "BetNoDDduringLosses"
        Me.BetNoDDduringLosses.Size = New System.Drawing.Size(65, 22)
        Me.BetNoDDduringLosses.TabIndex = 3641
        Me.BetNoDDduringLosses.TabStop = False
        Me.BetNoDDduringLosses.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetNoDDduringLosses.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.GoBackNumberOfLevelsInLosses)
        Me.Panel3.Controls.Add(Me.OnGainGoBackButton)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.OnGainToBetAButton)
        Me.Panel3.Controls.Add(Me.OnGainToStartButton)
        Me.Panel3.Location = New System.Drawing.Point(247, 269)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(319, 104)
        Me.Panel3.TabIndex = 4107
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Lavender
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(143, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(175, 17)
        Me.Label9.TabIndex = 3648
        Me.Label9.Text = "Level in RUN OF LOSSES"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'GoBackNumberOfLevelsInLosses
        '
        Me.GoBackNumberOfLevelsInLosses.BackColor = System.Drawing.SystemColors.Window
        Me.GoBackNumberOfLevelsInLosses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GoBackNumberOfLevelsInLosses.Enabled = False
        Me.GoBackNumberOfLevelsInLosses.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GoBackNumberOfLevelsInLosses.Location = New System.Drawing.Point(92, 75)
        Me.GoBackNumberOfLevelsInLosses.Margin = New System.Windows.Forms.Padding(2)
        Me.GoBackNumberOfLevelsInLosses.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.GoBackNumberOfLevelsInLosses.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GoBackNumberOfLevelsInLosses.Name = "GoBackNumberOfLevelsInLosses"
        Me.GoBackNumberOfLevelsInLosses.Size = New System.Drawing.Size(47, 22)
        Me.GoBackNumberOfLevelsInLosses.TabIndex = 3647
        Me.GoBackNumberOfLevelsInLosses.TabStop = False
        Me.GoBackNumberOfLevelsInLosses.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GoBackNumberOfLevelsInLosses.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OnGainGoBackButton
        '
        Me.OnGainGoBackButton.AutoSize = True
        Me.OnGainGoBackButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OnGainGoBackButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OnGainGoBackButton.Location = New System.Drawing.Point(15, 76)
        Me.OnGainGoBackButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OnGainGoBackButton.Name = "OnGainGoBackButton"
        Me.OnGainGoBackButton.Size = New System.Drawing.Size(77, 19)
        Me.OnGainGoBackButton.TabIndex = 3646
        Me.OnGainGoBackButton.Text = " Go Back"
        Me.OnGainGoBackButton.UseCompatibleTextRendering = True
        Me.OnGainGoBackButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Lavender
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(12, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(198, 17)
        Me.Label5.TabIndex = 3319
        Me.Label5.Text = "ON GAIN IN RUN OF LOSSES :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'OnGainToBetAButton
        '
        Me.OnGainToBetAButton.AutoSize = True
        Me.OnGainToBetAButton.Enabled = False
        Me.OnGainToBetAButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OnGainToBetAButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OnGainToBetAButton.Location = New System.Drawing.Point(15, 52)
        Me.OnGainToBetAButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OnGainToBetAButton.Name = "OnGainToBetAButton"
        Me.OnGainToBetAButton.Size = New System.Drawing.Size(217, 19)
        Me.OnGainToBetAButton.TabIndex = 3254
        Me.OnGainToBetAButton.Text = " Go To BET A in RUN OF GAINS"
        Me.OnGainToBetAButton.UseCompatibleTextRendering = True
        Me.OnGainToBetAButton.UseVisualStyleBackColor = True
        '
        'OnGainToStartButton
        '
        Me.OnGainToStartButton.AutoSize = True
        Me.OnGainToStartButton.Checked = True
        Me.OnGainToStartButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OnGainToStartButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OnGainToStartButton.Location = New System.Drawing.Point(15, 28)
        Me.OnGainToStartButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OnGainToStartButton.Name = "OnGainToStartButton"
        Me.OnGainToStartButton.Size = New System.Drawing.Size(135, 19)
        Me.OnGainToStartButton.TabIndex = 3253
        Me.OnGainToStartButton.TabStop = True
        Me.OnGainToStartButton.Text = " Go To START BET"
        Me.OnGainToStartButton.UseCompatibleTextRendering = True
        Me.OnGainToStartButton.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.BetNoDDduringGains)
        Me.Panel21.Controls.Add(Me.Label1)
        Me.Panel21.Controls.Add(Me.NoSplitDuringGainsCheckBox)
        Me.Panel21.Controls.Add(Me.BetNoSplitDuringGains)
        Me.Panel21.Controls.Add(Me.NoDDduringGainsCheckBox)
        Me.Panel21.Location = New System.Drawing.Point(602, 137)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(348, 104)
        Me.Panel21.TabIndex = 4106
        '
        'BetNoDDduringGains
        '
        Me.BetNoDDduringGains.BackColor = System.Drawing.SystemColors.Window
        Me.BetNoDDduringGains.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetNoDDduringGains.Enabled = False
        Me.BetNoDDduringGains.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BetNoDDduringGains.Location = New System.Drawing.Point(268, 26)
        Me.BetNoDDduringGains.Margin = New System.Windows.Forms.Padding(2)
        Me.BetNoDDduringGains.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetNoDDduringGains.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BetNoDDduringGains.Name = "BetNoDDduringGains"
        Me.BetNoDDduringGains.Size = New System.Drawing.Size(65, 22)
        Me.BetNoDDduringGains.TabIndex = 4110
        Me.BetNoDDduringGains.TabStop = False
        Me.BetNoDDduringGains.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetNoDDduringGains.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lavender
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(9, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(191, 17)
        Me.Label1.TabIndex = 3644
        Me.Label1.Text = "DURING RUN OF GAINS :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'NoSplitDuringGainsCheckBox
        '
        Me.NoSplitDuringGainsCheckBox.AutoSize = True
        Me.NoSplitDuringGainsCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NoSplitDuringGainsCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NoSplitDuringGainsCheckBox.Location = New System.Drawing.Point(11, 52)
        Me.NoSplitDuringGainsCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NoSplitDuringGainsCheckBox.Name = "NoSplitDuringGainsCheckBox"
        Me.NoSplitDuringGainsCheckBox.Size = New System.Drawing.Size(252, 19)
        Me.NoSplitDuringGainsCheckBox.TabIndex = 3642
        Me.NoSplitDuringGainsCheckBox.TabStop = False
        Me.NoSplitDuringGainsCheckBox.Text = " No SPLIT PAIRS On Initial Bet      >"
        Me.ToolTip1.SetToolTip(Me.NoSplitDuringGainsCheckBox, "Use Hard Count No Pairs Bet Strategy")
        Me.NoSplitDuringGainsCheckBox.UseCompatibleTextRendering = True
        Me.NoSplitDuringGainsCheckBox.UseVisualStyleBackColor = True
        '
        'BetNoSplitDuringGains
        '
        Me.BetNoSplitDuringGains.BackColor = System.Drawing.SystemColors.Window
        Me.BetNoSplitDuringGains.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetNoSplitDuringGains.Enabled = False
        Me.BetNoSplitDuringGains.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BetNoSplitDuringGains.Location = New System.Drawing.Point(268, 51)
        Me.BetNoSplitDuringGains.Margin = New System.Windows.Forms.Padding(2)
        Me.BetNoSplitDuringGains.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetNoSplitDuringGains.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BetNoSplitDuringGains.Name = "BetNoSplitDuringGains"
        Me.BetNoSplitDuringGains.Size = New System.Drawing.Size(65, 22)
        Me.BetNoSplitDuringGains.TabIndex = 3643
        Me.BetNoSplitDuringGains.TabStop = False
        Me.BetNoSplitDuringGains.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetNoSplitDuringGains.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NoDDduringGainsCheckBox
        '
        Me.NoDDduringGainsCheckBox.AutoSize = True
        Me.NoDDduringGainsCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NoDDduringGainsCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NoDDduringGainsCheckBox.Location = New System.Drawing.Point(11, 28)
        Me.NoDDduringGainsCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NoDDduringGainsCheckBox.Name = "NoDDduringGainsCheckBox"
        Me.NoDDduringGainsCheckBox.Size = New System.Drawing.Size(256, 19)
        Me.NoDDduringGainsCheckBox.TabIndex = 3640
        Me.NoDDduringGainsCheckBox.TabStop = False
        Me.NoDDduringGainsCheckBox.Text = " No DOUBLE DOWN On Initial Bet   >"
        Me.ToolTip1.SetToolTip(Me.NoDDduringGainsCheckBox, "HIT Dealt Hand instead of Double Down")
        Me.NoDDduringGainsCheckBox.UseCompatibleTextRendering = True
        Me.NoDDduringGainsCheckBox.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Black
        Me.Panel20.Location = New System.Drawing.Point(22, 267)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(2, 149)
        Me.Panel20.TabIndex = 4105
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.Location = New System.Drawing.Point(24, 414)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(18, 2)
        Me.Panel19.TabIndex = 4104
        '
        'Panel18
        '
        Me.Panel18.BackgroundImage = CType(resources.GetObject("Panel18.BackgroundImage"), System.Drawing.Image)
        Me.Panel18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel18.Location = New System.Drawing.Point(42, 407)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(16, 16)
        Me.Panel18.TabIndex = 4103
        '
        'LossLine05
        '
        Me.LossLine05.BackColor = System.Drawing.Color.Black
        Me.LossLine05.Location = New System.Drawing.Point(101, 480)
        Me.LossLine05.Name = "LossLine05"
        Me.LossLine05.Size = New System.Drawing.Size(18, 2)
        Me.LossLine05.TabIndex = 4102
        Me.LossLine05.Visible = False
        '
        'LossLine03
        '
        Me.LossLine03.BackColor = System.Drawing.Color.Black
        Me.LossLine03.Location = New System.Drawing.Point(101, 447)
        Me.LossLine03.Name = "LossLine03"
        Me.LossLine03.Size = New System.Drawing.Size(871, 2)
        Me.LossLine03.TabIndex = 4101
        Me.LossLine03.Visible = False
        '
        'LossLine01
        '
        Me.LossLine01.BackColor = System.Drawing.Color.Black
        Me.LossLine01.Location = New System.Drawing.Point(955, 414)
        Me.LossLine01.Name = "LossLine01"
        Me.LossLine01.Size = New System.Drawing.Size(18, 2)
        Me.LossLine01.TabIndex = 4100
        Me.LossLine01.Visible = False
        '
        'LossLine04
        '
        Me.LossLine04.BackColor = System.Drawing.Color.Black
        Me.LossLine04.Location = New System.Drawing.Point(99, 447)
        Me.LossLine04.Name = "LossLine04"
        Me.LossLine04.Size = New System.Drawing.Size(2, 35)
        Me.LossLine04.TabIndex = 4099
        Me.LossLine04.Visible = False
        '
        'LossLine02
        '
        Me.LossLine02.BackColor = System.Drawing.Color.Black
        Me.LossLine02.Location = New System.Drawing.Point(972, 414)
        Me.LossLine02.Name = "LossLine02"
        Me.LossLine02.Size = New System.Drawing.Size(2, 35)
        Me.LossLine02.TabIndex = 4098
        Me.LossLine02.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackgroundImage = CType(resources.GetObject("Panel12.BackgroundImage"), System.Drawing.Image)
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel12.Location = New System.Drawing.Point(42, 35)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(16, 16)
        Me.Panel12.TabIndex = 4097
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Red
        Me.Panel11.Location = New System.Drawing.Point(24, 42)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(18, 2)
        Me.Panel11.TabIndex = 4096
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Red
        Me.Panel10.Location = New System.Drawing.Point(22, 42)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(2, 200)
        Me.Panel10.TabIndex = 4095
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(216, 254)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(772, 1)
        Me.Panel9.TabIndex = 4094
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.GoBackNumberOfLevelsInGains)
        Me.Panel6.Controls.Add(Me.OnLossGoBackButton)
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Controls.Add(Me.OnLossToBetAButton)
        Me.Panel6.Controls.Add(Me.OnLossToStartButton)
        Me.Panel6.Location = New System.Drawing.Point(247, 137)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(319, 104)
        Me.Panel6.TabIndex = 4093
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Lavender
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(143, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(167, 17)
        Me.Label8.TabIndex = 3645
        Me.Label8.Text = "Level in RUN OF GAINS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'GoBackNumberOfLevelsInGains
        '
        Me.GoBackNumberOfLevelsInGains.BackColor = System.Drawing.SystemColors.Window
        Me.GoBackNumberOfLevelsInGains.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GoBackNumberOfLevelsInGains.Enabled = False
        Me.GoBackNumberOfLevelsInGains.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GoBackNumberOfLevelsInGains.Location = New System.Drawing.Point(92, 75)
        Me.GoBackNumberOfLevelsInGains.Margin = New System.Windows.Forms.Padding(2)
        Me.GoBackNumberOfLevelsInGains.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.GoBackNumberOfLevelsInGains.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GoBackNumberOfLevelsInGains.Name = "GoBackNumberOfLevelsInGains"
        Me.GoBackNumberOfLevelsInGains.Size = New System.Drawing.Size(47, 22)
        Me.GoBackNumberOfLevelsInGains.TabIndex = 3644
        Me.GoBackNumberOfLevelsInGains.TabStop = False
        Me.GoBackNumberOfLevelsInGains.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GoBackNumberOfLevelsInGains.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OnLossGoBackButton
        '
        Me.OnLossGoBackButton.AutoSize = True
        Me.OnLossGoBackButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OnLossGoBackButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OnLossGoBackButton.Location = New System.Drawing.Point(15, 76)
        Me.OnLossGoBackButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OnLossGoBackButton.Name = "OnLossGoBackButton"
        Me.OnLossGoBackButton.Size = New System.Drawing.Size(77, 19)
        Me.OnLossGoBackButton.TabIndex = 3320
        Me.OnLossGoBackButton.Text = " Go Back"
        Me.OnLossGoBackButton.UseCompatibleTextRendering = True
        Me.OnLossGoBackButton.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Lavender
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label25.Location = New System.Drawing.Point(12, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(198, 17)
        Me.Label25.TabIndex = 3319
        Me.Label25.Text = "ON LOSS IN RUN OF GAINS :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.UseCompatibleTextRendering = True
        '
        'OnLossToBetAButton
        '
        Me.OnLossToBetAButton.AutoSize = True
        Me.OnLossToBetAButton.Enabled = False
        Me.OnLossToBetAButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OnLossToBetAButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OnLossToBetAButton.Location = New System.Drawing.Point(15, 52)
        Me.OnLossToBetAButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OnLossToBetAButton.Name = "OnLossToBetAButton"
        Me.OnLossToBetAButton.Size = New System.Drawing.Size(224, 19)
        Me.OnLossToBetAButton.TabIndex = 3254
        Me.OnLossToBetAButton.Text = " Go To BET A in RUN OF LOSSES"
        Me.OnLossToBetAButton.UseCompatibleTextRendering = True
        Me.OnLossToBetAButton.UseVisualStyleBackColor = True
        '
        'OnLossToStartButton
        '
        Me.OnLossToStartButton.AutoSize = True
        Me.OnLossToStartButton.Checked = True
        Me.OnLossToStartButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OnLossToStartButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OnLossToStartButton.Location = New System.Drawing.Point(15, 28)
        Me.OnLossToStartButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OnLossToStartButton.Name = "OnLossToStartButton"
        Me.OnLossToStartButton.Size = New System.Drawing.Size(135, 19)
        Me.OnLossToStartButton.TabIndex = 3253
        Me.OnLossToStartButton.TabStop = True
        Me.OnLossToStartButton.Text = " Go To START BET"
        Me.OnLossToStartButton.UseCompatibleTextRendering = True
        Me.OnLossToStartButton.UseVisualStyleBackColor = True
        '
        'LossProgAArrowR12
        '
        Me.LossProgAArrowR12.BackgroundImage = CType(resources.GetObject("LossProgAArrowR12.BackgroundImage"), System.Drawing.Image)
        Me.LossProgAArrowR12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgAArrowR12.Location = New System.Drawing.Point(119, 473)
        Me.LossProgAArrowR12.Name = "LossProgAArrowR12"
        Me.LossProgAArrowR12.Size = New System.Drawing.Size(15, 16)
        Me.LossProgAArrowR12.TabIndex = 4091
        Me.LossProgAArrowR12.Visible = False
        '
        'WinProgAArrowR12
        '
        Me.WinProgAArrowR12.BackgroundImage = CType(resources.GetObject("WinProgAArrowR12.BackgroundImage"), System.Drawing.Image)
        Me.WinProgAArrowR12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgAArrowR12.Location = New System.Drawing.Point(119, 101)
        Me.WinProgAArrowR12.Name = "WinProgAArrowR12"
        Me.WinProgAArrowR12.Size = New System.Drawing.Size(15, 16)
        Me.WinProgAArrowR12.TabIndex = 4089
        Me.WinProgAArrowR12.Visible = False
        '
        'GainLine05
        '
        Me.GainLine05.BackColor = System.Drawing.Color.Red
        Me.GainLine05.Location = New System.Drawing.Point(101, 108)
        Me.GainLine05.Name = "GainLine05"
        Me.GainLine05.Size = New System.Drawing.Size(18, 2)
        Me.GainLine05.TabIndex = 4088
        Me.GainLine05.Visible = False
        '
        'GainLine03
        '
        Me.GainLine03.BackColor = System.Drawing.Color.Red
        Me.GainLine03.Location = New System.Drawing.Point(101, 75)
        Me.GainLine03.Name = "GainLine03"
        Me.GainLine03.Size = New System.Drawing.Size(871, 2)
        Me.GainLine03.TabIndex = 4087
        Me.GainLine03.Visible = False
        '
        'GainLine01
        '
        Me.GainLine01.BackColor = System.Drawing.Color.Red
        Me.GainLine01.Location = New System.Drawing.Point(955, 42)
        Me.GainLine01.Name = "GainLine01"
        Me.GainLine01.Size = New System.Drawing.Size(18, 2)
        Me.GainLine01.TabIndex = 4086
        Me.GainLine01.Visible = False
        '
        'GainLine04
        '
        Me.GainLine04.BackColor = System.Drawing.Color.Red
        Me.GainLine04.Location = New System.Drawing.Point(99, 75)
        Me.GainLine04.Name = "GainLine04"
        Me.GainLine04.Size = New System.Drawing.Size(2, 35)
        Me.GainLine04.TabIndex = 4085
        Me.GainLine04.Visible = False
        '
        'GainLine02
        '
        Me.GainLine02.BackColor = System.Drawing.Color.Red
        Me.GainLine02.Location = New System.Drawing.Point(972, 42)
        Me.GainLine02.Name = "GainLine02"
        Me.GainLine02.Size = New System.Drawing.Size(2, 35)
        Me.GainLine02.TabIndex = 4084
        Me.GainLine02.Visible = False
        '
        'LossProgBArrowR10
        '
        Me.LossProgBArrowR10.BackgroundImage = CType(resources.GetObject("LossProgBArrowR10.BackgroundImage"), System.Drawing.Image)
        Me.LossProgBArrowR10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgBArrowR10.Location = New System.Drawing.Point(879, 473)
        Me.LossProgBArrowR10.Name = "LossProgBArrowR10"
        Me.LossProgBArrowR10.Size = New System.Drawing.Size(15, 16)
        Me.LossProgBArrowR10.TabIndex = 3863
        Me.LossProgBArrowR10.Visible = False
        '
        'LossProgBArrowR09
        '
        Me.LossProgBArrowR09.BackgroundImage = CType(resources.GetObject("LossProgBArrowR09.BackgroundImage"), System.Drawing.Image)
        Me.LossProgBArrowR09.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgBArrowR09.Location = New System.Drawing.Point(803, 473)
        Me.LossProgBArrowR09.Name = "LossProgBArrowR09"
        Me.LossProgBArrowR09.Size = New System.Drawing.Size(15, 16)
        Me.LossProgBArrowR09.TabIndex = 3859
        Me.LossProgBArrowR09.Visible = False
        '
        'LossProgBArrowR08
        '
        Me.LossProgBArrowR08.BackgroundImage = CType(resources.GetObject("LossProgBArrowR08.BackgroundImage"), System.Drawing.Image)
        Me.LossProgBArrowR08.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgBArrowR08.Location = New System.Drawing.Point(727, 473)
        Me.LossProgBArrowR08.Name = "LossProgBArrowR08"
        Me.LossProgBArrowR08.Size = New System.Drawing.Size(15, 16)
        Me.LossProgBArrowR08.TabIndex = 3855
        Me.LossProgBArrowR08.Visible = False
        '
        'LossProgBArrowR07
        '
        Me.LossProgBArrowR07.BackgroundImage = CType(resources.GetObject("LossProgBArrowR07.BackgroundImage"), System.Drawing.Image)
        Me.LossProgBArrowR07.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgBArrowR07.Location = New System.Drawing.Point(651, 473)
        Me.LossProgBArrowR07.Name = "LossProgBArrowR07"
        Me.LossProgBArrowR07.Size = New System.Drawing.Size(15, 16)
        Me.LossProgBArrowR07.TabIndex = 3851
        Me.LossProgBArrowR07.Visible = False
        '
        'LossProgBArrowR06
        '
        Me.LossProgBArrowR06.BackgroundImage = CType(resources.GetObject("LossProgBArrowR06.BackgroundImage"), System.Drawing.Image)
        Me.LossProgBArrowR06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgBArrowR06.Location = New System.Drawing.Point(575, 473)
        Me.LossProgBArrowR06.Name = "LossProgBArrowR06"
        Me.LossProgBArrowR06.Size = New System.Drawing.Size(15, 16)
        Me.LossProgBArrowR06.TabIndex = 3847
        Me.LossProgBArrowR06.Visible = False
        '
        'LossProgBArrowR05
        '
        Me.LossProgBArrowR05.BackgroundImage = CType(resources.GetObject("LossProgBArrowR05.BackgroundImage"), System.Drawing.Image)
        Me.LossProgBArrowR05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgBArrowR05.Location = New System.Drawing.Point(499, 473)
        Me.LossProgBArrowR05.Name = "LossProgBArrowR05"
        Me.LossProgBArrowR05.Size = New System.Drawing.Size(15, 16)
        Me.LossProgBArrowR05.TabIndex = 3843
        Me.LossProgBArrowR05.Visible = False
        '
        'LossProgBArrowR04
        '
        Me.LossProgBArrowR04.BackgroundImage = CType(resources.GetObject("LossProgBArrowR04.BackgroundImage"), System.Drawing.Image)
        Me.LossProgBArrowR04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgBArrowR04.Location = New System.Drawing.Point(423, 473)
        Me.LossProgBArrowR04.Name = "LossProgBArrowR04"
        Me.LossProgBArrowR04.Size = New System.Drawing.Size(15, 16)
        Me.LossProgBArrowR04.TabIndex = 3839
        Me.LossProgBArrowR04.Visible = False
        '
        'LossProgBArrowR03
        '
        Me.LossProgBArrowR03.BackgroundImage = CType(resources.GetObject("LossProgBArrowR03.BackgroundImage"), System.Drawing.Image)
        Me.LossProgBArrowR03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgBArrowR03.Location = New System.Drawing.Point(347, 473)
        Me.LossProgBArrowR03.Name = "LossProgBArrowR03"
        Me.LossProgBArrowR03.Size = New System.Drawing.Size(15, 16)
        Me.LossProgBArrowR03.TabIndex = 3835
        Me.LossProgBArrowR03.Visible = False
        '
        'LossProgBArrowR01
        '
        Me.LossProgBArrowR01.BackgroundImage = CType(resources.GetObject("LossProgBArrowR01.BackgroundImage"), System.Drawing.Image)
        Me.LossProgBArrowR01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgBArrowR01.Location = New System.Drawing.Point(195, 473)
        Me.LossProgBArrowR01.Name = "LossProgBArrowR01"
        Me.LossProgBArrowR01.Size = New System.Drawing.Size(15, 16)
        Me.LossProgBArrowR01.TabIndex = 3827
        Me.LossProgBArrowR01.Visible = False
        '
        'LossProgBArrowR02
        '
        Me.LossProgBArrowR02.BackgroundImage = CType(resources.GetObject("LossProgBArrowR02.BackgroundImage"), System.Drawing.Image)
        Me.LossProgBArrowR02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgBArrowR02.Location = New System.Drawing.Point(271, 473)
        Me.LossProgBArrowR02.Name = "LossProgBArrowR02"
        Me.LossProgBArrowR02.Size = New System.Drawing.Size(15, 16)
        Me.LossProgBArrowR02.TabIndex = 3831
        Me.LossProgBArrowR02.Visible = False
        '
        'CoverLossProgB09
        '
        Me.CoverLossProgB09.BackColor = System.Drawing.Color.White
        Me.CoverLossProgB09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgB09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgB09.Location = New System.Drawing.Point(742, 469)
        Me.CoverLossProgB09.Name = "CoverLossProgB09"
        Me.CoverLossProgB09.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgB09.TabIndex = 4080
        Me.CoverLossProgB09.Text = "START"
        Me.CoverLossProgB09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgB09.Visible = False
        '
        'CoverLossProgB10
        '
        Me.CoverLossProgB10.BackColor = System.Drawing.Color.White
        Me.CoverLossProgB10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgB10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgB10.Location = New System.Drawing.Point(818, 469)
        Me.CoverLossProgB10.Name = "CoverLossProgB10"
        Me.CoverLossProgB10.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgB10.TabIndex = 4077
        Me.CoverLossProgB10.Text = "START"
        Me.CoverLossProgB10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgB10.Visible = False
        '
        'CoverLossProgB05
        '
        Me.CoverLossProgB05.BackColor = System.Drawing.Color.White
        Me.CoverLossProgB05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgB05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgB05.Location = New System.Drawing.Point(438, 469)
        Me.CoverLossProgB05.Name = "CoverLossProgB05"
        Me.CoverLossProgB05.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgB05.TabIndex = 4076
        Me.CoverLossProgB05.Text = "START"
        Me.CoverLossProgB05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgB05.Visible = False
        '
        'CoverLossProgB08
        '
        Me.CoverLossProgB08.BackColor = System.Drawing.Color.White
        Me.CoverLossProgB08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgB08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgB08.Location = New System.Drawing.Point(666, 469)
        Me.CoverLossProgB08.Name = "CoverLossProgB08"
        Me.CoverLossProgB08.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgB08.TabIndex = 4075
        Me.CoverLossProgB08.Text = "START"
        Me.CoverLossProgB08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgB08.Visible = False
        '
        'CoverLossProgB07
        '
        Me.CoverLossProgB07.BackColor = System.Drawing.Color.White
        Me.CoverLossProgB07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgB07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgB07.Location = New System.Drawing.Point(590, 469)
        Me.CoverLossProgB07.Name = "CoverLossProgB07"
        Me.CoverLossProgB07.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgB07.TabIndex = 4074
        Me.CoverLossProgB07.Text = "START"
        Me.CoverLossProgB07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgB07.Visible = False
        '
        'CoverLossProgB06
        '
        Me.CoverLossProgB06.BackColor = System.Drawing.Color.White
        Me.CoverLossProgB06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgB06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgB06.Location = New System.Drawing.Point(514, 469)
        Me.CoverLossProgB06.Name = "CoverLossProgB06"
        Me.CoverLossProgB06.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgB06.TabIndex = 4073
        Me.CoverLossProgB06.Text = "START"
        Me.CoverLossProgB06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgB06.Visible = False
        '
        'CoverLossProgB01
        '
        Me.CoverLossProgB01.BackColor = System.Drawing.Color.White
        Me.CoverLossProgB01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgB01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgB01.Location = New System.Drawing.Point(134, 469)
        Me.CoverLossProgB01.Name = "CoverLossProgB01"
        Me.CoverLossProgB01.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgB01.TabIndex = 4072
        Me.CoverLossProgB01.Text = "START"
        Me.CoverLossProgB01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgB01.Visible = False
        '
        'CoverLossProgB04
        '
        Me.CoverLossProgB04.BackColor = System.Drawing.Color.White
        Me.CoverLossProgB04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgB04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgB04.Location = New System.Drawing.Point(362, 469)
        Me.CoverLossProgB04.Name = "CoverLossProgB04"
        Me.CoverLossProgB04.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgB04.TabIndex = 4071
        Me.CoverLossProgB04.Text = "START"
        Me.CoverLossProgB04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgB04.Visible = False
        '
        'CoverLossProgB03
        '
        Me.CoverLossProgB03.BackColor = System.Drawing.Color.White
        Me.CoverLossProgB03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgB03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgB03.Location = New System.Drawing.Point(286, 469)
        Me.CoverLossProgB03.Name = "CoverLossProgB03"
        Me.CoverLossProgB03.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgB03.TabIndex = 4070
        Me.CoverLossProgB03.Text = "START"
        Me.CoverLossProgB03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgB03.Visible = False
        '
        'CoverLossProgB02
        '
        Me.CoverLossProgB02.BackColor = System.Drawing.Color.White
        Me.CoverLossProgB02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgB02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgB02.Location = New System.Drawing.Point(210, 469)
        Me.CoverLossProgB02.Name = "CoverLossProgB02"
        Me.CoverLossProgB02.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgB02.TabIndex = 4069
        Me.CoverLossProgB02.Text = "START"
        Me.CoverLossProgB02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgB02.Visible = False
        '
        'LossProgAArrowR11
        '
        Me.LossProgAArrowR11.BackgroundImage = CType(resources.GetObject("LossProgAArrowR11.BackgroundImage"), System.Drawing.Image)
        Me.LossProgAArrowR11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgAArrowR11.Location = New System.Drawing.Point(879, 407)
        Me.LossProgAArrowR11.Name = "LossProgAArrowR11"
        Me.LossProgAArrowR11.Size = New System.Drawing.Size(15, 16)
        Me.LossProgAArrowR11.TabIndex = 3607
        Me.LossProgAArrowR11.Visible = False
        '
        'LossProgAArrowR10
        '
        Me.LossProgAArrowR10.BackgroundImage = CType(resources.GetObject("LossProgAArrowR10.BackgroundImage"), System.Drawing.Image)
        Me.LossProgAArrowR10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgAArrowR10.Location = New System.Drawing.Point(803, 407)
        Me.LossProgAArrowR10.Name = "LossProgAArrowR10"
        Me.LossProgAArrowR10.Size = New System.Drawing.Size(15, 16)
        Me.LossProgAArrowR10.TabIndex = 3603
        Me.LossProgAArrowR10.Visible = False
        '
        'LossProgAArrowR09
        '
        Me.LossProgAArrowR09.BackgroundImage = CType(resources.GetObject("LossProgAArrowR09.BackgroundImage"), System.Drawing.Image)
        Me.LossProgAArrowR09.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgAArrowR09.Location = New System.Drawing.Point(727, 407)
        Me.LossProgAArrowR09.Name = "LossProgAArrowR09"
        Me.LossProgAArrowR09.Size = New System.Drawing.Size(15, 16)
        Me.LossProgAArrowR09.TabIndex = 3599
        Me.LossProgAArrowR09.Visible = False
        '
        'LossProgAArrowR08
        '
        Me.LossProgAArrowR08.BackgroundImage = CType(resources.GetObject("LossProgAArrowR08.BackgroundImage"), System.Drawing.Image)
        Me.LossProgAArrowR08.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgAArrowR08.Location = New System.Drawing.Point(651, 407)
        Me.LossProgAArrowR08.Name = "LossProgAArrowR08"
        Me.LossProgAArrowR08.Size = New System.Drawing.Size(15, 16)
        Me.LossProgAArrowR08.TabIndex = 3595
        Me.LossProgAArrowR08.Visible = False
        '
        'LossProgAArrowR07
        '
        Me.LossProgAArrowR07.BackgroundImage = CType(resources.GetObject("LossProgAArrowR07.BackgroundImage"), System.Drawing.Image)
        Me.LossProgAArrowR07.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgAArrowR07.Location = New System.Drawing.Point(575, 407)
        Me.LossProgAArrowR07.Name = "LossProgAArrowR07"
        Me.LossProgAArrowR07.Size = New System.Drawing.Size(15, 16)
        Me.LossProgAArrowR07.TabIndex = 3591
        Me.LossProgAArrowR07.Visible = False
        '
        'LossProgAArrowR06
        '
        Me.LossProgAArrowR06.BackgroundImage = CType(resources.GetObject("LossProgAArrowR06.BackgroundImage"), System.Drawing.Image)
        Me.LossProgAArrowR06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgAArrowR06.Location = New System.Drawing.Point(499, 407)
        Me.LossProgAArrowR06.Name = "LossProgAArrowR06"
        Me.LossProgAArrowR06.Size = New System.Drawing.Size(15, 16)
        Me.LossProgAArrowR06.TabIndex = 3587
        Me.LossProgAArrowR06.Visible = False
        '
        'LossProgAArrowR05
        '
        Me.LossProgAArrowR05.BackgroundImage = CType(resources.GetObject("LossProgAArrowR05.BackgroundImage"), System.Drawing.Image)
        Me.LossProgAArrowR05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgAArrowR05.Location = New System.Drawing.Point(423, 407)
        Me.LossProgAArrowR05.Name = "LossProgAArrowR05"
        Me.LossProgAArrowR05.Size = New System.Drawing.Size(15, 16)
        Me.LossProgAArrowR05.TabIndex = 3583
        Me.LossProgAArrowR05.Visible = False
        '
        'LossProgAArrowR04
        '
        Me.LossProgAArrowR04.BackgroundImage = CType(resources.GetObject("LossProgAArrowR04.BackgroundImage"), System.Drawing.Image)
        Me.LossProgAArrowR04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgAArrowR04.Location = New System.Drawing.Point(347, 407)
        Me.LossProgAArrowR04.Name = "LossProgAArrowR04"
        Me.LossProgAArrowR04.Size = New System.Drawing.Size(15, 16)
        Me.LossProgAArrowR04.TabIndex = 3579
        Me.LossProgAArrowR04.Visible = False
        '
        'LossProgAArrowR03
        '
        Me.LossProgAArrowR03.BackgroundImage = CType(resources.GetObject("LossProgAArrowR03.BackgroundImage"), System.Drawing.Image)
        Me.LossProgAArrowR03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgAArrowR03.Location = New System.Drawing.Point(271, 407)
        Me.LossProgAArrowR03.Name = "LossProgAArrowR03"
        Me.LossProgAArrowR03.Size = New System.Drawing.Size(15, 16)
        Me.LossProgAArrowR03.TabIndex = 3575
        Me.LossProgAArrowR03.Visible = False
        '
        'LossProgAArrowR01
        '
        Me.LossProgAArrowR01.BackgroundImage = CType(resources.GetObject("LossProgAArrowR01.BackgroundImage"), System.Drawing.Image)
        Me.LossProgAArrowR01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgAArrowR01.Location = New System.Drawing.Point(119, 407)
        Me.LossProgAArrowR01.Name = "LossProgAArrowR01"
        Me.LossProgAArrowR01.Size = New System.Drawing.Size(15, 16)
        Me.LossProgAArrowR01.TabIndex = 3566
        Me.LossProgAArrowR01.Visible = False
        '
        'LossProgAArrowR02
        '
        Me.LossProgAArrowR02.BackgroundImage = CType(resources.GetObject("LossProgAArrowR02.BackgroundImage"), System.Drawing.Image)
        Me.LossProgAArrowR02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LossProgAArrowR02.Location = New System.Drawing.Point(195, 407)
        Me.LossProgAArrowR02.Name = "LossProgAArrowR02"
        Me.LossProgAArrowR02.Size = New System.Drawing.Size(15, 16)
        Me.LossProgAArrowR02.TabIndex = 3571
        Me.LossProgAArrowR02.Visible = False
        '
        'CoverLossProgA09
        '
        Me.CoverLossProgA09.BackColor = System.Drawing.Color.White
        Me.CoverLossProgA09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgA09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgA09.Location = New System.Drawing.Point(666, 403)
        Me.CoverLossProgA09.Name = "CoverLossProgA09"
        Me.CoverLossProgA09.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgA09.TabIndex = 4065
        Me.CoverLossProgA09.Text = "START"
        Me.CoverLossProgA09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgA09.Visible = False
        '
        'CoverLossProgA12
        '
        Me.CoverLossProgA12.BackColor = System.Drawing.Color.White
        Me.CoverLossProgA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgA12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgA12.Location = New System.Drawing.Point(894, 403)
        Me.CoverLossProgA12.Name = "CoverLossProgA12"
        Me.CoverLossProgA12.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgA12.TabIndex = 4064
        Me.CoverLossProgA12.Text = "START"
        Me.CoverLossProgA12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgA12.Visible = False
        '
        'CoverLossProgA11
        '
        Me.CoverLossProgA11.BackColor = System.Drawing.Color.White
        Me.CoverLossProgA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgA11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgA11.Location = New System.Drawing.Point(818, 403)
        Me.CoverLossProgA11.Name = "CoverLossProgA11"
        Me.CoverLossProgA11.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgA11.TabIndex = 4063
        Me.CoverLossProgA11.Text = "START"
        Me.CoverLossProgA11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgA11.Visible = False
        '
        'CoverLossProgA10
        '
        Me.CoverLossProgA10.BackColor = System.Drawing.Color.White
        Me.CoverLossProgA10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgA10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgA10.Location = New System.Drawing.Point(742, 403)
        Me.CoverLossProgA10.Name = "CoverLossProgA10"
        Me.CoverLossProgA10.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgA10.TabIndex = 4062
        Me.CoverLossProgA10.Text = "START"
        Me.CoverLossProgA10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgA10.Visible = False
        '
        'CoverLossProgA05
        '
        Me.CoverLossProgA05.BackColor = System.Drawing.Color.White
        Me.CoverLossProgA05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgA05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgA05.Location = New System.Drawing.Point(362, 403)
        Me.CoverLossProgA05.Name = "CoverLossProgA05"
        Me.CoverLossProgA05.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgA05.TabIndex = 4061
        Me.CoverLossProgA05.Text = "START"
        Me.CoverLossProgA05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgA05.Visible = False
        '
        'CoverLossProgA08
        '
        Me.CoverLossProgA08.BackColor = System.Drawing.Color.White
        Me.CoverLossProgA08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgA08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgA08.Location = New System.Drawing.Point(590, 403)
        Me.CoverLossProgA08.Name = "CoverLossProgA08"
        Me.CoverLossProgA08.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgA08.TabIndex = 4060
        Me.CoverLossProgA08.Text = "START"
        Me.CoverLossProgA08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgA08.Visible = False
        '
        'CoverLossProgA07
        '
        Me.CoverLossProgA07.BackColor = System.Drawing.Color.White
        Me.CoverLossProgA07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgA07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgA07.Location = New System.Drawing.Point(514, 403)
        Me.CoverLossProgA07.Name = "CoverLossProgA07"
        Me.CoverLossProgA07.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgA07.TabIndex = 4059
        Me.CoverLossProgA07.Text = "START"
        Me.CoverLossProgA07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgA07.Visible = False
        '
        'CoverLossProgA06
        '
        Me.CoverLossProgA06.BackColor = System.Drawing.Color.White
        Me.CoverLossProgA06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgA06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgA06.Location = New System.Drawing.Point(438, 403)
        Me.CoverLossProgA06.Name = "CoverLossProgA06"
        Me.CoverLossProgA06.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgA06.TabIndex = 4058
        Me.CoverLossProgA06.Text = "START"
        Me.CoverLossProgA06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgA06.Visible = False
        '
        'CoverLossProgA01
        '
        Me.CoverLossProgA01.BackColor = System.Drawing.Color.White
        Me.CoverLossProgA01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgA01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgA01.Location = New System.Drawing.Point(58, 403)
        Me.CoverLossProgA01.Name = "CoverLossProgA01"
        Me.CoverLossProgA01.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgA01.TabIndex = 4057
        Me.CoverLossProgA01.Text = "START"
        Me.CoverLossProgA01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CoverLossProgA04
        '
        Me.CoverLossProgA04.BackColor = System.Drawing.Color.White
        Me.CoverLossProgA04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgA04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgA04.Location = New System.Drawing.Point(286, 403)
        Me.CoverLossProgA04.Name = "CoverLossProgA04"
        Me.CoverLossProgA04.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgA04.TabIndex = 4056
        Me.CoverLossProgA04.Text = "START"
        Me.CoverLossProgA04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgA04.Visible = False
        '
        'CoverLossProgA03
        '
        Me.CoverLossProgA03.BackColor = System.Drawing.Color.White
        Me.CoverLossProgA03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgA03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgA03.Location = New System.Drawing.Point(210, 403)
        Me.CoverLossProgA03.Name = "CoverLossProgA03"
        Me.CoverLossProgA03.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgA03.TabIndex = 4055
        Me.CoverLossProgA03.Text = "START"
        Me.CoverLossProgA03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgA03.Visible = False
        '
        'CoverLossProgA02
        '
        Me.CoverLossProgA02.BackColor = System.Drawing.Color.White
        Me.CoverLossProgA02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverLossProgA02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverLossProgA02.Location = New System.Drawing.Point(134, 403)
        Me.CoverLossProgA02.Name = "CoverLossProgA02"
        Me.CoverLossProgA02.Size = New System.Drawing.Size(45, 24)
        Me.CoverLossProgA02.TabIndex = 4054
        Me.CoverLossProgA02.Text = "START"
        Me.CoverLossProgA02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverLossProgA02.Visible = False
        '
        'WinProgBArrowR10
        '
        Me.WinProgBArrowR10.BackgroundImage = CType(resources.GetObject("WinProgBArrowR10.BackgroundImage"), System.Drawing.Image)
        Me.WinProgBArrowR10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgBArrowR10.Location = New System.Drawing.Point(879, 101)
        Me.WinProgBArrowR10.Name = "WinProgBArrowR10"
        Me.WinProgBArrowR10.Size = New System.Drawing.Size(15, 16)
        Me.WinProgBArrowR10.TabIndex = 3708
        Me.WinProgBArrowR10.Visible = False
        '
        'WinProgBArrowR09
        '
        Me.WinProgBArrowR09.BackgroundImage = CType(resources.GetObject("WinProgBArrowR09.BackgroundImage"), System.Drawing.Image)
        Me.WinProgBArrowR09.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgBArrowR09.Location = New System.Drawing.Point(803, 101)
        Me.WinProgBArrowR09.Name = "WinProgBArrowR09"
        Me.WinProgBArrowR09.Size = New System.Drawing.Size(15, 16)
        Me.WinProgBArrowR09.TabIndex = 3704
        Me.WinProgBArrowR09.Visible = False
        '
        'WinProgBArrowR08
        '
        Me.WinProgBArrowR08.BackgroundImage = CType(resources.GetObject("WinProgBArrowR08.BackgroundImage"), System.Drawing.Image)
        Me.WinProgBArrowR08.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgBArrowR08.Location = New System.Drawing.Point(727, 101)
        Me.WinProgBArrowR08.Name = "WinProgBArrowR08"
        Me.WinProgBArrowR08.Size = New System.Drawing.Size(15, 16)
        Me.WinProgBArrowR08.TabIndex = 3700
        Me.WinProgBArrowR08.Visible = False
        '
        'WinProgBArrowR07
        '
        Me.WinProgBArrowR07.BackgroundImage = CType(resources.GetObject("WinProgBArrowR07.BackgroundImage"), System.Drawing.Image)
        Me.WinProgBArrowR07.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgBArrowR07.Location = New System.Drawing.Point(651, 101)
        Me.WinProgBArrowR07.Name = "WinProgBArrowR07"
        Me.WinProgBArrowR07.Size = New System.Drawing.Size(15, 16)
        Me.WinProgBArrowR07.TabIndex = 3696
        Me.WinProgBArrowR07.Visible = False
        '
        'WinProgBArrowR06
        '
        Me.WinProgBArrowR06.BackgroundImage = CType(resources.GetObject("WinProgBArrowR06.BackgroundImage"), System.Drawing.Image)
        Me.WinProgBArrowR06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgBArrowR06.Location = New System.Drawing.Point(575, 101)
        Me.WinProgBArrowR06.Name = "WinProgBArrowR06"
        Me.WinProgBArrowR06.Size = New System.Drawing.Size(15, 16)
        Me.WinProgBArrowR06.TabIndex = 3692
        Me.WinProgBArrowR06.Visible = False
        '
        'WinProgBArrowR05
        '
        Me.WinProgBArrowR05.BackgroundImage = CType(resources.GetObject("WinProgBArrowR05.BackgroundImage"), System.Drawing.Image)
        Me.WinProgBArrowR05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgBArrowR05.Location = New System.Drawing.Point(499, 101)
        Me.WinProgBArrowR05.Name = "WinProgBArrowR05"
        Me.WinProgBArrowR05.Size = New System.Drawing.Size(15, 16)
        Me.WinProgBArrowR05.TabIndex = 3688
        Me.WinProgBArrowR05.Visible = False
        '
        'WinProgBArrowR04
        '
        Me.WinProgBArrowR04.BackgroundImage = CType(resources.GetObject("WinProgBArrowR04.BackgroundImage"), System.Drawing.Image)
        Me.WinProgBArrowR04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgBArrowR04.Location = New System.Drawing.Point(423, 101)
        Me.WinProgBArrowR04.Name = "WinProgBArrowR04"
        Me.WinProgBArrowR04.Size = New System.Drawing.Size(15, 16)
        Me.WinProgBArrowR04.TabIndex = 3684
        Me.WinProgBArrowR04.Visible = False
        '
        'WinProgBArrowR03
        '
        Me.WinProgBArrowR03.BackgroundImage = CType(resources.GetObject("WinProgBArrowR03.BackgroundImage"), System.Drawing.Image)
        Me.WinProgBArrowR03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgBArrowR03.Location = New System.Drawing.Point(347, 101)
        Me.WinProgBArrowR03.Name = "WinProgBArrowR03"
        Me.WinProgBArrowR03.Size = New System.Drawing.Size(15, 16)
        Me.WinProgBArrowR03.TabIndex = 3680
        Me.WinProgBArrowR03.Visible = False
        '
        'WinProgBArrowR02
        '
        Me.WinProgBArrowR02.BackgroundImage = CType(resources.GetObject("WinProgBArrowR02.BackgroundImage"), System.Drawing.Image)
        Me.WinProgBArrowR02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgBArrowR02.Location = New System.Drawing.Point(271, 101)
        Me.WinProgBArrowR02.Name = "WinProgBArrowR02"
        Me.WinProgBArrowR02.Size = New System.Drawing.Size(15, 16)
        Me.WinProgBArrowR02.TabIndex = 3676
        Me.WinProgBArrowR02.Visible = False
        '
        'WinProgBArrowR01
        '
        Me.WinProgBArrowR01.BackgroundImage = CType(resources.GetObject("WinProgBArrowR01.BackgroundImage"), System.Drawing.Image)
        Me.WinProgBArrowR01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgBArrowR01.Location = New System.Drawing.Point(195, 101)
        Me.WinProgBArrowR01.Name = "WinProgBArrowR01"
        Me.WinProgBArrowR01.Size = New System.Drawing.Size(15, 16)
        Me.WinProgBArrowR01.TabIndex = 3668
        Me.WinProgBArrowR01.Visible = False
        '
        'CoverWinProgB09
        '
        Me.CoverWinProgB09.BackColor = System.Drawing.Color.White
        Me.CoverWinProgB09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgB09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgB09.Location = New System.Drawing.Point(742, 97)
        Me.CoverWinProgB09.Name = "CoverWinProgB09"
        Me.CoverWinProgB09.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgB09.TabIndex = 4050
        Me.CoverWinProgB09.Text = "START"
        Me.CoverWinProgB09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgB09.Visible = False
        '
        'CoverWinProgB10
        '
        Me.CoverWinProgB10.BackColor = System.Drawing.Color.White
        Me.CoverWinProgB10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgB10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgB10.Location = New System.Drawing.Point(818, 97)
        Me.CoverWinProgB10.Name = "CoverWinProgB10"
        Me.CoverWinProgB10.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgB10.TabIndex = 4047
        Me.CoverWinProgB10.Text = "START"
        Me.CoverWinProgB10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgB10.Visible = False
        '
        'CoverWinProgB05
        '
        Me.CoverWinProgB05.BackColor = System.Drawing.Color.White
        Me.CoverWinProgB05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgB05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgB05.Location = New System.Drawing.Point(438, 97)
        Me.CoverWinProgB05.Name = "CoverWinProgB05"
        Me.CoverWinProgB05.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgB05.TabIndex = 4046
        Me.CoverWinProgB05.Text = "START"
        Me.CoverWinProgB05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgB05.Visible = False
        '
        'CoverWinProgB08
        '
        Me.CoverWinProgB08.BackColor = System.Drawing.Color.White
        Me.CoverWinProgB08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgB08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgB08.Location = New System.Drawing.Point(666, 97)
        Me.CoverWinProgB08.Name = "CoverWinProgB08"
        Me.CoverWinProgB08.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgB08.TabIndex = 4045
        Me.CoverWinProgB08.Text = "START"
        Me.CoverWinProgB08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgB08.Visible = False
        '
        'CoverWinProgB07
        '
        Me.CoverWinProgB07.BackColor = System.Drawing.Color.White
        Me.CoverWinProgB07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgB07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgB07.Location = New System.Drawing.Point(590, 97)
        Me.CoverWinProgB07.Name = "CoverWinProgB07"
        Me.CoverWinProgB07.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgB07.TabIndex = 4044
        Me.CoverWinProgB07.Text = "START"
        Me.CoverWinProgB07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgB07.Visible = False
        '
        'CoverWinProgB06
        '
        Me.CoverWinProgB06.BackColor = System.Drawing.Color.White
        Me.CoverWinProgB06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgB06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgB06.Location = New System.Drawing.Point(514, 97)
        Me.CoverWinProgB06.Name = "CoverWinProgB06"
        Me.CoverWinProgB06.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgB06.TabIndex = 4043
        Me.CoverWinProgB06.Text = "START"
        Me.CoverWinProgB06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgB06.Visible = False
        '
        'CoverWinProgB01
        '
        Me.CoverWinProgB01.BackColor = System.Drawing.Color.White
        Me.CoverWinProgB01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgB01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgB01.Location = New System.Drawing.Point(134, 97)
        Me.CoverWinProgB01.Name = "CoverWinProgB01"
        Me.CoverWinProgB01.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgB01.TabIndex = 4042
        Me.CoverWinProgB01.Text = "START"
        Me.CoverWinProgB01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgB01.Visible = False
        '
        'CoverWinProgB04
        '
        Me.CoverWinProgB04.BackColor = System.Drawing.Color.White
        Me.CoverWinProgB04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgB04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgB04.Location = New System.Drawing.Point(362, 97)
        Me.CoverWinProgB04.Name = "CoverWinProgB04"
        Me.CoverWinProgB04.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgB04.TabIndex = 4041
        Me.CoverWinProgB04.Text = "START"
        Me.CoverWinProgB04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgB04.Visible = False
        '
        'CoverWinProgB03
        '
        Me.CoverWinProgB03.BackColor = System.Drawing.Color.White
        Me.CoverWinProgB03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgB03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgB03.Location = New System.Drawing.Point(286, 97)
        Me.CoverWinProgB03.Name = "CoverWinProgB03"
        Me.CoverWinProgB03.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgB03.TabIndex = 4040
        Me.CoverWinProgB03.Text = "START"
        Me.CoverWinProgB03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgB03.Visible = False
        '
        'CoverWinProgB02
        '
        Me.CoverWinProgB02.BackColor = System.Drawing.Color.White
        Me.CoverWinProgB02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgB02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgB02.Location = New System.Drawing.Point(210, 97)
        Me.CoverWinProgB02.Name = "CoverWinProgB02"
        Me.CoverWinProgB02.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgB02.TabIndex = 4039
        Me.CoverWinProgB02.Text = "START"
        Me.CoverWinProgB02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgB02.Visible = False
        '
        'WinProgAArrowR11
        '
        Me.WinProgAArrowR11.BackgroundImage = CType(resources.GetObject("WinProgAArrowR11.BackgroundImage"), System.Drawing.Image)
        Me.WinProgAArrowR11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgAArrowR11.Location = New System.Drawing.Point(879, 35)
        Me.WinProgAArrowR11.Name = "WinProgAArrowR11"
        Me.WinProgAArrowR11.Size = New System.Drawing.Size(15, 16)
        Me.WinProgAArrowR11.TabIndex = 3543
        Me.WinProgAArrowR11.Visible = False
        '
        'WinProgAArrowR10
        '
        Me.WinProgAArrowR10.BackgroundImage = CType(resources.GetObject("WinProgAArrowR10.BackgroundImage"), System.Drawing.Image)
        Me.WinProgAArrowR10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgAArrowR10.Location = New System.Drawing.Point(803, 35)
        Me.WinProgAArrowR10.Name = "WinProgAArrowR10"
        Me.WinProgAArrowR10.Size = New System.Drawing.Size(15, 16)
        Me.WinProgAArrowR10.TabIndex = 3539
        Me.WinProgAArrowR10.Visible = False
        '
        'WinProgAArrowR09
        '
        Me.WinProgAArrowR09.BackgroundImage = CType(resources.GetObject("WinProgAArrowR09.BackgroundImage"), System.Drawing.Image)
        Me.WinProgAArrowR09.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgAArrowR09.Location = New System.Drawing.Point(727, 35)
        Me.WinProgAArrowR09.Name = "WinProgAArrowR09"
        Me.WinProgAArrowR09.Size = New System.Drawing.Size(15, 16)
        Me.WinProgAArrowR09.TabIndex = 3535
        Me.WinProgAArrowR09.Visible = False
        '
        'WinProgAArrowR08
        '
        Me.WinProgAArrowR08.BackgroundImage = CType(resources.GetObject("WinProgAArrowR08.BackgroundImage"), System.Drawing.Image)
        Me.WinProgAArrowR08.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgAArrowR08.Location = New System.Drawing.Point(651, 35)
        Me.WinProgAArrowR08.Name = "WinProgAArrowR08"
        Me.WinProgAArrowR08.Size = New System.Drawing.Size(15, 16)
        Me.WinProgAArrowR08.TabIndex = 3531
        Me.WinProgAArrowR08.Visible = False
        '
        'WinProgAArrowR07
        '
        Me.WinProgAArrowR07.BackgroundImage = CType(resources.GetObject("WinProgAArrowR07.BackgroundImage"), System.Drawing.Image)
        Me.WinProgAArrowR07.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgAArrowR07.Location = New System.Drawing.Point(575, 35)
        Me.WinProgAArrowR07.Name = "WinProgAArrowR07"
        Me.WinProgAArrowR07.Size = New System.Drawing.Size(15, 16)
        Me.WinProgAArrowR07.TabIndex = 3527
        Me.WinProgAArrowR07.Visible = False
        '
        'WinProgAArrowR06
        '
        Me.WinProgAArrowR06.BackgroundImage = CType(resources.GetObject("WinProgAArrowR06.BackgroundImage"), System.Drawing.Image)
        Me.WinProgAArrowR06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgAArrowR06.Location = New System.Drawing.Point(499, 35)
        Me.WinProgAArrowR06.Name = "WinProgAArrowR06"
        Me.WinProgAArrowR06.Size = New System.Drawing.Size(15, 16)
        Me.WinProgAArrowR06.TabIndex = 3523
        Me.WinProgAArrowR06.Visible = False
        '
        'WinProgAArrowR05
        '
        Me.WinProgAArrowR05.BackgroundImage = CType(resources.GetObject("WinProgAArrowR05.BackgroundImage"), System.Drawing.Image)
        Me.WinProgAArrowR05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgAArrowR05.Location = New System.Drawing.Point(423, 35)
        Me.WinProgAArrowR05.Name = "WinProgAArrowR05"
        Me.WinProgAArrowR05.Size = New System.Drawing.Size(15, 16)
        Me.WinProgAArrowR05.TabIndex = 3519
        Me.WinProgAArrowR05.Visible = False
        '
        'WinProgAArrowR04
        '
        Me.WinProgAArrowR04.BackgroundImage = CType(resources.GetObject("WinProgAArrowR04.BackgroundImage"), System.Drawing.Image)
        Me.WinProgAArrowR04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgAArrowR04.Location = New System.Drawing.Point(347, 35)
        Me.WinProgAArrowR04.Name = "WinProgAArrowR04"
        Me.WinProgAArrowR04.Size = New System.Drawing.Size(15, 16)
        Me.WinProgAArrowR04.TabIndex = 3515
        Me.WinProgAArrowR04.Visible = False
        '
        'CoverWinProgA09
        '
        Me.CoverWinProgA09.BackColor = System.Drawing.Color.White
        Me.CoverWinProgA09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgA09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgA09.Location = New System.Drawing.Point(666, 31)
        Me.CoverWinProgA09.Name = "CoverWinProgA09"
        Me.CoverWinProgA09.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgA09.TabIndex = 4035
        Me.CoverWinProgA09.Text = "START"
        Me.CoverWinProgA09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgA09.Visible = False
        '
        'CoverWinProgA12
        '
        Me.CoverWinProgA12.BackColor = System.Drawing.Color.White
        Me.CoverWinProgA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgA12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgA12.Location = New System.Drawing.Point(894, 31)
        Me.CoverWinProgA12.Name = "CoverWinProgA12"
        Me.CoverWinProgA12.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgA12.TabIndex = 4034
        Me.CoverWinProgA12.Text = "START"
        Me.CoverWinProgA12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgA12.Visible = False
        '
        'CoverWinProgA11
        '
        Me.CoverWinProgA11.BackColor = System.Drawing.Color.White
        Me.CoverWinProgA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgA11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgA11.Location = New System.Drawing.Point(818, 31)
        Me.CoverWinProgA11.Name = "CoverWinProgA11"
        Me.CoverWinProgA11.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgA11.TabIndex = 4033
        Me.CoverWinProgA11.Text = "START"
        Me.CoverWinProgA11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgA11.Visible = False
        '
        'CoverWinProgA10
        '
        Me.CoverWinProgA10.BackColor = System.Drawing.Color.White
        Me.CoverWinProgA10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgA10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgA10.Location = New System.Drawing.Point(742, 31)
        Me.CoverWinProgA10.Name = "CoverWinProgA10"
        Me.CoverWinProgA10.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgA10.TabIndex = 4032
        Me.CoverWinProgA10.Text = "START"
        Me.CoverWinProgA10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgA10.Visible = False
        '
        'CoverWinProgA05
        '
        Me.CoverWinProgA05.BackColor = System.Drawing.Color.White
        Me.CoverWinProgA05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgA05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgA05.Location = New System.Drawing.Point(362, 31)
        Me.CoverWinProgA05.Name = "CoverWinProgA05"
        Me.CoverWinProgA05.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgA05.TabIndex = 4031
        Me.CoverWinProgA05.Text = "START"
        Me.CoverWinProgA05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgA05.Visible = False
        '
        'CoverWinProgA08
        '
        Me.CoverWinProgA08.BackColor = System.Drawing.Color.White
        Me.CoverWinProgA08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgA08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgA08.Location = New System.Drawing.Point(590, 31)
        Me.CoverWinProgA08.Name = "CoverWinProgA08"
        Me.CoverWinProgA08.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgA08.TabIndex = 4030
        Me.CoverWinProgA08.Text = "START"
        Me.CoverWinProgA08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgA08.Visible = False
        '
        'CoverWinProgA07
        '
        Me.CoverWinProgA07.BackColor = System.Drawing.Color.White
        Me.CoverWinProgA07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgA07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgA07.Location = New System.Drawing.Point(514, 31)
        Me.CoverWinProgA07.Name = "CoverWinProgA07"
        Me.CoverWinProgA07.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgA07.TabIndex = 4029
        Me.CoverWinProgA07.Text = "START"
        Me.CoverWinProgA07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgA07.Visible = False
        '
        'CoverWinProgA06
        '
        Me.CoverWinProgA06.BackColor = System.Drawing.Color.White
        Me.CoverWinProgA06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgA06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgA06.Location = New System.Drawing.Point(438, 31)
        Me.CoverWinProgA06.Name = "CoverWinProgA06"
        Me.CoverWinProgA06.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgA06.TabIndex = 4028
        Me.CoverWinProgA06.Text = "START"
        Me.CoverWinProgA06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgA06.Visible = False
        '
        'WinProgAArrowR03
        '
        Me.WinProgAArrowR03.BackgroundImage = CType(resources.GetObject("WinProgAArrowR03.BackgroundImage"), System.Drawing.Image)
        Me.WinProgAArrowR03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgAArrowR03.Location = New System.Drawing.Point(271, 35)
        Me.WinProgAArrowR03.Name = "WinProgAArrowR03"
        Me.WinProgAArrowR03.Size = New System.Drawing.Size(15, 16)
        Me.WinProgAArrowR03.TabIndex = 3511
        Me.WinProgAArrowR03.Visible = False
        '
        'WinProgAArrowR02
        '
        Me.WinProgAArrowR02.BackgroundImage = CType(resources.GetObject("WinProgAArrowR02.BackgroundImage"), System.Drawing.Image)
        Me.WinProgAArrowR02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgAArrowR02.Location = New System.Drawing.Point(195, 35)
        Me.WinProgAArrowR02.Name = "WinProgAArrowR02"
        Me.WinProgAArrowR02.Size = New System.Drawing.Size(15, 16)
        Me.WinProgAArrowR02.TabIndex = 3507
        Me.WinProgAArrowR02.Visible = False
        '
        'WinProgAArrowR01
        '
        Me.WinProgAArrowR01.BackgroundImage = CType(resources.GetObject("WinProgAArrowR01.BackgroundImage"), System.Drawing.Image)
        Me.WinProgAArrowR01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WinProgAArrowR01.Location = New System.Drawing.Point(119, 35)
        Me.WinProgAArrowR01.Name = "WinProgAArrowR01"
        Me.WinProgAArrowR01.Size = New System.Drawing.Size(15, 16)
        Me.WinProgAArrowR01.TabIndex = 3476
        Me.WinProgAArrowR01.Visible = False
        '
        'CoverWinProgA01
        '
        Me.CoverWinProgA01.BackColor = System.Drawing.Color.White
        Me.CoverWinProgA01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgA01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgA01.Location = New System.Drawing.Point(58, 31)
        Me.CoverWinProgA01.Name = "CoverWinProgA01"
        Me.CoverWinProgA01.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgA01.TabIndex = 4027
        Me.CoverWinProgA01.Text = "START"
        Me.CoverWinProgA01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CoverWinProgA04
        '
        Me.CoverWinProgA04.BackColor = System.Drawing.Color.White
        Me.CoverWinProgA04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgA04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgA04.Location = New System.Drawing.Point(286, 31)
        Me.CoverWinProgA04.Name = "CoverWinProgA04"
        Me.CoverWinProgA04.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgA04.TabIndex = 4026
        Me.CoverWinProgA04.Text = "START"
        Me.CoverWinProgA04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgA04.Visible = False
        '
        'CoverWinProgA03
        '
        Me.CoverWinProgA03.BackColor = System.Drawing.Color.White
        Me.CoverWinProgA03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgA03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgA03.Location = New System.Drawing.Point(210, 31)
        Me.CoverWinProgA03.Name = "CoverWinProgA03"
        Me.CoverWinProgA03.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgA03.TabIndex = 4025
        Me.CoverWinProgA03.Text = "START"
        Me.CoverWinProgA03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgA03.Visible = False
        '
        'CoverWinProgA02
        '
        Me.CoverWinProgA02.BackColor = System.Drawing.Color.White
        Me.CoverWinProgA02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverWinProgA02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CoverWinProgA02.Location = New System.Drawing.Point(134, 31)
        Me.CoverWinProgA02.Name = "CoverWinProgA02"
        Me.CoverWinProgA02.Size = New System.Drawing.Size(45, 24)
        Me.CoverWinProgA02.TabIndex = 4024
        Me.CoverWinProgA02.Text = "START"
        Me.CoverWinProgA02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CoverWinProgA02.Visible = False
        '
        'LossProgBgoto15
        '
        Me.LossProgBgoto15.BackColor = System.Drawing.Color.White
        Me.LossProgBgoto15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgBgoto15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgBgoto15.Location = New System.Drawing.Point(894, 469)
        Me.LossProgBgoto15.Name = "LossProgBgoto15"
        Me.LossProgBgoto15.Size = New System.Drawing.Size(61, 24)
        Me.LossProgBgoto15.TabIndex = 4019
        Me.LossProgBgoto15.Text = "START"
        Me.LossProgBgoto15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LossProgBgoto15.Visible = False
        '
        'WinProgBgoto15
        '
        Me.WinProgBgoto15.BackColor = System.Drawing.Color.White
        Me.WinProgBgoto15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgBgoto15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgBgoto15.Location = New System.Drawing.Point(894, 97)
        Me.WinProgBgoto15.Name = "WinProgBgoto15"
        Me.WinProgBgoto15.Size = New System.Drawing.Size(61, 24)
        Me.WinProgBgoto15.TabIndex = 4004
        Me.WinProgBgoto15.Text = "START"
        Me.WinProgBgoto15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WinProgBgoto15.Visible = False
        '
        'LossProgBbet10
        '
        Me.LossProgBbet10.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgBbet10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgBbet10.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgBbet10.Location = New System.Drawing.Point(818, 469)
        Me.LossProgBbet10.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgBbet10.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgBbet10.Name = "LossProgBbet10"
        Me.LossProgBbet10.Size = New System.Drawing.Size(61, 24)
        Me.LossProgBbet10.TabIndex = 3864
        Me.LossProgBbet10.TabStop = False
        Me.LossProgBbet10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgBbet10.Visible = False
        '
        'LossProgBbet09
        '
        Me.LossProgBbet09.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgBbet09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgBbet09.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgBbet09.Location = New System.Drawing.Point(742, 469)
        Me.LossProgBbet09.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgBbet09.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgBbet09.Name = "LossProgBbet09"
        Me.LossProgBbet09.Size = New System.Drawing.Size(61, 24)
        Me.LossProgBbet09.TabIndex = 3860
        Me.LossProgBbet09.TabStop = False
        Me.LossProgBbet09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgBbet09.Visible = False
        '
        'LossProgBbet08
        '
        Me.LossProgBbet08.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgBbet08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgBbet08.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgBbet08.Location = New System.Drawing.Point(666, 469)
        Me.LossProgBbet08.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgBbet08.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgBbet08.Name = "LossProgBbet08"
        Me.LossProgBbet08.Size = New System.Drawing.Size(61, 24)
        Me.LossProgBbet08.TabIndex = 3856
        Me.LossProgBbet08.TabStop = False
        Me.LossProgBbet08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgBbet08.Visible = False
        '
        'LossProgBbet07
        '
        Me.LossProgBbet07.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgBbet07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgBbet07.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgBbet07.Location = New System.Drawing.Point(590, 469)
        Me.LossProgBbet07.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgBbet07.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgBbet07.Name = "LossProgBbet07"
        Me.LossProgBbet07.Size = New System.Drawing.Size(61, 24)
        Me.LossProgBbet07.TabIndex = 3852
        Me.LossProgBbet07.TabStop = False
        Me.LossProgBbet07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgBbet07.Visible = False
        '
        'LossProgBbet06
        '
        Me.LossProgBbet06.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgBbet06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgBbet06.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgBbet06.Location = New System.Drawing.Point(514, 469)
        Me.LossProgBbet06.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgBbet06.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgBbet06.Name = "LossProgBbet06"
        Me.LossProgBbet06.Size = New System.Drawing.Size(61, 24)
        Me.LossProgBbet06.TabIndex = 3848
        Me.LossProgBbet06.TabStop = False
        Me.LossProgBbet06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgBbet06.Visible = False
        '
        'LossProgBbet05
        '
        Me.LossProgBbet05.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgBbet05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgBbet05.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgBbet05.Location = New System.Drawing.Point(438, 469)
        Me.LossProgBbet05.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgBbet05.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgBbet05.Name = "LossProgBbet05"
        Me.LossProgBbet05.Size = New System.Drawing.Size(61, 24)
        Me.LossProgBbet05.TabIndex = 3844
        Me.LossProgBbet05.TabStop = False
        Me.LossProgBbet05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgBbet05.Visible = False
        '
        'LossProgBbet04
        '
        Me.LossProgBbet04.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgBbet04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgBbet04.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgBbet04.Location = New System.Drawing.Point(362, 469)
        Me.LossProgBbet04.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgBbet04.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgBbet04.Name = "LossProgBbet04"
        Me.LossProgBbet04.Size = New System.Drawing.Size(61, 24)
        Me.LossProgBbet04.TabIndex = 3840
        Me.LossProgBbet04.TabStop = False
        Me.LossProgBbet04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgBbet04.Visible = False
        '
        'LossProgBbet03
        '
        Me.LossProgBbet03.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgBbet03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgBbet03.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgBbet03.Location = New System.Drawing.Point(286, 469)
        Me.LossProgBbet03.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgBbet03.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgBbet03.Name = "LossProgBbet03"
        Me.LossProgBbet03.Size = New System.Drawing.Size(61, 24)
        Me.LossProgBbet03.TabIndex = 3836
        Me.LossProgBbet03.TabStop = False
        Me.LossProgBbet03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgBbet03.Visible = False
        '
        'LossProgBbet02
        '
        Me.LossProgBbet02.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgBbet02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgBbet02.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgBbet02.Location = New System.Drawing.Point(210, 469)
        Me.LossProgBbet02.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgBbet02.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgBbet02.Name = "LossProgBbet02"
        Me.LossProgBbet02.Size = New System.Drawing.Size(61, 24)
        Me.LossProgBbet02.TabIndex = 3832
        Me.LossProgBbet02.TabStop = False
        Me.LossProgBbet02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgBbet02.Visible = False
        '
        'LossProgBbet01
        '
        Me.LossProgBbet01.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgBbet01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgBbet01.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgBbet01.Location = New System.Drawing.Point(134, 469)
        Me.LossProgBbet01.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgBbet01.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgBbet01.Name = "LossProgBbet01"
        Me.LossProgBbet01.Size = New System.Drawing.Size(61, 24)
        Me.LossProgBbet01.TabIndex = 3828
        Me.LossProgBbet01.TabStop = False
        Me.LossProgBbet01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgBbet01.Visible = False
        '
        'WinProgBbet10
        '
        Me.WinProgBbet10.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgBbet10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgBbet10.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgBbet10.Location = New System.Drawing.Point(818, 97)
        Me.WinProgBbet10.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgBbet10.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgBbet10.Name = "WinProgBbet10"
        Me.WinProgBbet10.Size = New System.Drawing.Size(61, 24)
        Me.WinProgBbet10.TabIndex = 3709
        Me.WinProgBbet10.TabStop = False
        Me.WinProgBbet10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgBbet10.Visible = False
        '
        'WinProgBbet09
        '
        Me.WinProgBbet09.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgBbet09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgBbet09.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgBbet09.Location = New System.Drawing.Point(742, 97)
        Me.WinProgBbet09.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgBbet09.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgBbet09.Name = "WinProgBbet09"
        Me.WinProgBbet09.Size = New System.Drawing.Size(61, 24)
        Me.WinProgBbet09.TabIndex = 3705
        Me.WinProgBbet09.TabStop = False
        Me.WinProgBbet09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgBbet09.Visible = False
        '
        'WinProgBbet08
        '
        Me.WinProgBbet08.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgBbet08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgBbet08.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgBbet08.Location = New System.Drawing.Point(666, 97)
        Me.WinProgBbet08.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgBbet08.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgBbet08.Name = "WinProgBbet08"
        Me.WinProgBbet08.Size = New System.Drawing.Size(61, 24)
        Me.WinProgBbet08.TabIndex = 3701
        Me.WinProgBbet08.TabStop = False
        Me.WinProgBbet08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgBbet08.Visible = False
        '
        'WinProgBbet07
        '
        Me.WinProgBbet07.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgBbet07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgBbet07.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgBbet07.Location = New System.Drawing.Point(590, 97)
        Me.WinProgBbet07.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgBbet07.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgBbet07.Name = "WinProgBbet07"
        Me.WinProgBbet07.Size = New System.Drawing.Size(61, 24)
        Me.WinProgBbet07.TabIndex = 3697
        Me.WinProgBbet07.TabStop = False
        Me.WinProgBbet07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgBbet07.Visible = False
        '
        'WinProgBbet06
        '
        Me.WinProgBbet06.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgBbet06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgBbet06.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgBbet06.Location = New System.Drawing.Point(514, 97)
        Me.WinProgBbet06.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgBbet06.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgBbet06.Name = "WinProgBbet06"
        Me.WinProgBbet06.Size = New System.Drawing.Size(61, 24)
        Me.WinProgBbet06.TabIndex = 3693
        Me.WinProgBbet06.TabStop = False
        Me.WinProgBbet06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgBbet06.Visible = False
        '
        'WinProgBbet05
        '
        Me.WinProgBbet05.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgBbet05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgBbet05.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgBbet05.Location = New System.Drawing.Point(438, 97)
        Me.WinProgBbet05.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgBbet05.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgBbet05.Name = "WinProgBbet05"
        Me.WinProgBbet05.Size = New System.Drawing.Size(61, 24)
        Me.WinProgBbet05.TabIndex = 3689
        Me.WinProgBbet05.TabStop = False
        Me.WinProgBbet05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgBbet05.Visible = False
        '
        'WinProgBbet04
        '
        Me.WinProgBbet04.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgBbet04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgBbet04.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgBbet04.Location = New System.Drawing.Point(362, 97)
        Me.WinProgBbet04.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgBbet04.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgBbet04.Name = "WinProgBbet04"
        Me.WinProgBbet04.Size = New System.Drawing.Size(61, 24)
        Me.WinProgBbet04.TabIndex = 3685
        Me.WinProgBbet04.TabStop = False
        Me.WinProgBbet04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgBbet04.Visible = False
        '
        'WinProgBbet03
        '
        Me.WinProgBbet03.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgBbet03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgBbet03.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgBbet03.Location = New System.Drawing.Point(286, 97)
        Me.WinProgBbet03.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgBbet03.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgBbet03.Name = "WinProgBbet03"
        Me.WinProgBbet03.Size = New System.Drawing.Size(61, 24)
        Me.WinProgBbet03.TabIndex = 3681
        Me.WinProgBbet03.TabStop = False
        Me.WinProgBbet03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgBbet03.Visible = False
        '
        'WinProgBbet02
        '
        Me.WinProgBbet02.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgBbet02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgBbet02.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgBbet02.Location = New System.Drawing.Point(210, 97)
        Me.WinProgBbet02.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgBbet02.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgBbet02.Name = "WinProgBbet02"
        Me.WinProgBbet02.Size = New System.Drawing.Size(61, 24)
        Me.WinProgBbet02.TabIndex = 3677
        Me.WinProgBbet02.TabStop = False
        Me.WinProgBbet02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgBbet02.Visible = False
        '
        'WinProgBbet01
        '
        Me.WinProgBbet01.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgBbet01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgBbet01.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgBbet01.Location = New System.Drawing.Point(134, 97)
        Me.WinProgBbet01.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgBbet01.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgBbet01.Name = "WinProgBbet01"
        Me.WinProgBbet01.Size = New System.Drawing.Size(61, 24)
        Me.WinProgBbet01.TabIndex = 3669
        Me.WinProgBbet01.TabStop = False
        Me.WinProgBbet01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgBbet01.Visible = False
        '
        'LossProgAbet12
        '
        Me.LossProgAbet12.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgAbet12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgAbet12.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgAbet12.Location = New System.Drawing.Point(894, 403)
        Me.LossProgAbet12.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgAbet12.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgAbet12.Name = "LossProgAbet12"
        Me.LossProgAbet12.Size = New System.Drawing.Size(61, 24)
        Me.LossProgAbet12.TabIndex = 3612
        Me.LossProgAbet12.TabStop = False
        Me.LossProgAbet12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgAbet12.Visible = False
        '
        'LossProgAbet11
        '
        Me.LossProgAbet11.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgAbet11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgAbet11.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgAbet11.Location = New System.Drawing.Point(818, 403)
        Me.LossProgAbet11.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgAbet11.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgAbet11.Name = "LossProgAbet11"
        Me.LossProgAbet11.Size = New System.Drawing.Size(61, 24)
        Me.LossProgAbet11.TabIndex = 3608
        Me.LossProgAbet11.TabStop = False
        Me.LossProgAbet11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgAbet11.Visible = False
        '
        'LossProgAbet10
        '
        Me.LossProgAbet10.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgAbet10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgAbet10.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgAbet10.Location = New System.Drawing.Point(742, 403)
        Me.LossProgAbet10.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgAbet10.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgAbet10.Name = "LossProgAbet10"
        Me.LossProgAbet10.Size = New System.Drawing.Size(61, 24)
        Me.LossProgAbet10.TabIndex = 3604
        Me.LossProgAbet10.TabStop = False
        Me.LossProgAbet10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgAbet10.Visible = False
        '
        'LossProgAbet09
        '
        Me.LossProgAbet09.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgAbet09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgAbet09.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgAbet09.Location = New System.Drawing.Point(666, 403)
        Me.LossProgAbet09.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgAbet09.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgAbet09.Name = "LossProgAbet09"
        Me.LossProgAbet09.Size = New System.Drawing.Size(61, 24)
        Me.LossProgAbet09.TabIndex = 3600
        Me.LossProgAbet09.TabStop = False
        Me.LossProgAbet09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgAbet09.Visible = False
        '
        'LossProgAbet08
        '
        Me.LossProgAbet08.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgAbet08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgAbet08.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgAbet08.Location = New System.Drawing.Point(590, 403)
        Me.LossProgAbet08.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgAbet08.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgAbet08.Name = "LossProgAbet08"
        Me.LossProgAbet08.Size = New System.Drawing.Size(61, 24)
        Me.LossProgAbet08.TabIndex = 3596
        Me.LossProgAbet08.TabStop = False
        Me.LossProgAbet08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgAbet08.Visible = False
        '
        'LossProgAbet07
        '
        Me.LossProgAbet07.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgAbet07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgAbet07.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgAbet07.Location = New System.Drawing.Point(514, 403)
        Me.LossProgAbet07.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgAbet07.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgAbet07.Name = "LossProgAbet07"
        Me.LossProgAbet07.Size = New System.Drawing.Size(61, 24)
        Me.LossProgAbet07.TabIndex = 3592
        Me.LossProgAbet07.TabStop = False
        Me.LossProgAbet07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgAbet07.Visible = False
        '
        'LossProgAbet06
        '
        Me.LossProgAbet06.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgAbet06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgAbet06.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgAbet06.Location = New System.Drawing.Point(438, 403)
        Me.LossProgAbet06.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgAbet06.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgAbet06.Name = "LossProgAbet06"
        Me.LossProgAbet06.Size = New System.Drawing.Size(61, 24)
        Me.LossProgAbet06.TabIndex = 3588
        Me.LossProgAbet06.TabStop = False
        Me.LossProgAbet06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgAbet06.Visible = False
        '
        'LossProgAbet05
        '
        Me.LossProgAbet05.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgAbet05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgAbet05.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgAbet05.Location = New System.Drawing.Point(362, 403)
        Me.LossProgAbet05.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgAbet05.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgAbet05.Name = "LossProgAbet05"
        Me.LossProgAbet05.Size = New System.Drawing.Size(61, 24)
        Me.LossProgAbet05.TabIndex = 3584
        Me.LossProgAbet05.TabStop = False
        Me.LossProgAbet05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgAbet05.Visible = False
        '
        'LossProgAbet04
        '
        Me.LossProgAbet04.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgAbet04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgAbet04.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgAbet04.Location = New System.Drawing.Point(286, 403)
        Me.LossProgAbet04.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgAbet04.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgAbet04.Name = "LossProgAbet04"
        Me.LossProgAbet04.Size = New System.Drawing.Size(61, 24)
        Me.LossProgAbet04.TabIndex = 3580
        Me.LossProgAbet04.TabStop = False
        Me.LossProgAbet04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgAbet04.Visible = False
        '
        'LossProgAbet03
        '
        Me.LossProgAbet03.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgAbet03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgAbet03.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgAbet03.Location = New System.Drawing.Point(210, 403)
        Me.LossProgAbet03.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgAbet03.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgAbet03.Name = "LossProgAbet03"
        Me.LossProgAbet03.Size = New System.Drawing.Size(61, 24)
        Me.LossProgAbet03.TabIndex = 3576
        Me.LossProgAbet03.TabStop = False
        Me.LossProgAbet03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgAbet03.Visible = False
        '
        'LossProgAbet02
        '
        Me.LossProgAbet02.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgAbet02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgAbet02.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgAbet02.Location = New System.Drawing.Point(134, 403)
        Me.LossProgAbet02.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgAbet02.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgAbet02.Name = "LossProgAbet02"
        Me.LossProgAbet02.Size = New System.Drawing.Size(61, 24)
        Me.LossProgAbet02.TabIndex = 3572
        Me.LossProgAbet02.TabStop = False
        Me.LossProgAbet02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossProgAbet02.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Lavender
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(66, 379)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(283, 22)
        Me.Label7.TabIndex = 3568
        Me.Label7.Text = "BET A            INITIAL BETS IN RUN OF LOSSES"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.UseCompatibleTextRendering = True
        '
        'LossProgAbet01
        '
        Me.LossProgAbet01.BackColor = System.Drawing.SystemColors.Window
        Me.LossProgAbet01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossProgAbet01.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LossProgAbet01.Location = New System.Drawing.Point(58, 403)
        Me.LossProgAbet01.Margin = New System.Windows.Forms.Padding(1)
        Me.LossProgAbet01.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LossProgAbet01.Name = "LossProgAbet01"
        Me.LossProgAbet01.Size = New System.Drawing.Size(61, 24)
        Me.LossProgAbet01.TabIndex = 3567
        Me.LossProgAbet01.TabStop = False
        Me.LossProgAbet01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WinProgAbet12
        '
        Me.WinProgAbet12.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgAbet12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgAbet12.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgAbet12.Location = New System.Drawing.Point(894, 31)
        Me.WinProgAbet12.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgAbet12.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgAbet12.Name = "WinProgAbet12"
        Me.WinProgAbet12.Size = New System.Drawing.Size(61, 24)
        Me.WinProgAbet12.TabIndex = 3548
        Me.WinProgAbet12.TabStop = False
        Me.WinProgAbet12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgAbet12.Visible = False
        '
        'WinProgAbet11
        '
        Me.WinProgAbet11.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgAbet11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgAbet11.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgAbet11.Location = New System.Drawing.Point(818, 31)
        Me.WinProgAbet11.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgAbet11.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgAbet11.Name = "WinProgAbet11"
        Me.WinProgAbet11.Size = New System.Drawing.Size(61, 24)
        Me.WinProgAbet11.TabIndex = 3544
        Me.WinProgAbet11.TabStop = False
        Me.WinProgAbet11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgAbet11.Visible = False
        '
        'WinProgAbet10
        '
        Me.WinProgAbet10.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgAbet10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgAbet10.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgAbet10.Location = New System.Drawing.Point(742, 31)
        Me.WinProgAbet10.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgAbet10.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgAbet10.Name = "WinProgAbet10"
        Me.WinProgAbet10.Size = New System.Drawing.Size(61, 24)
        Me.WinProgAbet10.TabIndex = 3540
        Me.WinProgAbet10.TabStop = False
        Me.WinProgAbet10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgAbet10.Visible = False
        '
        'WinProgAbet09
        '
        Me.WinProgAbet09.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgAbet09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgAbet09.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgAbet09.Location = New System.Drawing.Point(666, 31)
        Me.WinProgAbet09.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgAbet09.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgAbet09.Name = "WinProgAbet09"
        Me.WinProgAbet09.Size = New System.Drawing.Size(61, 24)
        Me.WinProgAbet09.TabIndex = 3536
        Me.WinProgAbet09.TabStop = False
        Me.WinProgAbet09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgAbet09.Visible = False
        '
        'WinProgAbet08
        '
        Me.WinProgAbet08.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgAbet08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgAbet08.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgAbet08.Location = New System.Drawing.Point(590, 31)
        Me.WinProgAbet08.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgAbet08.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgAbet08.Name = "WinProgAbet08"
        Me.WinProgAbet08.Size = New System.Drawing.Size(61, 24)
        Me.WinProgAbet08.TabIndex = 3532
        Me.WinProgAbet08.TabStop = False
        Me.WinProgAbet08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgAbet08.Visible = False
        '
        'WinProgAbet07
        '
        Me.WinProgAbet07.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgAbet07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgAbet07.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgAbet07.Location = New System.Drawing.Point(514, 31)
        Me.WinProgAbet07.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgAbet07.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgAbet07.Name = "WinProgAbet07"
        Me.WinProgAbet07.Size = New System.Drawing.Size(61, 24)
        Me.WinProgAbet07.TabIndex = 3528
        Me.WinProgAbet07.TabStop = False
        Me.WinProgAbet07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgAbet07.Visible = False
        '
        'WinProgAbet06
        '
        Me.WinProgAbet06.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgAbet06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgAbet06.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgAbet06.Location = New System.Drawing.Point(438, 31)
        Me.WinProgAbet06.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgAbet06.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgAbet06.Name = "WinProgAbet06"
        Me.WinProgAbet06.Size = New System.Drawing.Size(61, 24)
        Me.WinProgAbet06.TabIndex = 3524
        Me.WinProgAbet06.TabStop = False
        Me.WinProgAbet06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgAbet06.Visible = False
        '
        'WinProgAbet05
        '
        Me.WinProgAbet05.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgAbet05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgAbet05.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgAbet05.Location = New System.Drawing.Point(362, 31)
        Me.WinProgAbet05.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgAbet05.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgAbet05.Name = "WinProgAbet05"
        Me.WinProgAbet05.Size = New System.Drawing.Size(61, 24)
        Me.WinProgAbet05.TabIndex = 3520
        Me.WinProgAbet05.TabStop = False
        Me.WinProgAbet05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgAbet05.Visible = False
        '
        'WinProgAbet04
        '
        Me.WinProgAbet04.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgAbet04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgAbet04.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgAbet04.Location = New System.Drawing.Point(286, 31)
        Me.WinProgAbet04.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgAbet04.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgAbet04.Name = "WinProgAbet04"
        Me.WinProgAbet04.Size = New System.Drawing.Size(61, 24)
        Me.WinProgAbet04.TabIndex = 3516
        Me.WinProgAbet04.TabStop = False
        Me.WinProgAbet04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgAbet04.Visible = False
        '
        'WinProgAbet03
        '
        Me.WinProgAbet03.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgAbet03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgAbet03.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgAbet03.Location = New System.Drawing.Point(210, 31)
        Me.WinProgAbet03.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgAbet03.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgAbet03.Name = "WinProgAbet03"
        Me.WinProgAbet03.Size = New System.Drawing.Size(61, 24)
        Me.WinProgAbet03.TabIndex = 3512
        Me.WinProgAbet03.TabStop = False
        Me.WinProgAbet03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgAbet03.Visible = False
        '
        'WinProgAbet02
        '
        Me.WinProgAbet02.BackColor = System.Drawing.SystemColors.Window
        Me.WinProgAbet02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinProgAbet02.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.WinProgAbet02.Location = New System.Drawing.Point(134, 31)
        Me.WinProgAbet02.Margin = New System.Windows.Forms.Padding(1)
        Me.WinProgAbet02.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.WinProgAbet02.Name = "WinProgAbet02"
        Me.WinProgAbet02.Size = New System.Drawing.Size(61, 24)
        Me.WinProgAbet02.TabIndex = 3508
        Me.WinProgAbet02.TabStop = False
        Me.WinProgAbet02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WinProgAbet02.Visible = False
        '
        'StartPresetBetLongRuns
        '
        Me.StartPresetBetLongRuns.BackColor = System.Drawing.SystemColors.Window
        Me.StartPresetBetLongRuns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartPresetBetLongRuns.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.StartPresetBetLongRuns.Location = New System.Drawing.Point(15, 242)
        Me.StartPresetBetLongRuns.Margin = New System.Windows.Forms.Padding(1)
        Me.StartPresetBetLongRuns.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.StartPresetBetLongRuns.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StartPresetBetLongRuns.Name = "StartPresetBetLongRuns"
        Me.StartPresetBetLongRuns.Size = New System.Drawing.Size(90, 26)
        Me.StartPresetBetLongRuns.TabIndex = 3501
        Me.StartPresetBetLongRuns.TabStop = False
        Me.StartPresetBetLongRuns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StartPresetBetLongRuns.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Question1
        '
        Me.Question1.BackColor = System.Drawing.Color.Transparent
        Me.Question1.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.Question1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Question1.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.Question1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Question1.Location = New System.Drawing.Point(361, 10)
        Me.Question1.Name = "Question1"
        Me.Question1.Size = New System.Drawing.Size(20, 20)
        Me.Question1.TabIndex = 3358
        Me.Question1.TabStop = False
        Me.Question1.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 5
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ToolTip1.InitialDelay = 2
        Me.ToolTip1.ReshowDelay = 1
        Me.ToolTip1.UseAnimation = False
        Me.ToolTip1.UseFading = False
        '
        'Form21
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(1010, 619)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonFinished)
        Me.Controls.Add(Me.FinishedTip)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Question1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.HelpTip1)
        Me.Controls.Add(Me.ButtonGuide)
        Me.Controls.Add(Me.ResetTip)
        Me.Controls.Add(Me.CancelTip)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonReset)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1020, 652)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1020, 652)
        Me.Name = "Form21"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blackjack Systems Analyst"
        CType(Me.BankrollPresetBetsLongRuns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgAbet01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Question1HelpPanel.ResumeLayout(False)
        Me.Question1HelpPanel.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BetNoSplitDuringLosses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetNoDDduringLosses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GoBackNumberOfLevelsInLosses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        CType(Me.BetNoDDduringGains, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetNoSplitDuringGains, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.GoBackNumberOfLevelsInGains, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgBbet10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgBbet09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgBbet08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgBbet07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgBbet06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgBbet05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgBbet04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgBbet03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgBbet02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgBbet01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgBbet10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgBbet09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgBbet08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgBbet07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgBbet06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgBbet05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgBbet04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgBbet03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgBbet02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgBbet01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgAbet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgAbet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgAbet10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgAbet09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgAbet08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgAbet07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgAbet06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgAbet05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgAbet04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgAbet03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgAbet02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossProgAbet01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgAbet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgAbet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgAbet10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgAbet09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgAbet08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgAbet07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgAbet06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgAbet05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgAbet04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgAbet03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinProgAbet02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartPresetBetLongRuns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
