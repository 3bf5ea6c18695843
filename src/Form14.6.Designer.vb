Partial Class Form14
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form14))
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        '
        'RunLabel7
        '
        Me.RunLabel7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel7.Location = New System.Drawing.Point(13, 98)
        Me.RunLabel7.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel7.Name = "RunLabel7"
        Me.RunLabel7.Size = New System.Drawing.Size(13, 14)
        Me.RunLabel7.TabIndex = 6
        Me.RunLabel7.Text = "7"
        '
        'RunLabel6
        '
        Me.RunLabel6.AutoSize = True
        Me.RunLabel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel6.Location = New System.Drawing.Point(13, 82)
        Me.RunLabel6.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel6.Name = "RunLabel6"
        Me.RunLabel6.Size = New System.Drawing.Size(13, 14)
        Me.RunLabel6.TabIndex = 5
        Me.RunLabel6.Text = "6"
        '
        'RunLabel5
        '
        Me.RunLabel5.AutoSize = True
        Me.RunLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel5.Location = New System.Drawing.Point(13, 66)
        Me.RunLabel5.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel5.Name = "RunLabel5"
        Me.RunLabel5.Size = New System.Drawing.Size(13, 14)
        Me.RunLabel5.TabIndex = 4
        Me.RunLabel5.Text = "5"
        '
        'RunLabel4
        '
        Me.RunLabel4.AutoSize = True
        Me.RunLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel4.Location = New System.Drawing.Point(13, 50)
        Me.RunLabel4.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel4.Name = "RunLabel4"
        Me.RunLabel4.Size = New System.Drawing.Size(13, 14)
        Me.RunLabel4.TabIndex = 3
        Me.RunLabel4.Text = "4"
        '
        'RunLabel3
        '
        Me.RunLabel3.AutoSize = True
        Me.RunLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel3.Location = New System.Drawing.Point(13, 34)
        Me.RunLabel3.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel3.Name = "RunLabel3"
        Me.RunLabel3.Size = New System.Drawing.Size(13, 14)
        Me.RunLabel3.TabIndex = 2
        Me.RunLabel3.Text = "3"
        '
        'RunLabel2
        '
        Me.RunLabel2.AutoSize = True
        Me.RunLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel2.Location = New System.Drawing.Point(13, 18)
        Me.RunLabel2.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel2.Name = "RunLabel2"
        Me.RunLabel2.Size = New System.Drawing.Size(13, 14)
        Me.RunLabel2.TabIndex = 1
        Me.RunLabel2.Text = "2"
        '
        'RunLabel1
        '
        Me.RunLabel1.AutoSize = True
        Me.RunLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel1.Location = New System.Drawing.Point(13, 2)
        Me.RunLabel1.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel1.Name = "RunLabel1"
        Me.RunLabel1.Size = New System.Drawing.Size(13, 14)
        Me.RunLabel1.TabIndex = 0
        Me.RunLabel1.Text = "1"
        '
        'PanelGainLossRuns
        '
        Me.PanelGainLossRuns.AutoScroll = True
        Me.PanelGainLossRuns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelGainLossRuns.Controls.Add(Me.Panel12)
        Me.PanelGainLossRuns.Location = New System.Drawing.Point(509, 130)
        Me.PanelGainLossRuns.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelGainLossRuns.Name = "PanelGainLossRuns"
        Me.PanelGainLossRuns.Size = New System.Drawing.Size(496, 182)
        Me.PanelGainLossRuns.TabIndex = 3028
        Me.PanelGainLossRuns.Visible = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel17.Location = New System.Drawing.Point(510, 105)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(164, 8)
        Me.Panel17.TabIndex = 3030
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel18.Location = New System.Drawing.Point(676, 105)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(164, 8)
        Me.Panel18.TabIndex = 3031
        Me.Panel18.Visible = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel19.Location = New System.Drawing.Point(842, 105)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(164, 8)
        Me.Panel19.TabIndex = 3032
        Me.Panel19.Visible = False
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(956, 64)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 3033
        Me.Label57.Visible = False
        '
        'SessionsPanel
        '
        Me.SessionsPanel.BackColor = System.Drawing.Color.Lavender
        Me.SessionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SessionsPanel.Controls.Add(Me.Label24)
        Me.SessionsPanel.Controls.Add(Me.Label13)
        Me.SessionsPanel.Controls.Add(Me.SessionMaxGRunCntUpDown)
        Me.SessionsPanel.Controls.Add(Me.Label11)
        Me.SessionsPanel.Controls.Add(Me.SessionMaxLRunCntUpDown)
        Me.SessionsPanel.Controls.Add(Me.ShuffleOptionSetLabel2)
        Me.SessionsPanel.Controls.Add(Me.Label95)
        Me.SessionsPanel.Controls.Add(Me.Label86)
        Me.SessionsPanel.Controls.Add(Me.SessionPGNumUpDown)
        Me.SessionsPanel.Controls.Add(Me.SessionLLNumUpDown)
        Me.SessionsPanel.Controls.Add(Me.HelpTipSessions)
        Me.SessionsPanel.Controls.Add(Me.SessionQuestion)
        Me.SessionsPanel.Controls.Add(Me.HandsPerSessionUpDown)
        Me.SessionsPanel.Controls.Add(Me.Label63)
        Me.SessionsPanel.Controls.Add(Me.Label61)
        Me.SessionsPanel.Location = New System.Drawing.Point(509, 398)
        Me.SessionsPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.SessionsPanel.Name = "SessionsPanel"
        Me.SessionsPanel.Size = New System.Drawing.Size(140, 268)
        Me.SessionsPanel.TabIndex = 3034
        '
        'SessionMaxGRunCntUpDown
        '
        Me.SessionMaxGRunCntUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.SessionMaxGRunCntUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SessionMaxGRunCntUpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionMaxGRunCntUpDown.Location = New System.Drawing.Point(85, 203)
        Me.SessionMaxGRunCntUpDown.Margin = New System.Windows.Forms.Padding(2)
        Me.SessionMaxGRunCntUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.SessionMaxGRunCntUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.SessionMaxGRunCntUpDown.Name = "SessionMaxGRunCntUpDown"
        Me.SessionMaxGRunCntUpDown.Size = New System.Drawing.Size(46, 26)
        Me.SessionMaxGRunCntUpDown.TabIndex = 3372
        Me.SessionMaxGRunCntUpDown.TabStop = False
        Me.SessionMaxGRunCntUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SessionMaxGRunCntUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'SessionMaxLRunCntUpDown
        '
        Me.SessionMaxLRunCntUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.SessionMaxLRunCntUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SessionMaxLRunCntUpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionMaxLRunCntUpDown.Location = New System.Drawing.Point(7, 203)
        Me.SessionMaxLRunCntUpDown.Margin = New System.Windows.Forms.Padding(2)
        Me.SessionMaxLRunCntUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.SessionMaxLRunCntUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.SessionMaxLRunCntUpDown.Name = "SessionMaxLRunCntUpDown"
        Me.SessionMaxLRunCntUpDown.Size = New System.Drawing.Size(46, 26)
        Me.SessionMaxLRunCntUpDown.TabIndex = 3370
        Me.SessionMaxLRunCntUpDown.TabStop = False
        Me.SessionMaxLRunCntUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SessionMaxLRunCntUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'SessionPGNumUpDown
        '
        Me.SessionPGNumUpDown.AutoSize = True
        Me.SessionPGNumUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.SessionPGNumUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SessionPGNumUpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionPGNumUpDown.Location = New System.Drawing.Point(22, 94)
        Me.SessionPGNumUpDown.Margin = New System.Windows.Forms.Padding(2)
        Me.SessionPGNumUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.SessionPGNumUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SessionPGNumUpDown.Name = "SessionPGNumUpDown"
        Me.SessionPGNumUpDown.Size = New System.Drawing.Size(92, 26)
        Me.SessionPGNumUpDown.TabIndex = 3367
        Me.SessionPGNumUpDown.TabStop = False
        Me.SessionPGNumUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SessionPGNumUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'SessionLLNumUpDown
        '
        Me.SessionLLNumUpDown.AutoSize = True
        Me.SessionLLNumUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.SessionLLNumUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SessionLLNumUpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionLLNumUpDown.Location = New System.Drawing.Point(22, 140)
        Me.SessionLLNumUpDown.Margin = New System.Windows.Forms.Padding(2)
        Me.SessionLLNumUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.SessionLLNumUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SessionLLNumUpDown.Name = "SessionLLNumUpDown"
        Me.SessionLLNumUpDown.Size = New System.Drawing.Size(92, 26)
        Me.SessionLLNumUpDown.TabIndex = 3366
        Me.SessionLLNumUpDown.TabStop = False
        Me.SessionLLNumUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SessionLLNumUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'HelpTipSessions
        '
        Me.HelpTipSessions.AutoSize = True
        Me.HelpTipSessions.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTipSessions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTipSessions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTipSessions.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTipSessions.Location = New System.Drawing.Point(83, 20)
        Me.HelpTipSessions.Name = "HelpTipSessions"
        Me.HelpTipSessions.Size = New System.Drawing.Size(31, 15)
        Me.HelpTipSessions.TabIndex = 3364
        Me.HelpTipSessions.Text = "Help"
        Me.HelpTipSessions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTipSessions.Visible = False
        '
        'SessionQuestion
        '
        Me.SessionQuestion.BackColor = System.Drawing.Color.Transparent
        Me.SessionQuestion.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.SessionQuestion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SessionQuestion.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.SessionQuestion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SessionQuestion.Location = New System.Drawing.Point(103, 1)
        Me.SessionQuestion.Name = "SessionQuestion"
        Me.SessionQuestion.Size = New System.Drawing.Size(20, 20)
        Me.SessionQuestion.TabIndex = 3363
        Me.SessionQuestion.TabStop = False
        Me.SessionQuestion.UseVisualStyleBackColor = False
        '
        'HandsPerSessionUpDown
        '
        Me.HandsPerSessionUpDown.AutoSize = True
        Me.HandsPerSessionUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.HandsPerSessionUpDown.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandsPerSessionUpDown.Location = New System.Drawing.Point(8, 49)
        Me.HandsPerSessionUpDown.Margin = New System.Windows.Forms.Padding(2)
        Me.HandsPerSessionUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.HandsPerSessionUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.HandsPerSessionUpDown.Name = "HandsPerSessionUpDown"
        Me.HandsPerSessionUpDown.Size = New System.Drawing.Size(118, 26)
        Me.HandsPerSessionUpDown.TabIndex = 363
        Me.HandsPerSessionUpDown.TabStop = False
        Me.HandsPerSessionUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HandsPerSessionUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'HelpTipGraphOptions
        '
        Me.HelpTipGraphOptions.AutoSize = True
        Me.HelpTipGraphOptions.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTipGraphOptions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTipGraphOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTipGraphOptions.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTipGraphOptions.Location = New System.Drawing.Point(195, 12)
        Me.HelpTipGraphOptions.Name = "HelpTipGraphOptions"
        Me.HelpTipGraphOptions.Size = New System.Drawing.Size(31, 15)
        Me.HelpTipGraphOptions.TabIndex = 3365
        Me.HelpTipGraphOptions.Text = "Help"
        Me.HelpTipGraphOptions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTipGraphOptions.Visible = False
        '
        'SessionGraphPanel
        '
        Me.SessionGraphPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SessionGraphPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SessionGraphPanel.Controls.Add(Me.SessionBalancesChart)
        Me.SessionGraphPanel.Controls.Add(Me.Label87)
        Me.SessionGraphPanel.Location = New System.Drawing.Point(7, 112)
        Me.SessionGraphPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.SessionGraphPanel.Name = "SessionGraphPanel"
        Me.SessionGraphPanel.Size = New System.Drawing.Size(498, 520)
        Me.SessionGraphPanel.TabIndex = 3036
        Me.SessionGraphPanel.Visible = False
        '
        'SessionBalancesChart
        '
        Me.SessionBalancesChart.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SessionBalancesChart.BorderlineColor = System.Drawing.Color.Black
        Me.SessionBalancesChart.BorderlineWidth = 2
        ChartArea2.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea2.AxisX.IsMarginVisible = False
        ChartArea2.AxisX.LabelAutoFitMaxFontSize = 9
        ChartArea2.AxisX.LabelAutoFitMinFontSize = 7
        ChartArea2.AxisX.LabelStyle.Interval = 0
        ChartArea2.AxisX.LabelStyle.IntervalOffset = 0
        ChartArea2.AxisX.LabelStyle.IntervalOffsetType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.[Number]
        ChartArea2.AxisX.LabelStyle.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.[Number]
        ChartArea2.AxisX.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea2.AxisX.Title = "Session Number"
        ChartArea2.AxisX.TitleFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisX2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea2.AxisX2.Title = "Balance"
        ChartArea2.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea2.AxisY.LabelAutoFitMaxFontSize = 9
        ChartArea2.AxisY.LabelAutoFitMinFontSize = 7
        ChartArea2.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated270
        ChartArea2.AxisY.Title = "Bankroll Balance"
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        ChartArea2.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea2.AxisY2.LabelAutoFitMaxFontSize = 9
        ChartArea2.AxisY2.LabelAutoFitMinFontSize = 7
        ChartArea2.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated270
        ChartArea2.AxisY2.Title = "Bankroll Balance"
        ChartArea2.AxisY2.TitleFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.BackColor = System.Drawing.Color.Gainsboro
        ChartArea2.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea2.BorderWidth = 2
        ChartArea2.IsSameFontSizeForAllAxes = True
        ChartArea2.Name = "ChartArea1"
        Me.SessionBalancesChart.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.SessionBalancesChart.Legends.Add(Legend2)
        Me.SessionBalancesChart.Location = New System.Drawing.Point(-12, 40)
        Me.SessionBalancesChart.Margin = New System.Windows.Forms.Padding(2)
        Me.SessionBalancesChart.Name = "SessionBalancesChart"
        Me.SessionBalancesChart.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series2.IsVisibleInLegend = False
        Series2.Legend = "Legend1"
        Series2.Name = "Series2"
        Me.SessionBalancesChart.Series.Add(Series2)
        Me.SessionBalancesChart.Size = New System.Drawing.Size(536, 462)
        Me.SessionBalancesChart.TabIndex = 351
        Me.SessionBalancesChart.TabStop = False
        '
        'Label87
        '
        Me.Label87.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label87.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label87.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold)
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(89, 15)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label87.Size = New System.Drawing.Size(311, 24)
        Me.Label87.TabIndex = 350
        Me.Label87.Text = "BALANCE  VS. SESSION NUMBER"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label87.UseCompatibleTextRendering = True
        '
        'GraphUIPanel
        '
        Me.GraphUIPanel.BackColor = System.Drawing.Color.Lavender
        Me.GraphUIPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GraphUIPanel.Controls.Add(Me.HelpTipExport)
        Me.GraphUIPanel.Controls.Add(Me.ExportQuestion)
        Me.GraphUIPanel.Controls.Add(Me.HelpTipGraphOptions)
        Me.GraphUIPanel.Controls.Add(Me.GraphOptionsQuestion)
        Me.GraphUIPanel.Controls.Add(Me.GraphAfterRun)
        Me.GraphUIPanel.Controls.Add(Me.ExportDataButton)
        Me.GraphUIPanel.Location = New System.Drawing.Point(7, 631)
        Me.GraphUIPanel.Name = "GraphUIPanel"
        Me.GraphUIPanel.Size = New System.Drawing.Size(498, 35)
        Me.GraphUIPanel.TabIndex = 3042
        '
        'HelpTipExport
        '
        Me.HelpTipExport.AutoSize = True
        Me.HelpTipExport.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTipExport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTipExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTipExport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTipExport.Location = New System.Drawing.Point(307, 12)
        Me.HelpTipExport.Name = "HelpTipExport"
        Me.HelpTipExport.Size = New System.Drawing.Size(31, 15)
        Me.HelpTipExport.TabIndex = 3372
        Me.HelpTipExport.Text = "Help"
        Me.HelpTipExport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTipExport.Visible = False
        '
        'ExportQuestion
        '
        Me.ExportQuestion.BackColor = System.Drawing.Color.Transparent
        Me.ExportQuestion.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.ExportQuestion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ExportQuestion.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.ExportQuestion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExportQuestion.Location = New System.Drawing.Point(342, 6)
        Me.ExportQuestion.Name = "ExportQuestion"
        Me.ExportQuestion.Size = New System.Drawing.Size(20, 20)
        Me.ExportQuestion.TabIndex = 3371
        Me.ExportQuestion.TabStop = False
        Me.ExportQuestion.UseVisualStyleBackColor = False
        '
        'GraphOptionsQuestion
        '
        Me.GraphOptionsQuestion.BackColor = System.Drawing.Color.Transparent
        Me.GraphOptionsQuestion.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.GraphOptionsQuestion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GraphOptionsQuestion.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.GraphOptionsQuestion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GraphOptionsQuestion.Location = New System.Drawing.Point(171, 6)
        Me.GraphOptionsQuestion.Name = "GraphOptionsQuestion"
        Me.GraphOptionsQuestion.Size = New System.Drawing.Size(20, 20)
        Me.GraphOptionsQuestion.TabIndex = 3364
        Me.GraphOptionsQuestion.TabStop = False
        Me.GraphOptionsQuestion.UseVisualStyleBackColor = False
        '
        'InfoLab77
        '
        Me.InfoLab77.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InfoLab77.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab77.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLab77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab77.Location = New System.Drawing.Point(0, 133)
        Me.InfoLab77.Name = "InfoLab77"
        Me.InfoLab77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLab77.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab77.TabIndex = 355
        Me.InfoLab77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab77.UseCompatibleTextRendering = True
        '
        'InfoLab71
        '
        Me.InfoLab71.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InfoLab71.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab71.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLab71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab71.Location = New System.Drawing.Point(0, 31)
        Me.InfoLab71.Name = "InfoLab71"
        Me.InfoLab71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLab71.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab71.TabIndex = 309
        Me.InfoLab71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab71.UseCompatibleTextRendering = True
        '
        'InfoLab72
        '
        Me.InfoLab72.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InfoLab72.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab72.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLab72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab72.Location = New System.Drawing.Point(0, 48)
        Me.InfoLab72.Name = "InfoLab72"
        Me.InfoLab72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLab72.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab72.TabIndex = 310
        Me.InfoLab72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab72.UseCompatibleTextRendering = True
        '
        'InfoLab73
        '
        Me.InfoLab73.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InfoLab73.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab73.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLab73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab73.Location = New System.Drawing.Point(0, 65)
        Me.InfoLab73.Name = "InfoLab73"
        Me.InfoLab73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLab73.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab73.TabIndex = 311
        Me.InfoLab73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab73.UseCompatibleTextRendering = True
        '
        'InfoLab74
        '
        Me.InfoLab74.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InfoLab74.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab74.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLab74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab74.Location = New System.Drawing.Point(0, 82)
        Me.InfoLab74.Name = "InfoLab74"
        Me.InfoLab74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLab74.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab74.TabIndex = 312
        Me.InfoLab74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab74.UseCompatibleTextRendering = True
        '
        'InfoLab75
        '
        Me.InfoLab75.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InfoLab75.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab75.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLab75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab75.Location = New System.Drawing.Point(0, 99)
        Me.InfoLab75.Name = "InfoLab75"
        Me.InfoLab75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLab75.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab75.TabIndex = 313
        Me.InfoLab75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab75.UseCompatibleTextRendering = True
        '
        'InfoLab76
        '
        Me.InfoLab76.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InfoLab76.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab76.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLab76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab76.Location = New System.Drawing.Point(0, 116)
        Me.InfoLab76.Name = "InfoLab76"
        Me.InfoLab76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLab76.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab76.TabIndex = 314
        Me.InfoLab76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab76.UseCompatibleTextRendering = True
        '
        'InfoLab78
        '
        Me.InfoLab78.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InfoLab78.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab78.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLab78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab78.Location = New System.Drawing.Point(0, 152)
        Me.InfoLab78.Name = "InfoLab78"
        Me.InfoLab78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLab78.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab78.TabIndex = 356
        Me.InfoLab78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab78.UseCompatibleTextRendering = True
        '
        'InfoLab79
        '
        Me.InfoLab79.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InfoLab79.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab79.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLab79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab79.Location = New System.Drawing.Point(0, 169)
        Me.InfoLab79.Name = "InfoLab79"
        Me.InfoLab79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLab79.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab79.TabIndex = 357
        Me.InfoLab79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab79.UseCompatibleTextRendering = True
        '
        'InfoLab80
        '
        Me.InfoLab80.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InfoLab80.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab80.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLab80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab80.Location = New System.Drawing.Point(0, 186)
        Me.InfoLab80.Name = "InfoLab80"
        Me.InfoLab80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLab80.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab80.TabIndex = 358
        Me.InfoLab80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab80.UseCompatibleTextRendering = True
        '
        'InfoLab91
        '
        Me.InfoLab91.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InfoLab91.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab91.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLab91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab91.Location = New System.Drawing.Point(0, 203)
        Me.InfoLab91.Name = "InfoLab91"
        Me.InfoLab91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLab91.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab91.TabIndex = 359
        Me.InfoLab91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab91.UseCompatibleTextRendering = True
        '
        'InfoLab95
        '
        Me.InfoLab95.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InfoLab95.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab95.Cursor = System.Windows.Forms.Cursors.Default
        Me.InfoLab95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab95.Location = New System.Drawing.Point(0, 220)
        Me.InfoLab95.Name = "InfoLab95"
        Me.InfoLab95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoLab95.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab95.TabIndex = 360
        Me.InfoLab95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab95.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(0, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(180, 14)
        Me.Label5.TabIndex = 361
        Me.Label5.Text = "GAME RULES"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Window
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.InfoLab95)
        Me.Panel6.Controls.Add(Me.InfoLab91)
        Me.Panel6.Controls.Add(Me.InfoLab80)
        Me.Panel6.Controls.Add(Me.InfoLab79)
        Me.Panel6.Controls.Add(Me.InfoLab78)
        Me.Panel6.Controls.Add(Me.InfoLab76)
        Me.Panel6.Controls.Add(Me.InfoLab75)
        Me.Panel6.Controls.Add(Me.InfoLab74)
        Me.Panel6.Controls.Add(Me.InfoLab73)
        Me.Panel6.Controls.Add(Me.InfoLab72)
        Me.Panel6.Controls.Add(Me.InfoLab71)
        Me.Panel6.Controls.Add(Me.InfoLab77)
        Me.Panel6.Location = New System.Drawing.Point(509, 422)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(182, 244)
        Me.Panel6.TabIndex = 2918
        Me.Panel6.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListView1.Location = New System.Drawing.Point(934, 58)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Scrollable = False
        Me.ListView1.Size = New System.Drawing.Size(71, 22)
        Me.ListView1.TabIndex = 2924
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Window Title"
        '
        'Label99
        '
        Me.Label99.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label99.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label99.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Red
        Me.Label99.Location = New System.Drawing.Point(318, 3)
        Me.Label99.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(687, 20)
        Me.Label99.TabIndex = 3045
        Me.Label99.Text = "- Trial version has limited functionality in Game Rules Setup -"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label99.UseCompatibleTextRendering = True
        '
        'Form14
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.Button9
        Me.ClientSize = New System.Drawing.Size(1010, 670)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.GraphUIPanel)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.HelpOnStartPanel)
        Me.Controls.Add(Me.SessionGraphPanel)
        Me.Controls.Add(Me.SessionBalancesGraphButton)
        Me.Controls.Add(Me.HandBalancesGraphButton)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.PanelStrategyAnalysis)
        Me.Controls.Add(Me.PanelGainLossRuns)
        Me.Controls.Add(Me.ButtonGainLossRuns)
        Me.Controls.Add(Me.PanelHeaderGainLossRuns)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.ButtonStrategyAnalysis)
        Me.Controls.Add(Me.ButtonGameStats)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.ButtonGuide)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.InfoLab10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.InfoLab17)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.DcardCntLab58)
        Me.Controls.Add(Me.DcardCntLab51)
        Me.Controls.Add(Me.DcardLab47)
        Me.Controls.Add(Me.DcardLab46)
        Me.Controls.Add(Me.DcardLab45)
        Me.Controls.Add(Me.DcardLab44)
        Me.Controls.Add(Me.DcardLab43)
        Me.Controls.Add(Me.DcardLab42)
        Me.Controls.Add(Me.DcardLab41)
        Me.Controls.Add(Me.DcardLab40)
        Me.Controls.Add(Me.DcardLab39)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.InfoLab5)
        Me.Controls.Add(Me.InfoLab4)
        Me.Controls.Add(Me.InfoLab3)
        Me.Controls.Add(Me.InfoLab2)
        Me.Controls.Add(Me.InfoLab16)
        Me.Controls.Add(Me.InfoLab15)
        Me.Controls.Add(Me.InfoLab14)
        Me.Controls.Add(Me.InfoLab13)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.InfoLab9)
        Me.Controls.Add(Me.InfoLab8)
        Me.Controls.Add(Me.InfoLab7)
        Me.Controls.Add(Me.InfoLab6)
        Me.Controls.Add(Me.PcardCntLab93)
        Me.Controls.Add(Me.PcardCntLab94)
        Me.Controls.Add(Me.PcardLab86)
        Me.Controls.Add(Me.PcardLab87)
        Me.Controls.Add(Me.PcardLab88)
        Me.Controls.Add(Me.PcardLab89)
        Me.Controls.Add(Me.PcardLab90)
        Me.Controls.Add(Me.PcardLab91)
        Me.Controls.Add(Me.PcardLab92)
        Me.Controls.Add(Me.PcardLab95)
        Me.Controls.Add(Me.PcardLab96)
        Me.Controls.Add(Me.PcardCntLab81)
        Me.Controls.Add(Me.PcardCntLab82)
        Me.Controls.Add(Me.PcardLab74)
        Me.Controls.Add(Me.PcardLab75)
        Me.Controls.Add(Me.PcardLab76)
        Me.Controls.Add(Me.PcardLab77)
        Me.Controls.Add(Me.PcardLab78)
        Me.Controls.Add(Me.PcardLab79)
        Me.Controls.Add(Me.PcardLab80)
        Me.Controls.Add(Me.PcardLab83)
        Me.Controls.Add(Me.PcardLab84)
        Me.Controls.Add(Me.PcardCntLab57)
        Me.Controls.Add(Me.PcardCntLab50)
        Me.Controls.Add(Me.PcardLab71)
        Me.Controls.Add(Me.PcardLab70)
        Me.Controls.Add(Me.PcardLab69)
        Me.Controls.Add(Me.PcardLab68)
        Me.Controls.Add(Me.PcardLab67)
        Me.Controls.Add(Me.PcardLab66)
        Me.Controls.Add(Me.PcardLab65)
        Me.Controls.Add(Me.PcardLab38)
        Me.Controls.Add(Me.PcardLab37)
        Me.Controls.Add(Me.PcardCntLab56)
        Me.Controls.Add(Me.PcardCntLab49)
        Me.Controls.Add(Me.PcardLab35)
        Me.Controls.Add(Me.PcardLab34)
        Me.Controls.Add(Me.PcardLab33)
        Me.Controls.Add(Me.PcardLab32)
        Me.Controls.Add(Me.PcardLab31)
        Me.Controls.Add(Me.PcardLab30)
        Me.Controls.Add(Me.PcardLab29)
        Me.Controls.Add(Me.PcardLab28)
        Me.Controls.Add(Me.PcardLab27)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.InfoLab92)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.InfoLab93)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.SessionsPanel)
        Me.Controls.Add(Me.Panel6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1020, 703)
        Me.MinimumSize = New System.Drawing.Size(1020, 703)
        Me.Name = "Form14"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Blackjack Systems Analyst 4.0 Trial"
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.ExportResultsHelpPanel.ResumeLayout(False)
        Me.ExportResultsHelpPanel.PerformLayout()
        Me.BetStrategyHelpPanel.ResumeLayout(False)
        Me.BetStrategyHelpPanel.PerformLayout()
        Me.SessionsHelpPanel.ResumeLayout(False)
        Me.SessionsHelpPanel.PerformLayout()
        Me.ModeHelpPanel.ResumeLayout(False)
        Me.ModeHelpPanel.PerformLayout()
        Me.GraphOptionsHelpPanel.ResumeLayout(False)
        Me.GraphOptionsHelpPanel.PerformLayout()
        Me.DelayHelpPanel.ResumeLayout(False)
        Me.DelayHelpPanel.PerformLayout()
        Me.HelpOnStartPanel.ResumeLayout(False)
        Me.HelpOnStartPanel.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.PanelStrategyAnalysis.ResumeLayout(False)
        Me.PanelStrategyAnalysis.PerformLayout()
        Me.PanelHeaderGainLossRuns.ResumeLayout(False)
        Me.PanelHeaderGainLossRuns.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.PanelGainLossRuns.ResumeLayout(False)
        Me.SessionsPanel.ResumeLayout(False)
        Me.SessionsPanel.PerformLayout()
        CType(Me.SessionMaxGRunCntUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SessionMaxLRunCntUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SessionPGNumUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SessionLLNumUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HandsPerSessionUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SessionGraphPanel.ResumeLayout(False)
        CType(Me.SessionBalancesChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GraphUIPanel.ResumeLayout(False)
        Me.GraphUIPanel.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
