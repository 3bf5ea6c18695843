Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form14))
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(289, 1)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(146, 17)
        Me.Label22.TabIndex = 358
        Me.Label22.Text = "SIMULATION STOP POINT"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip3.SetToolTip(Me.Label22, "Message appears when" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "any Stop Point is reached")
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Lavender
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(27, 171)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(87, 17)
        Me.Label11.TabIndex = 3371
        Me.Label11.Text = "MAXIMUM RUN"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Lavender
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(29, 1)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(73, 20)
        Me.Label63.TabIndex = 362
        Me.Label63.Text = "SESSIONS"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label63.UseCompatibleTextRendering = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDown2.Location = New System.Drawing.Point(105, 89)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(118, 26)
        Me.NumericUpDown2.TabIndex = 354
        Me.NumericUpDown2.TabStop = False
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'ToolTip3
        '
        Me.ToolTip3.AutomaticDelay = 5
        Me.ToolTip3.AutoPopDelay = 10000
        Me.ToolTip3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ToolTip3.InitialDelay = 2
        Me.ToolTip3.ReshowDelay = 1
        Me.ToolTip3.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip3.ToolTipTitle = "About"
        Me.ToolTip3.UseAnimation = False
        Me.ToolTip3.UseFading = False
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(6, 158)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(84, 17)
        Me.Label79.TabIndex = 303
        Me.Label79.Text = "BALANCE"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label79, "BALANCE :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The remainder of the Bankroll    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after adjusted by Net Resu" & _
                "lt")
        Me.Label79.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(84, 17)
        Me.Label4.TabIndex = 316
        Me.Label4.Text = "NET RESULT"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label4, "NET RESULT :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The total amount of Gain ( + ) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Loss ( - ) on the las" & _
                "t hand dealt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Including results of split hands)    ")
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(84, 17)
        Me.Label3.TabIndex = 315
        Me.Label3.Text = "TOTAL BET"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label3, "TOTAL BET :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The total of all bets wagered on the last" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hand dealt, including in" & _
                "surance, doubled    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bets, and bets on split hands")
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(6, 22)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(84, 17)
        Me.Label84.TabIndex = 298
        Me.Label84.Text = "INITIAL BET"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label84, "INITIAL BET :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The Bet wagered on the last hand    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "before any cards are dealt")
        Me.Label84.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(6, 39)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(86, 17)
        Me.Label17.TabIndex = 326
        Me.Label17.Text = "MINIMUM BET"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label17, "MINIMUM BET :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The least to wager on a hand    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "before any cards are dealt")
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(6, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(69, 17)
        Me.Label23.TabIndex = 325
        Me.Label23.Text = "START BET"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label23, "START BET :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The Bet wagered on the first hand and    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after Profit Goal or Loss L" & _
                "imit reached")
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(6, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(86, 17)
        Me.Label9.TabIndex = 324
        Me.Label9.Text = "MAXIMUM BET"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label9, "MAXIMUM BET :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The most to wager on a hand    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "before any cards are dealt")
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(243, 158)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(140, 17)
        Me.Label12.TabIndex = 361
        Me.Label12.Text = "SESSION PROGRESS +/-"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label12, "SESSION PROGRESS + / -  :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The amount of Gain or Loss in Bankroll    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from the amount" & _
                " at start of session")
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(6, 21)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(69, 17)
        Me.Label67.TabIndex = 312
        Me.Label67.Text = "BANKROLL"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label67, "BANKROLL :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The amount available for Bets    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "at the start of the simulation")
        Me.Label67.UseCompatibleTextRendering = True
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(6, 73)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(97, 17)
        Me.Label20.TabIndex = 326
        Me.Label20.Text = "OVERALL WIN %"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label20, "OVERALL WIN % :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The percentage of all hands won    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Including de" & _
                "alt and split hands)")
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(6, 90)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(100, 17)
        Me.Label18.TabIndex = 324
        Me.Label18.Text = "DOUBLED WIN %"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label18, "DOUBLED WIN % :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The percentage of all hands won" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "where the Initial Bet was" & _
                " doubled    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Including dealt and split hands)")
        Me.Label18.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(243, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(98, 17)
        Me.Label16.TabIndex = 322
        Me.Label16.Text = "SPLIT HANDS"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label16, "SPLIT HANDS :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The total number of split hands played    ")
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(243, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(98, 17)
        Me.Label14.TabIndex = 320
        Me.Label14.Text = "DOUBLED BETS"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label14, "DOUBLED BETS :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The total number of hands played    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "where the Initi" & _
                "al Bet was doubled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Including dealt and split hands)")
        Me.Label14.UseCompatibleTextRendering = True
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(243, 39)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(118, 17)
        Me.Label78.TabIndex = 304
        Me.Label78.Text = "HANDS WON / LOST"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label78, "HANDS WON / LOST :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The ratio of total number of hands Won    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to total num" & _
                "ber of hands Lost" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Including dealt and split hands)")
        Me.Label78.UseCompatibleTextRendering = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(8, 24)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(210, 17)
        Me.Label77.TabIndex = 305
        Me.Label77.Text = "# OF NET GAINS  /  # OF NET LOSSES"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label77, "# OF NET GAINS  /  # OF NET LOSSES :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The ratio of number of Dealt Hands where    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Net Result was a Gain " & _
                "to number of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dealt Hands where Net Result was a Loss")
        Me.Label77.UseCompatibleTextRendering = True
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(243, 56)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(98, 17)
        Me.Label76.TabIndex = 306
        Me.Label76.Text = "HANDS PUSHED"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label76, "HANDS PUSHED :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The total number of hands played    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that resulted in a Tie" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Including dealt and split hands)")
        Me.Label76.UseCompatibleTextRendering = True
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(6, 5)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(92, 17)
        Me.Label83.TabIndex = 299
        Me.Label83.Text = "DEALT HANDS"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label83, "DEALT HANDS :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The number of hands simulated    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Not counting split" & _
                " hands)")
        Me.Label83.UseCompatibleTextRendering = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(8, 5)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(247, 17)
        Me.Label39.TabIndex = 350
        Me.Label39.Text = "PROFIT GOAL MET  /  LOSS LIMIT REACHED"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label39, "PROFIT GOAL MET  /  LOSS LIMIT REACHED :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The ratio of number of times the Session Profit    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Goal w" & _
                "as met to number of times the Session" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Loss Limit was reached")
        Me.Label39.UseCompatibleTextRendering = True
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(6, 141)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(96, 17)
        Me.Label40.TabIndex = 368
        Me.Label40.Text = "SURRENDER   %"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label40, "SURRENDER %  :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The percentage of all hands played    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "where the Player sur" & _
                "rendered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Including dealt and split hands)")
        Me.Label40.UseCompatibleTextRendering = True
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(243, 73)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(143, 17)
        Me.Label42.TabIndex = 366
        Me.Label42.Text = "PLAYER BJ / DEALER BJ"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label42, "PLAYER BJ / DEALER BJ :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The ratio of number of times Player    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "was dea" & _
                "lt Blackjack to number of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "times Dealer was dealt Blackjack")
        Me.Label42.UseCompatibleTextRendering = True
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(6, 107)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(97, 17)
        Me.Label50.TabIndex = 364
        Me.Label50.Text = "PLAYER BUST %"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label50, "PLAYER BUST %  :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The percentage of all hands played    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "where the Player " & _
                "busted" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Including dealt and split hands)")
        Me.Label50.UseCompatibleTextRendering = True
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(6, 124)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(100, 17)
        Me.Label52.TabIndex = 365
        Me.Label52.Text = "DEALER BUST %"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label52, "DEALER BUST %  :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The percentage of hands dealt    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "where the Dealer busted")
        Me.Label52.UseCompatibleTextRendering = True
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(243, 107)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(143, 17)
        Me.Label38.TabIndex = 376
        Me.Label38.Text = "MAX RUN DEALER BJ"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label38, "MAX RUN DEALER BJ :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The most consecutive hands where    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Dealer was " & _
                "dealt Blackjack")
        Me.Label38.UseCompatibleTextRendering = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(8, 176)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(342, 17)
        Me.Label43.TabIndex = 374
        Me.Label43.Text = "AVERAGE GAIN ( + ) OR LOSS ( - ) PER AVERAGE TOTAL BET"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label43, "AVERAGE GAIN ( + ) OR LOSS ( - ) PER AVERAGE TOTAL BET :    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The ratio (in %) of average Gain (+) or average Loss (-)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the Av" & _
                "erage Total Bet wagered in Dealt Hands")
        Me.Label43.UseCompatibleTextRendering = True
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(243, 90)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(143, 17)
        Me.Label53.TabIndex = 372
        Me.Label53.Text = "MAX RUN PLAYER BJ"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label53, "MAX RUN PLAYER BJ :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The most consecutive hands where    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Player was de" & _
                "alt Blackjack")
        Me.Label53.UseCompatibleTextRendering = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(8, 62)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(252, 17)
        Me.Label55.TabIndex = 371
        Me.Label55.Text = "MAX RUN OF GAINS  /  MAX RUN OF LOSSES"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label55, resources.GetString("Label55.ToolTip"))
        Me.Label55.UseCompatibleTextRendering = True
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(243, 141)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(143, 17)
        Me.Label41.TabIndex = 3022
        Me.Label41.Text = "MAX RUN DEALER BUST"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label41, "MAX RUN DEALER BUST :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The most consecutive Dealer hands    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that resu" & _
                "lted in a Bust")
        Me.Label41.UseCompatibleTextRendering = True
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(243, 124)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(143, 17)
        Me.Label54.TabIndex = 3020
        Me.Label54.Text = "MAX RUN PLAYER BUST"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label54, "MAX RUN PLAYER BUST :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The most consecutive Player dealt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hands (not split) th" & _
                "at resulted in a Bust    ")
        Me.Label54.UseCompatibleTextRendering = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(8, 81)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(182, 17)
        Me.Label56.TabIndex = 376
        Me.Label56.Text = "TOTAL OF ALL BETS WAGERED"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label56, "TOTAL OF ALL BETS WAGERED :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The total of all Bets wagered, including Doubled    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bets, Insurance Bets" & _
                ", and Bets on Split Hands")
        Me.Label56.UseCompatibleTextRendering = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(8, 119)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(230, 17)
        Me.Label58.TabIndex = 378
        Me.Label58.Text = "AVERAGE TOTAL BET PER DEALT HAND"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label58, "AVERAGE TOTAL BET PER DEALT HAND :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The average Total Bet wagered per Dealt Hand    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Includes D" & _
                "ouble" & _
                "d Bets, Insurance Bet, and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bets on Split Hands)")
        Me.Label58.UseCompatibleTextRendering = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(8, 138)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(238, 17)
        Me.Label60.TabIndex = 380
        Me.Label60.Text = "AVERAGE NET RESULT PER DEALT HAND"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label60, "AVERAGE NET RESULT PER DEALT HAND :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The average Gain (+) or Loss (-) per Dealt Hand    ")
        Me.Label60.UseCompatibleTextRendering = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(8, 157)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(241, 17)
        Me.Label62.TabIndex = 382
        Me.Label62.Text = "PLAYER EDGE ( + )  OR  DEALER EDGE ( - )"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label62, "PLAYER EDGE ( + )  OR  DEALER EDGE ( - ) :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The ratio (in %) of average Gain (+) [ PLAYER EDGE ] or average    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Loss (" & _
                "-) [ DEALER EDGE ] to the Average Initial Bet")
        Me.Label62.UseCompatibleTextRendering = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(8, 100)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(232, 17)
        Me.Label64.TabIndex = 384
        Me.Label64.Text = "AVERAGE INITIAL BET PER DEALT HAND"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label64, "AVERAGE INITIAL BET PER DEALT HAND :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The average Initial Bet wagered on Dealt Hands    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Does no" & _
                "t include Initial Bets on Split Hands)")
        Me.Label64.UseCompatibleTextRendering = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(198, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(55, 17)
        Me.Label72.TabIndex = 387
        Me.Label72.Text = "% TOTAL"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label72, "% TOTAL :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Percent of Total Gains accumulated    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "during Runs" & _
                " of the same extent")
        Me.Label72.UseCompatibleTextRendering = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(133, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(40, 17)
        Me.Label70.TabIndex = 386
        Me.Label70.Text = "GAINS"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label70, "GAINS :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The total amount of Gains accumulated    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "during all Runs of the same extent")
        Me.Label70.UseCompatibleTextRendering = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(424, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(55, 17)
        Me.Label68.TabIndex = 385
        Me.Label68.Text = "% TOTAL"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label68, "% TOTAL :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Percent of Total Losses accumulated    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "during Runs o" & _
                "f the same extent")
        Me.Label68.UseCompatibleTextRendering = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(342, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(50, 17)
        Me.Label66.TabIndex = 384
        Me.Label66.Text = "LOSSES"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label66, "LOSSES :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The total amount of Losses accumulated    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "during all Run" & _
                "s of the same extent")
        Me.Label66.UseCompatibleTextRendering = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(5, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(29, 17)
        Me.Label65.TabIndex = 383
        Me.Label65.Text = "RUN"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label65, "RUN :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The number of successive Dealt Hands" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "where th" & _
                "e Net Result was continually" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "either a Gain or continually a Loss" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hands where" & _
                " Net Result = 0.00 not counted)    ")
        Me.Label65.UseCompatibleTextRendering = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(8, 43)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(221, 17)
        Me.Label82.TabIndex = 386
        Me.Label82.Text = "TOTAL OF GAINS  /  TOTAL OF LOSSES"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label82, "TOTAL OF GAINS  /  TOTAL OF LOSSES :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The ratio of total amount of Gains ( + )" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to total am" & _
                "ount of Losses ( - ) accumulated    ")
        Me.Label82.UseCompatibleTextRendering = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(264, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(44, 17)
        Me.Label44.TabIndex = 3031
        Me.Label44.Text = "COUNT"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label44, "COUNT :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The number of Loss Runs of the extent    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "shown" & _
                " in the ""RUN"" column")
        Me.Label44.UseCompatibleTextRendering = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(56, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(44, 17)
        Me.Label59.TabIndex = 3032
        Me.Label59.Text = "COUNT"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label59, "COUNT :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The number of Gain Runs of the extent    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "shown" & _
                " in the ""RUN"" column")
        Me.Label59.UseCompatibleTextRendering = True
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(243, 175)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(133, 17)
        Me.Label88.TabIndex = 3027
        Me.Label88.Text = "SESSIONS WON / LOST"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label88, "SESSIONS WON / LOST :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The ratio of sessions resulting in Gain    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to th" & _
                "ose resulting in Loss of Balance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Not including sessions ending even)")
        Me.Label88.UseCompatibleTextRendering = True
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(6, 175)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(100, 17)
        Me.Label89.TabIndex = 3025
        Me.Label89.Text = "SESSION WIN  %"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip3.SetToolTip(Me.Label89, "SESSION WIN % :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The percentage of all sessions where    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the fin" & _
                "al result was a Gain in Balance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Not including sessions ending even)")
        Me.Label89.UseCompatibleTextRendering = True
        '
        'ShuffleOptionSetLabel2
        '
        Me.ShuffleOptionSetLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ShuffleOptionSetLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShuffleOptionSetLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ShuffleOptionSetLabel2.ForeColor = System.Drawing.Color.Black
        Me.ShuffleOptionSetLabel2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShuffleOptionSetLabel2.Location = New System.Drawing.Point(2, 236)
        Me.ShuffleOptionSetLabel2.Name = "ShuffleOptionSetLabel2"
        Me.ShuffleOptionSetLabel2.Size = New System.Drawing.Size(133, 28)
        Me.ShuffleOptionSetLabel2.TabIndex = 2737
        Me.ShuffleOptionSetLabel2.Text = "Shuffles Randomized"
        Me.ShuffleOptionSetLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip3.SetToolTip(Me.ShuffleOptionSetLabel2, "Click ""Options -> Shuffle"" to change    ")
        '
        'InfoLab64
        '
        Me.InfoLab64.BackColor = System.Drawing.Color.White
        Me.InfoLab64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLab64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InfoLab64.Location = New System.Drawing.Point(236, 19)
        Me.InfoLab64.Margin = New System.Windows.Forms.Padding(2)
        Me.InfoLab64.Name = "InfoLab64"
        Me.InfoLab64.Size = New System.Drawing.Size(249, 18)
        Me.InfoLab64.TabIndex = 347
        Me.InfoLab64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab64.UseCompatibleTextRendering = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MenuStrip1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1010, 24)
        Me.MenuStrip1.TabIndex = 2913
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportMenu, Me.SaveMenu, Me.SetBasicStrategyMenu, Me.ExitMenu, Me.GainLossExportMenu})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ImportMenu
        '
        Me.ImportMenu.Name = "ImportMenu"
        Me.ImportMenu.Size = New System.Drawing.Size(196, 22)
        Me.ImportMenu.Text = "Import Setup ..."
        '
        'SaveMenu
        '
        Me.SaveMenu.Name = "SaveMenu"
        Me.SaveMenu.Size = New System.Drawing.Size(196, 22)
        Me.SaveMenu.Text = "Save Setup ..."
        '
        'SetBasicStrategyMenu
        '
        Me.SetBasicStrategyMenu.Name = "SetBasicStrategyMenu"
        Me.SetBasicStrategyMenu.Size = New System.Drawing.Size(196, 22)
        Me.SetBasicStrategyMenu.Text = "Set Basic Strategy ..."
        '
        'ExitMenu
        '
        Me.ExitMenu.Name = "ExitMenu"
        Me.ExitMenu.Size = New System.Drawing.Size(196, 22)
        Me.ExitMenu.Text = "Exit ..."
        '
        'GainLossExportMenu
        '
        Me.GainLossExportMenu.Enabled = False
        Me.GainLossExportMenu.Name = "GainLossExportMenu"
        Me.GainLossExportMenu.Size = New System.Drawing.Size(196, 22)
        Me.GainLossExportMenu.Text = "Export Results ..."
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GameRulesMenu, Me.BettingStrategyMenu, Me.PlayStrategyMenu})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.ViewToolStripMenuItem.Text = "Window"
        '
        'GameRulesMenu
        '
        Me.GameRulesMenu.Name = "GameRulesMenu"
        Me.GameRulesMenu.Size = New System.Drawing.Size(151, 22)
        Me.GameRulesMenu.Text = "Game Rules"
        '
        'BettingStrategyMenu
        '
        Me.BettingStrategyMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalcWagersMenu, Me.PreSetWagersMenu, Me.BalanceDependentMenu, Me.BalanceDeviationsMenu, Me.GainLossRunsPreSetMenu, Me.PresetForLongRunsMenu})
        Me.BettingStrategyMenu.Name = "BettingStrategyMenu"
        Me.BettingStrategyMenu.Size = New System.Drawing.Size(151, 22)
        Me.BettingStrategyMenu.Text = "Bet Strategy"
        '
        'CalcWagersMenu
        '
        Me.CalcWagersMenu.Name = "CalcWagersMenu"
        Me.CalcWagersMenu.Size = New System.Drawing.Size(201, 22)
        Me.CalcWagersMenu.Text = "Calculated on Result"
        '
        'PreSetWagersMenu
        '
        Me.PreSetWagersMenu.Name = "PreSetWagersMenu"
        Me.PreSetWagersMenu.Size = New System.Drawing.Size(201, 22)
        Me.PreSetWagersMenu.Text = "Preset for Short Runs"
        '
        'BalanceDependentMenu
        '
        Me.BalanceDependentMenu.Name = "BalanceDependentMenu"
        Me.BalanceDependentMenu.Size = New System.Drawing.Size(201, 22)
        Me.BalanceDependentMenu.Text = "Calculated on Balance"
        '
        'BalanceDeviationsMenu
        '
        Me.BalanceDeviationsMenu.Name = "BalanceDeviationsMenu"
        Me.BalanceDeviationsMenu.Size = New System.Drawing.Size(201, 22)
        Me.BalanceDeviationsMenu.Text = "Preset on Balance"
        '
        'GainLossRunsPreSetMenu
        '
        Me.GainLossRunsPreSetMenu.Name = "GainLossRunsPreSetMenu"
        Me.GainLossRunsPreSetMenu.Size = New System.Drawing.Size(201, 22)
        Me.GainLossRunsPreSetMenu.Text = "Flat Bets During Runs"
        '
        'PresetForLongRunsMenu
        '
        Me.PresetForLongRunsMenu.Name = "PresetForLongRunsMenu"
        Me.PresetForLongRunsMenu.Size = New System.Drawing.Size(201, 22)
        Me.PresetForLongRunsMenu.Text = "Preset for Long Runs"
        '
        'PlayStrategyMenu
        '
        Me.PlayStrategyMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DealtHandMenu, Me.DealtHandAfterHitMenu, Me.SplitHandMenu, Me.SplitHandAfterHitMenu})
        Me.PlayStrategyMenu.Name = "PlayStrategyMenu"
        Me.PlayStrategyMenu.Size = New System.Drawing.Size(151, 22)
        Me.PlayStrategyMenu.Text = "Play Strategy"
        '
        'DealtHandMenu
        '
        Me.DealtHandMenu.Name = "DealtHandMenu"
        Me.DealtHandMenu.Size = New System.Drawing.Size(188, 22)
        Me.DealtHandMenu.Text = "Dealt Hand"
        '
        'DealtHandAfterHitMenu
        '
        Me.DealtHandAfterHitMenu.Name = "DealtHandAfterHitMenu"
        Me.DealtHandAfterHitMenu.Size = New System.Drawing.Size(188, 22)
        Me.DealtHandAfterHitMenu.Text = "Dealt Hand After Hit"
        '
        'SplitHandMenu
        '
        Me.SplitHandMenu.Name = "SplitHandMenu"
        Me.SplitHandMenu.Size = New System.Drawing.Size(188, 22)
        Me.SplitHandMenu.Text = "Split Hand"
        '
        'SplitHandAfterHitMenu
        '
        Me.SplitHandAfterHitMenu.Name = "SplitHandAfterHitMenu"
        Me.SplitHandAfterHitMenu.Size = New System.Drawing.Size(188, 22)
        Me.SplitHandAfterHitMenu.Text = "Split Hand After Hit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RepeatSequenceCards})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'RepeatSequenceCards
        '
        Me.RepeatSequenceCards.Name = "RepeatSequenceCards"
        Me.RepeatSequenceCards.Size = New System.Drawing.Size(177, 22)
        Me.RepeatSequenceCards.Text = "Shuffle Options ..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserGuide, Me.GenInstructionsToolStripMenu, Me.UpgradeToolStripMenu})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
    End Sub

End Class
