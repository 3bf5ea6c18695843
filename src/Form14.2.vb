Imports System
Imports System.IO.Directory
Imports Microsoft.VisualBasic
Imports System.Math
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.Drawing

Partial Public Class Form14
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form14))
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'UserGuide
        '
        Me.UserGuide.Name = "UserGuide"
        Me.UserGuide.Size = New System.Drawing.Size(190, 22)
        Me.UserGuide.Text = "User Guide"
        '
        'GenInstructionsToolStripMenu
        '
        Me.GenInstructionsToolStripMenu.Name = "GenInstructionsToolStripMenu"
        Me.GenInstructionsToolStripMenu.Size = New System.Drawing.Size(190, 22)
        Me.GenInstructionsToolStripMenu.Text = "General Instructions"
        '
        'UpgradeToolStripMenu
        '
        Me.UpgradeToolStripMenu.BackColor = System.Drawing.Color.PaleGreen
        Me.UpgradeToolStripMenu.Name = "UpgradeToolStripMenu"
        Me.UpgradeToolStripMenu.Size = New System.Drawing.Size(190, 22)
        Me.UpgradeToolStripMenu.Text = "Upgrade"
        Me.UpgradeToolStripMenu.ToolTipText = "Visit tablegames.example"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.Lavender
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.ImportToolStrip, Me.ToolStripSeparator4, Me.SaveToolStrip, Me.ToolStripSeparator5, Me.GameRulesToolStrip, Me.ToolStripSeparator2, Me.AdjustBettingToolStrip, Me.ToolStripSeparator7, Me.AdjustPlayToolStrip1, Me.ToolStripSeparator6, Me.ToolStripSeparator3, Me.ToolStripSeparator8, Me.ToolStripSeparator9, Me.ToolStripSeparator10, Me.ToolStripBuyButton, Me.ToolStripSeparator11, Me.ToolStripSeparator12, Me.ToolStripSeparator13, Me.ToolStripSeparator14})
        Me.ToolStrip1.Location = New System.Drawing.Point(-1, 27)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(973, 28)
        Me.ToolStrip1.TabIndex = 2914
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Margin = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 28)
        '
        'ImportToolStrip
        '
        Me.ImportToolStrip.AutoSize = False
        Me.ImportToolStrip.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ImportToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ImportToolStrip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportToolStrip.Image = CType(resources.GetObject("ImportToolStrip.Image"), System.Drawing.Image)
        Me.ImportToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportToolStrip.Margin = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.ImportToolStrip.Name = "ImportToolStrip"
        Me.ImportToolStrip.Size = New System.Drawing.Size(100, 24)
        Me.ImportToolStrip.Text = "Import"
        Me.ImportToolStrip.ToolTipText = "Import Saved Setup of Game Rules," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Play Strategy and Bet Strategy"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 28)
        '
        'SaveToolStrip
        '
        Me.SaveToolStrip.AutoSize = False
        Me.SaveToolStrip.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SaveToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SaveToolStrip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SaveToolStrip.Image = CType(resources.GetObject("SaveToolStrip.Image"), System.Drawing.Image)
        Me.SaveToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStrip.Margin = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.SaveToolStrip.Name = "SaveToolStrip"
        Me.SaveToolStrip.Size = New System.Drawing.Size(100, 24)
        Me.SaveToolStrip.Text = "Save"
        Me.SaveToolStrip.ToolTipText = "Save Current Setup of Game Rules" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Play Strategy and Bet Strateg" & _
            "y"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 28)
        '
        'GameRulesToolStrip
        '
        Me.GameRulesToolStrip.AutoSize = False
        Me.GameRulesToolStrip.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GameRulesToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.GameRulesToolStrip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GameRulesToolStrip.Image = CType(resources.GetObject("GameRulesToolStrip.Image"), System.Drawing.Image)
        Me.GameRulesToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GameRulesToolStrip.Margin = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.GameRulesToolStrip.Name = "GameRulesToolStrip"
        Me.GameRulesToolStrip.Size = New System.Drawing.Size(100, 24)
        Me.GameRulesToolStrip.Text = "Game Rules"
        Me.GameRulesToolStrip.ToolTipText = "Change Game Rules"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 28)
        '
        'AdjustBettingToolStrip
        '
        Me.AdjustBettingToolStrip.AutoSize = False
        Me.AdjustBettingToolStrip.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AdjustBettingToolStrip.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalcWagersToolStrip, Me.PreSetWagersToolStrip, Me.BalanceDepenentToolStrip, Me.BalanceDeviationsToolStrip, Me.GainLossRunsPreSetToolStrip, Me.PresetForLongRunsToolStrip})
        Me.AdjustBettingToolStrip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AdjustBettingToolStrip.Margin = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.AdjustBettingToolStrip.Name = "AdjustBettingToolStrip"
        Me.AdjustBettingToolStrip.Size = New System.Drawing.Size(120, 24)
        Me.AdjustBettingToolStrip.Text = "Bet Strategy"
        Me.AdjustBettingToolStrip.ToolTipText = "Adjust Bet Strategy"
        '
        'CalcWagersToolStrip
        '
        Me.CalcWagersToolStrip.Checked = True
        Me.CalcWagersToolStrip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CalcWagersToolStrip.Name = "CalcWagersToolStrip"
        Me.CalcWagersToolStrip.Size = New System.Drawing.Size(217, 22)
        Me.CalcWagersToolStrip.Text = "Calculated on Result"
        '
        'PreSetWagersToolStrip
        '
        Me.PreSetWagersToolStrip.Name = "PreSetWagersToolStrip"
        Me.PreSetWagersToolStrip.Size = New System.Drawing.Size(217, 22)
        Me.PreSetWagersToolStrip.Text = "Preset for Short Runs"
        '
        'BalanceDepenentToolStrip
        '
        Me.BalanceDepenentToolStrip.Name = "BalanceDepenentToolStrip"
        Me.BalanceDepenentToolStrip.Size = New System.Drawing.Size(217, 22)
        Me.BalanceDepenentToolStrip.Text = "Calculated on Balance"
        '
        'BalanceDeviationsToolStrip
        '
        Me.BalanceDeviationsToolStrip.Name = "BalanceDeviationsToolStrip"
        Me.BalanceDeviationsToolStrip.Size = New System.Drawing.Size(217, 22)
        Me.BalanceDeviationsToolStrip.Text = "Preset on Balance"
        '
        'GainLossRunsPreSetToolStrip
        '
        Me.GainLossRunsPreSetToolStrip.Name = "GainLossRunsPreSetToolStrip"
        Me.GainLossRunsPreSetToolStrip.Size = New System.Drawing.Size(217, 22)
        Me.GainLossRunsPreSetToolStrip.Text = "Flat Bets During Runs"
        '
        'PresetForLongRunsToolStrip
        '
        Me.PresetForLongRunsToolStrip.Name = "PresetForLongRunsToolStrip"
        Me.PresetForLongRunsToolStrip.Size = New System.Drawing.Size(217, 22)
        Me.PresetForLongRunsToolStrip.Text = "Preset for Long Runs"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.AutoSize = False
        Me.ToolStripSeparator7.BackColor = System.Drawing.Color.Lavender
        Me.ToolStripSeparator7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 28)
        '
        'AdjustPlayToolStrip1
        '
        Me.AdjustPlayToolStrip1.AutoSize = False
        Me.AdjustPlayToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AdjustPlayToolStrip1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AdjustPlayToolStrip1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DealtHandToolStrip1, Me.DealtHandAfterHitToolStrip1, Me.SplitHandToolStrip1, Me.SplitHandAfterHitToolStrip1, Me.BasicStrategyToolStrip1})
        Me.AdjustPlayToolStrip1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AdjustPlayToolStrip1.Image = CType(resources.GetObject("AdjustPlayToolStrip1.Image"), System.Drawing.Image)
        Me.AdjustPlayToolStrip1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AdjustPlayToolStrip1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.AdjustPlayToolStrip1.Name = "AdjustPlayToolStrip1"
        Me.AdjustPlayToolStrip1.Size = New System.Drawing.Size(120, 24)
        Me.AdjustPlayToolStrip1.Text = "Play Strategy"
        Me.AdjustPlayToolStrip1.ToolTipText = "Adjust Play Strategy"
        '
        'DealtHandToolStrip1
        '
        Me.DealtHandToolStrip1.Name = "DealtHandToolStrip1"
        Me.DealtHandToolStrip1.Size = New System.Drawing.Size(204, 22)
        Me.DealtHandToolStrip1.Text = "Dealt Hand"
        '
        'DealtHandAfterHitToolStrip1
        '
        Me.DealtHandAfterHitToolStrip1.Name = "DealtHandAfterHitToolStrip1"
        Me.DealtHandAfterHitToolStrip1.Size = New System.Drawing.Size(204, 22)
        Me.DealtHandAfterHitToolStrip1.Text = "Dealt Hand After Hit"
        '
        'SplitHandToolStrip1
        '
        Me.SplitHandToolStrip1.Name = "SplitHandToolStrip1"
        Me.SplitHandToolStrip1.Size = New System.Drawing.Size(204, 22)
        Me.SplitHandToolStrip1.Text = "Split Hand"
        '
        'SplitHandAfterHitToolStrip1
        '
        Me.SplitHandAfterHitToolStrip1.Name = "SplitHandAfterHitToolStrip1"
        Me.SplitHandAfterHitToolStrip1.Size = New System.Drawing.Size(204, 22)
        Me.SplitHandAfterHitToolStrip1.Text = "Split Hand After Hit"
        '
        'BasicStrategyToolStrip1
        '
        Me.BasicStrategyToolStrip1.Name = "BasicStrategyToolStrip1"
        Me.BasicStrategyToolStrip1.Size = New System.Drawing.Size(204, 22)
        Me.BasicStrategyToolStrip1.Text = "Set Basic Strategy"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Margin = New System.Windows.Forms.Padding(34, 0, 0, 0)
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Margin = New System.Windows.Forms.Padding(2, 0, 4, 0)
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripBuyButton
        '
        Me.ToolStripBuyButton.AutoSize = False
        Me.ToolStripBuyButton.BackColor = System.Drawing.Color.PaleGreen
        Me.ToolStripBuyButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripBuyButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ToolStripBuyButton.Image = CType(resources.GetObject("ToolStripBuyButton.Image"), System.Drawing.Image)
        Me.ToolStripBuyButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBuyButton.Margin = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.ToolStripBuyButton.Name = "ToolStripBuyButton"
        Me.ToolStripBuyButton.Size = New System.Drawing.Size(120, 24)
        Me.ToolStripBuyButton.Text = "Upgrade"
        Me.ToolStripBuyButton.ToolTipText = "Visit tablegames.example"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 28)
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Lavender
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(5, 61)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(1003, 18)
        Me.Label37.TabIndex = 2916
        Me.Label37.Text = "CURRENT SETUP"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.UseCompatibleTextRendering = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Lavender
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TrackBar1)
        Me.Panel3.Controls.Add(Me.StopAfterDealtHandCheckbox)
        Me.Panel3.Controls.Add(Me.HelpTipMode)
        Me.Panel3.Controls.Add(Me.ModeQuestion)
        Me.Panel3.Controls.Add(Me.Panel22)
        Me.Panel3.Controls.Add(Me.Label97)
        Me.Panel3.Controls.Add(Me.RunCntReachedCheckBox)
        Me.Panel3.Controls.Add(Me.DelayQuestion)
        Me.Panel3.Controls.Add(Me.SessionEndStopCheckBox)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.CheckBox6)
        Me.Panel3.Controls.Add(Me.CheckBox5)
        Me.Panel3.Controls.Add(Me.CheckBox4)
        Me.Panel3.Controls.Add(Me.CheckBox3)
        Me.Panel3.Controls.Add(Me.CheckBox2)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.HelpTipDelay)
        Me.Panel3.Controls.Add(Me.NumericUpDown2)
        Me.Panel3.Controls.Add(Me.RadioButton2)
        Me.Panel3.Controls.Add(Me.RadioButton1)
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Controls.Add(Me.Button9)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Location = New System.Drawing.Point(648, 398)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(359, 268)
        Me.Panel3.TabIndex = 2917
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.BackColor = System.Drawing.Color.Lavender
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(105, 117)
        Me.TrackBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar1.Maximum = 70
        Me.TrackBar1.Minimum = 10
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(247, 23)
        Me.TrackBar1.TabIndex = 355
        Me.TrackBar1.TabStop = False
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Value = 50
        '
        'HelpTipMode
        '
        Me.HelpTipMode.AutoSize = True
        Me.HelpTipMode.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTipMode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTipMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTipMode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTipMode.Location = New System.Drawing.Point(26, 20)
        Me.HelpTipMode.Name = "HelpTipMode"
        Me.HelpTipMode.Size = New System.Drawing.Size(31, 15)
        Me.HelpTipMode.TabIndex = 3354
        Me.HelpTipMode.Text = "Help"
        Me.HelpTipMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTipMode.Visible = False
        '
        'ModeQuestion
        '
        Me.ModeQuestion.BackColor = System.Drawing.Color.Transparent
        Me.ModeQuestion.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.ModeQuestion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ModeQuestion.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.ModeQuestion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ModeQuestion.Location = New System.Drawing.Point(46, 1)
        Me.ModeQuestion.Name = "ModeQuestion"
        Me.ModeQuestion.Size = New System.Drawing.Size(20, 20)
        Me.ModeQuestion.TabIndex = 2922
        Me.ModeQuestion.TabStop = False
        Me.ModeQuestion.UseVisualStyleBackColor = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Black
        Me.Panel22.Location = New System.Drawing.Point(-1, 84)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(315, 1)
        Me.Panel22.TabIndex = 3364
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Lavender
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(2, 1)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(45, 20)
        Me.Label97.TabIndex = 3366
        Me.Label97.Text = "MODE"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label97.UseCompatibleTextRendering = True
        '
        'RunCntReachedCheckBox
        '
        Me.RunCntReachedCheckBox.AutoSize = True
        Me.RunCntReachedCheckBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RunCntReachedCheckBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RunCntReachedCheckBox.Location = New System.Drawing.Point(16, 159)
        Me.RunCntReachedCheckBox.Name = "RunCntReachedCheckBox"
        Me.RunCntReachedCheckBox.Size = New System.Drawing.Size(302, 18)
        Me.RunCntReachedCheckBox.TabIndex = 3365
        Me.RunCntReachedCheckBox.Text = "Session Maximum Gain / Loss Run Count Reached"
        Me.RunCntReachedCheckBox.UseVisualStyleBackColor = True
        '
        'DelayQuestion
        '
        Me.DelayQuestion.BackColor = System.Drawing.Color.Transparent
        Me.DelayQuestion.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.DelayQuestion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DelayQuestion.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.DelayQuestion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DelayQuestion.Location = New System.Drawing.Point(274, 91)
        Me.DelayQuestion.Name = "DelayQuestion"
        Me.DelayQuestion.Size = New System.Drawing.Size(20, 20)
        Me.DelayQuestion.TabIndex = 2923
        Me.DelayQuestion.TabStop = False
        Me.DelayQuestion.UseVisualStyleBackColor = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox6.Location = New System.Drawing.Point(194, 216)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(153, 18)
        Me.CheckBox6.TabIndex = 3361
        Me.CheckBox6.Text = "Maximum Bet Wagered"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox5.Location = New System.Drawing.Point(194, 178)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(133, 18)
        Me.CheckBox5.TabIndex = 3360
        Me.CheckBox5.Text = "Profit Goal Reached"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox4.Location = New System.Drawing.Point(16, 216)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(151, 18)
        Me.CheckBox4.TabIndex = 3359
        Me.CheckBox4.Text = "Minimum Bet Wagered"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox3.Location = New System.Drawing.Point(16, 178)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(123, 18)
        Me.CheckBox3.TabIndex = 3358
        Me.CheckBox3.Text = "Bankroll Depleted"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox2.Location = New System.Drawing.Point(194, 197)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(135, 18)
        Me.CheckBox2.TabIndex = 3357
        Me.CheckBox2.Text = "Loss Limit Reached"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'HelpTipDelay
        '
        Me.HelpTipDelay.AutoSize = True
        Me.HelpTipDelay.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTipDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTipDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTipDelay.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTipDelay.Location = New System.Drawing.Point(299, 94)
        Me.HelpTipDelay.Name = "HelpTipDelay"
        Me.HelpTipDelay.Size = New System.Drawing.Size(31, 15)
        Me.HelpTipDelay.TabIndex = 3356
        Me.HelpTipDelay.Text = "Help"
        Me.HelpTipDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTipDelay.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.LongRunPreSetBetStrategy)
        Me.Panel8.Controls.Add(Me.GainLossRunStratRadioButton)
        Me.Panel8.Controls.Add(Me.BalanceDevStratRadioButton)
        Me.Panel8.Controls.Add(Me.HelpTipBetStrat)
        Me.Panel8.Controls.Add(Me.Label98)
        Me.Panel8.Controls.Add(Me.RadioButton5)
        Me.Panel8.Controls.Add(Me.BetStrategyQuestion)
        Me.Panel8.Controls.Add(Me.RadioButton4)
        Me.Panel8.Controls.Add(Me.RadioButton3)
        Me.Panel8.Location = New System.Drawing.Point(717, 398)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(290, 86)
        Me.Panel8.TabIndex = 2914
        '
        'HelpTipBetStrat
        '
        Me.HelpTipBetStrat.AutoSize = True
        Me.HelpTipBetStrat.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTipBetStrat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTipBetStrat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTipBetStrat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTipBetStrat.Location = New System.Drawing.Point(207, 4)
        Me.HelpTipBetStrat.Name = "HelpTipBetStrat"
        Me.HelpTipBetStrat.Size = New System.Drawing.Size(31, 15)
        Me.HelpTipBetStrat.TabIndex = 3355
        Me.HelpTipBetStrat.Text = "Help"
        Me.HelpTipBetStrat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTipBetStrat.Visible = False
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Lavender
        Me.Label98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label98.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(73, 1)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(108, 20)
        Me.Label98.TabIndex = 3367
        Me.Label98.Text = "BET STRATEGY"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label98.UseCompatibleTextRendering = True
        '
        'BetStrategyQuestion
        '
        Me.BetStrategyQuestion.BackColor = System.Drawing.Color.Transparent
        Me.BetStrategyQuestion.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.BetStrategyQuestion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BetStrategyQuestion.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.BetStrategyQuestion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BetStrategyQuestion.Location = New System.Drawing.Point(183, 1)
        Me.BetStrategyQuestion.Name = "BetStrategyQuestion"
        Me.BetStrategyQuestion.Size = New System.Drawing.Size(20, 20)
        Me.BetStrategyQuestion.TabIndex = 2923
        Me.BetStrategyQuestion.TabStop = False
        Me.BetStrategyQuestion.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.InfoLab64)
        Me.Panel1.Controls.Add(Me.InfoLab66)
        Me.Panel1.Controls.Add(Me.InfoLab85)
        Me.Panel1.Controls.Add(Me.InfoLab84)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.InfoLab83)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.InfoLab1)
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Location = New System.Drawing.Point(509, 316)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(498, 78)
        Me.Panel1.TabIndex = 2920
        '
        'InfoLab66
        '
        Me.InfoLab66.BackColor = System.Drawing.Color.White
        Me.InfoLab66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLab66.ForeColor = System.Drawing.Color.Red
        Me.InfoLab66.Location = New System.Drawing.Point(236, 55)
        Me.InfoLab66.Margin = New System.Windows.Forms.Padding(2)
        Me.InfoLab66.Name = "InfoLab66"
        Me.InfoLab66.Size = New System.Drawing.Size(249, 18)
        Me.InfoLab66.TabIndex = 347
        Me.InfoLab66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab66.UseCompatibleTextRendering = True
        '
        'InfoLab85
        '
        Me.InfoLab85.BackColor = System.Drawing.Color.White
        Me.InfoLab85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab85.Location = New System.Drawing.Point(106, 56)
        Me.InfoLab85.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab85.Name = "InfoLab85"
        Me.InfoLab85.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab85.TabIndex = 319
        Me.InfoLab85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab85.UseCompatibleTextRendering = True
        '
        'InfoLab84
        '
        Me.InfoLab84.BackColor = System.Drawing.Color.White
        Me.InfoLab84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab84.Location = New System.Drawing.Point(106, 38)
        Me.InfoLab84.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab84.Name = "InfoLab84"
        Me.InfoLab84.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab84.TabIndex = 328
        Me.InfoLab84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab84.UseCompatibleTextRendering = True
        '
        'InfoLab83
        '
        Me.InfoLab83.BackColor = System.Drawing.Color.White
        Me.InfoLab83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab83.Location = New System.Drawing.Point(106, 2)
        Me.InfoLab83.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab83.Name = "InfoLab83"
        Me.InfoLab83.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab83.TabIndex = 327
        Me.InfoLab83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab83.UseCompatibleTextRendering = True
        '
        'InfoLab1
        '
        Me.InfoLab1.BackColor = System.Drawing.Color.White
        Me.InfoLab1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab1.Location = New System.Drawing.Point(106, 20)
        Me.InfoLab1.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab1.Name = "InfoLab1"
        Me.InfoLab1.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab1.TabIndex = 283
        Me.InfoLab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab1.UseCompatibleTextRendering = True
        '
        'InfoLab46
        '
        Me.InfoLab46.BackColor = System.Drawing.Color.White
        Me.InfoLab46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab46.Location = New System.Drawing.Point(387, 141)
        Me.InfoLab46.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab46.Name = "InfoLab46"
        Me.InfoLab46.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab46.TabIndex = 3023
        Me.InfoLab46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab46.UseCompatibleTextRendering = True
        '
        'InfoLab45
        '
        Me.InfoLab45.BackColor = System.Drawing.Color.White
        Me.InfoLab45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab45.Location = New System.Drawing.Point(387, 124)
        Me.InfoLab45.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab45.Name = "InfoLab45"
        Me.InfoLab45.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab45.TabIndex = 3021
        Me.InfoLab45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab45.UseCompatibleTextRendering = True
        '
        'InfoLab44
        '
        Me.InfoLab44.BackColor = System.Drawing.Color.White
        Me.InfoLab44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab44.Location = New System.Drawing.Point(387, 107)
        Me.InfoLab44.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab44.Name = "InfoLab44"
        Me.InfoLab44.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab44.TabIndex = 377
        Me.InfoLab44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab44.UseCompatibleTextRendering = True
        '
        'InfoLab43
        '
        Me.InfoLab43.BackColor = System.Drawing.Color.White
        Me.InfoLab43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab43.Location = New System.Drawing.Point(387, 90)
        Me.InfoLab43.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab43.Name = "InfoLab43"
        Me.InfoLab43.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab43.TabIndex = 375
        Me.InfoLab43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab43.UseCompatibleTextRendering = True
        '
        'InfoLab42
        '
        Me.InfoLab42.BackColor = System.Drawing.Color.White
        Me.InfoLab42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab42.Location = New System.Drawing.Point(392, 176)
        Me.InfoLab42.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab42.Name = "InfoLab42"
        Me.InfoLab42.Size = New System.Drawing.Size(91, 17)
        Me.InfoLab42.TabIndex = 373
        Me.InfoLab42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab42.UseCompatibleTextRendering = True
        '
        'InfoLab41
        '
        Me.InfoLab41.BackColor = System.Drawing.Color.White
        Me.InfoLab41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab41.Location = New System.Drawing.Point(310, 62)
        Me.InfoLab41.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab41.Name = "InfoLab41"
        Me.InfoLab41.Size = New System.Drawing.Size(173, 17)
        Me.InfoLab41.TabIndex = 370
        Me.InfoLab41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab41.UseCompatibleTextRendering = True
        '
        'InfoLab34
        '
        Me.InfoLab34.BackColor = System.Drawing.Color.White
        Me.InfoLab34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab34.Location = New System.Drawing.Point(387, 73)
        Me.InfoLab34.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab34.Name = "InfoLab34"
        Me.InfoLab34.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab34.TabIndex = 369
        Me.InfoLab34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab34.UseCompatibleTextRendering = True
        '
        'InfoLab33
        '
        Me.InfoLab33.BackColor = System.Drawing.Color.White
        Me.InfoLab33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab33.Location = New System.Drawing.Point(106, 141)
        Me.InfoLab33.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab33.Name = "InfoLab33"
        Me.InfoLab33.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab33.TabIndex = 367
        Me.InfoLab33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab33.UseCompatibleTextRendering = True
        '
        'InfoLab31
        '
        Me.InfoLab31.BackColor = System.Drawing.Color.White
        Me.InfoLab31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab31.Location = New System.Drawing.Point(106, 107)
        Me.InfoLab31.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab31.Name = "InfoLab31"
        Me.InfoLab31.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab31.TabIndex = 362
        Me.InfoLab31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab31.UseCompatibleTextRendering = True
        '
        'InfoLab32
        '
        Me.InfoLab32.BackColor = System.Drawing.Color.White
        Me.InfoLab32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab32.Location = New System.Drawing.Point(106, 124)
        Me.InfoLab32.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab32.Name = "InfoLab32"
        Me.InfoLab32.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab32.TabIndex = 363
        Me.InfoLab32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab32.UseCompatibleTextRendering = True
        '
        'InfoLab59
        '
        Me.InfoLab59.BackColor = System.Drawing.Color.White
        Me.InfoLab59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab59.Location = New System.Drawing.Point(310, 5)
        Me.InfoLab59.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab59.Name = "InfoLab59"
        Me.InfoLab59.Size = New System.Drawing.Size(173, 17)
        Me.InfoLab59.TabIndex = 349
        Me.InfoLab59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab59.UseCompatibleTextRendering = True
        '
        'InfoLab58
        '
        Me.InfoLab58.BackColor = System.Drawing.Color.White
        Me.InfoLab58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab58.Location = New System.Drawing.Point(106, 90)
        Me.InfoLab58.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab58.Name = "InfoLab58"
        Me.InfoLab58.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab58.TabIndex = 325
        Me.InfoLab58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab58.UseCompatibleTextRendering = True
        '
        'InfoLab57
        '
        Me.InfoLab57.BackColor = System.Drawing.Color.White
        Me.InfoLab57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab57.Location = New System.Drawing.Point(387, 22)
        Me.InfoLab57.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab57.Name = "InfoLab57"
        Me.InfoLab57.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab57.TabIndex = 323
        Me.InfoLab57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab57.UseCompatibleTextRendering = True
        '
        'InfoLab56
        '
        Me.InfoLab56.BackColor = System.Drawing.Color.White
        Me.InfoLab56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab56.Location = New System.Drawing.Point(387, 5)
        Me.InfoLab56.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab56.Name = "InfoLab56"
        Me.InfoLab56.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab56.TabIndex = 321
        Me.InfoLab56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab56.UseCompatibleTextRendering = True
        '
        'InfoLab52
        '
        Me.InfoLab52.BackColor = System.Drawing.Color.White
        Me.InfoLab52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab52.Location = New System.Drawing.Point(106, 158)
        Me.InfoLab52.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab52.Name = "InfoLab52"
        Me.InfoLab52.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab52.TabIndex = 284
        Me.InfoLab52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab52.UseCompatibleTextRendering = True
        '
        'InfoLab53
        '
        Me.InfoLab53.BackColor = System.Drawing.Color.White
        Me.InfoLab53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab53.Location = New System.Drawing.Point(387, 39)
        Me.InfoLab53.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab53.Name = "InfoLab53"
        Me.InfoLab53.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab53.TabIndex = 285
        Me.InfoLab53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab53.UseCompatibleTextRendering = True
        '
        'InfoLab54
        '
        Me.InfoLab54.BackColor = System.Drawing.Color.White
        Me.InfoLab54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab54.Location = New System.Drawing.Point(310, 24)
        Me.InfoLab54.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab54.Name = "InfoLab54"
        Me.InfoLab54.Size = New System.Drawing.Size(173, 17)
        Me.InfoLab54.TabIndex = 286
        Me.InfoLab54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab54.UseCompatibleTextRendering = True
        '
        'InfoLab55
        '
        Me.InfoLab55.BackColor = System.Drawing.Color.White
        Me.InfoLab55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab55.Location = New System.Drawing.Point(387, 56)
        Me.InfoLab55.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab55.Name = "InfoLab55"
        Me.InfoLab55.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab55.TabIndex = 287
        Me.InfoLab55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab55.UseCompatibleTextRendering = True
        '
        'InfoLab61
        '
        Me.InfoLab61.BackColor = System.Drawing.Color.White
        Me.InfoLab61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab61.Location = New System.Drawing.Point(106, 73)
        Me.InfoLab61.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.InfoLab61.Name = "InfoLab61"
        Me.InfoLab61.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab61.TabIndex = 297
        Me.InfoLab61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab61.UseCompatibleTextRendering = True
        '
        'InfoLab12
        '
        Me.InfoLab12.BackColor = System.Drawing.Color.White
        Me.InfoLab12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab12.Location = New System.Drawing.Point(106, 56)
        Me.InfoLab12.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab12.Name = "InfoLab12"
        Me.InfoLab12.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab12.TabIndex = 318
        Me.InfoLab12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab12.UseCompatibleTextRendering = True
        '
        'InfoLab11
        '
        Me.InfoLab11.BackColor = System.Drawing.Color.White
        Me.InfoLab11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab11.Location = New System.Drawing.Point(106, 39)
        Me.InfoLab11.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab11.Name = "InfoLab11"
        Me.InfoLab11.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab11.TabIndex = 317
        Me.InfoLab11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab11.UseCompatibleTextRendering = True
        '
        'InfoLab25
        '
        Me.InfoLab25.BackColor = System.Drawing.Color.White
        Me.InfoLab25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLab25.Location = New System.Drawing.Point(106, 5)
        Me.InfoLab25.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab25.Name = "InfoLab25"
        Me.InfoLab25.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab25.TabIndex = 288
        Me.InfoLab25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab25.UseCompatibleTextRendering = True
        '
        'InfoLab24
        '
        Me.InfoLab24.BackColor = System.Drawing.Color.White
        Me.InfoLab24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab24.Location = New System.Drawing.Point(106, 22)
        Me.InfoLab24.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab24.Name = "InfoLab24"
        Me.InfoLab24.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab24.TabIndex = 289
        Me.InfoLab24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab24.UseCompatibleTextRendering = True
        '
        'InfoLab86
        '
        Me.InfoLab86.BackColor = System.Drawing.Color.White
        Me.InfoLab86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab86.Location = New System.Drawing.Point(387, 158)
        Me.InfoLab86.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab86.Name = "InfoLab86"
        Me.InfoLab86.Size = New System.Drawing.Size(98, 17)
        Me.InfoLab86.TabIndex = 360
        Me.InfoLab86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab86.UseCompatibleTextRendering = True
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Lavender
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(278, 607)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(51, 17)
        Me.Label34.TabIndex = 2993
        Me.Label34.Text = "RESULT"
        '
    End Sub

#End Region

End Class
