Partial Class Form19
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form19))
        Me.ButtonFinished = New System.Windows.Forms.Button
        Me.FinishedTip = New System.Windows.Forms.Label
        Me.ResetTip = New System.Windows.Forms.Label
        Me.CancelTip = New System.Windows.Forms.Label
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label37 = New System.Windows.Forms.Label
        Me.StartBetForm19UpDown = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.BankrollForm19UpDown = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.Question1 = New System.Windows.Forms.Button
        Me.HelpTip1 = New System.Windows.Forms.Label
        Me.InitialBetUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.DeviationUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown0 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg1 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg3 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.DeviationUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg2 = New System.Windows.Forms.NumericUpDown
        Me.ButtonGuide = New System.Windows.Forms.Button
        Me.DeviationUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg4 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg5 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg6 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg7 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg8 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg9 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.DeviationUpDownNeg0 = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.InitialBetUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg10 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg11 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg15 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg14 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg13 = New System.Windows.Forms.NumericUpDown
        Me.DeviationUpDownNeg12 = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.NewSessionNeg8 = New System.Windows.Forms.Label
        Me.NewSessionNeg7 = New System.Windows.Forms.Label
        Me.NewSessionNeg6 = New System.Windows.Forms.Label
        Me.NewSessionNeg5 = New System.Windows.Forms.Label
        Me.NewSessionNeg4 = New System.Windows.Forms.Label
        Me.NewSessionNeg3 = New System.Windows.Forms.Label
        Me.InitialBetUpDownNeg8 = New System.Windows.Forms.NumericUpDown
        Me.InitialBetUpDownNeg7 = New System.Windows.Forms.NumericUpDown
        Me.InitialBetUpDownNeg6 = New System.Windows.Forms.NumericUpDown
        Me.InitialBetUpDownNeg5 = New System.Windows.Forms.NumericUpDown
        Me.InitialBetUpDownNeg4 = New System.Windows.Forms.NumericUpDown
        Me.InitialBetUpDownNeg3 = New System.Windows.Forms.NumericUpDown
        Me.NewSessionNeg2 = New System.Windows.Forms.Label
        Me.InitialBetUpDownNeg2 = New System.Windows.Forms.NumericUpDown
        Me.InitialBetUpDownNeg1 = New System.Windows.Forms.NumericUpDown
        Me.NewSession8 = New System.Windows.Forms.Label
        Me.NewSession7 = New System.Windows.Forms.Label
        Me.NewSession6 = New System.Windows.Forms.Label
        Me.NewSession5 = New System.Windows.Forms.Label
        Me.NewSession4 = New System.Windows.Forms.Label
        Me.NewSession3 = New System.Windows.Forms.Label
        Me.InitialBetUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.InitialBetUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.InitialBetUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.InitialBetUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.InitialBetUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.InitialBetUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.NewSession2 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Question1HelpPanel = New System.Windows.Forms.Panel
        Me.Question1Close = New System.Windows.Forms.Label
        Me.Question1Help = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel2.SuspendLayout()
        CType(Me.StartBetForm19UpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankrollForm19UpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviationUpDownNeg12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.InitialBetUpDownNeg8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDownNeg7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDownNeg6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDownNeg5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDownNeg4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDownNeg3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDownNeg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDownNeg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBetUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Question1HelpPanel.SuspendLayout()
        Me.SuspendLayout()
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
        Me.ResetTip.TabIndex = 3257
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
        Me.CancelTip.TabIndex = 3258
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
        Me.ButtonCancel.TabIndex = 3255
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
        Me.ButtonReset.TabIndex = 3256
        Me.ButtonReset.TabStop = False
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseCompatibleTextRendering = True
        Me.ButtonReset.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lavender
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.StartBetForm19UpDown)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.BankrollForm19UpDown)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(24, 43)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(341, 85)
        Me.Panel2.TabIndex = 3260
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Lavender
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label37.Location = New System.Drawing.Point(195, 28)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(74, 17)
        Me.Label37.TabIndex = 2399
        Me.Label37.Text = "START BET"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label37, "Enter the Bet wagered on the first hand of a Session" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and when Session Balance e" & _
                "quals zero  ( 1 - 1000 )")
        Me.Label37.UseCompatibleTextRendering = True
        '
        'StartBetForm19UpDown
        '
        Me.StartBetForm19UpDown.AutoSize = True
        Me.StartBetForm19UpDown.BackColor = System.Drawing.SystemColors.Window
        Me.StartBetForm19UpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartBetForm19UpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartBetForm19UpDown.Location = New System.Drawing.Point(187, 48)
        Me.StartBetForm19UpDown.Margin = New System.Windows.Forms.Padding(2)
        Me.StartBetForm19UpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.StartBetForm19UpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StartBetForm19UpDown.Name = "StartBetForm19UpDown"
        Me.StartBetForm19UpDown.Size = New System.Drawing.Size(90, 26)
        Me.StartBetForm19UpDown.TabIndex = 2400
        Me.StartBetForm19UpDown.TabStop = False
        Me.StartBetForm19UpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StartBetForm19UpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(65, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(74, 17)
        Me.Label2.TabIndex = 2385
        Me.Label2.Text = "BANKROLL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label2, "Enter the amount available for Bets at the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start of the simulation ( 100 - 10" & _
                "0,000 )")
        Me.Label2.UseCompatibleTextRendering = True
        '
        'BankrollForm19UpDown
        '
        Me.BankrollForm19UpDown.AutoSize = True
        Me.BankrollForm19UpDown.BackColor = System.Drawing.SystemColors.Window
        Me.BankrollForm19UpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankrollForm19UpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankrollForm19UpDown.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BankrollForm19UpDown.Location = New System.Drawing.Point(55, 48)
        Me.BankrollForm19UpDown.Margin = New System.Windows.Forms.Padding(2)
        Me.BankrollForm19UpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.BankrollForm19UpDown.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BankrollForm19UpDown.Name = "BankrollForm19UpDown"
        Me.BankrollForm19UpDown.Size = New System.Drawing.Size(92, 26)
        Me.BankrollForm19UpDown.TabIndex = 1
        Me.BankrollForm19UpDown.TabStop = False
        Me.BankrollForm19UpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BankrollForm19UpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Lavender
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(9, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(318, 13)
        Me.Label6.TabIndex = 2398
        Me.Label6.Text = "Set Bankroll and Start Bet at Start of Simulation"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Question1
        '
        Me.Question1.BackColor = System.Drawing.Color.Transparent
        Me.Question1.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.Question1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Question1.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.Question1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Question1.Location = New System.Drawing.Point(469, 11)
        Me.Question1.Name = "Question1"
        Me.Question1.Size = New System.Drawing.Size(20, 20)
        Me.Question1.TabIndex = 3244
        Me.Question1.TabStop = False
        Me.Question1.UseVisualStyleBackColor = False
        '
        'HelpTip1
        '
        Me.HelpTip1.AutoSize = True
        Me.HelpTip1.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTip1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTip1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTip1.Location = New System.Drawing.Point(497, 17)
        Me.HelpTip1.Name = "HelpTip1"
        Me.HelpTip1.Size = New System.Drawing.Size(31, 15)
        Me.HelpTip1.TabIndex = 3246
        Me.HelpTip1.Text = "Help"
        Me.HelpTip1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTip1.Visible = False
        '
        'InitialBetUpDown1
        '
        Me.InitialBetUpDown1.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDown1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDown1.Location = New System.Drawing.Point(756, 287)
        Me.InitialBetUpDown1.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDown1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.InitialBetUpDown1.Name = "InitialBetUpDown1"
        Me.InitialBetUpDown1.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDown1.TabIndex = 2
        Me.InitialBetUpDown1.TabStop = False
        Me.InitialBetUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InitialBetUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Lavender
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(8, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(463, 21)
        Me.Label14.TabIndex = 3261
        Me.Label14.Text = "PRESET BET STRATEGY BASED ON SESSION BALANCE"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = True
        '
        'DeviationUpDown2
        '
        Me.DeviationUpDown2.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown2.Location = New System.Drawing.Point(523, 256)
        Me.DeviationUpDown2.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DeviationUpDown2.Name = "DeviationUpDown2"
        Me.DeviationUpDown2.ReadOnly = True
        Me.DeviationUpDown2.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown2.TabIndex = 3262
        Me.DeviationUpDown2.TabStop = False
        Me.DeviationUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DeviationUpDown4
        '
        Me.DeviationUpDown4.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown4.Location = New System.Drawing.Point(523, 225)
        Me.DeviationUpDown4.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown4.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown4.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.DeviationUpDown4.Name = "DeviationUpDown4"
        Me.DeviationUpDown4.ReadOnly = True
        Me.DeviationUpDown4.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown4.TabIndex = 3264
        Me.DeviationUpDown4.TabStop = False
        Me.DeviationUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown4.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'DeviationUpDown0
        '
        Me.DeviationUpDown0.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown0.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DeviationUpDown0.Location = New System.Drawing.Point(523, 287)
        Me.DeviationUpDown0.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown0.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DeviationUpDown0.Name = "DeviationUpDown0"
        Me.DeviationUpDown0.ReadOnly = True
        Me.DeviationUpDown0.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown0.TabIndex = 3265
        Me.DeviationUpDown0.TabStop = False
        Me.DeviationUpDown0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DeviationUpDownNeg1
        '
        Me.DeviationUpDownNeg1.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg1.Location = New System.Drawing.Point(178, 70)
        Me.DeviationUpDownNeg1.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg1.Maximum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.DeviationUpDownNeg1.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg1.Name = "DeviationUpDownNeg1"
        Me.DeviationUpDownNeg1.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg1.TabIndex = 3266
        Me.DeviationUpDownNeg1.TabStop = False
        Me.DeviationUpDownNeg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg1.Value = New Decimal(New Integer() {1, 0, 0, -2147483648})
        '
        'DeviationUpDownNeg3
        '
        Me.DeviationUpDownNeg3.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg3.Location = New System.Drawing.Point(178, 101)
        Me.DeviationUpDownNeg3.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg3.Maximum = New Decimal(New Integer() {2, 0, 0, -2147483648})
        Me.DeviationUpDownNeg3.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg3.Name = "DeviationUpDownNeg3"
        Me.DeviationUpDownNeg3.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg3.TabIndex = 3267
        Me.DeviationUpDownNeg3.TabStop = False
        Me.DeviationUpDownNeg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg3.Value = New Decimal(New Integer() {2, 0, 0, -2147483648})
        '
        'DeviationUpDown1
        '
        Me.DeviationUpDown1.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown1.Location = New System.Drawing.Point(646, 287)
        Me.DeviationUpDown1.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DeviationUpDown1.Name = "DeviationUpDown1"
        Me.DeviationUpDown1.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown1.TabIndex = 3268
        Me.DeviationUpDown1.TabStop = False
        Me.DeviationUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Lavender
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(617, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(24, 17)
        Me.Label3.TabIndex = 3269
        Me.Label3.Text = "To"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'DeviationUpDown3
        '
        Me.DeviationUpDown3.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown3.Location = New System.Drawing.Point(646, 256)
        Me.DeviationUpDown3.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown3.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown3.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.DeviationUpDown3.Name = "DeviationUpDown3"
        Me.DeviationUpDown3.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown3.TabIndex = 3270
        Me.DeviationUpDown3.TabStop = False
        Me.DeviationUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'DeviationUpDownNeg2
        '
        Me.DeviationUpDownNeg2.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg2.Location = New System.Drawing.Point(55, 101)
        Me.DeviationUpDownNeg2.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg2.Maximum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.DeviationUpDownNeg2.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg2.Name = "DeviationUpDownNeg2"
        Me.DeviationUpDownNeg2.ReadOnly = True
        Me.DeviationUpDownNeg2.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg2.TabIndex = 3271
        Me.DeviationUpDownNeg2.TabStop = False
        Me.DeviationUpDownNeg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg2.Value = New Decimal(New Integer() {1, 0, 0, -2147483648})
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
        Me.ButtonGuide.TabIndex = 3272
        Me.ButtonGuide.TabStop = False
        Me.ButtonGuide.Text = "User Guide"
        Me.ButtonGuide.UseVisualStyleBackColor = False
        '
        'DeviationUpDown5
        '
        Me.DeviationUpDown5.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown5.Location = New System.Drawing.Point(646, 225)
        Me.DeviationUpDown5.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown5.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown5.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.DeviationUpDown5.Name = "DeviationUpDown5"
        Me.DeviationUpDown5.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown5.TabIndex = 3273
        Me.DeviationUpDown5.TabStop = False
        Me.DeviationUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown5.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'DeviationUpDownNeg4
        '
        Me.DeviationUpDownNeg4.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg4.Location = New System.Drawing.Point(55, 132)
        Me.DeviationUpDownNeg4.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg4.Maximum = New Decimal(New Integer() {2, 0, 0, -2147483648})
        Me.DeviationUpDownNeg4.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg4.Name = "DeviationUpDownNeg4"
        Me.DeviationUpDownNeg4.ReadOnly = True
        Me.DeviationUpDownNeg4.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg4.TabIndex = 3274
        Me.DeviationUpDownNeg4.TabStop = False
        Me.DeviationUpDownNeg4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg4.Value = New Decimal(New Integer() {2, 0, 0, -2147483648})
        '
        'DeviationUpDown6
        '
        Me.DeviationUpDown6.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown6.Location = New System.Drawing.Point(523, 194)
        Me.DeviationUpDown6.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown6.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown6.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.DeviationUpDown6.Name = "DeviationUpDown6"
        Me.DeviationUpDown6.ReadOnly = True
        Me.DeviationUpDown6.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown6.TabIndex = 3275
        Me.DeviationUpDown6.TabStop = False
        Me.DeviationUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown6.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'DeviationUpDown7
        '
        Me.DeviationUpDown7.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown7.Location = New System.Drawing.Point(646, 194)
        Me.DeviationUpDown7.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown7.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown7.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.DeviationUpDown7.Name = "DeviationUpDown7"
        Me.DeviationUpDown7.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown7.TabIndex = 3276
        Me.DeviationUpDown7.TabStop = False
        Me.DeviationUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown7.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'DeviationUpDownNeg5
        '
        Me.DeviationUpDownNeg5.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg5.Location = New System.Drawing.Point(178, 132)
        Me.DeviationUpDownNeg5.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg5.Maximum = New Decimal(New Integer() {3, 0, 0, -2147483648})
        Me.DeviationUpDownNeg5.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg5.Name = "DeviationUpDownNeg5"
        Me.DeviationUpDownNeg5.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg5.TabIndex = 3277
        Me.DeviationUpDownNeg5.TabStop = False
        Me.DeviationUpDownNeg5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg5.Value = New Decimal(New Integer() {3, 0, 0, -2147483648})
        '
        'DeviationUpDownNeg6
        '
        Me.DeviationUpDownNeg6.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg6.Location = New System.Drawing.Point(55, 163)
        Me.DeviationUpDownNeg6.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg6.Maximum = New Decimal(New Integer() {3, 0, 0, -2147483648})
        Me.DeviationUpDownNeg6.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg6.Name = "DeviationUpDownNeg6"
        Me.DeviationUpDownNeg6.ReadOnly = True
        Me.DeviationUpDownNeg6.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg6.TabIndex = 3278
        Me.DeviationUpDownNeg6.TabStop = False
        Me.DeviationUpDownNeg6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg6.Value = New Decimal(New Integer() {3, 0, 0, -2147483648})
        '
        'DeviationUpDownNeg7
        '
        Me.DeviationUpDownNeg7.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg7.Location = New System.Drawing.Point(178, 163)
        Me.DeviationUpDownNeg7.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg7.Maximum = New Decimal(New Integer() {4, 0, 0, -2147483648})
        Me.DeviationUpDownNeg7.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg7.Name = "DeviationUpDownNeg7"
        Me.DeviationUpDownNeg7.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg7.TabIndex = 3279
        Me.DeviationUpDownNeg7.TabStop = False
        Me.DeviationUpDownNeg7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg7.Value = New Decimal(New Integer() {4, 0, 0, -2147483648})
        '
        'DeviationUpDownNeg8
        '
        Me.DeviationUpDownNeg8.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg8.Location = New System.Drawing.Point(55, 194)
        Me.DeviationUpDownNeg8.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg8.Maximum = New Decimal(New Integer() {4, 0, 0, -2147483648})
        Me.DeviationUpDownNeg8.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg8.Name = "DeviationUpDownNeg8"
        Me.DeviationUpDownNeg8.ReadOnly = True
        Me.DeviationUpDownNeg8.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg8.TabIndex = 3280
        Me.DeviationUpDownNeg8.TabStop = False
        Me.DeviationUpDownNeg8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg8.Value = New Decimal(New Integer() {4, 0, 0, -2147483648})
        '
        'DeviationUpDownNeg9
        '
        Me.DeviationUpDownNeg9.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg9.Location = New System.Drawing.Point(178, 194)
        Me.DeviationUpDownNeg9.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg9.Maximum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DeviationUpDownNeg9.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg9.Name = "DeviationUpDownNeg9"
        Me.DeviationUpDownNeg9.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg9.TabIndex = 3281
        Me.DeviationUpDownNeg9.TabStop = False
        Me.DeviationUpDownNeg9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg9.Value = New Decimal(New Integer() {5, 0, 0, -2147483648})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Lavender
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(521, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(213, 17)
        Me.Label4.TabIndex = 3282
        Me.Label4.Text = "POSITIVE SESSION BALANCE RANGE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Lavender
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(51, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(218, 17)
        Me.Label5.TabIndex = 3283
        Me.Label5.Text = "NEGATIVE SESSION BALANCE RANGE"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'DeviationUpDownNeg0
        '
        Me.DeviationUpDownNeg0.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg0.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DeviationUpDownNeg0.Location = New System.Drawing.Point(55, 70)
        Me.DeviationUpDownNeg0.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg0.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DeviationUpDownNeg0.Name = "DeviationUpDownNeg0"
        Me.DeviationUpDownNeg0.ReadOnly = True
        Me.DeviationUpDownNeg0.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg0.TabIndex = 3284
        Me.DeviationUpDownNeg0.TabStop = False
        Me.DeviationUpDownNeg0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Lavender
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(773, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(70, 17)
        Me.Label8.TabIndex = 3286
        Me.Label8.Text = "INITIAL BET"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label8, "Initial Bet amount to wager" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for each set range (1 - 10000)")
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Lavender
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(305, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(70, 17)
        Me.Label9.TabIndex = 3287
        Me.Label9.Text = "INITIAL BET"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label9, "Initial Bet amount to wager" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for each set range (1 - 10000)")
        Me.Label9.UseCompatibleTextRendering = True
        '
        'InitialBetUpDown2
        '
        Me.InitialBetUpDown2.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDown2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDown2.Location = New System.Drawing.Point(756, 256)
        Me.InitialBetUpDown2.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDown2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDown2.Name = "InitialBetUpDown2"
        Me.InitialBetUpDown2.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDown2.TabIndex = 3288
        Me.InitialBetUpDown2.TabStop = False
        Me.InitialBetUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DeviationUpDown8
        '
        Me.DeviationUpDown8.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown8.Location = New System.Drawing.Point(523, 163)
        Me.DeviationUpDown8.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown8.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown8.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.DeviationUpDown8.Name = "DeviationUpDown8"
        Me.DeviationUpDown8.ReadOnly = True
        Me.DeviationUpDown8.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown8.TabIndex = 3289
        Me.DeviationUpDown8.TabStop = False
        Me.DeviationUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown8.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'DeviationUpDown9
        '
        Me.DeviationUpDown9.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown9.Location = New System.Drawing.Point(646, 163)
        Me.DeviationUpDown9.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown9.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown9.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DeviationUpDown9.Name = "DeviationUpDown9"
        Me.DeviationUpDown9.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown9.TabIndex = 3290
        Me.DeviationUpDown9.TabStop = False
        Me.DeviationUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown9.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'DeviationUpDown10
        '
        Me.DeviationUpDown10.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown10.Location = New System.Drawing.Point(523, 132)
        Me.DeviationUpDown10.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown10.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown10.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DeviationUpDown10.Name = "DeviationUpDown10"
        Me.DeviationUpDown10.ReadOnly = True
        Me.DeviationUpDown10.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown10.TabIndex = 3291
        Me.DeviationUpDown10.TabStop = False
        Me.DeviationUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown10.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'DeviationUpDown11
        '
        Me.DeviationUpDown11.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown11.Location = New System.Drawing.Point(646, 132)
        Me.DeviationUpDown11.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown11.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown11.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.DeviationUpDown11.Name = "DeviationUpDown11"
        Me.DeviationUpDown11.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown11.TabIndex = 3292
        Me.DeviationUpDown11.TabStop = False
        Me.DeviationUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown11.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'DeviationUpDownNeg10
        '
        Me.DeviationUpDownNeg10.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg10.Location = New System.Drawing.Point(55, 225)
        Me.DeviationUpDownNeg10.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg10.Maximum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DeviationUpDownNeg10.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg10.Name = "DeviationUpDownNeg10"
        Me.DeviationUpDownNeg10.ReadOnly = True
        Me.DeviationUpDownNeg10.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg10.TabIndex = 3293
        Me.DeviationUpDownNeg10.TabStop = False
        Me.DeviationUpDownNeg10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg10.Value = New Decimal(New Integer() {5, 0, 0, -2147483648})
        '
        'DeviationUpDownNeg11
        '
        Me.DeviationUpDownNeg11.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg11.Location = New System.Drawing.Point(178, 225)
        Me.DeviationUpDownNeg11.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg11.Maximum = New Decimal(New Integer() {6, 0, 0, -2147483648})
        Me.DeviationUpDownNeg11.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg11.Name = "DeviationUpDownNeg11"
        Me.DeviationUpDownNeg11.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg11.TabIndex = 3294
        Me.DeviationUpDownNeg11.TabStop = False
        Me.DeviationUpDownNeg11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg11.Value = New Decimal(New Integer() {6, 0, 0, -2147483648})
        '
        'DeviationUpDown12
        '
        Me.DeviationUpDown12.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown12.Location = New System.Drawing.Point(523, 101)
        Me.DeviationUpDown12.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown12.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown12.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.DeviationUpDown12.Name = "DeviationUpDown12"
        Me.DeviationUpDown12.ReadOnly = True
        Me.DeviationUpDown12.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown12.TabIndex = 3295
        Me.DeviationUpDown12.TabStop = False
        Me.DeviationUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown12.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'DeviationUpDown13
        '
        Me.DeviationUpDown13.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown13.Location = New System.Drawing.Point(646, 101)
        Me.DeviationUpDown13.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown13.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown13.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.DeviationUpDown13.Name = "DeviationUpDown13"
        Me.DeviationUpDown13.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown13.TabIndex = 3296
        Me.DeviationUpDown13.TabStop = False
        Me.DeviationUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown13.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'DeviationUpDown14
        '
        Me.DeviationUpDown14.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown14.Location = New System.Drawing.Point(523, 70)
        Me.DeviationUpDown14.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown14.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown14.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.DeviationUpDown14.Name = "DeviationUpDown14"
        Me.DeviationUpDown14.ReadOnly = True
        Me.DeviationUpDown14.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown14.TabIndex = 3297
        Me.DeviationUpDown14.TabStop = False
        Me.DeviationUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown14.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'DeviationUpDown15
        '
        Me.DeviationUpDown15.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDown15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDown15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDown15.Location = New System.Drawing.Point(646, 70)
        Me.DeviationUpDown15.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDown15.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.DeviationUpDown15.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.DeviationUpDown15.Name = "DeviationUpDown15"
        Me.DeviationUpDown15.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDown15.TabIndex = 3298
        Me.DeviationUpDown15.TabStop = False
        Me.DeviationUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDown15.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'DeviationUpDownNeg15
        '
        Me.DeviationUpDownNeg15.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg15.Location = New System.Drawing.Point(178, 287)
        Me.DeviationUpDownNeg15.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg15.Maximum = New Decimal(New Integer() {8, 0, 0, -2147483648})
        Me.DeviationUpDownNeg15.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg15.Name = "DeviationUpDownNeg15"
        Me.DeviationUpDownNeg15.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg15.TabIndex = 3302
        Me.DeviationUpDownNeg15.TabStop = False
        Me.DeviationUpDownNeg15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg15.Value = New Decimal(New Integer() {8, 0, 0, -2147483648})
        '
        'DeviationUpDownNeg14
        '
        Me.DeviationUpDownNeg14.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg14.Location = New System.Drawing.Point(55, 287)
        Me.DeviationUpDownNeg14.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg14.Maximum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.DeviationUpDownNeg14.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg14.Name = "DeviationUpDownNeg14"
        Me.DeviationUpDownNeg14.ReadOnly = True
        Me.DeviationUpDownNeg14.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg14.TabIndex = 3301
        Me.DeviationUpDownNeg14.TabStop = False
        Me.DeviationUpDownNeg14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg14.Value = New Decimal(New Integer() {7, 0, 0, -2147483648})
        '
        'DeviationUpDownNeg13
        '
        Me.DeviationUpDownNeg13.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg13.Location = New System.Drawing.Point(178, 256)
        Me.DeviationUpDownNeg13.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg13.Maximum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.DeviationUpDownNeg13.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg13.Name = "DeviationUpDownNeg13"
        Me.DeviationUpDownNeg13.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg13.TabIndex = 3300
        Me.DeviationUpDownNeg13.TabStop = False
        Me.DeviationUpDownNeg13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg13.Value = New Decimal(New Integer() {7, 0, 0, -2147483648})
        '
        'DeviationUpDownNeg12
        '
        Me.DeviationUpDownNeg12.BackColor = System.Drawing.SystemColors.Window
        Me.DeviationUpDownNeg12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviationUpDownNeg12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviationUpDownNeg12.Location = New System.Drawing.Point(55, 256)
        Me.DeviationUpDownNeg12.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviationUpDownNeg12.Maximum = New Decimal(New Integer() {6, 0, 0, -2147483648})
        Me.DeviationUpDownNeg12.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.DeviationUpDownNeg12.Name = "DeviationUpDownNeg12"
        Me.DeviationUpDownNeg12.ReadOnly = True
        Me.DeviationUpDownNeg12.Size = New System.Drawing.Size(90, 26)
        Me.DeviationUpDownNeg12.TabIndex = 3299
        Me.DeviationUpDownNeg12.TabStop = False
        Me.DeviationUpDownNeg12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeviationUpDownNeg12.Value = New Decimal(New Integer() {6, 0, 0, -2147483648})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Lavender
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(177, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(558, 13)
        Me.Label10.TabIndex = 3303
        Me.Label10.Text = "Set Initial Bets based on Negative and Positive Deviation from Session Start Bala" & _
            "nce"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.Panel22)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.NewSessionNeg8)
        Me.Panel1.Controls.Add(Me.NewSessionNeg7)
        Me.Panel1.Controls.Add(Me.NewSessionNeg6)
        Me.Panel1.Controls.Add(Me.NewSessionNeg5)
        Me.Panel1.Controls.Add(Me.NewSessionNeg4)
        Me.Panel1.Controls.Add(Me.NewSessionNeg3)
        Me.Panel1.Controls.Add(Me.InitialBetUpDownNeg8)
        Me.Panel1.Controls.Add(Me.InitialBetUpDownNeg7)
        Me.Panel1.Controls.Add(Me.InitialBetUpDownNeg6)
        Me.Panel1.Controls.Add(Me.InitialBetUpDownNeg5)
        Me.Panel1.Controls.Add(Me.InitialBetUpDownNeg4)
        Me.Panel1.Controls.Add(Me.InitialBetUpDownNeg3)
        Me.Panel1.Controls.Add(Me.NewSessionNeg2)
        Me.Panel1.Controls.Add(Me.InitialBetUpDownNeg2)
        Me.Panel1.Controls.Add(Me.InitialBetUpDownNeg1)
        Me.Panel1.Controls.Add(Me.NewSession8)
        Me.Panel1.Controls.Add(Me.NewSession7)
        Me.Panel1.Controls.Add(Me.NewSession6)
        Me.Panel1.Controls.Add(Me.NewSession5)
        Me.Panel1.Controls.Add(Me.NewSession4)
        Me.Panel1.Controls.Add(Me.NewSession3)
        Me.Panel1.Controls.Add(Me.InitialBetUpDown8)
        Me.Panel1.Controls.Add(Me.InitialBetUpDown7)
        Me.Panel1.Controls.Add(Me.InitialBetUpDown6)
        Me.Panel1.Controls.Add(Me.InitialBetUpDown5)
        Me.Panel1.Controls.Add(Me.InitialBetUpDown4)
        Me.Panel1.Controls.Add(Me.InitialBetUpDown3)
        Me.Panel1.Controls.Add(Me.NewSession2)
        Me.Panel1.Controls.Add(Me.DeviationUpDown14)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg15)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg14)
        Me.Panel1.Controls.Add(Me.DeviationUpDown2)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg13)
        Me.Panel1.Controls.Add(Me.DeviationUpDown4)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg12)
        Me.Panel1.Controls.Add(Me.DeviationUpDown0)
        Me.Panel1.Controls.Add(Me.DeviationUpDown15)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg1)
        Me.Panel1.Controls.Add(Me.DeviationUpDown13)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg3)
        Me.Panel1.Controls.Add(Me.DeviationUpDown12)
        Me.Panel1.Controls.Add(Me.DeviationUpDown1)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg11)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg10)
        Me.Panel1.Controls.Add(Me.DeviationUpDown3)
        Me.Panel1.Controls.Add(Me.DeviationUpDown11)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg2)
        Me.Panel1.Controls.Add(Me.DeviationUpDown10)
        Me.Panel1.Controls.Add(Me.DeviationUpDown5)
        Me.Panel1.Controls.Add(Me.DeviationUpDown9)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg4)
        Me.Panel1.Controls.Add(Me.DeviationUpDown8)
        Me.Panel1.Controls.Add(Me.DeviationUpDown6)
        Me.Panel1.Controls.Add(Me.InitialBetUpDown2)
        Me.Panel1.Controls.Add(Me.DeviationUpDown7)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg5)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.InitialBetUpDown1)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg6)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg0)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg7)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg8)
        Me.Panel1.Controls.Add(Me.DeviationUpDownNeg9)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Location = New System.Drawing.Point(24, 145)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(963, 409)
        Me.Panel1.TabIndex = 3304
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(598, 70)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(17, 246)
        Me.Panel4.TabIndex = 3372
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(130, 70)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(17, 246)
        Me.Panel3.TabIndex = 3371
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.RadioButton2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton2.Location = New System.Drawing.Point(12, 367)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(434, 33)
        Me.RadioButton2.TabIndex = 3368
        Me.RadioButton2.Text = "Wager Initial Bet set for a Range until Positive Session Balance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is reache" & _
            "d, unless Session Balance decreases to a lower Range "
        Me.RadioButton2.UseCompatibleTextRendering = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.RadioButton1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton1.Location = New System.Drawing.Point(12, 330)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(347, 33)
        Me.RadioButton1.TabIndex = 3367
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Wager the set Initial Bet when Session Balance is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "within the corresponding Neg" & _
            "ative Balance Range"
        Me.RadioButton1.UseCompatibleTextRendering = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Black
        Me.Panel22.Location = New System.Drawing.Point(461, 30)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(2, 365)
        Me.Panel22.TabIndex = 3366
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Lavender
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.Location = New System.Drawing.Point(63, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(60, 17)
        Me.Label26.TabIndex = 3363
        Me.Label26.Text = "Less Than"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Lavender
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label25.Location = New System.Drawing.Point(530, 48)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(61, 17)
        Me.Label25.TabIndex = 3362
        Me.Label25.Text = "More Than"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Lavender
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Location = New System.Drawing.Point(149, 291)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(24, 17)
        Me.Label17.TabIndex = 3361
        Me.Label17.Text = "To"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Lavender
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label18.Location = New System.Drawing.Point(149, 260)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(24, 17)
        Me.Label18.TabIndex = 3360
        Me.Label18.Text = "To"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Lavender
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label19.Location = New System.Drawing.Point(149, 229)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(24, 17)
        Me.Label19.TabIndex = 3359
        Me.Label19.Text = "To"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.UseCompatibleTextRendering = True
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Lavender
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label20.Location = New System.Drawing.Point(149, 198)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(24, 17)
        Me.Label20.TabIndex = 3358
        Me.Label20.Text = "To"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Lavender
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label21.Location = New System.Drawing.Point(149, 167)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(24, 17)
        Me.Label21.TabIndex = 3357
        Me.Label21.Text = "To"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.UseCompatibleTextRendering = True
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Lavender
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label22.Location = New System.Drawing.Point(149, 136)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(24, 17)
        Me.Label22.TabIndex = 3356
        Me.Label22.Text = "To"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Lavender
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Location = New System.Drawing.Point(149, 105)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(24, 17)
        Me.Label23.TabIndex = 3355
        Me.Label23.Text = "To"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Lavender
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label24.Location = New System.Drawing.Point(149, 74)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(24, 17)
        Me.Label24.TabIndex = 3354
        Me.Label24.Text = "To"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Lavender
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Location = New System.Drawing.Point(617, 291)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(24, 17)
        Me.Label12.TabIndex = 3353
        Me.Label12.Text = "To"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Lavender
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(617, 260)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(24, 17)
        Me.Label13.TabIndex = 3352
        Me.Label13.Text = "To"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Lavender
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.Location = New System.Drawing.Point(617, 229)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(24, 17)
        Me.Label15.TabIndex = 3351
        Me.Label15.Text = "To"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Lavender
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Location = New System.Drawing.Point(617, 198)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(24, 17)
        Me.Label16.TabIndex = 3350
        Me.Label16.Text = "To"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Lavender
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(617, 167)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(24, 17)
        Me.Label7.TabIndex = 3349
        Me.Label7.Text = "To"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Lavender
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(617, 136)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(24, 17)
        Me.Label11.TabIndex = 3348
        Me.Label11.Text = "To"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lavender
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(617, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(24, 17)
        Me.Label1.TabIndex = 3347
        Me.Label1.Text = "To"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'NewSessionNeg8
        '
        Me.NewSessionNeg8.BackColor = System.Drawing.Color.White
        Me.NewSessionNeg8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSessionNeg8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSessionNeg8.Location = New System.Drawing.Point(288, 287)
        Me.NewSessionNeg8.Name = "NewSessionNeg8"
        Me.NewSessionNeg8.Size = New System.Drawing.Size(90, 26)
        Me.NewSessionNeg8.TabIndex = 3330
        Me.NewSessionNeg8.Text = "NEW SESSION"
        Me.NewSessionNeg8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewSessionNeg7
        '
        Me.NewSessionNeg7.BackColor = System.Drawing.Color.White
        Me.NewSessionNeg7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSessionNeg7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSessionNeg7.Location = New System.Drawing.Point(288, 256)
        Me.NewSessionNeg7.Name = "NewSessionNeg7"
        Me.NewSessionNeg7.Size = New System.Drawing.Size(90, 26)
        Me.NewSessionNeg7.TabIndex = 3329
        Me.NewSessionNeg7.Text = "NEW SESSION"
        Me.NewSessionNeg7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewSessionNeg6
        '
        Me.NewSessionNeg6.BackColor = System.Drawing.Color.White
        Me.NewSessionNeg6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSessionNeg6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSessionNeg6.Location = New System.Drawing.Point(288, 225)
        Me.NewSessionNeg6.Name = "NewSessionNeg6"
        Me.NewSessionNeg6.Size = New System.Drawing.Size(90, 26)
        Me.NewSessionNeg6.TabIndex = 3328
        Me.NewSessionNeg6.Text = "NEW SESSION"
        Me.NewSessionNeg6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewSessionNeg5
        '
        Me.NewSessionNeg5.BackColor = System.Drawing.Color.White
        Me.NewSessionNeg5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSessionNeg5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSessionNeg5.Location = New System.Drawing.Point(288, 194)
        Me.NewSessionNeg5.Name = "NewSessionNeg5"
        Me.NewSessionNeg5.Size = New System.Drawing.Size(90, 26)
        Me.NewSessionNeg5.TabIndex = 3327
        Me.NewSessionNeg5.Text = "NEW SESSION"
        Me.NewSessionNeg5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewSessionNeg4
        '
        Me.NewSessionNeg4.BackColor = System.Drawing.Color.White
        Me.NewSessionNeg4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSessionNeg4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSessionNeg4.Location = New System.Drawing.Point(288, 163)
        Me.NewSessionNeg4.Name = "NewSessionNeg4"
        Me.NewSessionNeg4.Size = New System.Drawing.Size(90, 26)
        Me.NewSessionNeg4.TabIndex = 3326
        Me.NewSessionNeg4.Text = "NEW SESSION"
        Me.NewSessionNeg4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewSessionNeg3
        '
        Me.NewSessionNeg3.BackColor = System.Drawing.Color.White
        Me.NewSessionNeg3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSessionNeg3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSessionNeg3.Location = New System.Drawing.Point(288, 132)
        Me.NewSessionNeg3.Name = "NewSessionNeg3"
        Me.NewSessionNeg3.Size = New System.Drawing.Size(90, 26)
        Me.NewSessionNeg3.TabIndex = 3325
        Me.NewSessionNeg3.Text = "NEW SESSION"
        Me.NewSessionNeg3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InitialBetUpDownNeg8
        '
        Me.InitialBetUpDownNeg8.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDownNeg8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDownNeg8.Enabled = False
        Me.InitialBetUpDownNeg8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDownNeg8.Location = New System.Drawing.Point(288, 287)
        Me.InitialBetUpDownNeg8.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDownNeg8.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDownNeg8.Name = "InitialBetUpDownNeg8"
        Me.InitialBetUpDownNeg8.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDownNeg8.TabIndex = 3324
        Me.InitialBetUpDownNeg8.TabStop = False
        Me.InitialBetUpDownNeg8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InitialBetUpDownNeg7
        '
        Me.InitialBetUpDownNeg7.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDownNeg7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDownNeg7.Enabled = False
        Me.InitialBetUpDownNeg7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDownNeg7.Location = New System.Drawing.Point(288, 256)
        Me.InitialBetUpDownNeg7.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDownNeg7.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDownNeg7.Name = "InitialBetUpDownNeg7"
        Me.InitialBetUpDownNeg7.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDownNeg7.TabIndex = 3323
        Me.InitialBetUpDownNeg7.TabStop = False
        Me.InitialBetUpDownNeg7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InitialBetUpDownNeg6
        '
        Me.InitialBetUpDownNeg6.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDownNeg6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDownNeg6.Enabled = False
        Me.InitialBetUpDownNeg6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDownNeg6.Location = New System.Drawing.Point(288, 225)
        Me.InitialBetUpDownNeg6.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDownNeg6.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDownNeg6.Name = "InitialBetUpDownNeg6"
        Me.InitialBetUpDownNeg6.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDownNeg6.TabIndex = 3322
        Me.InitialBetUpDownNeg6.TabStop = False
        Me.InitialBetUpDownNeg6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InitialBetUpDownNeg5
        '
        Me.InitialBetUpDownNeg5.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDownNeg5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDownNeg5.Enabled = False
        Me.InitialBetUpDownNeg5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDownNeg5.Location = New System.Drawing.Point(288, 194)
        Me.InitialBetUpDownNeg5.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDownNeg5.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDownNeg5.Name = "InitialBetUpDownNeg5"
        Me.InitialBetUpDownNeg5.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDownNeg5.TabIndex = 3321
        Me.InitialBetUpDownNeg5.TabStop = False
        Me.InitialBetUpDownNeg5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InitialBetUpDownNeg4
        '
        Me.InitialBetUpDownNeg4.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDownNeg4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDownNeg4.Enabled = False
        Me.InitialBetUpDownNeg4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDownNeg4.Location = New System.Drawing.Point(288, 163)
        Me.InitialBetUpDownNeg4.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDownNeg4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDownNeg4.Name = "InitialBetUpDownNeg4"
        Me.InitialBetUpDownNeg4.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDownNeg4.TabIndex = 3320
        Me.InitialBetUpDownNeg4.TabStop = False
        Me.InitialBetUpDownNeg4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InitialBetUpDownNeg3
        '
        Me.InitialBetUpDownNeg3.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDownNeg3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDownNeg3.Enabled = False
        Me.InitialBetUpDownNeg3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDownNeg3.Location = New System.Drawing.Point(288, 132)
        Me.InitialBetUpDownNeg3.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDownNeg3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDownNeg3.Name = "InitialBetUpDownNeg3"
        Me.InitialBetUpDownNeg3.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDownNeg3.TabIndex = 3319
        Me.InitialBetUpDownNeg3.TabStop = False
        Me.InitialBetUpDownNeg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NewSessionNeg2
        '
        Me.NewSessionNeg2.BackColor = System.Drawing.Color.White
        Me.NewSessionNeg2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSessionNeg2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSessionNeg2.Location = New System.Drawing.Point(288, 101)
        Me.NewSessionNeg2.Name = "NewSessionNeg2"
        Me.NewSessionNeg2.Size = New System.Drawing.Size(90, 26)
        Me.NewSessionNeg2.TabIndex = 3318
        Me.NewSessionNeg2.Text = "NEW SESSION"
        Me.NewSessionNeg2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InitialBetUpDownNeg2
        '
        Me.InitialBetUpDownNeg2.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDownNeg2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDownNeg2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDownNeg2.Location = New System.Drawing.Point(288, 101)
        Me.InitialBetUpDownNeg2.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDownNeg2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDownNeg2.Name = "InitialBetUpDownNeg2"
        Me.InitialBetUpDownNeg2.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDownNeg2.TabIndex = 3317
        Me.InitialBetUpDownNeg2.TabStop = False
        Me.InitialBetUpDownNeg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InitialBetUpDownNeg1
        '
        Me.InitialBetUpDownNeg1.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDownNeg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDownNeg1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDownNeg1.Location = New System.Drawing.Point(288, 70)
        Me.InitialBetUpDownNeg1.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDownNeg1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDownNeg1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.InitialBetUpDownNeg1.Name = "InitialBetUpDownNeg1"
        Me.InitialBetUpDownNeg1.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDownNeg1.TabIndex = 3316
        Me.InitialBetUpDownNeg1.TabStop = False
        Me.InitialBetUpDownNeg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InitialBetUpDownNeg1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NewSession8
        '
        Me.NewSession8.BackColor = System.Drawing.Color.White
        Me.NewSession8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSession8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSession8.Location = New System.Drawing.Point(756, 70)
        Me.NewSession8.Name = "NewSession8"
        Me.NewSession8.Size = New System.Drawing.Size(90, 26)
        Me.NewSession8.TabIndex = 3315
        Me.NewSession8.Text = "NEW SESSION"
        Me.NewSession8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewSession7
        '
        Me.NewSession7.BackColor = System.Drawing.Color.White
        Me.NewSession7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSession7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSession7.Location = New System.Drawing.Point(756, 101)
        Me.NewSession7.Name = "NewSession7"
        Me.NewSession7.Size = New System.Drawing.Size(90, 26)
        Me.NewSession7.TabIndex = 3314
        Me.NewSession7.Text = "NEW SESSION"
        Me.NewSession7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewSession6
        '
        Me.NewSession6.BackColor = System.Drawing.Color.White
        Me.NewSession6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSession6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSession6.Location = New System.Drawing.Point(756, 132)
        Me.NewSession6.Name = "NewSession6"
        Me.NewSession6.Size = New System.Drawing.Size(90, 26)
        Me.NewSession6.TabIndex = 3313
        Me.NewSession6.Text = "NEW SESSION"
        Me.NewSession6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewSession5
        '
        Me.NewSession5.BackColor = System.Drawing.Color.White
        Me.NewSession5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSession5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSession5.Location = New System.Drawing.Point(756, 163)
        Me.NewSession5.Name = "NewSession5"
        Me.NewSession5.Size = New System.Drawing.Size(90, 26)
        Me.NewSession5.TabIndex = 3312
        Me.NewSession5.Text = "NEW SESSION"
        Me.NewSession5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewSession4
        '
        Me.NewSession4.BackColor = System.Drawing.Color.White
        Me.NewSession4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSession4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSession4.Location = New System.Drawing.Point(756, 194)
        Me.NewSession4.Name = "NewSession4"
        Me.NewSession4.Size = New System.Drawing.Size(90, 26)
        Me.NewSession4.TabIndex = 3311
        Me.NewSession4.Text = "NEW SESSION"
        Me.NewSession4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewSession3
        '
        Me.NewSession3.BackColor = System.Drawing.Color.White
        Me.NewSession3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSession3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSession3.Location = New System.Drawing.Point(756, 225)
        Me.NewSession3.Name = "NewSession3"
        Me.NewSession3.Size = New System.Drawing.Size(90, 26)
        Me.NewSession3.TabIndex = 3310
        Me.NewSession3.Text = "NEW SESSION"
        Me.NewSession3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InitialBetUpDown8
        '
        Me.InitialBetUpDown8.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDown8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDown8.Enabled = False
        Me.InitialBetUpDown8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDown8.Location = New System.Drawing.Point(756, 70)
        Me.InitialBetUpDown8.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDown8.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDown8.Name = "InitialBetUpDown8"
        Me.InitialBetUpDown8.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDown8.TabIndex = 3309
        Me.InitialBetUpDown8.TabStop = False
        Me.InitialBetUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InitialBetUpDown7
        '
        Me.InitialBetUpDown7.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDown7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDown7.Enabled = False
        Me.InitialBetUpDown7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDown7.Location = New System.Drawing.Point(756, 101)
        Me.InitialBetUpDown7.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDown7.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDown7.Name = "InitialBetUpDown7"
        Me.InitialBetUpDown7.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDown7.TabIndex = 3308
        Me.InitialBetUpDown7.TabStop = False
        Me.InitialBetUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InitialBetUpDown6
        '
        Me.InitialBetUpDown6.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDown6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDown6.Enabled = False
        Me.InitialBetUpDown6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDown6.Location = New System.Drawing.Point(756, 132)
        Me.InitialBetUpDown6.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDown6.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDown6.Name = "InitialBetUpDown6"
        Me.InitialBetUpDown6.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDown6.TabIndex = 3307
        Me.InitialBetUpDown6.TabStop = False
        Me.InitialBetUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InitialBetUpDown5
        '
        Me.InitialBetUpDown5.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDown5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDown5.Enabled = False
        Me.InitialBetUpDown5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDown5.Location = New System.Drawing.Point(756, 163)
        Me.InitialBetUpDown5.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDown5.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDown5.Name = "InitialBetUpDown5"
        Me.InitialBetUpDown5.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDown5.TabIndex = 3306
        Me.InitialBetUpDown5.TabStop = False
        Me.InitialBetUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InitialBetUpDown4
        '
        Me.InitialBetUpDown4.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDown4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDown4.Enabled = False
        Me.InitialBetUpDown4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDown4.Location = New System.Drawing.Point(756, 194)
        Me.InitialBetUpDown4.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDown4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDown4.Name = "InitialBetUpDown4"
        Me.InitialBetUpDown4.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDown4.TabIndex = 3305
        Me.InitialBetUpDown4.TabStop = False
        Me.InitialBetUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InitialBetUpDown3
        '
        Me.InitialBetUpDown3.BackColor = System.Drawing.SystemColors.Window
        Me.InitialBetUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialBetUpDown3.Enabled = False
        Me.InitialBetUpDown3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialBetUpDown3.Location = New System.Drawing.Point(756, 225)
        Me.InitialBetUpDown3.Margin = New System.Windows.Forms.Padding(2)
        Me.InitialBetUpDown3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.InitialBetUpDown3.Name = "InitialBetUpDown3"
        Me.InitialBetUpDown3.Size = New System.Drawing.Size(107, 26)
        Me.InitialBetUpDown3.TabIndex = 3304
        Me.InitialBetUpDown3.TabStop = False
        Me.InitialBetUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NewSession2
        '
        Me.NewSession2.BackColor = System.Drawing.Color.White
        Me.NewSession2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSession2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSession2.Location = New System.Drawing.Point(756, 256)
        Me.NewSession2.Name = "NewSession2"
        Me.NewSession2.Size = New System.Drawing.Size(90, 26)
        Me.NewSession2.TabIndex = 3303
        Me.NewSession2.Text = "NEW SESSION"
        Me.NewSession2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RadioButton3)
        Me.Panel5.Controls.Add(Me.RadioButton4)
        Me.Panel5.Location = New System.Drawing.Point(482, 322)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(453, 82)
        Me.Panel5.TabIndex = 3306
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton3.Checked = True
        Me.RadioButton3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.RadioButton3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton3.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(347, 33)
        Me.RadioButton3.TabIndex = 3373
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Wager the set Initial Bet when Session Balance is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "within the correspondin" & _
            "g Balance Range"
        Me.RadioButton3.UseCompatibleTextRendering = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.RadioButton4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton4.Location = New System.Drawing.Point(8, 45)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(440, 33)
        Me.RadioButton4.TabIndex = 3374
        Me.RadioButton4.Text = "Wager Initial Bet set for a Range until Negative Session Balance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is reached, unl" & _
            "ess Session Balance increases to a higher Range "
        Me.RadioButton4.UseCompatibleTextRendering = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Question1HelpPanel
        '
        Me.Question1HelpPanel.BackColor = System.Drawing.Color.OrangeRed
        Me.Question1HelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Question1HelpPanel.Controls.Add(Me.Question1Close)
        Me.Question1HelpPanel.Controls.Add(Me.Question1Help)
        Me.Question1HelpPanel.Location = New System.Drawing.Point(374, 35)
        Me.Question1HelpPanel.Name = "Question1HelpPanel"
        Me.Question1HelpPanel.Size = New System.Drawing.Size(613, 195)
        Me.Question1HelpPanel.TabIndex = 3305
        Me.Question1HelpPanel.Visible = False
        '
        'Question1Close
        '
        Me.Question1Close.AutoSize = True
        Me.Question1Close.BackColor = System.Drawing.Color.OldLace
        Me.Question1Close.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question1Close.ForeColor = System.Drawing.Color.Red
        Me.Question1Close.Location = New System.Drawing.Point(553, 167)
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
        Me.Question1Help.Size = New System.Drawing.Size(604, 187)
        Me.Question1Help.TabIndex = 2726
        Me.Question1Help.Text = resources.GetString("Question1Help.Text")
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
        'Form19
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(1010, 619)
        Me.ControlBox = False
        Me.Controls.Add(Me.FinishedTip)
        Me.Controls.Add(Me.ButtonFinished)
        Me.Controls.Add(Me.Question1)
        Me.Controls.Add(Me.Question1HelpPanel)
        Me.Controls.Add(Me.ButtonGuide)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.HelpTip1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ResetTip)
        Me.Controls.Add(Me.CancelTip)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1020, 652)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1020, 652)
        Me.Name = "Form19"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blackjack Systems Analyst"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.StartBetForm19UpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankrollForm19UpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeviationUpDownNeg12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.InitialBetUpDownNeg8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDownNeg7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDownNeg6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDownNeg5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDownNeg4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDownNeg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDownNeg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDownNeg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBetUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Question1HelpPanel.ResumeLayout(False)
        Me.Question1HelpPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
