Partial Class Form6
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        '
        'RadioButton2
        '
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(132, 18)
        Me.RadioButton2.TabIndex = 3301
        Me.RadioButton2.Text = "Advance to Next Bet"
        Me.ToolTip1.SetToolTip(Me.RadioButton2, "Advance to next Bet in Primary Run" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when Secondary Run is interupted")
        Me.RadioButton2.UseCompatibleTextRendering = True
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Location = New System.Drawing.Point(275, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(367, 53)
        Me.Panel1.TabIndex = 3456
        '
        'Label12
        '
        Me.Label12.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Label12.Location = New System.Drawing.Point(365, 108)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 3457
        '
        'Label13
        '
        Me.Label13.Image = My.Resources.Resources.Arrow_Small_Red_Down2
        Me.Label13.Location = New System.Drawing.Point(45, 93)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 3458
        '
        'PanelLoss1
        '
        Me.PanelLoss1.Controls.Add(Me.LineLossLeft1)
        Me.PanelLoss1.Controls.Add(Me.ArrowLossLeft1)
        Me.PanelLoss1.Controls.Add(Me.LineLoss111)
        Me.PanelLoss1.Controls.Add(Me.LineLoss112)
        Me.PanelLoss1.Controls.Add(Me.LineLoss113)
        Me.PanelLoss1.Controls.Add(Me.LineLoss114)
        Me.PanelLoss1.Controls.Add(Me.LineLoss115)
        Me.PanelLoss1.Controls.Add(Me.LineLoss116)
        Me.PanelLoss1.Controls.Add(Me.LineLoss117)
        Me.PanelLoss1.Controls.Add(Me.LineLoss118)
        Me.PanelLoss1.Controls.Add(Me.LineLoss119)
        Me.PanelLoss1.Location = New System.Drawing.Point(79, 151)
        Me.PanelLoss1.Name = "PanelLoss1"
        Me.PanelLoss1.Size = New System.Drawing.Size(889, 20)
        Me.PanelLoss1.TabIndex = 3460
        Me.PanelLoss1.Visible = False
        '
        'LineLossLeft1
        '
        Me.LineLossLeft1.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft1.Location = New System.Drawing.Point(13, 9)
        Me.LineLossLeft1.Name = "LineLossLeft1"
        Me.LineLossLeft1.Size = New System.Drawing.Size(752, 2)
        Me.LineLossLeft1.TabIndex = 3361
        '
        'ArrowLossLeft1
        '
        Me.ArrowLossLeft1.Image = CType(resources.GetObject("ArrowLossLeft1.Image"), System.Drawing.Image)
        Me.ArrowLossLeft1.Location = New System.Drawing.Point(0, 3)
        Me.ArrowLossLeft1.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossLeft1.Name = "ArrowLossLeft1"
        Me.ArrowLossLeft1.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossLeft1.TabIndex = 3360
        '
        'LineLoss111
        '
        Me.LineLoss111.BackColor = System.Drawing.Color.Red
        Me.LineLoss111.Location = New System.Drawing.Point(75, 0)
        Me.LineLoss111.Name = "LineLoss111"
        Me.LineLoss111.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss111.TabIndex = 3362
        '
        'LineLoss112
        '
        Me.LineLoss112.BackColor = System.Drawing.Color.Red
        Me.LineLoss112.Location = New System.Drawing.Point(161, 0)
        Me.LineLoss112.Name = "LineLoss112"
        Me.LineLoss112.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss112.TabIndex = 3363
        '
        'LineLoss113
        '
        Me.LineLoss113.BackColor = System.Drawing.Color.Red
        Me.LineLoss113.Location = New System.Drawing.Point(247, 0)
        Me.LineLoss113.Name = "LineLoss113"
        Me.LineLoss113.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss113.TabIndex = 3364
        '
        'LineLoss114
        '
        Me.LineLoss114.BackColor = System.Drawing.Color.Red
        Me.LineLoss114.Location = New System.Drawing.Point(333, 0)
        Me.LineLoss114.Name = "LineLoss114"
        Me.LineLoss114.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss114.TabIndex = 3365
        '
        'LineLoss115
        '
        Me.LineLoss115.BackColor = System.Drawing.Color.Red
        Me.LineLoss115.Location = New System.Drawing.Point(419, 0)
        Me.LineLoss115.Name = "LineLoss115"
        Me.LineLoss115.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss115.TabIndex = 3366
        '
        'LineLoss116
        '
        Me.LineLoss116.BackColor = System.Drawing.Color.Red
        Me.LineLoss116.Location = New System.Drawing.Point(505, 0)
        Me.LineLoss116.Name = "LineLoss116"
        Me.LineLoss116.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss116.TabIndex = 3367
        '
        'LineLoss117
        '
        Me.LineLoss117.BackColor = System.Drawing.Color.Red
        Me.LineLoss117.Location = New System.Drawing.Point(591, 0)
        Me.LineLoss117.Name = "LineLoss117"
        Me.LineLoss117.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss117.TabIndex = 3368
        '
        'LineLoss118
        '
        Me.LineLoss118.BackColor = System.Drawing.Color.Red
        Me.LineLoss118.Location = New System.Drawing.Point(677, 0)
        Me.LineLoss118.Name = "LineLoss118"
        Me.LineLoss118.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss118.TabIndex = 3369
        '
        'LineLoss119
        '
        Me.LineLoss119.BackColor = System.Drawing.Color.Red
        Me.LineLoss119.Location = New System.Drawing.Point(763, 0)
        Me.LineLoss119.Name = "LineLoss119"
        Me.LineLoss119.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss119.TabIndex = 3370
        '
        'PanelLoss2
        '
        Me.PanelLoss2.Controls.Add(Me.LineLossLeft2)
        Me.PanelLoss2.Controls.Add(Me.ArrowLossLeft2)
        Me.PanelLoss2.Controls.Add(Me.LineLoss211)
        Me.PanelLoss2.Controls.Add(Me.LineLoss212)
        Me.PanelLoss2.Controls.Add(Me.LineLoss213)
        Me.PanelLoss2.Controls.Add(Me.LineLoss214)
        Me.PanelLoss2.Controls.Add(Me.LineLoss215)
        Me.PanelLoss2.Controls.Add(Me.LineLoss216)
        Me.PanelLoss2.Controls.Add(Me.LineLoss217)
        Me.PanelLoss2.Controls.Add(Me.LineLoss218)
        Me.PanelLoss2.Controls.Add(Me.LineLoss219)
        Me.PanelLoss2.Location = New System.Drawing.Point(79, 199)
        Me.PanelLoss2.Name = "PanelLoss2"
        Me.PanelLoss2.Size = New System.Drawing.Size(889, 20)
        Me.PanelLoss2.TabIndex = 3461
        Me.PanelLoss2.Visible = False
        '
        'LineLossLeft2
        '
        Me.LineLossLeft2.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft2.Location = New System.Drawing.Point(13, 9)
        Me.LineLossLeft2.Name = "LineLossLeft2"
        Me.LineLossLeft2.Size = New System.Drawing.Size(752, 2)
        Me.LineLossLeft2.TabIndex = 3361
        '
        'ArrowLossLeft2
        '
        Me.ArrowLossLeft2.Image = CType(resources.GetObject("ArrowLossLeft2.Image"), System.Drawing.Image)
        Me.ArrowLossLeft2.Location = New System.Drawing.Point(0, 3)
        Me.ArrowLossLeft2.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossLeft2.Name = "ArrowLossLeft2"
        Me.ArrowLossLeft2.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossLeft2.TabIndex = 3360
        '
        'LineLoss211
        '
        Me.LineLoss211.BackColor = System.Drawing.Color.Red
        Me.LineLoss211.Location = New System.Drawing.Point(75, 0)
        Me.LineLoss211.Name = "LineLoss211"
        Me.LineLoss211.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss211.TabIndex = 3362
        '
        'LineLoss212
        '
        Me.LineLoss212.BackColor = System.Drawing.Color.Red
        Me.LineLoss212.Location = New System.Drawing.Point(161, 0)
        Me.LineLoss212.Name = "LineLoss212"
        Me.LineLoss212.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss212.TabIndex = 3363
        '
        'LineLoss213
        '
        Me.LineLoss213.BackColor = System.Drawing.Color.Red
        Me.LineLoss213.Location = New System.Drawing.Point(247, 0)
        Me.LineLoss213.Name = "LineLoss213"
        Me.LineLoss213.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss213.TabIndex = 3364
        '
        'LineLoss214
        '
        Me.LineLoss214.BackColor = System.Drawing.Color.Red
        Me.LineLoss214.Location = New System.Drawing.Point(333, 0)
        Me.LineLoss214.Name = "LineLoss214"
        Me.LineLoss214.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss214.TabIndex = 3365
        '
        'LineLoss215
        '
        Me.LineLoss215.BackColor = System.Drawing.Color.Red
        Me.LineLoss215.Location = New System.Drawing.Point(419, 0)
        Me.LineLoss215.Name = "LineLoss215"
        Me.LineLoss215.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss215.TabIndex = 3366
        '
        'LineLoss216
        '
        Me.LineLoss216.BackColor = System.Drawing.Color.Red
        Me.LineLoss216.Location = New System.Drawing.Point(505, 0)
        Me.LineLoss216.Name = "LineLoss216"
        Me.LineLoss216.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss216.TabIndex = 3367
        '
        'LineLoss217
        '
        Me.LineLoss217.BackColor = System.Drawing.Color.Red
        Me.LineLoss217.Location = New System.Drawing.Point(591, 0)
        Me.LineLoss217.Name = "LineLoss217"
        Me.LineLoss217.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss217.TabIndex = 3368
        '
        'LineLoss218
        '
        Me.LineLoss218.BackColor = System.Drawing.Color.Red
        Me.LineLoss218.Location = New System.Drawing.Point(677, 0)
        Me.LineLoss218.Name = "LineLoss218"
        Me.LineLoss218.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss218.TabIndex = 3369
        '
        'LineLoss219
        '
        Me.LineLoss219.BackColor = System.Drawing.Color.Red
        Me.LineLoss219.Location = New System.Drawing.Point(763, 0)
        Me.LineLoss219.Name = "LineLoss219"
        Me.LineLoss219.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss219.TabIndex = 3370
        '
        'PanelLoss3
        '
        Me.PanelLoss3.Controls.Add(Me.LineLossLeft3)
        Me.PanelLoss3.Controls.Add(Me.ArrowLossLeft3)
        Me.PanelLoss3.Controls.Add(Me.LineLoss311)
        Me.PanelLoss3.Controls.Add(Me.LineLoss312)
        Me.PanelLoss3.Controls.Add(Me.LineLoss313)
        Me.PanelLoss3.Controls.Add(Me.LineLoss314)
        Me.PanelLoss3.Controls.Add(Me.LineLoss315)
        Me.PanelLoss3.Controls.Add(Me.LineLoss316)
        Me.PanelLoss3.Controls.Add(Me.LineLoss317)
        Me.PanelLoss3.Controls.Add(Me.LineLoss318)
        Me.PanelLoss3.Controls.Add(Me.LineLoss319)
        Me.PanelLoss3.Location = New System.Drawing.Point(79, 247)
        Me.PanelLoss3.Name = "PanelLoss3"
        Me.PanelLoss3.Size = New System.Drawing.Size(889, 20)
        Me.PanelLoss3.TabIndex = 3462
        Me.PanelLoss3.Visible = False
        '
        'LineLossLeft3
        '
        Me.LineLossLeft3.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft3.Location = New System.Drawing.Point(13, 9)
        Me.LineLossLeft3.Name = "LineLossLeft3"
        Me.LineLossLeft3.Size = New System.Drawing.Size(752, 2)
        Me.LineLossLeft3.TabIndex = 3361
        '
        'ArrowLossLeft3
        '
        Me.ArrowLossLeft3.Image = CType(resources.GetObject("ArrowLossLeft3.Image"), System.Drawing.Image)
        Me.ArrowLossLeft3.Location = New System.Drawing.Point(0, 3)
        Me.ArrowLossLeft3.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossLeft3.Name = "ArrowLossLeft3"
        Me.ArrowLossLeft3.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossLeft3.TabIndex = 3360
        '
        'LineLoss311
        '
        Me.LineLoss311.BackColor = System.Drawing.Color.Red
        Me.LineLoss311.Location = New System.Drawing.Point(75, 0)
        Me.LineLoss311.Name = "LineLoss311"
        Me.LineLoss311.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss311.TabIndex = 3362
        '
        'LineLoss312
        '
        Me.LineLoss312.BackColor = System.Drawing.Color.Red
        Me.LineLoss312.Location = New System.Drawing.Point(161, 0)
        Me.LineLoss312.Name = "LineLoss312"
        Me.LineLoss312.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss312.TabIndex = 3363
        '
        'LineLoss313
        '
        Me.LineLoss313.BackColor = System.Drawing.Color.Red
        Me.LineLoss313.Location = New System.Drawing.Point(247, 0)
        Me.LineLoss313.Name = "LineLoss313"
        Me.LineLoss313.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss313.TabIndex = 3364
        '
        'LineLoss314
        '
        Me.LineLoss314.BackColor = System.Drawing.Color.Red
        Me.LineLoss314.Location = New System.Drawing.Point(333, 0)
        Me.LineLoss314.Name = "LineLoss314"
        Me.LineLoss314.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss314.TabIndex = 3365
        '
        'LineLoss315
        '
        Me.LineLoss315.BackColor = System.Drawing.Color.Red
        Me.LineLoss315.Location = New System.Drawing.Point(419, 0)
        Me.LineLoss315.Name = "LineLoss315"
        Me.LineLoss315.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss315.TabIndex = 3366
        '
        'LineLoss316
        '
        Me.LineLoss316.BackColor = System.Drawing.Color.Red
        Me.LineLoss316.Location = New System.Drawing.Point(505, 0)
        Me.LineLoss316.Name = "LineLoss316"
        Me.LineLoss316.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss316.TabIndex = 3367
        '
        'LineLoss317
        '
        Me.LineLoss317.BackColor = System.Drawing.Color.Red
        Me.LineLoss317.Location = New System.Drawing.Point(591, 0)
        Me.LineLoss317.Name = "LineLoss317"
        Me.LineLoss317.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss317.TabIndex = 3368
        '
        'LineLoss318
        '
        Me.LineLoss318.BackColor = System.Drawing.Color.Red
        Me.LineLoss318.Location = New System.Drawing.Point(677, 0)
        Me.LineLoss318.Name = "LineLoss318"
        Me.LineLoss318.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss318.TabIndex = 3369
        '
        'LineLoss319
        '
        Me.LineLoss319.BackColor = System.Drawing.Color.Red
        Me.LineLoss319.Location = New System.Drawing.Point(763, 0)
        Me.LineLoss319.Name = "LineLoss319"
        Me.LineLoss319.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss319.TabIndex = 3370
        '
        'PanelLoss4
        '
        Me.PanelLoss4.Controls.Add(Me.LineLossLeft4)
        Me.PanelLoss4.Controls.Add(Me.ArrowLossLeft4)
        Me.PanelLoss4.Controls.Add(Me.LineLoss411)
        Me.PanelLoss4.Controls.Add(Me.LineLoss412)
        Me.PanelLoss4.Controls.Add(Me.LineLoss413)
        Me.PanelLoss4.Controls.Add(Me.LineLoss414)
        Me.PanelLoss4.Controls.Add(Me.LineLoss415)
        Me.PanelLoss4.Controls.Add(Me.LineLoss416)
        Me.PanelLoss4.Controls.Add(Me.LineLoss417)
        Me.PanelLoss4.Controls.Add(Me.LineLoss418)
        Me.PanelLoss4.Controls.Add(Me.LineLoss419)
        Me.PanelLoss4.Location = New System.Drawing.Point(79, 295)
        Me.PanelLoss4.Name = "PanelLoss4"
        Me.PanelLoss4.Size = New System.Drawing.Size(889, 20)
        Me.PanelLoss4.TabIndex = 3463
        Me.PanelLoss4.Visible = False
        '
        'LineLossLeft4
        '
        Me.LineLossLeft4.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft4.Location = New System.Drawing.Point(13, 9)
        Me.LineLossLeft4.Name = "LineLossLeft4"
        Me.LineLossLeft4.Size = New System.Drawing.Size(752, 2)
        Me.LineLossLeft4.TabIndex = 3361
        '
        'ArrowLossLeft4
        '
        Me.ArrowLossLeft4.Image = CType(resources.GetObject("ArrowLossLeft4.Image"), System.Drawing.Image)
        Me.ArrowLossLeft4.Location = New System.Drawing.Point(0, 3)
        Me.ArrowLossLeft4.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossLeft4.Name = "ArrowLossLeft4"
        Me.ArrowLossLeft4.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossLeft4.TabIndex = 3360
        '
        'LineLoss411
        '
        Me.LineLoss411.BackColor = System.Drawing.Color.Red
        Me.LineLoss411.Location = New System.Drawing.Point(75, 0)
        Me.LineLoss411.Name = "LineLoss411"
        Me.LineLoss411.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss411.TabIndex = 3362
        '
        'LineLoss412
        '
        Me.LineLoss412.BackColor = System.Drawing.Color.Red
        Me.LineLoss412.Location = New System.Drawing.Point(161, 0)
        Me.LineLoss412.Name = "LineLoss412"
        Me.LineLoss412.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss412.TabIndex = 3363
        '
        'LineLoss413
        '
        Me.LineLoss413.BackColor = System.Drawing.Color.Red
        Me.LineLoss413.Location = New System.Drawing.Point(247, 0)
        Me.LineLoss413.Name = "LineLoss413"
        Me.LineLoss413.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss413.TabIndex = 3364
        '
        'LineLoss414
        '
        Me.LineLoss414.BackColor = System.Drawing.Color.Red
        Me.LineLoss414.Location = New System.Drawing.Point(333, 0)
        Me.LineLoss414.Name = "LineLoss414"
        Me.LineLoss414.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss414.TabIndex = 3365
        '
        'LineLoss415
        '
        Me.LineLoss415.BackColor = System.Drawing.Color.Red
        Me.LineLoss415.Location = New System.Drawing.Point(419, 0)
        Me.LineLoss415.Name = "LineLoss415"
        Me.LineLoss415.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss415.TabIndex = 3366
        '
        'LineLoss416
        '
        Me.LineLoss416.BackColor = System.Drawing.Color.Red
        Me.LineLoss416.Location = New System.Drawing.Point(505, 0)
        Me.LineLoss416.Name = "LineLoss416"
        Me.LineLoss416.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss416.TabIndex = 3367
        '
        'LineLoss417
        '
        Me.LineLoss417.BackColor = System.Drawing.Color.Red
        Me.LineLoss417.Location = New System.Drawing.Point(591, 0)
        Me.LineLoss417.Name = "LineLoss417"
        Me.LineLoss417.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss417.TabIndex = 3368
        '
        'LineLoss418
        '
        Me.LineLoss418.BackColor = System.Drawing.Color.Red
        Me.LineLoss418.Location = New System.Drawing.Point(677, 0)
        Me.LineLoss418.Name = "LineLoss418"
        Me.LineLoss418.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss418.TabIndex = 3369
        '
        'LineLoss419
        '
        Me.LineLoss419.BackColor = System.Drawing.Color.Red
        Me.LineLoss419.Location = New System.Drawing.Point(763, 0)
        Me.LineLoss419.Name = "LineLoss419"
        Me.LineLoss419.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss419.TabIndex = 3370
        '
        'PanelLoss5
        '
        Me.PanelLoss5.Controls.Add(Me.LineLossLeft5)
        Me.PanelLoss5.Controls.Add(Me.ArrowLossLeft5)
        Me.PanelLoss5.Controls.Add(Me.LineLoss511)
        Me.PanelLoss5.Controls.Add(Me.LineLoss512)
        Me.PanelLoss5.Controls.Add(Me.LineLoss513)
        Me.PanelLoss5.Controls.Add(Me.LineLoss514)
        Me.PanelLoss5.Controls.Add(Me.LineLoss515)
        Me.PanelLoss5.Controls.Add(Me.LineLoss516)
        Me.PanelLoss5.Controls.Add(Me.LineLoss517)
        Me.PanelLoss5.Controls.Add(Me.LineLoss518)
        Me.PanelLoss5.Controls.Add(Me.LineLoss519)
        Me.PanelLoss5.Location = New System.Drawing.Point(79, 343)
        Me.PanelLoss5.Name = "PanelLoss5"
        Me.PanelLoss5.Size = New System.Drawing.Size(889, 20)
        Me.PanelLoss5.TabIndex = 3464
        Me.PanelLoss5.Visible = False
        '
        'LineLossLeft5
        '
        Me.LineLossLeft5.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft5.Location = New System.Drawing.Point(13, 9)
        Me.LineLossLeft5.Name = "LineLossLeft5"
        Me.LineLossLeft5.Size = New System.Drawing.Size(752, 2)
        Me.LineLossLeft5.TabIndex = 3361
        '
        'ArrowLossLeft5
        '
        Me.ArrowLossLeft5.Image = CType(resources.GetObject("ArrowLossLeft5.Image"), System.Drawing.Image)
        Me.ArrowLossLeft5.Location = New System.Drawing.Point(0, 3)
        Me.ArrowLossLeft5.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossLeft5.Name = "ArrowLossLeft5"
        Me.ArrowLossLeft5.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossLeft5.TabIndex = 3360
        '
        'LineLoss511
        '
        Me.LineLoss511.BackColor = System.Drawing.Color.Red
        Me.LineLoss511.Location = New System.Drawing.Point(75, 0)
        Me.LineLoss511.Name = "LineLoss511"
        Me.LineLoss511.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss511.TabIndex = 3362
        '
        'LineLoss512
        '
        Me.LineLoss512.BackColor = System.Drawing.Color.Red
        Me.LineLoss512.Location = New System.Drawing.Point(161, 0)
        Me.LineLoss512.Name = "LineLoss512"
        Me.LineLoss512.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss512.TabIndex = 3363
        '
        'LineLoss513
        '
        Me.LineLoss513.BackColor = System.Drawing.Color.Red
        Me.LineLoss513.Location = New System.Drawing.Point(247, 0)
        Me.LineLoss513.Name = "LineLoss513"
        Me.LineLoss513.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss513.TabIndex = 3364
        '
        'LineLoss514
        '
        Me.LineLoss514.BackColor = System.Drawing.Color.Red
        Me.LineLoss514.Location = New System.Drawing.Point(333, 0)
        Me.LineLoss514.Name = "LineLoss514"
        Me.LineLoss514.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss514.TabIndex = 3365
        '
        'LineLoss515
        '
        Me.LineLoss515.BackColor = System.Drawing.Color.Red
        Me.LineLoss515.Location = New System.Drawing.Point(419, 0)
        Me.LineLoss515.Name = "LineLoss515"
        Me.LineLoss515.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss515.TabIndex = 3366
        '
        'LineLoss516
        '
        Me.LineLoss516.BackColor = System.Drawing.Color.Red
        Me.LineLoss516.Location = New System.Drawing.Point(505, 0)
        Me.LineLoss516.Name = "LineLoss516"
        Me.LineLoss516.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss516.TabIndex = 3367
        '
        'LineLoss517
        '
        Me.LineLoss517.BackColor = System.Drawing.Color.Red
        Me.LineLoss517.Location = New System.Drawing.Point(591, 0)
        Me.LineLoss517.Name = "LineLoss517"
        Me.LineLoss517.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss517.TabIndex = 3368
        '
        'LineLoss518
        '
        Me.LineLoss518.BackColor = System.Drawing.Color.Red
        Me.LineLoss518.Location = New System.Drawing.Point(677, 0)
        Me.LineLoss518.Name = "LineLoss518"
        Me.LineLoss518.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss518.TabIndex = 3369
        '
        'LineLoss519
        '
        Me.LineLoss519.BackColor = System.Drawing.Color.Red
        Me.LineLoss519.Location = New System.Drawing.Point(763, 0)
        Me.LineLoss519.Name = "LineLoss519"
        Me.LineLoss519.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss519.TabIndex = 3370
        '
        'PanelLoss6
        '
        Me.PanelLoss6.Controls.Add(Me.LineLossLeft6)
        Me.PanelLoss6.Controls.Add(Me.ArrowLossLeft6)
        Me.PanelLoss6.Controls.Add(Me.LineLoss611)
        Me.PanelLoss6.Controls.Add(Me.LineLoss612)
        Me.PanelLoss6.Controls.Add(Me.LineLoss613)
        Me.PanelLoss6.Controls.Add(Me.LineLoss614)
        Me.PanelLoss6.Controls.Add(Me.LineLoss615)
        Me.PanelLoss6.Controls.Add(Me.LineLoss616)
        Me.PanelLoss6.Controls.Add(Me.LineLoss617)
        Me.PanelLoss6.Controls.Add(Me.LineLoss618)
        Me.PanelLoss6.Controls.Add(Me.LineLoss619)
        Me.PanelLoss6.Location = New System.Drawing.Point(79, 391)
        Me.PanelLoss6.Name = "PanelLoss6"
        Me.PanelLoss6.Size = New System.Drawing.Size(889, 20)
        Me.PanelLoss6.TabIndex = 3465
        Me.PanelLoss6.Visible = False
        '
        'LineLossLeft6
        '
        Me.LineLossLeft6.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft6.Location = New System.Drawing.Point(13, 9)
        Me.LineLossLeft6.Name = "LineLossLeft6"
        Me.LineLossLeft6.Size = New System.Drawing.Size(752, 2)
        Me.LineLossLeft6.TabIndex = 3361
        '
        'ArrowLossLeft6
        '
        Me.ArrowLossLeft6.Image = CType(resources.GetObject("ArrowLossLeft6.Image"), System.Drawing.Image)
        Me.ArrowLossLeft6.Location = New System.Drawing.Point(0, 3)
        Me.ArrowLossLeft6.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossLeft6.Name = "ArrowLossLeft6"
        Me.ArrowLossLeft6.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossLeft6.TabIndex = 3360
        '
        'LineLoss611
        '
        Me.LineLoss611.BackColor = System.Drawing.Color.Red
        Me.LineLoss611.Location = New System.Drawing.Point(75, 0)
        Me.LineLoss611.Name = "LineLoss611"
        Me.LineLoss611.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss611.TabIndex = 3362
        '
        'LineLoss612
        '
        Me.LineLoss612.BackColor = System.Drawing.Color.Red
        Me.LineLoss612.Location = New System.Drawing.Point(161, 0)
        Me.LineLoss612.Name = "LineLoss612"
        Me.LineLoss612.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss612.TabIndex = 3363
        '
        'LineLoss613
        '
        Me.LineLoss613.BackColor = System.Drawing.Color.Red
        Me.LineLoss613.Location = New System.Drawing.Point(247, 0)
        Me.LineLoss613.Name = "LineLoss613"
        Me.LineLoss613.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss613.TabIndex = 3364
        '
        'LineLoss614
        '
        Me.LineLoss614.BackColor = System.Drawing.Color.Red
        Me.LineLoss614.Location = New System.Drawing.Point(333, 0)
        Me.LineLoss614.Name = "LineLoss614"
        Me.LineLoss614.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss614.TabIndex = 3365
        '
        'LineLoss615
        '
        Me.LineLoss615.BackColor = System.Drawing.Color.Red
        Me.LineLoss615.Location = New System.Drawing.Point(419, 0)
        Me.LineLoss615.Name = "LineLoss615"
        Me.LineLoss615.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss615.TabIndex = 3366
        '
        'LineLoss616
        '
        Me.LineLoss616.BackColor = System.Drawing.Color.Red
        Me.LineLoss616.Location = New System.Drawing.Point(505, 0)
        Me.LineLoss616.Name = "LineLoss616"
        Me.LineLoss616.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss616.TabIndex = 3367
        '
        'LineLoss617
        '
        Me.LineLoss617.BackColor = System.Drawing.Color.Red
        Me.LineLoss617.Location = New System.Drawing.Point(591, 0)
        Me.LineLoss617.Name = "LineLoss617"
        Me.LineLoss617.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss617.TabIndex = 3368
        '
        'LineLoss618
        '
        Me.LineLoss618.BackColor = System.Drawing.Color.Red
        Me.LineLoss618.Location = New System.Drawing.Point(677, 0)
        Me.LineLoss618.Name = "LineLoss618"
        Me.LineLoss618.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss618.TabIndex = 3369
        '
        'LineLoss619
        '
        Me.LineLoss619.BackColor = System.Drawing.Color.Red
        Me.LineLoss619.Location = New System.Drawing.Point(763, 0)
        Me.LineLoss619.Name = "LineLoss619"
        Me.LineLoss619.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss619.TabIndex = 3370
        '
        'PanelLoss7
        '
        Me.PanelLoss7.Controls.Add(Me.LineLossLeft7)
        Me.PanelLoss7.Controls.Add(Me.ArrowLossLeft7)
        Me.PanelLoss7.Controls.Add(Me.LineLoss711)
        Me.PanelLoss7.Controls.Add(Me.LineLoss712)
        Me.PanelLoss7.Controls.Add(Me.LineLoss713)
        Me.PanelLoss7.Controls.Add(Me.LineLoss714)
        Me.PanelLoss7.Controls.Add(Me.LineLoss715)
        Me.PanelLoss7.Controls.Add(Me.LineLoss716)
        Me.PanelLoss7.Controls.Add(Me.LineLoss717)
        Me.PanelLoss7.Controls.Add(Me.LineLoss718)
        Me.PanelLoss7.Controls.Add(Me.LineLoss719)
        Me.PanelLoss7.Location = New System.Drawing.Point(79, 439)
        Me.PanelLoss7.Name = "PanelLoss7"
        Me.PanelLoss7.Size = New System.Drawing.Size(889, 20)
        Me.PanelLoss7.TabIndex = 3466
        Me.PanelLoss7.Visible = False
        '
        'LineLossLeft7
        '
        Me.LineLossLeft7.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft7.Location = New System.Drawing.Point(13, 9)
        Me.LineLossLeft7.Name = "LineLossLeft7"
        Me.LineLossLeft7.Size = New System.Drawing.Size(752, 2)
        Me.LineLossLeft7.TabIndex = 3361
        '
        'ArrowLossLeft7
        '
        Me.ArrowLossLeft7.Image = CType(resources.GetObject("ArrowLossLeft7.Image"), System.Drawing.Image)
        Me.ArrowLossLeft7.Location = New System.Drawing.Point(0, 3)
        Me.ArrowLossLeft7.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossLeft7.Name = "ArrowLossLeft7"
        Me.ArrowLossLeft7.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossLeft7.TabIndex = 3360
        '
        'LineLoss711
        '
        Me.LineLoss711.BackColor = System.Drawing.Color.Red
        Me.LineLoss711.Location = New System.Drawing.Point(75, 0)
        Me.LineLoss711.Name = "LineLoss711"
        Me.LineLoss711.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss711.TabIndex = 3362
        '
        'LineLoss712
        '
        Me.LineLoss712.BackColor = System.Drawing.Color.Red
        Me.LineLoss712.Location = New System.Drawing.Point(161, 0)
        Me.LineLoss712.Name = "LineLoss712"
        Me.LineLoss712.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss712.TabIndex = 3363
        '
        'LineLoss713
        '
        Me.LineLoss713.BackColor = System.Drawing.Color.Red
        Me.LineLoss713.Location = New System.Drawing.Point(247, 0)
        Me.LineLoss713.Name = "LineLoss713"
        Me.LineLoss713.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss713.TabIndex = 3364
        '
        'LineLoss714
        '
        Me.LineLoss714.BackColor = System.Drawing.Color.Red
        Me.LineLoss714.Location = New System.Drawing.Point(333, 0)
        Me.LineLoss714.Name = "LineLoss714"
        Me.LineLoss714.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss714.TabIndex = 3365
        '
        'LineLoss715
        '
        Me.LineLoss715.BackColor = System.Drawing.Color.Red
        Me.LineLoss715.Location = New System.Drawing.Point(419, 0)
        Me.LineLoss715.Name = "LineLoss715"
        Me.LineLoss715.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss715.TabIndex = 3366
        '
        'LineLoss716
        '
        Me.LineLoss716.BackColor = System.Drawing.Color.Red
        Me.LineLoss716.Location = New System.Drawing.Point(505, 0)
        Me.LineLoss716.Name = "LineLoss716"
        Me.LineLoss716.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss716.TabIndex = 3367
        '
        'LineLoss717
        '
        Me.LineLoss717.BackColor = System.Drawing.Color.Red
        Me.LineLoss717.Location = New System.Drawing.Point(591, 0)
        Me.LineLoss717.Name = "LineLoss717"
        Me.LineLoss717.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss717.TabIndex = 3368
        '
        'LineLoss718
        '
        Me.LineLoss718.BackColor = System.Drawing.Color.Red
        Me.LineLoss718.Location = New System.Drawing.Point(677, 0)
        Me.LineLoss718.Name = "LineLoss718"
        Me.LineLoss718.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss718.TabIndex = 3369
        '
        'LineLoss719
        '
        Me.LineLoss719.BackColor = System.Drawing.Color.Red
        Me.LineLoss719.Location = New System.Drawing.Point(763, 0)
        Me.LineLoss719.Name = "LineLoss719"
        Me.LineLoss719.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss719.TabIndex = 3370
        '
        'PanelLoss8
        '
        Me.PanelLoss8.Controls.Add(Me.LineLossLeft8)
        Me.PanelLoss8.Controls.Add(Me.ArrowLossLeft8)
        Me.PanelLoss8.Controls.Add(Me.LineLoss811)
        Me.PanelLoss8.Controls.Add(Me.LineLoss812)
        Me.PanelLoss8.Controls.Add(Me.LineLoss813)
        Me.PanelLoss8.Controls.Add(Me.LineLoss814)
        Me.PanelLoss8.Controls.Add(Me.LineLoss815)
        Me.PanelLoss8.Controls.Add(Me.LineLoss816)
        Me.PanelLoss8.Controls.Add(Me.LineLoss817)
        Me.PanelLoss8.Controls.Add(Me.LineLoss818)
        Me.PanelLoss8.Controls.Add(Me.LineLoss819)
        Me.PanelLoss8.Location = New System.Drawing.Point(79, 487)
        Me.PanelLoss8.Name = "PanelLoss8"
        Me.PanelLoss8.Size = New System.Drawing.Size(889, 20)
        Me.PanelLoss8.TabIndex = 3467
        Me.PanelLoss8.Visible = False
        '
        'LineLossLeft8
        '
        Me.LineLossLeft8.BackColor = System.Drawing.Color.Red
        Me.LineLossLeft8.Location = New System.Drawing.Point(13, 9)
        Me.LineLossLeft8.Name = "LineLossLeft8"
        Me.LineLossLeft8.Size = New System.Drawing.Size(752, 2)
        Me.LineLossLeft8.TabIndex = 3361
        '
        'ArrowLossLeft8
        '
        Me.ArrowLossLeft8.Image = CType(resources.GetObject("ArrowLossLeft8.Image"), System.Drawing.Image)
        Me.ArrowLossLeft8.Location = New System.Drawing.Point(0, 3)
        Me.ArrowLossLeft8.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossLeft8.Name = "ArrowLossLeft8"
        Me.ArrowLossLeft8.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossLeft8.TabIndex = 3360
        '
        'LineLoss811
        '
        Me.LineLoss811.BackColor = System.Drawing.Color.Red
        Me.LineLoss811.Location = New System.Drawing.Point(75, 0)
        Me.LineLoss811.Name = "LineLoss811"
        Me.LineLoss811.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss811.TabIndex = 3362
        '
        'LineLoss812
        '
        Me.LineLoss812.BackColor = System.Drawing.Color.Red
        Me.LineLoss812.Location = New System.Drawing.Point(161, 0)
        Me.LineLoss812.Name = "LineLoss812"
        Me.LineLoss812.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss812.TabIndex = 3363
        '
        'LineLoss813
        '
        Me.LineLoss813.BackColor = System.Drawing.Color.Red
        Me.LineLoss813.Location = New System.Drawing.Point(247, 0)
        Me.LineLoss813.Name = "LineLoss813"
        Me.LineLoss813.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss813.TabIndex = 3364
        '
        'LineLoss814
        '
        Me.LineLoss814.BackColor = System.Drawing.Color.Red
        Me.LineLoss814.Location = New System.Drawing.Point(333, 0)
        Me.LineLoss814.Name = "LineLoss814"
        Me.LineLoss814.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss814.TabIndex = 3365
        '
        'LineLoss815
        '
        Me.LineLoss815.BackColor = System.Drawing.Color.Red
        Me.LineLoss815.Location = New System.Drawing.Point(419, 0)
        Me.LineLoss815.Name = "LineLoss815"
        Me.LineLoss815.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss815.TabIndex = 3366
        '
        'LineLoss816
        '
        Me.LineLoss816.BackColor = System.Drawing.Color.Red
        Me.LineLoss816.Location = New System.Drawing.Point(505, 0)
        Me.LineLoss816.Name = "LineLoss816"
        Me.LineLoss816.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss816.TabIndex = 3367
        '
        'LineLoss817
        '
        Me.LineLoss817.BackColor = System.Drawing.Color.Red
        Me.LineLoss817.Location = New System.Drawing.Point(591, 0)
        Me.LineLoss817.Name = "LineLoss817"
        Me.LineLoss817.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss817.TabIndex = 3368
        '
        'LineLoss818
        '
        Me.LineLoss818.BackColor = System.Drawing.Color.Red
        Me.LineLoss818.Location = New System.Drawing.Point(677, 0)
        Me.LineLoss818.Name = "LineLoss818"
        Me.LineLoss818.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss818.TabIndex = 3369
        '
        'LineLoss819
        '
        Me.LineLoss819.BackColor = System.Drawing.Color.Red
        Me.LineLoss819.Location = New System.Drawing.Point(763, 0)
        Me.LineLoss819.Name = "LineLoss819"
        Me.LineLoss819.Size = New System.Drawing.Size(2, 10)
        Me.LineLoss819.TabIndex = 3370
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Lavender
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.RadioButton3)
        Me.Panel3.Controls.Add(Me.RadioButton4)
        Me.Panel3.Location = New System.Drawing.Point(47, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(222, 53)
        Me.Panel3.TabIndex = 3469
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Lavender
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.Location = New System.Drawing.Point(62, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(84, 17)
        Me.Label15.TabIndex = 3357
        Me.Label15.Text = "PRIMARY RUN"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.UseCompatibleTextRendering = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.Lavender
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton3.Location = New System.Drawing.Point(48, 25)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(49, 18)
        Me.RadioButton3.TabIndex = 3300
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Loss"
        Me.ToolTip1.SetToolTip(Me.RadioButton3, "Set Bets in column on Left for Loss Run" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and rows to Right for Gain Runs")
        Me.RadioButton3.UseCompatibleTextRendering = True
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.Color.Lavender
        Me.RadioButton4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton4.Location = New System.Drawing.Point(132, 25)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(47, 18)
        Me.RadioButton4.TabIndex = 3301
        Me.RadioButton4.Text = "Gain"
        Me.ToolTip1.SetToolTip(Me.RadioButton4, "Set Bets in column on Left for Gain Run" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and rows to Right for Loss Runs")
        Me.RadioButton4.UseCompatibleTextRendering = True
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Lavender
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Location = New System.Drawing.Point(263, 90)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(399, 13)
        Me.Label17.TabIndex = 3472
        Me.Label17.Text = "Set Start Bet and the Bet to wager on hands following a Gain"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Lavender
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(684, 90)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(54, 13)
        Me.Label18.TabIndex = 3473
        Me.Label18.Text = "or Loss"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label18.Visible = False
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
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.NumericUpDown7)
        Me.Panel4.Location = New System.Drawing.Point(648, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(317, 53)
        Me.Panel4.TabIndex = 3475
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(649, 84)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(316, 61)
        Me.Panel2.TabIndex = 3476
        '
        'Form6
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
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Question2HelpPanel)
        Me.Controls.Add(Me.Question1HelpPanel)
        Me.Controls.Add(Me.PanelLoss8)
        Me.Controls.Add(Me.PanelLoss7)
        Me.Controls.Add(Me.PanelLoss6)
        Me.Controls.Add(Me.PanelLoss5)
        Me.Controls.Add(Me.PanelLoss4)
        Me.Controls.Add(Me.PanelLoss3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.HelpTip1)
        Me.Controls.Add(Me.PanelLoss2)
        Me.Controls.Add(Me.PanelLoss1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.HelpTip2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LineLossDown3)
        Me.Controls.Add(Me.LineUpToStart3)
        Me.Controls.Add(Me.Line139)
        Me.Controls.Add(Me.Line138)
        Me.Controls.Add(Me.Question2)
        Me.Controls.Add(Me.Line137)
        Me.Controls.Add(Me.Line136)
        Me.Controls.Add(Me.Line135)
        Me.Controls.Add(Me.Line134)
        Me.Controls.Add(Me.Line133)
        Me.Controls.Add(Me.Line132)
        Me.Controls.Add(Me.Line131)
        Me.Controls.Add(Me.LineLossDown2)
        Me.Controls.Add(Me.LineUpToStart2)
        Me.Controls.Add(Me.Line129)
        Me.Controls.Add(Me.Line128)
        Me.Controls.Add(Me.Line127)
        Me.Controls.Add(Me.Line126)
        Me.Controls.Add(Me.Line125)
        Me.Controls.Add(Me.Line124)
        Me.Controls.Add(Me.Line123)
        Me.Controls.Add(Me.Line122)
        Me.Controls.Add(Me.Line121)
        Me.Controls.Add(Me.LineLossDown1)
        Me.Controls.Add(Me.LineUpToStart1)
        Me.Controls.Add(Me.Line119)
        Me.Controls.Add(Me.Line118)
        Me.Controls.Add(Me.Line117)
        Me.Controls.Add(Me.Line116)
        Me.Controls.Add(Me.Line115)
        Me.Controls.Add(Me.Line114)
        Me.Controls.Add(Me.Line113)
        Me.Controls.Add(Me.Line112)
        Me.Controls.Add(Me.Line111)
        Me.Controls.Add(Me.LineLossDown4)
        Me.Controls.Add(Me.LineUpToStart4)
        Me.Controls.Add(Me.Line149)
        Me.Controls.Add(Me.Line148)
        Me.Controls.Add(Me.Line147)
        Me.Controls.Add(Me.Line146)
        Me.Controls.Add(Me.Line145)
        Me.Controls.Add(Me.Line144)
        Me.Controls.Add(Me.Line143)
        Me.Controls.Add(Me.Line142)
        Me.Controls.Add(Me.Line141)
        Me.Controls.Add(Me.LineLossDown5)
        Me.Controls.Add(Me.LineUpToStart5)
        Me.Controls.Add(Me.Line159)
        Me.Controls.Add(Me.Line158)
        Me.Controls.Add(Me.Line157)
        Me.Controls.Add(Me.Line156)
        Me.Controls.Add(Me.Line155)
        Me.Controls.Add(Me.Line154)
        Me.Controls.Add(Me.Line153)
        Me.Controls.Add(Me.Line152)
        Me.Controls.Add(Me.Line151)
        Me.Controls.Add(Me.LineLossDown6)
        Me.Controls.Add(Me.LineUpToStart6)
        Me.Controls.Add(Me.Line169)
        Me.Controls.Add(Me.Line168)
        Me.Controls.Add(Me.Line167)
        Me.Controls.Add(Me.Line166)
        Me.Controls.Add(Me.Line165)
        Me.Controls.Add(Me.Line164)
        Me.Controls.Add(Me.Line163)
        Me.Controls.Add(Me.Line162)
        Me.Controls.Add(Me.Line161)
        Me.Controls.Add(Me.LineLossDown7)
        Me.Controls.Add(Me.LineUpToStart7)
        Me.Controls.Add(Me.Line179)
        Me.Controls.Add(Me.Line178)
        Me.Controls.Add(Me.Line177)
        Me.Controls.Add(Me.Line176)
        Me.Controls.Add(Me.Line175)
        Me.Controls.Add(Me.Line174)
        Me.Controls.Add(Me.Line173)
        Me.Controls.Add(Me.Line172)
        Me.Controls.Add(Me.Line171)
        Me.Controls.Add(Me.LineLossDown8)
        Me.Controls.Add(Me.LineUpToStart8)
        Me.Controls.Add(Me.Line189)
        Me.Controls.Add(Me.Line188)
        Me.Controls.Add(Me.Line187)
        Me.Controls.Add(Me.Line186)
        Me.Controls.Add(Me.Line185)
        Me.Controls.Add(Me.Line184)
        Me.Controls.Add(Me.Line183)
        Me.Controls.Add(Me.Line182)
        Me.Controls.Add(Me.Line181)
        Me.Controls.Add(Me.LineLossDown9)
        Me.Controls.Add(Me.LineUpToStart9)
        Me.Controls.Add(Me.Line199)

    End Sub
End Class
