<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form18
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ButtonGuide = New System.Windows.Forms.Button()
        Me.Question1HelpPanel = New System.Windows.Forms.Panel()
        Me.Question1Close = New System.Windows.Forms.Label()
        Me.Question1Help = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Question1 = New System.Windows.Forms.Button()
        Me.HelpTip1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BankrollForm18UpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.StartBetForm18UpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.MinBetForm18UpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.MaxBetForm18UpDown = New System.Windows.Forms.NumericUpDown()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GainMultUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GainAddSubtUpDown = New System.Windows.Forms.DomainUpDown()
        Me.GainIncrementUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DeficitMultUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.DeficitAddSubtUpDown = New System.Windows.Forms.DomainUpDown()
        Me.DeficitIncrementUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.CancelTip = New System.Windows.Forms.Label()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.ResetTip = New System.Windows.Forms.Label()
        Me.ButtonFinished = New System.Windows.Forms.Button()
        Me.FinishedTip = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Question1HelpPanel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.BankrollForm18UpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartBetForm18UpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinBetForm18UpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxBetForm18UpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.GainMultUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainIncrementUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeficitMultUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeficitIncrementUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Lavender
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(14, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(520, 21)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "CALCULATED BET STRATEGY BASED ON SESSION BALANCE"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonGuide
        '
        Me.ButtonGuide.BackColor = System.Drawing.Color.LightSalmon
        Me.ButtonGuide.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.ButtonGuide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGuide.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGuide.Location = New System.Drawing.Point(923, 1)
        Me.ButtonGuide.Name = "ButtonGuide"
        Me.ButtonGuide.Size = New System.Drawing.Size(86, 24)
        Me.ButtonGuide.TabIndex = 1
        Me.ButtonGuide.TabStop = False
        Me.ButtonGuide.Text = "User Guide"
        Me.ButtonGuide.UseVisualStyleBackColor = False
        '
        'Question1HelpPanel
        '
        Me.Question1HelpPanel.BackColor = System.Drawing.Color.OrangeRed
        Me.Question1HelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Question1HelpPanel.Controls.Add(Me.Question1Close)
        Me.Question1HelpPanel.Controls.Add(Me.Question1Help)
        Me.Question1HelpPanel.Location = New System.Drawing.Point(209, 148)
        Me.Question1HelpPanel.Name = "Question1HelpPanel"
        Me.Question1HelpPanel.Size = New System.Drawing.Size(770, 168)
        Me.Question1HelpPanel.TabIndex = 2
        Me.Question1HelpPanel.Visible = False
        '
        'Question1Close
        '
        Me.Question1Close.AutoSize = True
        Me.Question1Close.BackColor = System.Drawing.Color.OldLace
        Me.Question1Close.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question1Close.ForeColor = System.Drawing.Color.Red
        Me.Question1Close.Location = New System.Drawing.Point(710, 140)
        Me.Question1Close.Name = "Question1Close"
        Me.Question1Close.Size = New System.Drawing.Size(42, 13)
        Me.Question1Close.TabIndex = 1
        Me.Question1Close.Text = "Close"
        '
        'Question1Help
        '
        Me.Question1Help.BackColor = System.Drawing.Color.OldLace
        Me.Question1Help.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question1Help.Location = New System.Drawing.Point(3, 3)
        Me.Question1Help.Name = "Question1Help"
        Me.Question1Help.Size = New System.Drawing.Size(761, 160)
        Me.Question1Help.TabIndex = 0
        Me.Question1Help.Text = "Each Initial Bet after the first hand of a Session is calculated from the SESSION PROGRESS (the Balance less the Balance at the start of the Session)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "When the Session is ahead, the SESSION PROGRESS is multiplied by the number entered, then the second amount is Added or Subtracted. When it is behind, the deficit is used the same way." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "After a push the Bet is kept; when the SESSION PROGRESS is back at 0 the START BET is wagered." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "A Calculated Bet below the MINIMUM BET becomes the MINIMUM BET or the START BET, as chosen. A Calculated Bet above the MAXIMUM BET ends the Session." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "The Loss Limit and Profit Goal boxes keep the next Bet from taking the Session past the Session Loss Limit or Profit Goal set on the main page. Round Up wins over Round Down."
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lavender
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Question1)
        Me.Panel2.Controls.Add(Me.HelpTip1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.BankrollForm18UpDown)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.StartBetForm18UpDown)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.MinBetForm18UpDown)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.MaxBetForm18UpDown)
        Me.Panel2.Location = New System.Drawing.Point(16, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(980, 104)
        Me.Panel2.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Lavender
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(365, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Set Bankroll, Start Bet, Minimum Bet, and Maximum Bet"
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
        Me.Question1.TabIndex = 1
        Me.Question1.TabStop = False
        Me.Question1.UseVisualStyleBackColor = False
        '
        'HelpTip1
        '
        Me.HelpTip1.AutoSize = True
        Me.HelpTip1.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTip1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTip1.Location = New System.Drawing.Point(407, 9)
        Me.HelpTip1.Name = "HelpTip1"
        Me.HelpTip1.Size = New System.Drawing.Size(31, 15)
        Me.HelpTip1.TabIndex = 2
        Me.HelpTip1.Text = "Help"
        Me.HelpTip1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(117, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "BANKROLL"
        Me.ToolTip1.SetToolTip(Me.Label2, "Enter the amount available for Bets at the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start of the simulation ( 100 - 100,000 )")
        '
        'BankrollForm18UpDown
        '
        Me.BankrollForm18UpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankrollForm18UpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankrollForm18UpDown.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BankrollForm18UpDown.Location = New System.Drawing.Point(107, 54)
        Me.BankrollForm18UpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.BankrollForm18UpDown.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.BankrollForm18UpDown.Name = "BankrollForm18UpDown"
        Me.BankrollForm18UpDown.Size = New System.Drawing.Size(92, 26)
        Me.BankrollForm18UpDown.TabIndex = 4
        Me.BankrollForm18UpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BankrollForm18UpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Lavender
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label37.Location = New System.Drawing.Point(316, 34)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 17)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "START BET"
        Me.ToolTip1.SetToolTip(Me.Label37, "Enter the Bet wagered on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "first hand of a session ( 1 - 10,000 )")
        '
        'StartBetForm18UpDown
        '
        Me.StartBetForm18UpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartBetForm18UpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartBetForm18UpDown.Location = New System.Drawing.Point(307, 54)
        Me.StartBetForm18UpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.StartBetForm18UpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StartBetForm18UpDown.Name = "StartBetForm18UpDown"
        Me.StartBetForm18UpDown.Size = New System.Drawing.Size(90, 26)
        Me.StartBetForm18UpDown.TabIndex = 6
        Me.StartBetForm18UpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StartBetForm18UpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Lavender
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label35.Location = New System.Drawing.Point(510, 34)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(86, 17)
        Me.Label35.TabIndex = 7
        Me.Label35.Text = "MINIMUM BET"
        Me.ToolTip1.SetToolTip(Me.Label35, "Enter the least to wager on a hand before" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "any cards are dealt ( 1 - 10,000 )")
        '
        'MinBetForm18UpDown
        '
        Me.MinBetForm18UpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MinBetForm18UpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinBetForm18UpDown.Location = New System.Drawing.Point(505, 54)
        Me.MinBetForm18UpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.MinBetForm18UpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MinBetForm18UpDown.Name = "MinBetForm18UpDown"
        Me.MinBetForm18UpDown.Size = New System.Drawing.Size(90, 26)
        Me.MinBetForm18UpDown.TabIndex = 8
        Me.MinBetForm18UpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MinBetForm18UpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Lavender
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label36.Location = New System.Drawing.Point(705, 34)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(86, 17)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "MAXIMUM BET"
        Me.ToolTip1.SetToolTip(Me.Label36, "Enter the most to wager on a hand before" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "any cards are dealt ( 1 - 100,000 )")
        '
        'MaxBetForm18UpDown
        '
        Me.MaxBetForm18UpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaxBetForm18UpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxBetForm18UpDown.Location = New System.Drawing.Point(701, 54)
        Me.MaxBetForm18UpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.MaxBetForm18UpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MaxBetForm18UpDown.Name = "MaxBetForm18UpDown"
        Me.MaxBetForm18UpDown.Size = New System.Drawing.Size(92, 26)
        Me.MaxBetForm18UpDown.TabIndex = 10
        Me.MaxBetForm18UpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaxBetForm18UpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Lavender
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label114)
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.GainMultUpDown)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.GainAddSubtUpDown)
        Me.Panel3.Controls.Add(Me.GainIncrementUpDown)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.DeficitMultUpDown)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.DeficitAddSubtUpDown)
        Me.Panel3.Controls.Add(Me.DeficitIncrementUpDown)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.RadioButton1)
        Me.Panel3.Controls.Add(Me.RadioButton2)
        Me.Panel3.Controls.Add(Me.CheckBox3)
        Me.Panel3.Controls.Add(Me.CheckBox4)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.CheckBox2)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Location = New System.Drawing.Point(16, 145)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(980, 330)
        Me.Panel3.TabIndex = 4
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Lavender
        Me.Label114.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(12, 10)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(420, 13)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "Set formulas by which Initial Bets are calculated from SESSION PROGRESS"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(11, 32)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(952, 2)
        Me.Panel9.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Lavender
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(29, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(520, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "To calculate the Initial Bet on the next hand when SESSION PROGRESS is a GAIN :"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Lavender
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(34, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(290, 19)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = " Multiply the SESSION PROGRESS by"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GainMultUpDown
        '
        Me.GainMultUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.GainMultUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainMultUpDown.DecimalPlaces = 2
        Me.GainMultUpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainMultUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.GainMultUpDown.Location = New System.Drawing.Point(329, 68)
        Me.GainMultUpDown.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.GainMultUpDown.Name = "GainMultUpDown"
        Me.GainMultUpDown.ReadOnly = True
        Me.GainMultUpDown.Size = New System.Drawing.Size(66, 26)
        Me.GainMultUpDown.TabIndex = 4
        Me.GainMultUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Lavender
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(399, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 17)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "and"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainAddSubtUpDown
        '
        Me.GainAddSubtUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.GainAddSubtUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainAddSubtUpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainAddSubtUpDown.Items.Add("Subtract")
        Me.GainAddSubtUpDown.Items.Add("Add")
        Me.GainAddSubtUpDown.Location = New System.Drawing.Point(434, 68)
        Me.GainAddSubtUpDown.Name = "GainAddSubtUpDown"
        Me.GainAddSubtUpDown.ReadOnly = True
        Me.GainAddSubtUpDown.Size = New System.Drawing.Size(107, 26)
        Me.GainAddSubtUpDown.TabIndex = 6
        Me.GainAddSubtUpDown.Text = "Add"
        Me.GainAddSubtUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GainIncrementUpDown
        '
        Me.GainIncrementUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainIncrementUpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainIncrementUpDown.Location = New System.Drawing.Point(551, 68)
        Me.GainIncrementUpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.GainIncrementUpDown.Name = "GainIncrementUpDown"
        Me.GainIncrementUpDown.Size = New System.Drawing.Size(92, 26)
        Me.GainIncrementUpDown.TabIndex = 7
        Me.GainIncrementUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainIncrementUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Lavender
        Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(29, 110)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(520, 13)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "To calculate the Initial Bet on the next hand when SESSION PROGRESS is a LOSS :"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Lavender
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(34, 138)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(290, 19)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = " Multiply the SESSION LOSS by"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeficitMultUpDown
        '
        Me.DeficitMultUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.DeficitMultUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeficitMultUpDown.DecimalPlaces = 2
        Me.DeficitMultUpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeficitMultUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.DeficitMultUpDown.Location = New System.Drawing.Point(329, 134)
        Me.DeficitMultUpDown.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.DeficitMultUpDown.Name = "DeficitMultUpDown"
        Me.DeficitMultUpDown.ReadOnly = True
        Me.DeficitMultUpDown.Size = New System.Drawing.Size(66, 26)
        Me.DeficitMultUpDown.TabIndex = 10
        Me.DeficitMultUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Lavender
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(399, 139)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(28, 17)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "and"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeficitAddSubtUpDown
        '
        Me.DeficitAddSubtUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.DeficitAddSubtUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeficitAddSubtUpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeficitAddSubtUpDown.Items.Add("Subtract")
        Me.DeficitAddSubtUpDown.Items.Add("Add")
        Me.DeficitAddSubtUpDown.Location = New System.Drawing.Point(434, 134)
        Me.DeficitAddSubtUpDown.Name = "DeficitAddSubtUpDown"
        Me.DeficitAddSubtUpDown.ReadOnly = True
        Me.DeficitAddSubtUpDown.Size = New System.Drawing.Size(107, 26)
        Me.DeficitAddSubtUpDown.TabIndex = 12
        Me.DeficitAddSubtUpDown.Text = "Add"
        Me.DeficitAddSubtUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DeficitIncrementUpDown
        '
        Me.DeficitIncrementUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeficitIncrementUpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeficitIncrementUpDown.Location = New System.Drawing.Point(551, 134)
        Me.DeficitIncrementUpDown.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.DeficitIncrementUpDown.Name = "DeficitIncrementUpDown"
        Me.DeficitIncrementUpDown.Size = New System.Drawing.Size(92, 26)
        Me.DeficitIncrementUpDown.TabIndex = 13
        Me.DeficitIncrementUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DeficitIncrementUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Location = New System.Drawing.Point(11, 176)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(952, 2)
        Me.Panel8.TabIndex = 14
        '
        'RadioButton1
        '
        Me.RadioButton1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton1.Location = New System.Drawing.Point(94, 190)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(560, 19)
        Me.RadioButton1.TabIndex = 15
        Me.RadioButton1.Text = "When Calculated Bet is less than MINIMUM BET, wager MINIMUM BET"
        '
        'RadioButton2
        '
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton2.Location = New System.Drawing.Point(94, 214)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(560, 19)
        Me.RadioButton2.TabIndex = 16
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "When Calculated Bet is less than MINIMUM BET, wager START BET"
        '
        'CheckBox3
        '
        Me.CheckBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox3.Location = New System.Drawing.Point(94, 248)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(300, 19)
        Me.CheckBox3.TabIndex = 17
        Me.CheckBox3.Text = "Round Up to a Whole Number"
        Me.ToolTip1.SetToolTip(Me.CheckBox3, "Check box to round the Calculated Bet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "up to a whole number")
        '
        'CheckBox4
        '
        Me.CheckBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox4.Location = New System.Drawing.Point(94, 272)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(300, 19)
        Me.CheckBox4.TabIndex = 18
        Me.CheckBox4.Text = "Round Down to a Whole Number"
        Me.ToolTip1.SetToolTip(Me.CheckBox4, "Check box to round the Calculated Bet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "down to a whole number")
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox1.Location = New System.Drawing.Point(430, 248)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(520, 19)
        Me.CheckBox1.TabIndex = 19
        Me.CheckBox1.Text = "Limit Bet so Session Loss Limit is not exceeded if next hand is Lost"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "Check box to limit the Calculated Bet so that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Loss Limit is not exceeded if next hand is Lost")
        '
        'CheckBox2
        '
        Me.CheckBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox2.Location = New System.Drawing.Point(430, 272)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(520, 19)
        Me.CheckBox2.TabIndex = 20
        Me.CheckBox2.Text = "Limit Bet so Session Profit Goal is not exceeded if next hand is Won"
        Me.ToolTip1.SetToolTip(Me.CheckBox2, "Check box to limit the Calculated Bet so that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Profit Goal is not exceeded if next hand is Won")
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Lavender
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(94, 302)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(860, 17)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "A Calculated Bet greater than MAXIMUM BET ends the Session; the next Session starts with the START BET."
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(34, 566)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(110, 42)
        Me.ButtonCancel.TabIndex = 5
        Me.ButtonCancel.TabStop = False
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = False
        '
        'CancelTip
        '
        Me.CancelTip.AutoSize = True
        Me.CancelTip.BackColor = System.Drawing.SystemColors.Info
        Me.CancelTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CancelTip.Location = New System.Drawing.Point(148, 591)
        Me.CancelTip.Name = "CancelTip"
        Me.CancelTip.Size = New System.Drawing.Size(119, 17)
        Me.CancelTip.TabIndex = 6
        Me.CancelTip.Text = "Discard changes (ESC)"
        Me.CancelTip.Visible = False
        '
        'ButtonReset
        '
        Me.ButtonReset.BackColor = System.Drawing.Color.Violet
        Me.ButtonReset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonReset.Location = New System.Drawing.Point(479, 578)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(60, 30)
        Me.ButtonReset.TabIndex = 7
        Me.ButtonReset.TabStop = False
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = False
        '
        'ResetTip
        '
        Me.ResetTip.AutoSize = True
        Me.ResetTip.BackColor = System.Drawing.SystemColors.Info
        Me.ResetTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResetTip.Location = New System.Drawing.Point(543, 591)
        Me.ResetTip.Name = "ResetTip"
        Me.ResetTip.Size = New System.Drawing.Size(67, 17)
        Me.ResetTip.TabIndex = 8
        Me.ResetTip.Text = "Set Defaults"
        Me.ResetTip.Visible = False
        '
        'ButtonFinished
        '
        Me.ButtonFinished.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonFinished.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFinished.Location = New System.Drawing.Point(869, 566)
        Me.ButtonFinished.Name = "ButtonFinished"
        Me.ButtonFinished.Size = New System.Drawing.Size(110, 42)
        Me.ButtonFinished.TabIndex = 9
        Me.ButtonFinished.TabStop = False
        Me.ButtonFinished.Text = "Finished"
        Me.ButtonFinished.UseVisualStyleBackColor = False
        '
        'FinishedTip
        '
        Me.FinishedTip.BackColor = System.Drawing.SystemColors.Info
        Me.FinishedTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinishedTip.Location = New System.Drawing.Point(741, 578)
        Me.FinishedTip.Name = "FinishedTip"
        Me.FinishedTip.Size = New System.Drawing.Size(124, 30)
        Me.FinishedTip.TabIndex = 10
        Me.FinishedTip.Text = "Keep changes and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set as BET STRATEGY"
        Me.FinishedTip.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 2
        Me.ToolTip1.ReshowDelay = 1
        '
        'Form18
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(1010, 619)
        Me.ControlBox = False
        Me.Controls.Add(Me.Question1HelpPanel)
        Me.Controls.Add(Me.FinishedTip)
        Me.Controls.Add(Me.ButtonFinished)
        Me.Controls.Add(Me.ResetTip)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.CancelTip)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ButtonGuide)
        Me.Controls.Add(Me.Label14)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1020, 652)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1020, 652)
        Me.Name = "Form18"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blackjack Systems Analyst"
        Me.Question1HelpPanel.ResumeLayout(False)
        Me.Question1HelpPanel.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BankrollForm18UpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartBetForm18UpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinBetForm18UpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxBetForm18UpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GainMultUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainIncrementUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeficitMultUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeficitIncrementUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ButtonGuide As System.Windows.Forms.Button
    Friend WithEvents Question1HelpPanel As System.Windows.Forms.Panel
    Friend WithEvents Question1Close As System.Windows.Forms.Label
    Friend WithEvents Question1Help As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Question1 As System.Windows.Forms.Button
    Friend WithEvents HelpTip1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BankrollForm18UpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents StartBetForm18UpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents MinBetForm18UpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents MaxBetForm18UpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GainMultUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GainAddSubtUpDown As System.Windows.Forms.DomainUpDown
    Friend WithEvents GainIncrementUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DeficitMultUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents DeficitAddSubtUpDown As System.Windows.Forms.DomainUpDown
    Friend WithEvents DeficitIncrementUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents CancelTip As System.Windows.Forms.Label
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents ResetTip As System.Windows.Forms.Label
    Friend WithEvents ButtonFinished As System.Windows.Forms.Button
    Friend WithEvents FinishedTip As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
