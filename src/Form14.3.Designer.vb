Partial Class Form14
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form14))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        '
        'PcardLab29
        '
        Me.PcardLab29.Margin = New System.Windows.Forms.Padding(2)
        Me.PcardLab29.Name = "PcardLab29"
        Me.PcardLab29.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab29.TabIndex = 2923
        Me.PcardLab29.Text = "29"
        Me.PcardLab29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab29.Visible = False
        '
        'PcardLab28
        '
        Me.PcardLab28.BackColor = System.Drawing.Color.White
        Me.PcardLab28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab28.Location = New System.Drawing.Point(132, 241)
        Me.PcardLab28.Margin = New System.Windows.Forms.Padding(2)
        Me.PcardLab28.Name = "PcardLab28"
        Me.PcardLab28.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab28.TabIndex = 2922
        Me.PcardLab28.Text = "28"
        Me.PcardLab28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab28.Visible = False
        '
        'PcardLab27
        '
        Me.PcardLab27.BackColor = System.Drawing.Color.White
        Me.PcardLab27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab27.Location = New System.Drawing.Point(85, 241)
        Me.PcardLab27.Margin = New System.Windows.Forms.Padding(2)
        Me.PcardLab27.Name = "PcardLab27"
        Me.PcardLab27.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab27.TabIndex = 2921
        Me.PcardLab27.Text = "27"
        Me.PcardLab27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab27.Visible = False
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Lavender
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(73, 211)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(101, 17)
        Me.Label46.TabIndex = 2994
        Me.Label46.Text = "INSURANCE BET"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label46.UseCompatibleTextRendering = True
        Me.Label46.Visible = False
        '
        'InfoLab92
        '
        Me.InfoLab92.BackColor = System.Drawing.Color.White
        Me.InfoLab92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab92.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab92.Location = New System.Drawing.Point(177, 210)
        Me.InfoLab92.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab92.Name = "InfoLab92"
        Me.InfoLab92.Size = New System.Drawing.Size(95, 17)
        Me.InfoLab92.TabIndex = 2995
        Me.InfoLab92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab92.UseCompatibleTextRendering = True
        Me.InfoLab92.Visible = False
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Lavender
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(278, 210)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(51, 17)
        Me.Label45.TabIndex = 2997
        Me.Label45.Text = "RESULT"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.UseCompatibleTextRendering = True
        Me.Label45.Visible = False
        '
        'InfoLab93
        '
        Me.InfoLab93.BackColor = System.Drawing.Color.White
        Me.InfoLab93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab93.Location = New System.Drawing.Point(331, 210)
        Me.InfoLab93.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab93.Name = "InfoLab93"
        Me.InfoLab93.Size = New System.Drawing.Size(173, 17)
        Me.InfoLab93.TabIndex = 2996
        Me.InfoLab93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab93.UseCompatibleTextRendering = True
        Me.InfoLab93.Visible = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Lavender
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(154, 171)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(59, 17)
        Me.Label26.TabIndex = 3013
        Me.Label26.Text = "RESULT"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.UseCompatibleTextRendering = True
        Me.Label26.Visible = False
        '
        'InfoLab10
        '
        Me.InfoLab10.BackColor = System.Drawing.Color.White
        Me.InfoLab10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLab10.ForeColor = System.Drawing.Color.Crimson
        Me.InfoLab10.Location = New System.Drawing.Point(85, 88)
        Me.InfoLab10.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab10.Name = "InfoLab10"
        Me.InfoLab10.Size = New System.Drawing.Size(184, 17)
        Me.InfoLab10.TabIndex = 3012
        Me.InfoLab10.Text = "Checking For BlackJack"
        Me.InfoLab10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab10.UseCompatibleTextRendering = True
        Me.InfoLab10.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Lavender
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(31, 171)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(51, 17)
        Me.Label8.TabIndex = 3011
        Me.Label8.Text = "COUNT"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.UseCompatibleTextRendering = True
        Me.Label8.Visible = False
        '
        'InfoLab17
        '
        Me.InfoLab17.BackColor = System.Drawing.Color.White
        Me.InfoLab17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab17.Location = New System.Drawing.Point(217, 171)
        Me.InfoLab17.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab17.Name = "InfoLab17"
        Me.InfoLab17.Size = New System.Drawing.Size(173, 17)
        Me.InfoLab17.TabIndex = 3010
        Me.InfoLab17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab17.UseCompatibleTextRendering = True
        Me.InfoLab17.Visible = False
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Lavender
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(8, 88)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(63, 17)
        Me.Label81.TabIndex = 3009
        Me.Label81.Text = "DEALER"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label81.UseCompatibleTextRendering = True
        Me.Label81.Visible = False
        '
        'DcardCntLab58
        '
        Me.DcardCntLab58.BackColor = System.Drawing.Color.White
        Me.DcardCntLab58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DcardCntLab58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DcardCntLab58.Location = New System.Drawing.Point(115, 171)
        Me.DcardCntLab58.Margin = New System.Windows.Forms.Padding(3)
        Me.DcardCntLab58.Name = "DcardCntLab58"
        Me.DcardCntLab58.Size = New System.Drawing.Size(24, 17)
        Me.DcardCntLab58.TabIndex = 3008
        Me.DcardCntLab58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DcardCntLab58.UseCompatibleTextRendering = True
        Me.DcardCntLab58.Visible = False
        '
        'DcardCntLab51
        '
        Me.DcardCntLab51.BackColor = System.Drawing.Color.White
        Me.DcardCntLab51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DcardCntLab51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DcardCntLab51.Location = New System.Drawing.Point(85, 171)
        Me.DcardCntLab51.Margin = New System.Windows.Forms.Padding(3)
        Me.DcardCntLab51.Name = "DcardCntLab51"
        Me.DcardCntLab51.Size = New System.Drawing.Size(24, 17)
        Me.DcardCntLab51.TabIndex = 3007
        Me.DcardCntLab51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DcardCntLab51.UseCompatibleTextRendering = True
        Me.DcardCntLab51.Visible = False
        '
        'DcardLab47
        '
        Me.DcardLab47.BackColor = System.Drawing.Color.White
        Me.DcardLab47.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DcardLab47.Location = New System.Drawing.Point(461, 108)
        Me.DcardLab47.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.DcardLab47.Name = "DcardLab47"
        Me.DcardLab47.Size = New System.Drawing.Size(43, 58)
        Me.DcardLab47.TabIndex = 3006
        Me.DcardLab47.Text = "47"
        Me.DcardLab47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DcardLab47.Visible = False
        '
        'DcardLab46
        '
        Me.DcardLab46.BackColor = System.Drawing.Color.White
        Me.DcardLab46.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DcardLab46.Location = New System.Drawing.Point(414, 108)
        Me.DcardLab46.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.DcardLab46.Name = "DcardLab46"
        Me.DcardLab46.Size = New System.Drawing.Size(43, 58)
        Me.DcardLab46.TabIndex = 3005
        Me.DcardLab46.Text = "46"
        Me.DcardLab46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DcardLab46.Visible = False
        '
        'DcardLab45
        '
        Me.DcardLab45.BackColor = System.Drawing.Color.White
        Me.DcardLab45.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DcardLab45.Location = New System.Drawing.Point(367, 108)
        Me.DcardLab45.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.DcardLab45.Name = "DcardLab45"
        Me.DcardLab45.Size = New System.Drawing.Size(43, 58)
        Me.DcardLab45.TabIndex = 3004
        Me.DcardLab45.Text = "45"
        Me.DcardLab45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DcardLab45.Visible = False
        '
        'DcardLab44
        '
        Me.DcardLab44.BackColor = System.Drawing.Color.White
        Me.DcardLab44.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DcardLab44.Location = New System.Drawing.Point(320, 108)
        Me.DcardLab44.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.DcardLab44.Name = "DcardLab44"
        Me.DcardLab44.Size = New System.Drawing.Size(43, 58)
        Me.DcardLab44.TabIndex = 3003
        Me.DcardLab44.Text = "44"
        Me.DcardLab44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DcardLab44.Visible = False
        '
        'DcardLab43
        '
        Me.DcardLab43.BackColor = System.Drawing.Color.White
        Me.DcardLab43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DcardLab43.Location = New System.Drawing.Point(273, 108)
        Me.DcardLab43.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.DcardLab43.Name = "DcardLab43"
        Me.DcardLab43.Size = New System.Drawing.Size(43, 58)
        Me.DcardLab43.TabIndex = 3002
        Me.DcardLab43.Text = "43"
        Me.DcardLab43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DcardLab43.Visible = False
        '
        'DcardLab42
        '
        Me.DcardLab42.BackColor = System.Drawing.Color.White
        Me.DcardLab42.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DcardLab42.Location = New System.Drawing.Point(226, 108)
        Me.DcardLab42.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.DcardLab42.Name = "DcardLab42"
        Me.DcardLab42.Size = New System.Drawing.Size(43, 58)
        Me.DcardLab42.TabIndex = 3001
        Me.DcardLab42.Text = "42"
        Me.DcardLab42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DcardLab42.Visible = False
        '
        'DcardLab41
        '
        Me.DcardLab41.BackColor = System.Drawing.Color.White
        Me.DcardLab41.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DcardLab41.Location = New System.Drawing.Point(179, 108)
        Me.DcardLab41.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.DcardLab41.Name = "DcardLab41"
        Me.DcardLab41.Size = New System.Drawing.Size(43, 58)
        Me.DcardLab41.TabIndex = 3000
        Me.DcardLab41.Text = "41"
        Me.DcardLab41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DcardLab41.Visible = False
        '
        'DcardLab40
        '
        Me.DcardLab40.BackColor = System.Drawing.Color.White
        Me.DcardLab40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DcardLab40.Location = New System.Drawing.Point(132, 108)
        Me.DcardLab40.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.DcardLab40.Name = "DcardLab40"
        Me.DcardLab40.Size = New System.Drawing.Size(43, 58)
        Me.DcardLab40.TabIndex = 2999
        Me.DcardLab40.Text = "40"
        Me.DcardLab40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DcardLab40.Visible = False
        '
        'DcardLab39
        '
        Me.DcardLab39.BackColor = System.Drawing.Color.White
        Me.DcardLab39.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DcardLab39.Location = New System.Drawing.Point(85, 108)
        Me.DcardLab39.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.DcardLab39.Name = "DcardLab39"
        Me.DcardLab39.Size = New System.Drawing.Size(43, 58)
        Me.DcardLab39.TabIndex = 2998
        Me.DcardLab39.Text = "39"
        Me.DcardLab39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DcardLab39.Visible = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.Crimson
        Me.Label36.Location = New System.Drawing.Point(316, 88)
        Me.Label36.Margin = New System.Windows.Forms.Padding(3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(117, 17)
        Me.Label36.TabIndex = 3014
        Me.Label36.Text = "Shuffle Cards"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label36.UseCompatibleTextRendering = True
        Me.Label36.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Chart2)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Location = New System.Drawing.Point(7, 112)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(498, 520)
        Me.Panel7.TabIndex = 3015
        '
        'Chart2
        '
        Me.Chart2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Chart2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Chart2.BorderlineColor = System.Drawing.Color.Black
        Me.Chart2.BorderlineWidth = 2
        ChartArea1.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisX.IsMarginVisible = False
        ChartArea1.AxisX.IsStartedFromZero = False
        ChartArea1.AxisX.LabelAutoFitMaxFontSize = 9
        ChartArea1.AxisX.LabelAutoFitMinFontSize = 7
        ChartArea1.AxisX.LabelStyle.Interval = 0R
        ChartArea1.AxisX.LabelStyle.IntervalOffset = 0R
        ChartArea1.AxisX.LabelStyle.IntervalOffsetType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisX.LabelStyle.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisX.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea1.AxisX.Title = "Dealt Hand Number"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea1.AxisX2.Title = "Balance"
        ChartArea1.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisY.LabelAutoFitMaxFontSize = 9
        ChartArea1.AxisY.LabelAutoFitMinFontSize = 7
        ChartArea1.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated270
        ChartArea1.AxisY.Title = "Bankroll Balance"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        ChartArea1.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisY2.LabelAutoFitMaxFontSize = 9
        ChartArea1.AxisY2.LabelAutoFitMinFontSize = 7
        ChartArea1.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated270
        ChartArea1.AxisY2.Title = "Bankroll Balance"
        ChartArea1.AxisY2.TitleFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.BackColor = System.Drawing.Color.Gainsboro
        ChartArea1.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea1.BorderWidth = 2
        ChartArea1.IsSameFontSizeForAllAxes = True
        ChartArea1.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend1)
        Me.Chart2.Location = New System.Drawing.Point(-12, 40)
        Me.Chart2.Margin = New System.Windows.Forms.Padding(2)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series2.IsVisibleInLegend = False
        Series2.Legend = "Legend1"
        Series2.Name = "Series2"
        Me.Chart2.Series.Add(Series2)
        Me.Chart2.Size = New System.Drawing.Size(536, 462)
        Me.Chart2.TabIndex = 351
        Me.Chart2.TabStop = False
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(114, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(271, 24)
        Me.Label19.TabIndex = 350
        Me.Label19.Text = "BALANCE VS. DEALT HAND NUMBER"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.UseCompatibleTextRendering = True
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel21.Location = New System.Drawing.Point(258, 107)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(246, 5)
        Me.Panel21.TabIndex = 3041
        Me.Panel21.Visible = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel20.Location = New System.Drawing.Point(8, 107)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(248, 8)
        Me.Panel20.TabIndex = 3039
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.OrangeRed
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.ExportResultsHelpPanel)
        Me.Panel4.Controls.Add(Me.BetStrategyHelpPanel)
        Me.Panel4.Controls.Add(Me.SessionsHelpPanel)
        Me.Panel4.Controls.Add(Me.ModeHelpPanel)
        Me.Panel4.Controls.Add(Me.GraphOptionsHelpPanel)
        Me.Panel4.Controls.Add(Me.DelayHelpPanel)
        Me.Panel4.Location = New System.Drawing.Point(18, 434)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(477, 193)
        Me.Panel4.TabIndex = 2923
        Me.Panel4.Visible = False
        '
        'ExportResultsHelpPanel
        '
        Me.ExportResultsHelpPanel.BackColor = System.Drawing.Color.OldLace
        Me.ExportResultsHelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExportResultsHelpPanel.Controls.Add(Me.Label15)
        Me.ExportResultsHelpPanel.Controls.Add(Me.ExportResultsHelpClose)
        Me.ExportResultsHelpPanel.Controls.Add(Me.Label96)
        Me.ExportResultsHelpPanel.Location = New System.Drawing.Point(2, 2)
        Me.ExportResultsHelpPanel.Name = "ExportResultsHelpPanel"
        Me.ExportResultsHelpPanel.Size = New System.Drawing.Size(471, 187)
        Me.ExportResultsHelpPanel.TabIndex = 2924
        Me.ExportResultsHelpPanel.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.OldLace
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(33, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(126, 14)
        Me.Label15.TabIndex = 2735
        Me.Label15.Text = "EXPORT RESULTS"
        '
        'ExportResultsHelpClose
        '
        Me.ExportResultsHelpClose.AutoSize = True
        Me.ExportResultsHelpClose.BackColor = System.Drawing.Color.OldLace
        Me.ExportResultsHelpClose.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportResultsHelpClose.ForeColor = System.Drawing.Color.Red
        Me.ExportResultsHelpClose.Location = New System.Drawing.Point(407, 165)
        Me.ExportResultsHelpClose.Name = "ExportResultsHelpClose"
        Me.ExportResultsHelpClose.Size = New System.Drawing.Size(42, 13)
        Me.ExportResultsHelpClose.TabIndex = 2731
        Me.ExportResultsHelpClose.Text = "Close"
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.OldLace
        Me.Label96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label96.Location = New System.Drawing.Point(32, 45)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(407, 123)
        Me.Label96.TabIndex = 2730
        Me.Label96.Text = resources.GetString("Label96.Text")
        '
        'BetStrategyHelpPanel
        '
        Me.BetStrategyHelpPanel.BackColor = System.Drawing.Color.OldLace
        Me.BetStrategyHelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetStrategyHelpPanel.Controls.Add(Me.Label90)
        Me.BetStrategyHelpPanel.Controls.Add(Me.BetStrategyHelpClose)
        Me.BetStrategyHelpPanel.Controls.Add(Me.StrategyHelp)
        Me.BetStrategyHelpPanel.Location = New System.Drawing.Point(2, 2)
        Me.BetStrategyHelpPanel.Name = "BetStrategyHelpPanel"
        Me.BetStrategyHelpPanel.Size = New System.Drawing.Size(471, 187)
        Me.BetStrategyHelpPanel.TabIndex = 2920
        Me.BetStrategyHelpPanel.Visible = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.OldLace
        Me.Label90.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label90.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label90.Location = New System.Drawing.Point(4, 4)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(107, 14)
        Me.Label90.TabIndex = 2734
        Me.Label90.Text = "BET STRATEGY"
        '
        'BetStrategyHelpClose
        '
        Me.BetStrategyHelpClose.AutoSize = True
        Me.BetStrategyHelpClose.BackColor = System.Drawing.Color.OldLace
        Me.BetStrategyHelpClose.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetStrategyHelpClose.ForeColor = System.Drawing.Color.Red
        Me.BetStrategyHelpClose.Location = New System.Drawing.Point(407, 165)
        Me.BetStrategyHelpClose.Name = "BetStrategyHelpClose"
        Me.BetStrategyHelpClose.Size = New System.Drawing.Size(42, 13)
        Me.BetStrategyHelpClose.TabIndex = 2729
        Me.BetStrategyHelpClose.Text = "Close"
        '
        'StrategyHelp
        '
        Me.StrategyHelp.BackColor = System.Drawing.Color.OldLace
        Me.StrategyHelp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StrategyHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StrategyHelp.Location = New System.Drawing.Point(3, 21)
        Me.StrategyHelp.Name = "StrategyHelp"
        Me.StrategyHelp.Size = New System.Drawing.Size(458, 159)
        Me.StrategyHelp.TabIndex = 2726
        Me.StrategyHelp.Text = resources.GetString("StrategyHelp.Text")
        '
        'SessionsHelpPanel
        '
        Me.SessionsHelpPanel.BackColor = System.Drawing.Color.OldLace
        Me.SessionsHelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SessionsHelpPanel.Controls.Add(Me.Label75)
        Me.SessionsHelpPanel.Controls.Add(Me.SessionsHelpClose)
        Me.SessionsHelpPanel.Controls.Add(Me.Label91)
        Me.SessionsHelpPanel.Location = New System.Drawing.Point(2, 2)
        Me.SessionsHelpPanel.Name = "SessionsHelpPanel"
        Me.SessionsHelpPanel.Size = New System.Drawing.Size(471, 187)
        Me.SessionsHelpPanel.TabIndex = 2922
        Me.SessionsHelpPanel.Visible = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.OldLace
        Me.Label75.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label75.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label75.Location = New System.Drawing.Point(12, 14)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(78, 14)
        Me.Label75.TabIndex = 2732
        Me.Label75.Text = "SESSIONS"
        '
        'SessionsHelpClose
        '
        Me.SessionsHelpClose.AutoSize = True
        Me.SessionsHelpClose.BackColor = System.Drawing.Color.OldLace
        Me.SessionsHelpClose.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionsHelpClose.ForeColor = System.Drawing.Color.Red
        Me.SessionsHelpClose.Location = New System.Drawing.Point(407, 165)
        Me.SessionsHelpClose.Name = "SessionsHelpClose"
        Me.SessionsHelpClose.Size = New System.Drawing.Size(42, 13)
        Me.SessionsHelpClose.TabIndex = 2731
        Me.SessionsHelpClose.Text = "Close"
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.OldLace
        Me.Label91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label91.Location = New System.Drawing.Point(10, 38)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(439, 147)
        Me.Label91.TabIndex = 2730
        Me.Label91.Text = resources.GetString("Label91.Text")
        '
        'ModeHelpPanel
        '
        Me.ModeHelpPanel.BackColor = System.Drawing.Color.OldLace
        Me.ModeHelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModeHelpPanel.Controls.Add(Me.Label85)
        Me.ModeHelpPanel.Controls.Add(Me.ModeHelpClose)
        Me.ModeHelpPanel.Controls.Add(Me.Label49)
        Me.ModeHelpPanel.Location = New System.Drawing.Point(2, 2)
        Me.ModeHelpPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.ModeHelpPanel.Name = "ModeHelpPanel"
        Me.ModeHelpPanel.Size = New System.Drawing.Size(471, 187)
        Me.ModeHelpPanel.TabIndex = 2919
        Me.ModeHelpPanel.Visible = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.OldLace
        Me.Label85.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label85.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label85.Location = New System.Drawing.Point(24, 20)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(47, 14)
        Me.Label85.TabIndex = 2733
        Me.Label85.Text = "MODE"
        '
        'ModeHelpClose
        '
        Me.ModeHelpClose.AutoSize = True
        Me.ModeHelpClose.BackColor = System.Drawing.Color.OldLace
        Me.ModeHelpClose.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeHelpClose.ForeColor = System.Drawing.Color.Red
        Me.ModeHelpClose.Location = New System.Drawing.Point(407, 165)
        Me.ModeHelpClose.Name = "ModeHelpClose"
        Me.ModeHelpClose.Size = New System.Drawing.Size(42, 13)
        Me.ModeHelpClose.TabIndex = 2729
        Me.ModeHelpClose.Text = "Close"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.OldLace
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label49.Location = New System.Drawing.Point(24, 50)
        Me.Label49.Margin = New System.Windows.Forms.Padding(3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(411, 108)
        Me.Label49.TabIndex = 2726
        Me.Label49.Text = resources.GetString("Label49.Text")
        '
        'GraphOptionsHelpPanel
        '
        Me.GraphOptionsHelpPanel.BackColor = System.Drawing.Color.OldLace
        Me.GraphOptionsHelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GraphOptionsHelpPanel.Controls.Add(Me.Label92)
        Me.GraphOptionsHelpPanel.Controls.Add(Me.GraphOptionsHelpClose)
        Me.GraphOptionsHelpPanel.Controls.Add(Me.Label93)
        Me.GraphOptionsHelpPanel.Location = New System.Drawing.Point(2, 2)
        Me.GraphOptionsHelpPanel.Name = "GraphOptionsHelpPanel"
        Me.GraphOptionsHelpPanel.Size = New System.Drawing.Size(471, 187)
        Me.GraphOptionsHelpPanel.TabIndex = 2923
        Me.GraphOptionsHelpPanel.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.OldLace
        Me.Label92.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label92.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label92.Location = New System.Drawing.Point(38, 23)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(122, 14)
        Me.Label92.TabIndex = 2735
        Me.Label92.Text = "GRAPH OPTIONS"
        '
        'GraphOptionsHelpClose
        '
        Me.GraphOptionsHelpClose.AutoSize = True
        Me.GraphOptionsHelpClose.BackColor = System.Drawing.Color.OldLace
        Me.GraphOptionsHelpClose.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphOptionsHelpClose.ForeColor = System.Drawing.Color.Red
        Me.GraphOptionsHelpClose.Location = New System.Drawing.Point(407, 165)
        Me.GraphOptionsHelpClose.Name = "GraphOptionsHelpClose"
        Me.GraphOptionsHelpClose.Size = New System.Drawing.Size(42, 13)
        Me.GraphOptionsHelpClose.TabIndex = 2731
        Me.GraphOptionsHelpClose.Text = "Close"
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.OldLace
        Me.Label93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label93.Location = New System.Drawing.Point(38, 53)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(386, 113)
        Me.Label93.TabIndex = 2730
        Me.Label93.Text = resources.GetString("Label93.Text")
        '
        'DelayHelpPanel
        '
        Me.DelayHelpPanel.BackColor = System.Drawing.Color.OldLace
        Me.DelayHelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelayHelpPanel.Controls.Add(Me.Label94)
        Me.DelayHelpPanel.Controls.Add(Me.DelayHelpClose)
        Me.DelayHelpPanel.Controls.Add(Me.Label51)
        Me.DelayHelpPanel.Location = New System.Drawing.Point(2, 2)
        Me.DelayHelpPanel.Name = "DelayHelpPanel"
        Me.DelayHelpPanel.Size = New System.Drawing.Size(471, 187)
        Me.DelayHelpPanel.TabIndex = 2921
        Me.DelayHelpPanel.Visible = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.OldLace
        Me.Label94.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(6, 14)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(158, 14)
        Me.Label94.TabIndex = 2920
        Me.Label94.Text = "SIMULATOR CONTROL"
        '
        'DelayHelpClose
        '
        Me.DelayHelpClose.AutoSize = True
        Me.DelayHelpClose.BackColor = System.Drawing.Color.OldLace
        Me.DelayHelpClose.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelayHelpClose.ForeColor = System.Drawing.Color.Red
        Me.DelayHelpClose.Location = New System.Drawing.Point(407, 165)
        Me.DelayHelpClose.Name = "DelayHelpClose"
        Me.DelayHelpClose.Size = New System.Drawing.Size(42, 13)
        Me.DelayHelpClose.TabIndex = 2731
        Me.DelayHelpClose.Text = "Close"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.OldLace
        Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label51.Location = New System.Drawing.Point(5, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(461, 138)
        Me.Label51.TabIndex = 2730
        Me.Label51.Text = resources.GetString("Label51.Text")
        '
        'HelpOnStartPanel
        '
        Me.HelpOnStartPanel.BackColor = System.Drawing.Color.OrangeRed
        Me.HelpOnStartPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpOnStartPanel.Controls.Add(Me.Button2)
        Me.HelpOnStartPanel.Controls.Add(Me.Label48)
        Me.HelpOnStartPanel.Controls.Add(Me.CheckBox1)
        Me.HelpOnStartPanel.Controls.Add(Me.HelpOnStartClose)
        Me.HelpOnStartPanel.Controls.Add(Me.Label47)
        Me.HelpOnStartPanel.Location = New System.Drawing.Point(18, 118)
        Me.HelpOnStartPanel.Name = "HelpOnStartPanel"
        Me.HelpOnStartPanel.Size = New System.Drawing.Size(477, 313)
        Me.HelpOnStartPanel.TabIndex = 2922
        Me.HelpOnStartPanel.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2Crop
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Enabled = False
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.OldLace
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(328, 260)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(20, 20)
        Me.Button2.TabIndex = 2923
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.OldLace
        Me.Label48.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(10, 10)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(178, 14)
        Me.Label48.TabIndex = 2919
        Me.Label48.Text = "GENERAL INSTRUCTIONS"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.OldLace
        Me.CheckBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(14, 286)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(224, 17)
        Me.CheckBox1.TabIndex = 2918
        Me.CheckBox1.Text = "Do not show on application startup"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'HelpOnStartClose
        '
        Me.HelpOnStartClose.AutoSize = True
        Me.HelpOnStartClose.BackColor = System.Drawing.Color.OldLace
        Me.HelpOnStartClose.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpOnStartClose.ForeColor = System.Drawing.Color.Red
        Me.HelpOnStartClose.Location = New System.Drawing.Point(410, 288)
        Me.HelpOnStartClose.Name = "HelpOnStartClose"
        Me.HelpOnStartClose.Size = New System.Drawing.Size(42, 13)
        Me.HelpOnStartClose.TabIndex = 2729
        Me.HelpOnStartClose.Text = "Close"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.OldLace
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label47.Location = New System.Drawing.Point(2, 2)
        Me.Label47.Margin = New System.Windows.Forms.Padding(3)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(471, 307)
        Me.Label47.TabIndex = 2916
        Me.Label47.Text = resources.GetString("Label47.Text")
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.Location = New System.Drawing.Point(0, 54)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1010, 3)
        Me.Panel13.TabIndex = 3018
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Black
        Me.Panel14.Location = New System.Drawing.Point(0, 25)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1010, 3)
        Me.Panel14.TabIndex = 3019
        '
        'ButtonGuide
        '
        Me.ButtonGuide.BackColor = System.Drawing.Color.LightSalmon
        Me.ButtonGuide.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.ButtonGuide.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonGuide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGuide.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGuide.Location = New System.Drawing.Point(923, 29)
        Me.ButtonGuide.Name = "ButtonGuide"
        Me.ButtonGuide.Size = New System.Drawing.Size(86, 24)
        Me.ButtonGuide.TabIndex = 3020
        Me.ButtonGuide.TabStop = False
        Me.ButtonGuide.Text = "User Guide"
        Me.ButtonGuide.UseVisualStyleBackColor = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.SessionsWLLabel)
        Me.Panel10.Controls.Add(Me.Label88)
        Me.Panel10.Controls.Add(Me.Label89)
        Me.Panel10.Controls.Add(Me.SessionGainPCLabel)
        Me.Panel10.Controls.Add(Me.Label83)
        Me.Panel10.Controls.Add(Me.Label41)
        Me.Panel10.Controls.Add(Me.InfoLab86)
        Me.Panel10.Controls.Add(Me.InfoLab45)
        Me.Panel10.Controls.Add(Me.Label12)
        Me.Panel10.Controls.Add(Me.Label54)
        Me.Panel10.Controls.Add(Me.Label84)
        Me.Panel10.Controls.Add(Me.InfoLab44)
        Me.Panel10.Controls.Add(Me.Label3)
        Me.Panel10.Controls.Add(Me.Label38)
        Me.Panel10.Controls.Add(Me.InfoLab24)
        Me.Panel10.Controls.Add(Me.InfoLab43)
        Me.Panel10.Controls.Add(Me.InfoLab25)
        Me.Panel10.Controls.Add(Me.InfoLab11)
        Me.Panel10.Controls.Add(Me.Label4)
        Me.Panel10.Controls.Add(Me.Label53)
        Me.Panel10.Controls.Add(Me.InfoLab12)
        Me.Panel10.Controls.Add(Me.Label76)
        Me.Panel10.Controls.Add(Me.InfoLab34)
        Me.Panel10.Controls.Add(Me.Label78)
        Me.Panel10.Controls.Add(Me.Label40)
        Me.Panel10.Controls.Add(Me.Label79)
        Me.Panel10.Controls.Add(Me.InfoLab33)
        Me.Panel10.Controls.Add(Me.InfoLab61)
        Me.Panel10.Controls.Add(Me.Label42)
        Me.Panel10.Controls.Add(Me.InfoLab55)
        Me.Panel10.Controls.Add(Me.InfoLab31)
        Me.Panel10.Controls.Add(Me.InfoLab32)
        Me.Panel10.Controls.Add(Me.InfoLab53)
        Me.Panel10.Controls.Add(Me.Label50)
        Me.Panel10.Controls.Add(Me.InfoLab52)
        Me.Panel10.Controls.Add(Me.Label52)
        Me.Panel10.Controls.Add(Me.Label14)
        Me.Panel10.Controls.Add(Me.InfoLab56)
        Me.Panel10.Controls.Add(Me.Label16)
        Me.Panel10.Controls.Add(Me.InfoLab57)
        Me.Panel10.Controls.Add(Me.Label18)
        Me.Panel10.Controls.Add(Me.Label20)
        Me.Panel10.Controls.Add(Me.InfoLab58)
        Me.Panel10.Controls.Add(Me.InfoLab46)
        Me.Panel10.Location = New System.Drawing.Point(509, 111)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(498, 201)
        Me.Panel10.TabIndex = 3021
        '
        'SessionsWLLabel
        '
        Me.SessionsWLLabel.BackColor = System.Drawing.Color.White
        Me.SessionsWLLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SessionsWLLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SessionsWLLabel.Location = New System.Drawing.Point(387, 175)
        Me.SessionsWLLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.SessionsWLLabel.Name = "SessionsWLLabel"
        Me.SessionsWLLabel.Size = New System.Drawing.Size(98, 17)
        Me.SessionsWLLabel.TabIndex = 3026
        Me.SessionsWLLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SessionsWLLabel.UseCompatibleTextRendering = True
        '
        'SessionGainPCLabel
        '
        Me.SessionGainPCLabel.BackColor = System.Drawing.Color.White
        Me.SessionGainPCLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SessionGainPCLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SessionGainPCLabel.Location = New System.Drawing.Point(106, 175)
        Me.SessionGainPCLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.SessionGainPCLabel.Name = "SessionGainPCLabel"
        Me.SessionGainPCLabel.Size = New System.Drawing.Size(98, 17)
        Me.SessionGainPCLabel.TabIndex = 3024
        Me.SessionGainPCLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SessionGainPCLabel.UseCompatibleTextRendering = True
        '
        'PanelStrategyAnalysis
        '
        Me.PanelStrategyAnalysis.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelStrategyAnalysis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelStrategyAnalysis.Controls.Add(Me.LabelGainsLosses)
        Me.PanelStrategyAnalysis.Controls.Add(Me.Label82)
        Me.PanelStrategyAnalysis.Controls.Add(Me.LabelAvgInitialBetDealtHand)
        Me.PanelStrategyAnalysis.Controls.Add(Me.Label64)
        Me.PanelStrategyAnalysis.Controls.Add(Me.LabelAvgNetAvgInitialBet)
        Me.PanelStrategyAnalysis.Controls.Add(Me.Label62)
        Me.PanelStrategyAnalysis.Controls.Add(Me.LabelAvgNetDealtHand)
        Me.PanelStrategyAnalysis.Controls.Add(Me.Label60)
        Me.PanelStrategyAnalysis.Controls.Add(Me.LabelAvgTotalBetDealtHand)
        Me.PanelStrategyAnalysis.Controls.Add(Me.Label58)
        Me.PanelStrategyAnalysis.Controls.Add(Me.LabelTotalAllBets)
        Me.PanelStrategyAnalysis.Controls.Add(Me.Label56)
        Me.PanelStrategyAnalysis.Controls.Add(Me.Label77)
        Me.PanelStrategyAnalysis.Controls.Add(Me.Label39)
        Me.PanelStrategyAnalysis.Controls.Add(Me.InfoLab59)
        Me.PanelStrategyAnalysis.Controls.Add(Me.InfoLab54)
        Me.PanelStrategyAnalysis.Controls.Add(Me.Label55)
        Me.PanelStrategyAnalysis.Controls.Add(Me.InfoLab41)
        Me.PanelStrategyAnalysis.Controls.Add(Me.InfoLab42)
        Me.PanelStrategyAnalysis.Controls.Add(Me.Label43)
        Me.PanelStrategyAnalysis.Location = New System.Drawing.Point(509, 111)
        Me.PanelStrategyAnalysis.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelStrategyAnalysis.Name = "PanelStrategyAnalysis"
        Me.PanelStrategyAnalysis.Size = New System.Drawing.Size(498, 201)
        Me.PanelStrategyAnalysis.TabIndex = 3024
        Me.PanelStrategyAnalysis.Visible = False
        '
        'LabelGainsLosses
        '
        Me.LabelGainsLosses.BackColor = System.Drawing.Color.White
        Me.LabelGainsLosses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGainsLosses.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelGainsLosses.Location = New System.Drawing.Point(310, 43)
        Me.LabelGainsLosses.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.LabelGainsLosses.Name = "LabelGainsLosses"
        Me.LabelGainsLosses.Size = New System.Drawing.Size(173, 17)
        Me.LabelGainsLosses.TabIndex = 385
        Me.LabelGainsLosses.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelGainsLosses.UseCompatibleTextRendering = True

    End Sub

End Class
