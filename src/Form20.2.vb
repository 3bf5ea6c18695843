Partial Public Class Form20
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'Label44
        '
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(107, 18)
        Me.Label44.TabIndex = 3650
        Me.Label44.Text = "On Initial Bet  >"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label44.UseCompatibleTextRendering = True
        '
        'NoSplitDuringLossesCheckBox
        '
        Me.NoSplitDuringLossesCheckBox.AutoSize = True
        Me.NoSplitDuringLossesCheckBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.NoSplitDuringLossesCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NoSplitDuringLossesCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NoSplitDuringLossesCheckBox.Location = New System.Drawing.Point(6, 73)
        Me.NoSplitDuringLossesCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NoSplitDuringLossesCheckBox.Name = "NoSplitDuringLossesCheckBox"
        Me.NoSplitDuringLossesCheckBox.Size = New System.Drawing.Size(126, 19)
        Me.NoSplitDuringLossesCheckBox.TabIndex = 3648
        Me.NoSplitDuringLossesCheckBox.TabStop = False
        Me.NoSplitDuringLossesCheckBox.Text = "No SPLIT PAIRS"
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
        Me.BetNoSplitDuringLosses.Location = New System.Drawing.Point(131, 92)
        Me.BetNoSplitDuringLosses.Margin = New System.Windows.Forms.Padding(2)
        Me.BetNoSplitDuringLosses.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.BetNoSplitDuringLosses.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BetNoSplitDuringLosses.Name = "BetNoSplitDuringLosses"
        Me.BetNoSplitDuringLosses.Size = New System.Drawing.Size(65, 22)
        Me.BetNoSplitDuringLosses.TabIndex = 3649
        Me.BetNoSplitDuringLosses.TabStop = False
        Me.BetNoSplitDuringLosses.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetNoSplitDuringLosses.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Lavender
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label46.Location = New System.Drawing.Point(21, 46)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(107, 18)
        Me.Label46.TabIndex = 3647
        Me.Label46.Text = "On Initial Bet  >"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label46.UseCompatibleTextRendering = True
        '
        'NoDDduringLossesCheckBox
        '
        Me.NoDDduringLossesCheckBox.AutoSize = True
        Me.NoDDduringLossesCheckBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.NoDDduringLossesCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NoDDduringLossesCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NoDDduringLossesCheckBox.Location = New System.Drawing.Point(6, 26)
        Me.NoDDduringLossesCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NoDDduringLossesCheckBox.Name = "NoDDduringLossesCheckBox"
        Me.NoDDduringLossesCheckBox.Size = New System.Drawing.Size(142, 19)
        Me.NoDDduringLossesCheckBox.TabIndex = 3640
        Me.NoDDduringLossesCheckBox.TabStop = False
        Me.NoDDduringLossesCheckBox.Text = "No DOUBLE DOWN"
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
        Me.BetNoDDduringLosses.Location = New System.Drawing.Point(131, 45)
        Me.BetNoDDduringLosses.Margin = New System.Windows.Forms.Padding(2)
        Me.BetNoDDduringLosses.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.BetNoDDduringLosses.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BetNoDDduringLosses.Name = "BetNoDDduringLosses"
        Me.BetNoDDduringLosses.Size = New System.Drawing.Size(65, 22)
        Me.BetNoDDduringLosses.TabIndex = 3641
        Me.BetNoDDduringLosses.TabStop = False
        Me.BetNoDDduringLosses.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetNoDDduringLosses.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label45)
        Me.Panel8.Controls.Add(Me.Label40)
        Me.Panel8.Controls.Add(Me.NoSplitDuringGainsCheckBox)
        Me.Panel8.Controls.Add(Me.BetNoSplitDuringGains)
        Me.Panel8.Controls.Add(Me.Label43)
        Me.Panel8.Controls.Add(Me.NoDDduringGainsCheckBox)
        Me.Panel8.Controls.Add(Me.BetNoDDduringGains)
        Me.Panel8.Location = New System.Drawing.Point(393, 362)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(202, 119)
        Me.Panel8.TabIndex = 3642
        Me.Panel8.Visible = False
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Lavender
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label45.ForeColor = System.Drawing.Color.Crimson
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.Location = New System.Drawing.Point(4, 4)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(144, 17)
        Me.Label45.TabIndex = 3651
        Me.Label45.Text = "DURING GAIN RUNS :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.UseCompatibleTextRendering = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Lavender
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label40.Location = New System.Drawing.Point(21, 93)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(107, 18)
        Me.Label40.TabIndex = 3650
        Me.Label40.Text = "On Initial Bet  >"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label40.UseCompatibleTextRendering = True
        '
        'NoSplitDuringGainsCheckBox
        '
        Me.NoSplitDuringGainsCheckBox.AutoSize = True
        Me.NoSplitDuringGainsCheckBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.NoSplitDuringGainsCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NoSplitDuringGainsCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NoSplitDuringGainsCheckBox.Location = New System.Drawing.Point(6, 73)
        Me.NoSplitDuringGainsCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NoSplitDuringGainsCheckBox.Name = "NoSplitDuringGainsCheckBox"
        Me.NoSplitDuringGainsCheckBox.Size = New System.Drawing.Size(126, 19)
        Me.NoSplitDuringGainsCheckBox.TabIndex = 3648
        Me.NoSplitDuringGainsCheckBox.TabStop = False
        Me.NoSplitDuringGainsCheckBox.Text = "No SPLIT PAIRS"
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
        Me.BetNoSplitDuringGains.Location = New System.Drawing.Point(131, 92)
        Me.BetNoSplitDuringGains.Margin = New System.Windows.Forms.Padding(2)
        Me.BetNoSplitDuringGains.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.BetNoSplitDuringGains.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BetNoSplitDuringGains.Name = "BetNoSplitDuringGains"
        Me.BetNoSplitDuringGains.Size = New System.Drawing.Size(65, 22)
        Me.BetNoSplitDuringGains.TabIndex = 3649
        Me.BetNoSplitDuringGains.TabStop = False
        Me.BetNoSplitDuringGains.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetNoSplitDuringGains.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Lavender
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label43.Location = New System.Drawing.Point(21, 46)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(107, 18)
        Me.Label43.TabIndex = 3647
        Me.Label43.Text = "On Initial Bet  >"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label43.UseCompatibleTextRendering = True
        '
        'NoDDduringGainsCheckBox
        '
        Me.NoDDduringGainsCheckBox.AutoSize = True
        Me.NoDDduringGainsCheckBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.NoDDduringGainsCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NoDDduringGainsCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NoDDduringGainsCheckBox.Location = New System.Drawing.Point(6, 26)
        Me.NoDDduringGainsCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NoDDduringGainsCheckBox.Name = "NoDDduringGainsCheckBox"
        Me.NoDDduringGainsCheckBox.Size = New System.Drawing.Size(142, 19)
        Me.NoDDduringGainsCheckBox.TabIndex = 3640
        Me.NoDDduringGainsCheckBox.TabStop = False
        Me.NoDDduringGainsCheckBox.Text = "No DOUBLE DOWN"
        Me.ToolTip1.SetToolTip(Me.NoDDduringGainsCheckBox, "HIT Dealt Hand instead of Double Down")
        Me.NoDDduringGainsCheckBox.UseCompatibleTextRendering = True
        Me.NoDDduringGainsCheckBox.UseVisualStyleBackColor = True
        '
        'BetNoDDduringGains
        '
        Me.BetNoDDduringGains.BackColor = System.Drawing.SystemColors.Window
        Me.BetNoDDduringGains.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetNoDDduringGains.Enabled = False
        Me.BetNoDDduringGains.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BetNoDDduringGains.Location = New System.Drawing.Point(131, 45)
        Me.BetNoDDduringGains.Margin = New System.Windows.Forms.Padding(2)
        Me.BetNoDDduringGains.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.BetNoDDduringGains.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BetNoDDduringGains.Name = "BetNoDDduringGains"
        Me.BetNoDDduringGains.Size = New System.Drawing.Size(65, 22)
        Me.BetNoDDduringGains.TabIndex = 3641
        Me.BetNoDDduringGains.TabStop = False
        Me.BetNoDDduringGains.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetNoDDduringGains.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(493, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1, 20)
        Me.Panel7.TabIndex = 3637
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label25)
        Me.Panel4.Controls.Add(Me.OnLossToSameLevelButton)
        Me.Panel4.Controls.Add(Me.OnLossToBetLevelAButton)
        Me.Panel4.Controls.Add(Me.OnLossToStartBetButton)
        Me.Panel4.Location = New System.Drawing.Point(591, 26)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(358, 70)
        Me.Panel4.TabIndex = 3636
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
        Me.Label25.Size = New System.Drawing.Size(111, 17)
        Me.Label25.TabIndex = 3319
        Me.Label25.Text = "ON LOSS GO TO :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.UseCompatibleTextRendering = True
        '
        'OnLossToSameLevelButton
        '
        Me.OnLossToSameLevelButton.AutoSize = True
        Me.OnLossToSameLevelButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OnLossToSameLevelButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OnLossToSameLevelButton.Location = New System.Drawing.Point(126, 46)
        Me.OnLossToSameLevelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OnLossToSameLevelButton.Name = "OnLossToSameLevelButton"
        Me.OnLossToSameLevelButton.Size = New System.Drawing.Size(224, 19)
        Me.OnLossToSameLevelButton.TabIndex = 3255
        Me.OnLossToSameLevelButton.Text = " Same BET LEVEL in LOSS RUNS"
        Me.OnLossToSameLevelButton.UseCompatibleTextRendering = True
        Me.OnLossToSameLevelButton.UseVisualStyleBackColor = True
        '
        'OnLossToBetLevelAButton
        '
        Me.OnLossToBetLevelAButton.AutoSize = True
        Me.OnLossToBetLevelAButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OnLossToBetLevelAButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OnLossToBetLevelAButton.Location = New System.Drawing.Point(126, 25)
        Me.OnLossToBetLevelAButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OnLossToBetLevelAButton.Name = "OnLossToBetLevelAButton"
        Me.OnLossToBetLevelAButton.Size = New System.Drawing.Size(197, 19)
        Me.OnLossToBetLevelAButton.TabIndex = 3254
        Me.OnLossToBetLevelAButton.Text = " BET LEVEL A in LOSS RUNS"
        Me.OnLossToBetLevelAButton.UseCompatibleTextRendering = True
        Me.OnLossToBetLevelAButton.UseVisualStyleBackColor = True
        '
        'OnLossToStartBetButton
        '
        Me.OnLossToStartBetButton.AutoSize = True
        Me.OnLossToStartBetButton.Checked = True
        Me.OnLossToStartBetButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OnLossToStartBetButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OnLossToStartBetButton.Location = New System.Drawing.Point(126, 4)
        Me.OnLossToStartBetButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OnLossToStartBetButton.Name = "OnLossToStartBetButton"
        Me.OnLossToStartBetButton.Size = New System.Drawing.Size(95, 19)
        Me.OnLossToStartBetButton.TabIndex = 3253
        Me.OnLossToStartBetButton.TabStop = True
        Me.OnLossToStartBetButton.Text = " START BET"
        Me.OnLossToStartBetButton.UseCompatibleTextRendering = True
        Me.OnLossToStartBetButton.UseVisualStyleBackColor = True
        '
        'BetAtGainLevelA
        '
        Me.BetAtGainLevelA.AutoSize = True
        Me.BetAtGainLevelA.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelA.Location = New System.Drawing.Point(664, 133)
        Me.BetAtGainLevelA.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelA.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelA.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BetAtGainLevelA.Name = "BetAtGainLevelA"
        Me.BetAtGainLevelA.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelA.TabIndex = 3635
        Me.BetAtGainLevelA.TabStop = False
        Me.BetAtGainLevelA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtGainLevelA.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BetAtLossLevelA
        '
        Me.BetAtLossLevelA.AutoSize = True
        Me.BetAtLossLevelA.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtLossLevelA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtLossLevelA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtLossLevelA.Location = New System.Drawing.Point(252, 133)
        Me.BetAtLossLevelA.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtLossLevelA.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtLossLevelA.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BetAtLossLevelA.Name = "BetAtLossLevelA"
        Me.BetAtLossLevelA.Size = New System.Drawing.Size(73, 26)
        Me.BetAtLossLevelA.TabIndex = 3634
        Me.BetAtLossLevelA.TabStop = False
        Me.BetAtLossLevelA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtLossLevelA.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.Arrow_Small_Black_L
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel3.Location = New System.Drawing.Point(403, 133)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(16, 24)
        Me.Panel3.TabIndex = 3633
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = My.Resources.Resources.Arrow_Small_Red_R
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel6.Location = New System.Drawing.Point(570, 133)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(16, 24)
        Me.Panel6.TabIndex = 3632
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.Black
        Me.Panel72.Location = New System.Drawing.Point(419, 144)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(51, 2)
        Me.Panel72.TabIndex = 3631
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Black
        Me.Panel36.Location = New System.Drawing.Point(468, 119)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(2, 26)
        Me.Panel36.TabIndex = 3630
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Crimson
        Me.Panel5.Location = New System.Drawing.Point(518, 119)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(2, 26)
        Me.Panel5.TabIndex = 3604
        '
        'LineLossLeft1
        '
        Me.LineLossLeft1.BackColor = System.Drawing.Color.Crimson
        Me.LineLossLeft1.Location = New System.Drawing.Point(519, 144)
        Me.LineLossLeft1.Name = "LineLossLeft1"
        Me.LineLossLeft1.Size = New System.Drawing.Size(51, 2)
        Me.LineLossLeft1.TabIndex = 3603
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Black
        Me.Panel22.Location = New System.Drawing.Point(493, 119)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(1, 408)
        Me.Panel22.TabIndex = 3602
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Lavender
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Crimson
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(529, 125)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(32, 17)
        Me.Label10.TabIndex = 3601
        Me.Label10.Text = "GAIN"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.UseCompatibleTextRendering = True
        '
        'NoBetsGainRunLevelM
        '
        Me.NoBetsGainRunLevelM.BackColor = System.Drawing.Color.Lavender
        Me.NoBetsGainRunLevelM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoBetsGainRunLevelM.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoBetsGainRunLevelM.Location = New System.Drawing.Point(664, 493)
        Me.NoBetsGainRunLevelM.Name = "NoBetsGainRunLevelM"
        Me.NoBetsGainRunLevelM.Size = New System.Drawing.Size(56, 26)
        Me.NoBetsGainRunLevelM.TabIndex = 3577
        Me.NoBetsGainRunLevelM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoBetsGainRunLevelM.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Lavender
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(425, 126)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(35, 17)
        Me.Label7.TabIndex = 3600
        Me.Label7.Text = "LOSS"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.OnGainToSameLevelButton)
        Me.Panel2.Controls.Add(Me.OnGainToBetLevelAButton)
        Me.Panel2.Controls.Add(Me.OnGainToStartBetButton)
        Me.Panel2.Location = New System.Drawing.Point(46, 26)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(358, 70)
        Me.Panel2.TabIndex = 3318
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Lavender
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Location = New System.Drawing.Point(12, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(111, 17)
        Me.Label14.TabIndex = 3319
        Me.Label14.Text = "ON GAIN GO TO :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = True
        '
        'OnGainToSameLevelButton
        '
        Me.OnGainToSameLevelButton.AutoSize = True
        Me.OnGainToSameLevelButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OnGainToSameLevelButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OnGainToSameLevelButton.Location = New System.Drawing.Point(126, 46)
        Me.OnGainToSameLevelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OnGainToSameLevelButton.Name = "OnGainToSameLevelButton"
        Me.OnGainToSameLevelButton.Size = New System.Drawing.Size(225, 19)
        Me.OnGainToSameLevelButton.TabIndex = 3255
        Me.OnGainToSameLevelButton.Text = " Same BET LEVEL in GAIN RUNS"
        Me.OnGainToSameLevelButton.UseCompatibleTextRendering = True
        Me.OnGainToSameLevelButton.UseVisualStyleBackColor = True
        '
        'OnGainToBetLevelAButton
        '
        Me.OnGainToBetLevelAButton.AutoSize = True
        Me.OnGainToBetLevelAButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OnGainToBetLevelAButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OnGainToBetLevelAButton.Location = New System.Drawing.Point(126, 25)
        Me.OnGainToBetLevelAButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OnGainToBetLevelAButton.Name = "OnGainToBetLevelAButton"
        Me.OnGainToBetLevelAButton.Size = New System.Drawing.Size(198, 19)
        Me.OnGainToBetLevelAButton.TabIndex = 3254
        Me.OnGainToBetLevelAButton.Text = " BET LEVEL A in GAIN RUNS"
        Me.OnGainToBetLevelAButton.UseCompatibleTextRendering = True
        Me.OnGainToBetLevelAButton.UseVisualStyleBackColor = True
        '
        'OnGainToStartBetButton
        '
        Me.OnGainToStartBetButton.AutoSize = True
        Me.OnGainToStartBetButton.Checked = True
        Me.OnGainToStartBetButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OnGainToStartBetButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OnGainToStartBetButton.Location = New System.Drawing.Point(126, 4)
        Me.OnGainToStartBetButton.Margin = New System.Windows.Forms.Padding(0)
        Me.OnGainToStartBetButton.Name = "OnGainToStartBetButton"
        Me.OnGainToStartBetButton.Size = New System.Drawing.Size(95, 19)
        Me.OnGainToStartBetButton.TabIndex = 3253
        Me.OnGainToStartBetButton.TabStop = True
        Me.OnGainToStartBetButton.Text = " START BET"
        Me.OnGainToStartBetButton.UseCompatibleTextRendering = True
        Me.OnGainToStartBetButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Lavender
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(8, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(108, 30)
        Me.Label1.TabIndex = 3599
        Me.Label1.Text = "GO TO LOSS RUN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      BET LEVEL"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label1, "Set the Loss Run Bet Level to go to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after the" &
        " Loss Run Count is reached" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Label1.UseCompatibleTextRendering = True
        '
        'StartPresetFlatDuringRuns
        '
        Me.StartPresetFlatDuringRuns.BackColor = System.Drawing.SystemColors.Window
        Me.StartPresetFlatDuringRuns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartPresetFlatDuringRuns.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.StartPresetFlatDuringRuns.Location = New System.Drawing.Point(456, 94)
        Me.StartPresetFlatDuringRuns.Margin = New System.Windows.Forms.Padding(1)
        Me.StartPresetFlatDuringRuns.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.StartPresetFlatDuringRuns.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StartPresetFlatDuringRuns.Name = "StartPresetFlatDuringRuns"
        Me.StartPresetFlatDuringRuns.Size = New System.Drawing.Size(90, 26)
        Me.StartPresetFlatDuringRuns.TabIndex = 3503
        Me.StartPresetFlatDuringRuns.TabStop = False
        Me.StartPresetFlatDuringRuns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StartPresetFlatDuringRuns.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Lavender
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.Color.Crimson
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label37.Location = New System.Drawing.Point(655, 5)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(249, 17)
        Me.Label37.TabIndex = 3585
        Me.Label37.Text = "FLAT BET WAGERS DURING GAIN RUNS"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Lavender
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(458, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(77, 18)
        Me.Label3.TabIndex = 3502
        Me.Label3.Text = "START BET"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label3, "Enter the Bet wagered on the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "first hand of a session " &
        "( 1 - 10,000 )")
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Lavender
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Location = New System.Drawing.Point(106, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(252, 17)
        Me.Label12.TabIndex = 3538
        Me.Label12.Text = "FLAT BET WAGERS DURING LOSS RUNS"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.UseCompatibleTextRendering = True
        '
        'LabelGainsGoToAtM
        '
        Me.LabelGainsGoToAtM.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelGainsGoToAtM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGainsGoToAtM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelGainsGoToAtM.Location = New System.Drawing.Point(904, 493)
        Me.LabelGainsGoToAtM.Name = "LabelGainsGoToAtM"
        Me.LabelGainsGoToAtM.Size = New System.Drawing.Size(33, 26)
        Me.LabelGainsGoToAtM.TabIndex = 3490
        Me.LabelGainsGoToAtM.Text = "A"
        Me.LabelGainsGoToAtM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelGainsGoToAtM.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Lavender
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(342, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(66, 17)
        Me.Label5.TabIndex = 3283
        Me.Label5.Text = "BET LEVEL"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'LossesNumAtLevelA
        '
        Me.LossesNumAtLevelA.BackColor = System.Drawing.SystemColors.Window
        Me.LossesNumAtLevelA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossesNumAtLevelA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossesNumAtLevelA.Location = New System.Drawing.Point(152, 133)
        Me.LossesNumAtLevelA.Margin = New System.Windows.Forms.Padding(2)
        Me.LossesNumAtLevelA.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.LossesNumAtLevelA.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LossesNumAtLevelA.Name = "LossesNumAtLevelA"
        Me.LossesNumAtLevelA.Size = New System.Drawing.Size(47, 26)
        Me.LossesNumAtLevelA.TabIndex = 3284
        Me.LossesNumAtLevelA.TabStop = False
        Me.LossesNumAtLevelA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossesNumAtLevelA.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelGainsGoToAtL
        '
        Me.LabelGainsGoToAtL.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelGainsGoToAtL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGainsGoToAtL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelGainsGoToAtL.Location = New System.Drawing.Point(904, 463)
        Me.LabelGainsGoToAtL.Name = "LabelGainsGoToAtL"
        Me.LabelGainsGoToAtL.Size = New System.Drawing.Size(33, 26)
        Me.LabelGainsGoToAtL.TabIndex = 3489
        Me.LabelGainsGoToAtL.Text = "A"
        Me.LabelGainsGoToAtL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelGainsGoToAtL.Visible = False
        '
        'LossLevelLetterM
        '
        Me.LossLevelLetterM.BackColor = System.Drawing.Color.Lavender
        Me.LossLevelLetterM.Cursor = System.Windows.Forms.Cursors.Default
        Me.LossLevelLetterM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LossLevelLetterM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LossLevelLetterM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterM.Location = New System.Drawing.Point(363, 494)
        Me.LossLevelLetterM.Name = "LossLevelLetterM"
        Me.LossLevelLetterM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LossLevelLetterM.Size = New System.Drawing.Size(32, 26)
        Me.LossLevelLetterM.TabIndex = 3549
        Me.LossLevelLetterM.Text = "M"
        Me.LossLevelLetterM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterM.UseCompatibleTextRendering = True
        Me.LossLevelLetterM.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Lavender
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(253, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(70, 17)
        Me.Label9.TabIndex = 3287
        Me.Label9.Text = "INITIAL BET"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label9, "Set the Initial Bet to wager for all" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dealt Hands during each" &
        " Loss Run (1 - 10,000)")
        Me.Label9.UseCompatibleTextRendering = True
        '
        'GainLevelLetterM
        '
        Me.GainLevelLetterM.BackColor = System.Drawing.Color.Lavender
        Me.GainLevelLetterM.Cursor = System.Windows.Forms.Cursors.Default
        Me.GainLevelLetterM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GainLevelLetterM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GainLevelLetterM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GainLevelLetterM.Location = New System.Drawing.Point(606, 494)
        Me.GainLevelLetterM.Name = "GainLevelLetterM"
        Me.GainLevelLetterM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GainLevelLetterM.Size = New System.Drawing.Size(32, 26)
        Me.GainLevelLetterM.TabIndex = 3596
        Me.GainLevelLetterM.Text = "M"
        Me.GainLevelLetterM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GainLevelLetterM.UseCompatibleTextRendering = True
        Me.GainLevelLetterM.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Lavender
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(128, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(107, 30)
        Me.Label4.TabIndex = 3282
        Me.Label4.Text = "BET LEVEL LOSS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    RUN COUNT"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label4, "Set the number of consecutive Losses at each" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bet Level" &
        " before going to a different Level")
        Me.Label4.UseCompatibleTextRendering = True
        '
        'LabelGainsGoToAtK
        '
        Me.LabelGainsGoToAtK.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelGainsGoToAtK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGainsGoToAtK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelGainsGoToAtK.Location = New System.Drawing.Point(904, 433)
        Me.LabelGainsGoToAtK.Name = "LabelGainsGoToAtK"
        Me.LabelGainsGoToAtK.Size = New System.Drawing.Size(33, 26)
        Me.LabelGainsGoToAtK.TabIndex = 3488
        Me.LabelGainsGoToAtK.Text = "A"
        Me.LabelGainsGoToAtK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelGainsGoToAtK.Visible = False
        '
        'LossLevelLetterL
        '
        Me.LossLevelLetterL.BackColor = System.Drawing.Color.Lavender
        Me.LossLevelLetterL.Cursor = System.Windows.Forms.Cursors.Default
        Me.LossLevelLetterL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LossLevelLetterL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LossLevelLetterL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterL.Location = New System.Drawing.Point(363, 464)
        Me.LossLevelLetterL.Name = "LossLevelLetterL"
        Me.LossLevelLetterL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LossLevelLetterL.Size = New System.Drawing.Size(32, 26)
        Me.LossLevelLetterL.TabIndex = 3548
        Me.LossLevelLetterL.Text = "L"
        Me.LossLevelLetterL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterL.UseCompatibleTextRendering = True
        Me.LossLevelLetterL.Visible = False
        '
        'LossLevelLetterK
        '
        Me.LossLevelLetterK.BackColor = System.Drawing.Color.Lavender
        Me.LossLevelLetterK.Cursor = System.Windows.Forms.Cursors.Default
        Me.LossLevelLetterK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LossLevelLetterK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LossLevelLetterK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterK.Location = New System.Drawing.Point(363, 434)
        Me.LossLevelLetterK.Name = "LossLevelLetterK"
        Me.LossLevelLetterK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LossLevelLetterK.Size = New System.Drawing.Size(32, 26)
        Me.LossLevelLetterK.TabIndex = 3547
        Me.LossLevelLetterK.Text = "K"
        Me.LossLevelLetterK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterK.UseCompatibleTextRendering = True
        Me.LossLevelLetterK.Visible = False
        '
        'LabelGainsGoToAtJ
        '
        Me.LabelGainsGoToAtJ.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelGainsGoToAtJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGainsGoToAtJ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelGainsGoToAtJ.Location = New System.Drawing.Point(904, 403)
        Me.LabelGainsGoToAtJ.Name = "LabelGainsGoToAtJ"
        Me.LabelGainsGoToAtJ.Size = New System.Drawing.Size(33, 26)
        Me.LabelGainsGoToAtJ.TabIndex = 3487
        Me.LabelGainsGoToAtJ.Text = "A"
        Me.LabelGainsGoToAtJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelGainsGoToAtJ.Visible = False
        '
        'LossLevelLetterJ
        '
        Me.LossLevelLetterJ.BackColor = System.Drawing.Color.Lavender
        Me.LossLevelLetterJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.LossLevelLetterJ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LossLevelLetterJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LossLevelLetterJ.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterJ.Location = New System.Drawing.Point(363, 404)
        Me.LossLevelLetterJ.Name = "LossLevelLetterJ"
        Me.LossLevelLetterJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LossLevelLetterJ.Size = New System.Drawing.Size(32, 26)
        Me.LossLevelLetterJ.TabIndex = 3546
        Me.LossLevelLetterJ.Text = "J"
        Me.LossLevelLetterJ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterJ.UseCompatibleTextRendering = True
        Me.LossLevelLetterJ.Visible = False
        '
        'LossLevelLetterI
        '
        Me.LossLevelLetterI.BackColor = System.Drawing.Color.Lavender
        Me.LossLevelLetterI.Cursor = System.Windows.Forms.Cursors.Default
        Me.LossLevelLetterI.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LossLevelLetterI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LossLevelLetterI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterI.Location = New System.Drawing.Point(363, 374)
        Me.LossLevelLetterI.Name = "LossLevelLetterI"
        Me.LossLevelLetterI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LossLevelLetterI.Size = New System.Drawing.Size(32, 26)
        Me.LossLevelLetterI.TabIndex = 3545
        Me.LossLevelLetterI.Text = "I"
        Me.LossLevelLetterI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterI.UseCompatibleTextRendering = True
        Me.LossLevelLetterI.Visible = False
        '
        'GainLevelLetterL
        '
        Me.GainLevelLetterL.BackColor = System.Drawing.Color.Lavender
        Me.GainLevelLetterL.Cursor = System.Windows.Forms.Cursors.Default
        Me.GainLevelLetterL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GainLevelLetterL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GainLevelLetterL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GainLevelLetterL.Location = New System.Drawing.Point(606, 464)
        Me.GainLevelLetterL.Name = "GainLevelLetterL"
        Me.GainLevelLetterL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GainLevelLetterL.Size = New System.Drawing.Size(32, 26)
        Me.GainLevelLetterL.TabIndex = 3595
        Me.GainLevelLetterL.Text = "L"
        Me.GainLevelLetterL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GainLevelLetterL.UseCompatibleTextRendering = True
        Me.GainLevelLetterL.Visible = False
        '
        'LossLevelLetterH
        '
        Me.LossLevelLetterH.BackColor = System.Drawing.Color.Lavender
        Me.LossLevelLetterH.Cursor = System.Windows.Forms.Cursors.Default
        Me.LossLevelLetterH.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LossLevelLetterH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LossLevelLetterH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterH.Location = New System.Drawing.Point(363, 344)
        Me.LossLevelLetterH.Name = "LossLevelLetterH"
        Me.LossLevelLetterH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LossLevelLetterH.Size = New System.Drawing.Size(32, 26)
        Me.LossLevelLetterH.TabIndex = 3544
        Me.LossLevelLetterH.Text = "H"
        Me.LossLevelLetterH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterH.UseCompatibleTextRendering = True
        Me.LossLevelLetterH.Visible = False
        '
        'LossLevelLetterG
        '
        Me.LossLevelLetterG.BackColor = System.Drawing.Color.Lavender
        Me.LossLevelLetterG.Cursor = System.Windows.Forms.Cursors.Default
        Me.LossLevelLetterG.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LossLevelLetterG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LossLevelLetterG.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LossLevelLetterG.Location = New System.Drawing.Point(363, 314)
        Me.LossLevelLetterG.Name = "LossLevelLetterG"
        Me.LossLevelLetterG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LossLevelLetterG.Size = New System.Drawing.Size(32, 26)
        Me.LossLevelLetterG.TabIndex = 3543
        Me.LossLevelLetterG.Text = "G"
    End Sub
#End Region

End Class
