<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form13))
        Me.Question2HelpPanel = New System.Windows.Forms.Panel()
        Me.Question2Close = New System.Windows.Forms.Label()
        Me.Question2Help = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown7c = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.NumericUpDown62 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DomainUpDown2 = New System.Windows.Forms.DomainUpDown()
        Me.DomainUpDown1 = New System.Windows.Forms.DomainUpDown()
        Me.ButtonGuide = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ButtonFinished = New System.Windows.Forms.Button()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.Question1HelpPanel = New System.Windows.Forms.Panel()
        Me.Question1Close = New System.Windows.Forms.Label()
        Me.Question1Help = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ResetTip = New System.Windows.Forms.Label()
        Me.CancelTip = New System.Windows.Forms.Label()
        Me.FinishedTip = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Question1 = New System.Windows.Forms.Button()
        Me.Question2 = New System.Windows.Forms.Button()
        Me.HelpTip1 = New System.Windows.Forms.Label()
        Me.HelpTip2 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Underline1 = New System.Windows.Forms.Panel()
        Me.Underline4 = New System.Windows.Forms.Panel()
        Me.Underline3 = New System.Windows.Forms.Panel()
        Me.Underline2 = New System.Windows.Forms.Panel()
        Me.Underline5 = New System.Windows.Forms.Panel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.DomainUpDown4 = New System.Windows.Forms.DomainUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.DomainUpDown3 = New System.Windows.Forms.DomainUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.MaxBetTilGainCheckBox = New System.Windows.Forms.CheckBox()
        Me.MaxBetTilLossCheckBox = New System.Windows.Forms.CheckBox()
        Me.MinBetTilGainCheckBox = New System.Windows.Forms.CheckBox()
        Me.MinBetTilLossCheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Question2HelpPanel.SuspendLayout()
        CType(Me.NumericUpDown4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown7c,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown62,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown9,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Question1HelpPanel.SuspendLayout
        Me.Panel1.SuspendLayout
        Me.Panel2.SuspendLayout
        Me.Panel4.SuspendLayout
        CType(Me.NumericUpDown1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel3.SuspendLayout
        Me.Panel6.SuspendLayout
        CType(Me.NumericUpDown7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown10,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel5.SuspendLayout
        CType(Me.NumericUpDown2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown3,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Question2HelpPanel
        '
        Me.Question2HelpPanel.BackColor = System.Drawing.Color.OrangeRed
        Me.Question2HelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Question2HelpPanel.Controls.Add(Me.Question2Close)
        Me.Question2HelpPanel.Controls.Add(Me.Question2Help)
        Me.Question2HelpPanel.Location = New System.Drawing.Point(209, 148)
        Me.Question2HelpPanel.Name = "Question2HelpPanel"
        Me.Question2HelpPanel.Size = New System.Drawing.Size(770, 168)
        Me.Question2HelpPanel.TabIndex = 2738
        Me.Question2HelpPanel.Visible = false
        '
        'Question2Close
        '
        Me.Question2Close.AutoSize = true
        Me.Question2Close.BackColor = System.Drawing.Color.OldLace
        Me.Question2Close.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold  _
            Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Question2Close.ForeColor = System.Drawing.Color.Red
        Me.Question2Close.Location = New System.Drawing.Point(710, 140)
        Me.Question2Close.Name = "Question2Close"
        Me.Question2Close.Size = New System.Drawing.Size(42, 13)
        Me.Question2Close.TabIndex = 2729
        Me.Question2Close.Text = "Close"
        '
        'Question2Help
        '
        Me.Question2Help.BackColor = System.Drawing.Color.OldLace
        Me.Question2Help.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Question2Help.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Question2Help.Location = New System.Drawing.Point(3, 3)
        Me.Question2Help.Margin = New System.Windows.Forms.Padding(3)
        Me.Question2Help.Name = "Question2Help"
        Me.Question2Help.Size = New System.Drawing.Size(761, 160)
        Me.Question2Help.TabIndex = 2726
        Me.Question2Help.Text = resources.GetString("Question2Help.Text")
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.BackColor = System.Drawing.Color.Lavender
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(3, 4)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(403, 18)
        Me.Label8.TabIndex = 2399
        Me.Label8.Text = "To calculate the Initial Bet on the next hand after a Net GAIN :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = true
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.BackColor = System.Drawing.Color.Lavender
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(10, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(365, 13)
        Me.Label6.TabIndex = 2398
        Me.Label6.Text = "Set Bankroll, Start Bet, Minimum Bet, and Maximum Bet"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = true
        Me.Label38.BackColor = System.Drawing.Color.Lavender
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(3, 8)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(402, 18)
        Me.Label38.TabIndex = 2396
        Me.Label38.Text = "To calculate the Initial Bet on the next hand after a Net LOSS :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.UseCompatibleTextRendering = true
        '
        'Label114
        '
        Me.Label114.AutoSize = true
        Me.Label114.BackColor = System.Drawing.Color.Lavender
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(12, 10)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(323, 13)
        Me.Label114.TabIndex = 2394
        Me.Label114.Text = "Set formulas by which Initial Bets are calculated"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.AutoSize = true
        Me.NumericUpDown4.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown4.DecimalPlaces = 2
        Me.NumericUpDown4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown4.Location = New System.Drawing.Point(303, 30)
        Me.NumericUpDown4.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.ReadOnly = true
        Me.NumericUpDown4.Size = New System.Drawing.Size(56, 26)
        Me.NumericUpDown4.TabIndex = 10
        Me.NumericUpDown4.TabStop = false
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.AutoSize = true
        Me.NumericUpDown6.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown6.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown6.Location = New System.Drawing.Point(515, 30)
        Me.NumericUpDown6.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(92, 26)
        Me.NumericUpDown6.TabIndex = 12
        Me.NumericUpDown6.TabStop = false
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(117, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(74, 17)
        Me.Label2.TabIndex = 2385
        Me.Label2.Text = "BANKROLL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label2, "Enter the amount available for Bets at the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start of the simulation ( 100 - 100,000 )")
        Me.Label2.UseCompatibleTextRendering = true
        '
        'NumericUpDown7c
        '
        Me.NumericUpDown7c.AutoSize = true
        Me.NumericUpDown7c.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown7c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown7c.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown7c.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown7c.Location = New System.Drawing.Point(107, 54)
        Me.NumericUpDown7c.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown7c.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown7c.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown7c.Name = "NumericUpDown7c"
        Me.NumericUpDown7c.Size = New System.Drawing.Size(92, 26)
        Me.NumericUpDown7c.TabIndex = 1
        Me.NumericUpDown7c.TabStop = false
        Me.NumericUpDown7c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown7c.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Lavender
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label37.Location = New System.Drawing.Point(316, 34)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(74, 17)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "START BET"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label37, "Enter the Bet wagered on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "first hand of a session ( 1 - 10,000 )")
        Me.Label37.UseCompatibleTextRendering = true
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.AutoSize = true
        Me.NumericUpDown5.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown5.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown5.Location = New System.Drawing.Point(515, 34)
        Me.NumericUpDown5.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(92, 26)
        Me.NumericUpDown5.TabIndex = 9
        Me.NumericUpDown5.TabStop = false
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Lavender
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label36.Location = New System.Drawing.Point(705, 34)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(86, 17)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "MAXIMUM BET"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label36, "Enter the most to wager on a hand before    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "any cards are dealt ( 1 - 100,000 )")
        Me.Label36.UseCompatibleTextRendering = true
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.AutoSize = true
        Me.NumericUpDown12.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown12.DecimalPlaces = 2
        Me.NumericUpDown12.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown12.Location = New System.Drawing.Point(303, 34)
        Me.NumericUpDown12.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.ReadOnly = true
        Me.NumericUpDown12.Size = New System.Drawing.Size(56, 26)
        Me.NumericUpDown12.TabIndex = 7
        Me.NumericUpDown12.TabStop = false
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Lavender
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label35.Location = New System.Drawing.Point(510, 34)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(86, 17)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "MINIMUM BET"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label35, "Enter the least to wager on a hand before    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "any cards are dealt ( 1 - 10,000 )")
        Me.Label35.UseCompatibleTextRendering = true
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.AutoSize = true
        Me.NumericUpDown8.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown8.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown8.Location = New System.Drawing.Point(701, 54)
        Me.NumericUpDown8.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(92, 26)
        Me.NumericUpDown8.TabIndex = 4
        Me.NumericUpDown8.TabStop = false
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown8.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Lavender
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(363, 39)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(28, 17)
        Me.Label34.TabIndex = 2103
        Me.Label34.Text = "and"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label34.UseCompatibleTextRendering = true
        '
        'NumericUpDown62
        '
        Me.NumericUpDown62.AutoSize = true
        Me.NumericUpDown62.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown62.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown62.Location = New System.Drawing.Point(505, 54)
        Me.NumericUpDown62.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown62.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown62.TabIndex = 3
        Me.NumericUpDown62.TabStop = false
        Me.NumericUpDown62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown62.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.AutoSize = true
        Me.NumericUpDown9.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown9.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown9.Location = New System.Drawing.Point(307, 54)
        Me.NumericUpDown9.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown9.TabIndex = 2
        Me.NumericUpDown9.TabStop = false
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Lavender
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(363, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(28, 17)
        Me.Label7.TabIndex = 2110
        Me.Label7.Text = "and"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = true
        '
        'DomainUpDown2
        '
        Me.DomainUpDown2.AutoSize = true
        Me.DomainUpDown2.BackColor = System.Drawing.SystemColors.Window
        Me.DomainUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DomainUpDown2.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.DomainUpDown2.Items.Add("Subtract")
        Me.DomainUpDown2.Items.Add("Add")
        Me.DomainUpDown2.Location = New System.Drawing.Point(398, 30)
        Me.DomainUpDown2.Margin = New System.Windows.Forms.Padding(2)
        Me.DomainUpDown2.Name = "DomainUpDown2"
        Me.DomainUpDown2.ReadOnly = true
        Me.DomainUpDown2.Size = New System.Drawing.Size(107, 26)
        Me.DomainUpDown2.TabIndex = 11
        Me.DomainUpDown2.TabStop = false
        Me.DomainUpDown2.Text = "Subtract"
        Me.DomainUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.AutoSize = true
        Me.DomainUpDown1.BackColor = System.Drawing.SystemColors.Window
        Me.DomainUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DomainUpDown1.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.DomainUpDown1.Items.Add("Subtract")
        Me.DomainUpDown1.Items.Add("Add")
        Me.DomainUpDown1.Items.Add("Subtract")
        Me.DomainUpDown1.Items.Add("Add")
        Me.DomainUpDown1.Location = New System.Drawing.Point(398, 34)
        Me.DomainUpDown1.Margin = New System.Windows.Forms.Padding(2)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.ReadOnly = true
        Me.DomainUpDown1.Size = New System.Drawing.Size(107, 26)
        Me.DomainUpDown1.TabIndex = 8
        Me.DomainUpDown1.TabStop = false
        Me.DomainUpDown1.Text = "Add"
        Me.DomainUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonGuide
        '
        Me.ButtonGuide.BackColor = System.Drawing.Color.LightSalmon
        Me.ButtonGuide.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.ButtonGuide.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ButtonGuide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGuide.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonGuide.Location = New System.Drawing.Point(923, 1)
        Me.ButtonGuide.Name = "ButtonGuide"
        Me.ButtonGuide.Size = New System.Drawing.Size(86, 24)
        Me.ButtonGuide.TabIndex = 2916
        Me.ButtonGuide.TabStop = false
        Me.ButtonGuide.Text = "User Guide"
        Me.ButtonGuide.UseVisualStyleBackColor = false
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Lavender
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(14, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(478, 21)
        Me.Label14.TabIndex = 2917
        Me.Label14.Text = "CALCULATED BET STRATEGY BASED ON NET RESULT "
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = true
        '
        'ButtonFinished
        '
        Me.ButtonFinished.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonFinished.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonFinished.Location = New System.Drawing.Point(869, 566)
        Me.ButtonFinished.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonFinished.Name = "ButtonFinished"
        Me.ButtonFinished.Size = New System.Drawing.Size(110, 42)
        Me.ButtonFinished.TabIndex = 0
        Me.ButtonFinished.TabStop = false
        Me.ButtonFinished.Text = "Finished"
        Me.ButtonFinished.UseCompatibleTextRendering = true
        Me.ButtonFinished.UseVisualStyleBackColor = false
        '
        'ButtonReset
        '
        Me.ButtonReset.BackColor = System.Drawing.Color.Violet
        Me.ButtonReset.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.ButtonReset.Location = New System.Drawing.Point(479, 578)
        Me.ButtonReset.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(60, 30)
        Me.ButtonReset.TabIndex = 0
        Me.ButtonReset.TabStop = false
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseCompatibleTextRendering = true
        Me.ButtonReset.UseVisualStyleBackColor = false
        '
        'Question1HelpPanel
        '
        Me.Question1HelpPanel.BackColor = System.Drawing.Color.OrangeRed
        Me.Question1HelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Question1HelpPanel.Controls.Add(Me.Question1Close)
        Me.Question1HelpPanel.Controls.Add(Me.Question1Help)
        Me.Question1HelpPanel.Location = New System.Drawing.Point(529, -1)
        Me.Question1HelpPanel.Name = "Question1HelpPanel"
        Me.Question1HelpPanel.Size = New System.Drawing.Size(450, 104)
        Me.Question1HelpPanel.TabIndex = 2741
        Me.Question1HelpPanel.Visible = false
        '
        'Question1Close
        '
        Me.Question1Close.AutoSize = true
        Me.Question1Close.BackColor = System.Drawing.Color.OldLace
        Me.Question1Close.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold  _
            Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Question1Close.ForeColor = System.Drawing.Color.Red
        Me.Question1Close.Location = New System.Drawing.Point(392, 77)
        Me.Question1Close.Name = "Question1Close"
        Me.Question1Close.Size = New System.Drawing.Size(42, 13)
        Me.Question1Close.TabIndex = 2729
        Me.Question1Close.Text = "Close"
        '
        'Question1Help
        '
        Me.Question1Help.BackColor = System.Drawing.Color.OldLace
        Me.Question1Help.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Question1Help.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Question1Help.Location = New System.Drawing.Point(3, 3)
        Me.Question1Help.Margin = New System.Windows.Forms.Padding(3)
        Me.Question1Help.Name = "Question1Help"
        Me.Question1Help.Size = New System.Drawing.Size(441, 96)
        Me.Question1Help.TabIndex = 2726
        Me.Question1Help.Text = resources.GetString("Question1Help.Text")
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(34, 566)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(110, 42)
        Me.ButtonCancel.TabIndex = 0
        Me.ButtonCancel.TabStop = false
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseCompatibleTextRendering = true
        Me.ButtonCancel.UseVisualStyleBackColor = false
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
        Me.ResetTip.TabIndex = 2726
        Me.ResetTip.Text = "Set Defaults"
        Me.ResetTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResetTip.Visible = false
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
        Me.CancelTip.TabIndex = 2951
        Me.CancelTip.Text = "Discard changes (ESC)"
        Me.CancelTip.Visible = false
        '
        'FinishedTip
        '
        Me.FinishedTip.BackColor = System.Drawing.SystemColors.Info
        Me.FinishedTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinishedTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.FinishedTip.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FinishedTip.Location = New System.Drawing.Point(741, 578)
        Me.FinishedTip.Name = "FinishedTip"
        Me.FinishedTip.Size = New System.Drawing.Size(124, 30)
        Me.FinishedTip.TabIndex = 2950
        Me.FinishedTip.Text = "Keep changes and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set as BET STRATEGY"
        Me.FinishedTip.Visible = false
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = true
        Me.CheckBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(467, 261)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(417, 19)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.TabStop = false
        Me.CheckBox1.Text = "Limit Bet so Session Loss Limit is not exceeded on a Net LOSS"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "Check box to limit the Calculated Bet after a Loss so" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that Loss Limit is not exceeded if next hand is Lost")
        Me.CheckBox1.UseCompatibleTextRendering = true
        Me.CheckBox1.UseVisualStyleBackColor = true
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = true
        Me.CheckBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.Location = New System.Drawing.Point(467, 288)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(422, 19)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.TabStop = false
        Me.CheckBox2.Text = "Limit Bet so Session Profit Goal is not exceeded on a Net GAIN"
        Me.ToolTip1.SetToolTip(Me.CheckBox2, "Check box to limit the Calculated Bet after a Gain so" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that Profit Goal is not exceeded if next hand is Won")
        Me.CheckBox2.UseCompatibleTextRendering = true
        Me.CheckBox2.UseVisualStyleBackColor = true
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = true
        Me.CheckBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox3.Location = New System.Drawing.Point(94, 261)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(212, 19)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.TabStop = false
        Me.CheckBox3.Text = "Round Up to a Whole Number"
        Me.ToolTip1.SetToolTip(Me.CheckBox3, "Check box to round the Calculated Bet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after a Loss or Gain up to a whole number")
        Me.CheckBox3.UseCompatibleTextRendering = true
        Me.CheckBox3.UseVisualStyleBackColor = true
        '
        'Question1
        '
        Me.Question1.BackColor = System.Drawing.Color.Transparent
        Me.Question1.BackgroundImage = Global.Blackjack_Analyst.My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.Question1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Question1.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.Question1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Question1.Location = New System.Drawing.Point(380, 3)
        Me.Question1.Name = "Question1"
        Me.Question1.Size = New System.Drawing.Size(20, 20)
        Me.Question1.TabIndex = 3244
        Me.Question1.TabStop = false
        Me.Question1.UseVisualStyleBackColor = false
        '
        'Question2
        '
        Me.Question2.BackColor = System.Drawing.Color.Transparent
        Me.Question2.BackgroundImage = Global.Blackjack_Analyst.My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.Question2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Question2.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.Question2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Question2.Location = New System.Drawing.Point(339, 3)
        Me.Question2.Name = "Question2"
        Me.Question2.Size = New System.Drawing.Size(20, 20)
        Me.Question2.TabIndex = 3245
        Me.Question2.TabStop = false
        Me.Question2.UseVisualStyleBackColor = false
        '
        'HelpTip1
        '
        Me.HelpTip1.AutoSize = true
        Me.HelpTip1.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTip1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTip1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTip1.Location = New System.Drawing.Point(407, 9)
        Me.HelpTip1.Name = "HelpTip1"
        Me.HelpTip1.Size = New System.Drawing.Size(31, 15)
        Me.HelpTip1.TabIndex = 3246
        Me.HelpTip1.Text = "Help"
        Me.HelpTip1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTip1.Visible = false
        '
        'HelpTip2
        '
        Me.HelpTip2.AutoSize = true
        Me.HelpTip2.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTip2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTip2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTip2.Location = New System.Drawing.Point(364, 11)
        Me.HelpTip2.Name = "HelpTip2"
        Me.HelpTip2.Size = New System.Drawing.Size(31, 15)
        Me.HelpTip2.TabIndex = 3247
        Me.HelpTip2.Text = "Help"
        Me.HelpTip2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTip2.Visible = false
        '
        'RadioButton3
        '
        Me.RadioButton3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton3.Location = New System.Drawing.Point(148, 42)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(109, 18)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.Text = "D’Alembert"
        Me.RadioButton3.UseCompatibleTextRendering = true
        Me.RadioButton3.UseVisualStyleBackColor = true
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(503, 42)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(75, 18)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.Text = "Paroli"
        Me.RadioButton2.UseCompatibleTextRendering = true
        Me.RadioButton2.UseVisualStyleBackColor = true
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Underline1)
        Me.Panel1.Controls.Add(Me.Underline4)
        Me.Panel1.Controls.Add(Me.Underline3)
        Me.Panel1.Controls.Add(Me.Underline2)
        Me.Panel1.Controls.Add(Me.Underline5)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.RadioButton5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Location = New System.Drawing.Point(16, 33)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(980, 84)
        Me.Panel1.TabIndex = 3251
        '
        'Underline1
        '
        Me.Underline1.BackColor = System.Drawing.Color.Black
        Me.Underline1.Location = New System.Drawing.Point(408, 59)
        Me.Underline1.Name = "Underline1"
        Me.Underline1.Size = New System.Drawing.Size(67, 2)
        Me.Underline1.TabIndex = 3366
        Me.Underline1.Visible = false
        '
        'Underline4
        '
        Me.Underline4.BackColor = System.Drawing.Color.Black
        Me.Underline4.Location = New System.Drawing.Point(279, 59)
        Me.Underline4.Name = "Underline4"
        Me.Underline4.Size = New System.Drawing.Size(85, 2)
        Me.Underline4.TabIndex = 3365
        Me.Underline4.Visible = false
        '
        'Underline3
        '
        Me.Underline3.BackColor = System.Drawing.Color.Black
        Me.Underline3.Location = New System.Drawing.Point(165, 59)
        Me.Underline3.Name = "Underline3"
        Me.Underline3.Size = New System.Drawing.Size(72, 2)
        Me.Underline3.TabIndex = 3364
        Me.Underline3.Visible = false
        '
        'Underline2
        '
        Me.Underline2.BackColor = System.Drawing.Color.Black
        Me.Underline2.Location = New System.Drawing.Point(521, 59)
        Me.Underline2.Name = "Underline2"
        Me.Underline2.Size = New System.Drawing.Size(37, 2)
        Me.Underline2.TabIndex = 3363
        Me.Underline2.Visible = false
        '
        'Underline5
        '
        Me.Underline5.BackColor = System.Drawing.Color.Black
        Me.Underline5.Location = New System.Drawing.Point(50, 59)
        Me.Underline5.Name = "Underline5"
        Me.Underline5.Size = New System.Drawing.Size(70, 2)
        Me.Underline5.TabIndex = 3362
        Me.Underline5.Visible = false
        '
        'RadioButton1
        '
        Me.RadioButton1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(392, 42)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(104, 18)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "Martingale"
        Me.RadioButton1.UseCompatibleTextRendering = true
        Me.RadioButton1.UseVisualStyleBackColor = true
        '
        'RadioButton4
        '
        Me.RadioButton4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton4.Location = New System.Drawing.Point(262, 42)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(131, 18)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.Text = "Oscar's Grind"
        Me.RadioButton4.UseCompatibleTextRendering = true
        Me.RadioButton4.UseVisualStyleBackColor = true
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(603, -1)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(376, 84)
        Me.Label15.TabIndex = 3258
        Me.Label15.Text = "User Setup:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configure your own Betting System"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(603, -1)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(376, 84)
        Me.Label11.TabIndex = 3256
        Me.Label11.Text = "Paroli Betting System:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wager the START BET on the first hand." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double the Initial Bet after" &
    " a Gain. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wager the START BET after any Loss."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(603, -1)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(376, 84)
        Me.Label13.TabIndex = 3257
        Me.Label13.Text = "Martingale Betting System:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wager the START BET on the first hand." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double the Initial Bet after" &
    " a Loss. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wager the START BET after any Gain."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.BackColor = System.Drawing.Color.Lavender
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(11, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(262, 13)
        Me.Label1.TabIndex = 2395
        Me.Label1.Text = "Select a Basic Betting System to Set Up"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton5
        '
        Me.RadioButton5.Checked = true
        Me.RadioButton5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton5.Location = New System.Drawing.Point(34, 42)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(107, 18)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.TabStop = true
        Me.RadioButton5.Text = "User Setup"
        Me.RadioButton5.UseCompatibleTextRendering = true
        Me.RadioButton5.UseVisualStyleBackColor = true
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(603, -1)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(376, 84)
        Me.Label4.TabIndex = 3255
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(603, -1)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(376, 84)
        Me.Label10.TabIndex = 3254
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lavender
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Question1)
        Me.Panel2.Controls.Add(Me.NumericUpDown7c)
        Me.Panel2.Controls.Add(Me.HelpTip1)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.NumericUpDown8)
        Me.Panel2.Controls.Add(Me.NumericUpDown62)
        Me.Panel2.Controls.Add(Me.NumericUpDown9)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(16, 125)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(980, 104)
        Me.Panel2.TabIndex = 3252
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.NumericUpDown1)
        Me.Panel4.Location = New System.Drawing.Point(504, 49)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(95, 35)
        Me.Panel4.TabIndex = 3247
        Me.Panel4.Visible = false
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.AutoSize = true
        Me.NumericUpDown1.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Enabled = false
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(1, 5)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown1.TabIndex = 0
        Me.NumericUpDown1.TabStop = false
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Lavender
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Question2HelpPanel)
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Controls.Add(Me.Question1HelpPanel)
        Me.Panel3.Controls.Add(Me.CheckBox4)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Question2)
        Me.Panel3.Controls.Add(Me.CheckBox3)
        Me.Panel3.Controls.Add(Me.CheckBox2)
        Me.Panel3.Controls.Add(Me.HelpTip2)
        Me.Panel3.Controls.Add(Me.Label114)
        Me.Panel3.Controls.Add(Me.MaxBetTilGainCheckBox)
        Me.Panel3.Controls.Add(Me.MaxBetTilLossCheckBox)
        Me.Panel3.Controls.Add(Me.MinBetTilGainCheckBox)
        Me.Panel3.Controls.Add(Me.MinBetTilLossCheckBox)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Location = New System.Drawing.Point(16, 238)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(980, 317)
        Me.Panel3.TabIndex = 3253
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(11, 250)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(952, 2)
        Me.Panel7.TabIndex = 3363
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = true
        Me.CheckBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox4.Location = New System.Drawing.Point(94, 288)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(231, 19)
        Me.CheckBox4.TabIndex = 3260
        Me.CheckBox4.TabStop = false
        Me.CheckBox4.Text = "Round Down to a Whole Number"
        Me.ToolTip1.SetToolTip(Me.CheckBox4, "Check box to round the Calculated Bet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after a Loss or Gain down to a whole number")
        Me.CheckBox4.UseCompatibleTextRendering = true
        Me.CheckBox4.UseVisualStyleBackColor = true
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.DomainUpDown4)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.NumericUpDown7)
        Me.Panel6.Controls.Add(Me.NumericUpDown10)
        Me.Panel6.Controls.Add(Me.RadioButton9)
        Me.Panel6.Controls.Add(Me.RadioButton8)
        Me.Panel6.Controls.Add(Me.DomainUpDown2)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.NumericUpDown4)
        Me.Panel6.Controls.Add(Me.NumericUpDown6)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Location = New System.Drawing.Point(26, 149)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(624, 99)
        Me.Panel6.TabIndex = 3259
        '
        'DomainUpDown4
        '
        Me.DomainUpDown4.AutoSize = true
        Me.DomainUpDown4.BackColor = System.Drawing.SystemColors.Window
        Me.DomainUpDown4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DomainUpDown4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.DomainUpDown4.ForeColor = System.Drawing.Color.Transparent
        Me.DomainUpDown4.Items.Add("Subtract")
        Me.DomainUpDown4.Items.Add("Add")
        Me.DomainUpDown4.Location = New System.Drawing.Point(398, 66)
        Me.DomainUpDown4.Margin = New System.Windows.Forms.Padding(2)
        Me.DomainUpDown4.Name = "DomainUpDown4"
        Me.DomainUpDown4.ReadOnly = true
        Me.DomainUpDown4.Size = New System.Drawing.Size(107, 26)
        Me.DomainUpDown4.TabIndex = 3259
        Me.DomainUpDown4.TabStop = false
        Me.DomainUpDown4.Text = "Subtract"
        Me.DomainUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Lavender
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(363, 71)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(28, 17)
        Me.Label21.TabIndex = 3261
        Me.Label21.Text = "and"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.UseCompatibleTextRendering = true
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.AutoSize = true
        Me.NumericUpDown7.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown7.DecimalPlaces = 2
        Me.NumericUpDown7.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown7.ForeColor = System.Drawing.Color.Transparent
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown7.Location = New System.Drawing.Point(303, 66)
        Me.NumericUpDown7.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.ReadOnly = true
        Me.NumericUpDown7.Size = New System.Drawing.Size(56, 26)
        Me.NumericUpDown7.TabIndex = 3258
        Me.NumericUpDown7.TabStop = false
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.AutoSize = true
        Me.NumericUpDown10.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown10.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown10.ForeColor = System.Drawing.Color.Transparent
        Me.NumericUpDown10.Location = New System.Drawing.Point(515, 66)
        Me.NumericUpDown10.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(92, 26)
        Me.NumericUpDown10.TabIndex = 3260
        Me.NumericUpDown10.TabStop = false
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = true
        Me.RadioButton9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton9.Location = New System.Drawing.Point(8, 69)
        Me.RadioButton9.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(274, 19)
        Me.RadioButton9.TabIndex = 3257
        Me.RadioButton9.Text = " Multiply Net GAIN on previous hand by"
        Me.RadioButton9.UseCompatibleTextRendering = true
        Me.RadioButton9.UseVisualStyleBackColor = true
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = true
        Me.RadioButton8.Checked = true
        Me.RadioButton8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton8.Location = New System.Drawing.Point(8, 33)
        Me.RadioButton8.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(294, 19)
        Me.RadioButton8.TabIndex = 3256
        Me.RadioButton8.TabStop = true
        Me.RadioButton8.Text = " Multiply INITIAL BET on previous hand by"
        Me.RadioButton8.UseCompatibleTextRendering = true
        Me.RadioButton8.UseVisualStyleBackColor = true
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.DomainUpDown3)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.NumericUpDown2)
        Me.Panel5.Controls.Add(Me.NumericUpDown3)
        Me.Panel5.Controls.Add(Me.RadioButton6)
        Me.Panel5.Controls.Add(Me.DomainUpDown1)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Controls.Add(Me.NumericUpDown5)
        Me.Panel5.Controls.Add(Me.RadioButton7)
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Controls.Add(Me.NumericUpDown12)
        Me.Panel5.Location = New System.Drawing.Point(26, 35)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(624, 102)
        Me.Panel5.TabIndex = 3258
        '
        'DomainUpDown3
        '
        Me.DomainUpDown3.AutoSize = true
        Me.DomainUpDown3.BackColor = System.Drawing.SystemColors.Window
        Me.DomainUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DomainUpDown3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.DomainUpDown3.ForeColor = System.Drawing.Color.Transparent
        Me.DomainUpDown3.Items.Add("Subtract")
        Me.DomainUpDown3.Items.Add("Add")
        Me.DomainUpDown3.Items.Add("Subtract")
        Me.DomainUpDown3.Items.Add("Add")
        Me.DomainUpDown3.Location = New System.Drawing.Point(398, 70)
        Me.DomainUpDown3.Margin = New System.Windows.Forms.Padding(2)
        Me.DomainUpDown3.Name = "DomainUpDown3"
        Me.DomainUpDown3.ReadOnly = true
        Me.DomainUpDown3.Size = New System.Drawing.Size(107, 26)
        Me.DomainUpDown3.TabIndex = 3256
        Me.DomainUpDown3.TabStop = false
        Me.DomainUpDown3.Text = "Add"
        Me.DomainUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Lavender
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(363, 75)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(28, 17)
        Me.Label20.TabIndex = 3258
        Me.Label20.Text = "and"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label20.UseCompatibleTextRendering = true
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.AutoSize = true
        Me.NumericUpDown2.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Transparent
        Me.NumericUpDown2.Location = New System.Drawing.Point(515, 70)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(92, 26)
        Me.NumericUpDown2.TabIndex = 3257
        Me.NumericUpDown2.TabStop = false
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.AutoSize = true
        Me.NumericUpDown3.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown3.DecimalPlaces = 2
        Me.NumericUpDown3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.Transparent
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown3.Location = New System.Drawing.Point(303, 70)
        Me.NumericUpDown3.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.ReadOnly = true
        Me.NumericUpDown3.Size = New System.Drawing.Size(56, 26)
        Me.NumericUpDown3.TabIndex = 3255
        Me.NumericUpDown3.TabStop = false
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = true
        Me.RadioButton6.Checked = true
        Me.RadioButton6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton6.Location = New System.Drawing.Point(8, 37)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(294, 19)
        Me.RadioButton6.TabIndex = 3252
        Me.RadioButton6.TabStop = true
        Me.RadioButton6.Text = " Multiply INITIAL BET on previous hand by"
        Me.RadioButton6.UseCompatibleTextRendering = true
        Me.RadioButton6.UseVisualStyleBackColor = true
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = true
        Me.RadioButton7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton7.Location = New System.Drawing.Point(8, 73)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(273, 19)
        Me.RadioButton7.TabIndex = 3253
        Me.RadioButton7.Text = " Multiply Net LOSS on previous hand by"
        Me.RadioButton7.UseCompatibleTextRendering = true
        Me.RadioButton7.UseVisualStyleBackColor = true
        '
        'MaxBetTilGainCheckBox
        '
        Me.MaxBetTilGainCheckBox.AutoSize = true
        Me.MaxBetTilGainCheckBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MaxBetTilGainCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaxBetTilGainCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaxBetTilGainCheckBox.Location = New System.Drawing.Point(678, 40)
        Me.MaxBetTilGainCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.MaxBetTilGainCheckBox.Name = "MaxBetTilGainCheckBox"
        Me.MaxBetTilGainCheckBox.Size = New System.Drawing.Size(300, 46)
        Me.MaxBetTilGainCheckBox.TabIndex = 3364
        Me.MaxBetTilGainCheckBox.TabStop = false
        Me.MaxBetTilGainCheckBox.Text = "When Calculated Bet after LOSS is greater"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"than MAXIMUM BET, continue to wager"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"MAXIMUM BET until Net GAIN occurs"
        Me.ToolTip1.SetToolTip(Me.MaxBetTilGainCheckBox, "If the Calculated Bet exceeds the MAXIMUM BET"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"check box to wager MAXIMUM BET until a Net Gain"& _ 
        " occurs."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Otherwise Initial Bet on next hand is START BET.")
        Me.MaxBetTilGainCheckBox.UseCompatibleTextRendering = true
        Me.MaxBetTilGainCheckBox.UseVisualStyleBackColor = true
        '
        'MaxBetTilLossCheckBox
        '
        Me.MaxBetTilLossCheckBox.AutoSize = true
        Me.MaxBetTilLossCheckBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MaxBetTilLossCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaxBetTilLossCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaxBetTilLossCheckBox.Location = New System.Drawing.Point(678, 148)
        Me.MaxBetTilLossCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.MaxBetTilLossCheckBox.Name = "MaxBetTilLossCheckBox"
        Me.MaxBetTilLossCheckBox.Size = New System.Drawing.Size(301, 46)
        Me.MaxBetTilLossCheckBox.TabIndex = 3365
        Me.MaxBetTilLossCheckBox.TabStop = false
        Me.MaxBetTilLossCheckBox.Text = "When Calculated Bet after GAIN is greater"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"than MAXIMUM BET, continue to wager"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"MAXIMUM BET until Net LOSS occurs"
        Me.ToolTip1.SetToolTip(Me.MaxBetTilLossCheckBox, "If the Calculated Bet exceeds the MAXIMUM BET"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"check box to wager MAXIMUM BET until a Net Loss o"& _ 
        "ccurs."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Otherwise Initial Bet on next hand is START BET.")
        Me.MaxBetTilLossCheckBox.UseCompatibleTextRendering = true
        Me.MaxBetTilLossCheckBox.UseVisualStyleBackColor = true
        '
        'MinBetTilGainCheckBox
        '
        Me.MinBetTilGainCheckBox.AutoSize = true
        Me.MinBetTilGainCheckBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MinBetTilGainCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MinBetTilGainCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MinBetTilGainCheckBox.Location = New System.Drawing.Point(678, 90)
        Me.MinBetTilGainCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.MinBetTilGainCheckBox.Name = "MinBetTilGainCheckBox"
        Me.MinBetTilGainCheckBox.Size = New System.Drawing.Size(279, 46)
        Me.MinBetTilGainCheckBox.TabIndex = 3367
        Me.MinBetTilGainCheckBox.TabStop = false
        Me.MinBetTilGainCheckBox.Text = "When Calculated Bet after LOSS is less"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"than MINIMUM BET, continue to wager"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"MINIMUM BET until Net GAIN occurs"
        Me.ToolTip1.SetToolTip(Me.MinBetTilGainCheckBox, "If the Calculated Bet is less than MINIMUM BET"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"check box to wager MINIMUM BET until a Net Gain"& _ 
        " occurs."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Otherwise Initial Bet on next hand is START BET.")
        Me.MinBetTilGainCheckBox.UseCompatibleTextRendering = true
        Me.MinBetTilGainCheckBox.UseVisualStyleBackColor = true
        '
        'MinBetTilLossCheckBox
        '
        Me.MinBetTilLossCheckBox.AutoSize = true
        Me.MinBetTilLossCheckBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MinBetTilLossCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MinBetTilLossCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MinBetTilLossCheckBox.Location = New System.Drawing.Point(678, 199)
        Me.MinBetTilLossCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.MinBetTilLossCheckBox.Name = "MinBetTilLossCheckBox"
        Me.MinBetTilLossCheckBox.Size = New System.Drawing.Size(279, 46)
        Me.MinBetTilLossCheckBox.TabIndex = 3368
        Me.MinBetTilLossCheckBox.TabStop = false
        Me.MinBetTilLossCheckBox.Text = "When Calculated Bet after GAIN is less"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"than MINIMUM BET, continue to wager"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"MINIMUM BET until Net LOSS occurs"
        Me.ToolTip1.SetToolTip(Me.MinBetTilLossCheckBox, "If the Calculated Bet is less than the MINIMUM BET"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"check box to wager MINIMUM BET until a Net Loss"& _ 
        " occurs."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Otherwise Initial Bet on next hand is START BET.")
        Me.MinBetTilLossCheckBox.UseCompatibleTextRendering = true
        Me.MinBetTilLossCheckBox.UseVisualStyleBackColor = true
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Location = New System.Drawing.Point(11, 141)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(952, 2)
        Me.Panel8.TabIndex = 3369
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(11, 32)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(952, 2)
        Me.Panel9.TabIndex = 3371
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 5
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ToolTip1.InitialDelay = 2
        Me.ToolTip1.ReshowDelay = 1
        Me.ToolTip1.UseAnimation = false
        Me.ToolTip1.UseFading = false
        '
        'Form13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(1010, 619)
        Me.ControlBox = false
        Me.Controls.Add(Me.FinishedTip)
        Me.Controls.Add(Me.ButtonFinished)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ResetTip)
        Me.Controls.Add(Me.CancelTip)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ButtonGuide)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = false
        Me.MaximumSize = New System.Drawing.Size(1020, 652)
        Me.MinimizeBox = false
        Me.MinimumSize = New System.Drawing.Size(1020, 652)
        Me.Name = "Form13"
        Me.ShowIcon = false
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blackjack Systems Analyst"
        Me.Question2HelpPanel.ResumeLayout(false)
        Me.Question2HelpPanel.PerformLayout
        CType(Me.NumericUpDown4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown7c,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown62,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown9,System.ComponentModel.ISupportInitialize).EndInit
        Me.Question1HelpPanel.ResumeLayout(false)
        Me.Question1HelpPanel.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        Me.Panel4.ResumeLayout(false)
        Me.Panel4.PerformLayout
        CType(Me.NumericUpDown1,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel3.ResumeLayout(false)
        Me.Panel3.PerformLayout
        Me.Panel6.ResumeLayout(false)
        Me.Panel6.PerformLayout
        CType(Me.NumericUpDown7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown10,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel5.ResumeLayout(false)
        Me.Panel5.PerformLayout
        CType(Me.NumericUpDown2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown3,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

    End Sub
End Class
