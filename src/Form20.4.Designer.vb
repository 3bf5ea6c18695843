Partial Class Form20
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'BetAtLossLevelL
        '
        Me.BetAtLossLevelL.Size = New System.Drawing.Size(73, 26)
        Me.BetAtLossLevelL.TabIndex = 3395
        Me.BetAtLossLevelL.TabStop = False
        Me.BetAtLossLevelL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtLossLevelL.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Lavender
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.Color.Crimson
        Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label41.Location = New System.Drawing.Point(878, 101)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(106, 30)
        Me.Label41.TabIndex = 3581
        Me.Label41.Text = "GO TO GAIN RUN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      BET LEVEL"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label41, "Set the Gain Run Bet Level to go to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after the Gain Run Count is reached")
        Me.Label41.UseCompatibleTextRendering = True
        '
        'BetAtLossLevelM
        '
        Me.BetAtLossLevelM.AutoSize = True
        Me.BetAtLossLevelM.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtLossLevelM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtLossLevelM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtLossLevelM.Location = New System.Drawing.Point(252, 493)
        Me.BetAtLossLevelM.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtLossLevelM.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtLossLevelM.Name = "BetAtLossLevelM"
        Me.BetAtLossLevelM.Size = New System.Drawing.Size(73, 26)
        Me.BetAtLossLevelM.TabIndex = 3396
        Me.BetAtLossLevelM.TabStop = False
        Me.BetAtLossLevelM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtLossLevelM.Visible = False
        '
        'GainsGoToAtLevelD
        '
        Me.GainsGoToAtLevelD.BackColor = System.Drawing.SystemColors.Window
        Me.GainsGoToAtLevelD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainsGoToAtLevelD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainsGoToAtLevelD.Location = New System.Drawing.Point(904, 223)
        Me.GainsGoToAtLevelD.Margin = New System.Windows.Forms.Padding(2)
        Me.GainsGoToAtLevelD.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelD.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelD.Name = "GainsGoToAtLevelD"
        Me.GainsGoToAtLevelD.Size = New System.Drawing.Size(50, 26)
        Me.GainsGoToAtLevelD.TabIndex = 3498
        Me.GainsGoToAtLevelD.TabStop = False
        Me.GainsGoToAtLevelD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainsGoToAtLevelD.Value = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelD.Visible = False
        '
        'LossesGoToAtLevelD
        '
        Me.LossesGoToAtLevelD.BackColor = System.Drawing.SystemColors.Window
        Me.LossesGoToAtLevelD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossesGoToAtLevelD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossesGoToAtLevelD.Location = New System.Drawing.Point(33, 223)
        Me.LossesGoToAtLevelD.Margin = New System.Windows.Forms.Padding(2)
        Me.LossesGoToAtLevelD.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.LossesGoToAtLevelD.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.LossesGoToAtLevelD.Name = "LossesGoToAtLevelD"
        Me.LossesGoToAtLevelD.Size = New System.Drawing.Size(50, 26)
        Me.LossesGoToAtLevelD.TabIndex = 3524
        Me.LossesGoToAtLevelD.TabStop = False
        Me.LossesGoToAtLevelD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossesGoToAtLevelD.Value = New Decimal(New Integer() {13, 0, 0, 0})
        Me.LossesGoToAtLevelD.Visible = False
        '
        'GainsNumAtLevelC
        '
        Me.GainsNumAtLevelC.BackColor = System.Drawing.SystemColors.Window
        Me.GainsNumAtLevelC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainsNumAtLevelC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainsNumAtLevelC.Location = New System.Drawing.Point(787, 193)
        Me.GainsNumAtLevelC.Margin = New System.Windows.Forms.Padding(2)
        Me.GainsNumAtLevelC.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GainsNumAtLevelC.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GainsNumAtLevelC.Name = "GainsNumAtLevelC"
        Me.GainsNumAtLevelC.Size = New System.Drawing.Size(47, 26)
        Me.GainsNumAtLevelC.TabIndex = 3423
        Me.GainsNumAtLevelC.TabStop = False
        Me.GainsNumAtLevelC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainsNumAtLevelC.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GainsNumAtLevelC.Visible = False
        '
        'LossesGoToAtLevelC
        '
        Me.LossesGoToAtLevelC.BackColor = System.Drawing.SystemColors.Window
        Me.LossesGoToAtLevelC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossesGoToAtLevelC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossesGoToAtLevelC.Location = New System.Drawing.Point(33, 193)
        Me.LossesGoToAtLevelC.Margin = New System.Windows.Forms.Padding(2)
        Me.LossesGoToAtLevelC.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.LossesGoToAtLevelC.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.LossesGoToAtLevelC.Name = "LossesGoToAtLevelC"
        Me.LossesGoToAtLevelC.Size = New System.Drawing.Size(50, 26)
        Me.LossesGoToAtLevelC.TabIndex = 3523
        Me.LossesGoToAtLevelC.TabStop = False
        Me.LossesGoToAtLevelC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossesGoToAtLevelC.Value = New Decimal(New Integer() {13, 0, 0, 0})
        Me.LossesGoToAtLevelC.Visible = False
        '
        'GainsGoToAtLevelI
        '
        Me.GainsGoToAtLevelI.BackColor = System.Drawing.SystemColors.Window
        Me.GainsGoToAtLevelI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainsGoToAtLevelI.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainsGoToAtLevelI.Location = New System.Drawing.Point(904, 373)
        Me.GainsGoToAtLevelI.Margin = New System.Windows.Forms.Padding(2)
        Me.GainsGoToAtLevelI.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelI.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelI.Name = "GainsGoToAtLevelI"
        Me.GainsGoToAtLevelI.Size = New System.Drawing.Size(50, 26)
        Me.GainsGoToAtLevelI.TabIndex = 3503
        Me.GainsGoToAtLevelI.TabStop = False
        Me.GainsGoToAtLevelI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainsGoToAtLevelI.Value = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelI.Visible = False
        '
        'LossesGoToAtLevelB
        '
        Me.LossesGoToAtLevelB.BackColor = System.Drawing.SystemColors.Window
        Me.LossesGoToAtLevelB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossesGoToAtLevelB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossesGoToAtLevelB.Location = New System.Drawing.Point(33, 163)
        Me.LossesGoToAtLevelB.Margin = New System.Windows.Forms.Padding(2)
        Me.LossesGoToAtLevelB.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.LossesGoToAtLevelB.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.LossesGoToAtLevelB.Name = "LossesGoToAtLevelB"
        Me.LossesGoToAtLevelB.Size = New System.Drawing.Size(50, 26)
        Me.LossesGoToAtLevelB.TabIndex = 3522
        Me.LossesGoToAtLevelB.TabStop = False
        Me.LossesGoToAtLevelB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossesGoToAtLevelB.Value = New Decimal(New Integer() {13, 0, 0, 0})
        Me.LossesGoToAtLevelB.Visible = False
        '
        'NoBetsGainRunLevelB
        '
        Me.NoBetsGainRunLevelB.BackColor = System.Drawing.Color.Lavender
        Me.NoBetsGainRunLevelB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoBetsGainRunLevelB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoBetsGainRunLevelB.Location = New System.Drawing.Point(664, 163)
        Me.NoBetsGainRunLevelB.Name = "NoBetsGainRunLevelB"
        Me.NoBetsGainRunLevelB.Size = New System.Drawing.Size(56, 26)
        Me.NoBetsGainRunLevelB.TabIndex = 3569
        Me.NoBetsGainRunLevelB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossesGoToAtLevelA
        '
        Me.LossesGoToAtLevelA.BackColor = System.Drawing.SystemColors.Window
        Me.LossesGoToAtLevelA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LossesGoToAtLevelA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossesGoToAtLevelA.Location = New System.Drawing.Point(33, 133)
        Me.LossesGoToAtLevelA.Margin = New System.Windows.Forms.Padding(2)
        Me.LossesGoToAtLevelA.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.LossesGoToAtLevelA.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.LossesGoToAtLevelA.Name = "LossesGoToAtLevelA"
        Me.LossesGoToAtLevelA.Size = New System.Drawing.Size(50, 26)
        Me.LossesGoToAtLevelA.TabIndex = 3521
        Me.LossesGoToAtLevelA.TabStop = False
        Me.LossesGoToAtLevelA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LossesGoToAtLevelA.Value = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'NoBetsGainRunLevelC
        '
        Me.NoBetsGainRunLevelC.BackColor = System.Drawing.Color.Lavender
        Me.NoBetsGainRunLevelC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoBetsGainRunLevelC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoBetsGainRunLevelC.Location = New System.Drawing.Point(664, 193)
        Me.NoBetsGainRunLevelC.Name = "NoBetsGainRunLevelC"
        Me.NoBetsGainRunLevelC.Size = New System.Drawing.Size(56, 26)
        Me.NoBetsGainRunLevelC.TabIndex = 3570
        Me.NoBetsGainRunLevelC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoBetsGainRunLevelC.Visible = False
        '
        'NoBetsGainRunLevelK
        '
        Me.NoBetsGainRunLevelK.BackColor = System.Drawing.Color.Lavender
        Me.NoBetsGainRunLevelK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoBetsGainRunLevelK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoBetsGainRunLevelK.Location = New System.Drawing.Point(664, 433)
        Me.NoBetsGainRunLevelK.Name = "NoBetsGainRunLevelK"
        Me.NoBetsGainRunLevelK.Size = New System.Drawing.Size(56, 26)
        Me.NoBetsGainRunLevelK.TabIndex = 3580
        Me.NoBetsGainRunLevelK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoBetsGainRunLevelK.Visible = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Lavender
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label57.ForeColor = System.Drawing.Color.Crimson
        Me.Label57.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label57.Location = New System.Drawing.Point(585, 112)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(66, 17)
        Me.Label57.TabIndex = 3554
        Me.Label57.Text = "BET LEVEL"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label57.UseCompatibleTextRendering = True
        '
        'NoBetsGainRunLevelH
        '
        Me.NoBetsGainRunLevelH.BackColor = System.Drawing.Color.Lavender
        Me.NoBetsGainRunLevelH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoBetsGainRunLevelH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoBetsGainRunLevelH.Location = New System.Drawing.Point(664, 343)
        Me.NoBetsGainRunLevelH.Name = "NoBetsGainRunLevelH"
        Me.NoBetsGainRunLevelH.Size = New System.Drawing.Size(56, 26)
        Me.NoBetsGainRunLevelH.TabIndex = 3575
        Me.NoBetsGainRunLevelH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoBetsGainRunLevelH.Visible = False
        '
        'GainsGoToAtLevelA
        '
        Me.GainsGoToAtLevelA.BackColor = System.Drawing.SystemColors.Window
        Me.GainsGoToAtLevelA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainsGoToAtLevelA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainsGoToAtLevelA.Location = New System.Drawing.Point(904, 133)
        Me.GainsGoToAtLevelA.Margin = New System.Windows.Forms.Padding(2)
        Me.GainsGoToAtLevelA.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelA.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelA.Name = "GainsGoToAtLevelA"
        Me.GainsGoToAtLevelA.Size = New System.Drawing.Size(50, 26)
        Me.GainsGoToAtLevelA.TabIndex = 3493
        Me.GainsGoToAtLevelA.TabStop = False
        Me.GainsGoToAtLevelA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainsGoToAtLevelA.Value = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'GainsNumAtLevelB
        '
        Me.GainsNumAtLevelB.BackColor = System.Drawing.SystemColors.Window
        Me.GainsNumAtLevelB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainsNumAtLevelB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainsNumAtLevelB.Location = New System.Drawing.Point(787, 163)
        Me.GainsNumAtLevelB.Margin = New System.Windows.Forms.Padding(2)
        Me.GainsNumAtLevelB.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GainsNumAtLevelB.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GainsNumAtLevelB.Name = "GainsNumAtLevelB"
        Me.GainsNumAtLevelB.Size = New System.Drawing.Size(47, 26)
        Me.GainsNumAtLevelB.TabIndex = 3419
        Me.GainsNumAtLevelB.TabStop = False
        Me.GainsNumAtLevelB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainsNumAtLevelB.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GainsNumAtLevelB.Visible = False
        '
        'GainsGoToAtLevelK
        '
        Me.GainsGoToAtLevelK.BackColor = System.Drawing.SystemColors.Window
        Me.GainsGoToAtLevelK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainsGoToAtLevelK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainsGoToAtLevelK.Location = New System.Drawing.Point(904, 433)
        Me.GainsGoToAtLevelK.Margin = New System.Windows.Forms.Padding(2)
        Me.GainsGoToAtLevelK.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelK.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelK.Name = "GainsGoToAtLevelK"
        Me.GainsGoToAtLevelK.Size = New System.Drawing.Size(50, 26)
        Me.GainsGoToAtLevelK.TabIndex = 3505
        Me.GainsGoToAtLevelK.TabStop = False
        Me.GainsGoToAtLevelK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainsGoToAtLevelK.Value = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelK.Visible = False
        '
        'GainsGoToAtLevelC
        '
        Me.GainsGoToAtLevelC.BackColor = System.Drawing.SystemColors.Window
        Me.GainsGoToAtLevelC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainsGoToAtLevelC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainsGoToAtLevelC.Location = New System.Drawing.Point(904, 193)
        Me.GainsGoToAtLevelC.Margin = New System.Windows.Forms.Padding(2)
        Me.GainsGoToAtLevelC.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelC.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelC.Name = "GainsGoToAtLevelC"
        Me.GainsGoToAtLevelC.Size = New System.Drawing.Size(50, 26)
        Me.GainsGoToAtLevelC.TabIndex = 3497
        Me.GainsGoToAtLevelC.TabStop = False
        Me.GainsGoToAtLevelC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainsGoToAtLevelC.Value = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelC.Visible = False
        '
        'GainsGoToAtLevelL
        '
        Me.GainsGoToAtLevelL.BackColor = System.Drawing.SystemColors.Window
        Me.GainsGoToAtLevelL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainsGoToAtLevelL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainsGoToAtLevelL.Location = New System.Drawing.Point(904, 463)
        Me.GainsGoToAtLevelL.Margin = New System.Windows.Forms.Padding(2)
        Me.GainsGoToAtLevelL.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelL.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelL.Name = "GainsGoToAtLevelL"
        Me.GainsGoToAtLevelL.Size = New System.Drawing.Size(50, 26)
        Me.GainsGoToAtLevelL.TabIndex = 3506
        Me.GainsGoToAtLevelL.TabStop = False
        Me.GainsGoToAtLevelL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainsGoToAtLevelL.Value = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelL.Visible = False
        '
        'NoBetsGainRunLevelL
        '
        Me.NoBetsGainRunLevelL.BackColor = System.Drawing.Color.Lavender
        Me.NoBetsGainRunLevelL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoBetsGainRunLevelL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoBetsGainRunLevelL.Location = New System.Drawing.Point(664, 463)
        Me.NoBetsGainRunLevelL.Name = "NoBetsGainRunLevelL"
        Me.NoBetsGainRunLevelL.Size = New System.Drawing.Size(56, 26)
        Me.NoBetsGainRunLevelL.TabIndex = 3579
        Me.NoBetsGainRunLevelL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoBetsGainRunLevelL.Visible = False
        '
        'GainsGoToAtLevelB
        '
        Me.GainsGoToAtLevelB.BackColor = System.Drawing.SystemColors.Window
        Me.GainsGoToAtLevelB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainsGoToAtLevelB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainsGoToAtLevelB.Location = New System.Drawing.Point(904, 163)
        Me.GainsGoToAtLevelB.Margin = New System.Windows.Forms.Padding(2)
        Me.GainsGoToAtLevelB.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelB.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelB.Name = "GainsGoToAtLevelB"
        Me.GainsGoToAtLevelB.Size = New System.Drawing.Size(50, 26)
        Me.GainsGoToAtLevelB.TabIndex = 3494
        Me.GainsGoToAtLevelB.TabStop = False
        Me.GainsGoToAtLevelB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainsGoToAtLevelB.Value = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelB.Visible = False
        '
        'GainsGoToAtLevelJ
        '
        Me.GainsGoToAtLevelJ.BackColor = System.Drawing.SystemColors.Window
        Me.GainsGoToAtLevelJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainsGoToAtLevelJ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainsGoToAtLevelJ.Location = New System.Drawing.Point(904, 403)
        Me.GainsGoToAtLevelJ.Margin = New System.Windows.Forms.Padding(2)
        Me.GainsGoToAtLevelJ.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelJ.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelJ.Name = "GainsGoToAtLevelJ"
        Me.GainsGoToAtLevelJ.Size = New System.Drawing.Size(50, 26)
        Me.GainsGoToAtLevelJ.TabIndex = 3504
        Me.GainsGoToAtLevelJ.TabStop = False
        Me.GainsGoToAtLevelJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainsGoToAtLevelJ.Value = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelJ.Visible = False
        '
        'GainsGoToAtLevelM
        '
        Me.GainsGoToAtLevelM.BackColor = System.Drawing.SystemColors.Window
        Me.GainsGoToAtLevelM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainsGoToAtLevelM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainsGoToAtLevelM.Location = New System.Drawing.Point(904, 493)
        Me.GainsGoToAtLevelM.Margin = New System.Windows.Forms.Padding(2)
        Me.GainsGoToAtLevelM.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelM.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelM.Name = "GainsGoToAtLevelM"
        Me.GainsGoToAtLevelM.Size = New System.Drawing.Size(50, 26)
        Me.GainsGoToAtLevelM.TabIndex = 3507
        Me.GainsGoToAtLevelM.TabStop = False
        Me.GainsGoToAtLevelM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainsGoToAtLevelM.Value = New Decimal(New Integer() {13, 0, 0, 0})
        Me.GainsGoToAtLevelM.Visible = False
        '
        'NoBetsGainRunLevelJ
        '
        Me.NoBetsGainRunLevelJ.BackColor = System.Drawing.Color.Lavender
        Me.NoBetsGainRunLevelJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoBetsGainRunLevelJ.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoBetsGainRunLevelJ.Location = New System.Drawing.Point(664, 403)
        Me.NoBetsGainRunLevelJ.Name = "NoBetsGainRunLevelJ"
        Me.NoBetsGainRunLevelJ.Size = New System.Drawing.Size(56, 26)
        Me.NoBetsGainRunLevelJ.TabIndex = 3578
        Me.NoBetsGainRunLevelJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoBetsGainRunLevelJ.Visible = False
        '
        'BetAtGainLevelM
        '
        Me.BetAtGainLevelM.AutoSize = True
        Me.BetAtGainLevelM.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelM.Location = New System.Drawing.Point(664, 493)
        Me.BetAtGainLevelM.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelM.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelM.Name = "BetAtGainLevelM"
        Me.BetAtGainLevelM.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelM.TabIndex = 3568
        Me.BetAtGainLevelM.TabStop = False
        Me.BetAtGainLevelM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtGainLevelM.Visible = False
        '
        'GainsNumAtLevelA
        '
        Me.GainsNumAtLevelA.BackColor = System.Drawing.SystemColors.Window
        Me.GainsNumAtLevelA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GainsNumAtLevelA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainsNumAtLevelA.Location = New System.Drawing.Point(787, 133)
        Me.GainsNumAtLevelA.Margin = New System.Windows.Forms.Padding(2)
        Me.GainsNumAtLevelA.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GainsNumAtLevelA.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GainsNumAtLevelA.Name = "GainsNumAtLevelA"
        Me.GainsNumAtLevelA.Size = New System.Drawing.Size(47, 26)
        Me.GainsNumAtLevelA.TabIndex = 3413
        Me.GainsNumAtLevelA.TabStop = False
        Me.GainsNumAtLevelA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GainsNumAtLevelA.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BetAtGainLevelL
        '
        Me.BetAtGainLevelL.AutoSize = True
        Me.BetAtGainLevelL.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelL.Location = New System.Drawing.Point(664, 463)
        Me.BetAtGainLevelL.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelL.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelL.Name = "BetAtGainLevelL"
        Me.BetAtGainLevelL.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelL.TabIndex = 3567
        Me.BetAtGainLevelL.TabStop = False
        Me.BetAtGainLevelL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtGainLevelL.Visible = False
        '
        'BetAtGainLevelK
        '
        Me.BetAtGainLevelK.AutoSize = True
        Me.BetAtGainLevelK.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelK.Location = New System.Drawing.Point(664, 433)
        Me.BetAtGainLevelK.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelK.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelK.Name = "BetAtGainLevelK"
        Me.BetAtGainLevelK.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelK.TabIndex = 3566
        Me.BetAtGainLevelK.TabStop = False
        Me.BetAtGainLevelK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtGainLevelK.Visible = False
        '
        'BetAtGainLevelJ
        '
        Me.BetAtGainLevelJ.AutoSize = True
        Me.BetAtGainLevelJ.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelJ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelJ.Location = New System.Drawing.Point(664, 403)
        Me.BetAtGainLevelJ.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelJ.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelJ.Name = "BetAtGainLevelJ"
        Me.BetAtGainLevelJ.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelJ.TabIndex = 3565
        Me.BetAtGainLevelJ.TabStop = False
        Me.BetAtGainLevelJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtGainLevelJ.Visible = False
        '
        'BetAtGainLevelI
        '
        Me.BetAtGainLevelI.AutoSize = True
        Me.BetAtGainLevelI.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelI.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelI.Location = New System.Drawing.Point(664, 373)
        Me.BetAtGainLevelI.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelI.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelI.Name = "BetAtGainLevelI"
        Me.BetAtGainLevelI.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelI.TabIndex = 3564
        Me.BetAtGainLevelI.TabStop = False
        Me.BetAtGainLevelI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtGainLevelI.Visible = False
        '
        'BetAtGainLevelH
        '
        Me.BetAtGainLevelH.AutoSize = True
        Me.BetAtGainLevelH.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelH.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelH.Location = New System.Drawing.Point(664, 343)
        Me.BetAtGainLevelH.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelH.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelH.Name = "BetAtGainLevelH"
        Me.BetAtGainLevelH.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelH.TabIndex = 3563
        Me.BetAtGainLevelH.TabStop = False
        Me.BetAtGainLevelH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtGainLevelH.Visible = False
        '
        'BetAtGainLevelG
        '
        Me.BetAtGainLevelG.AutoSize = True
        Me.BetAtGainLevelG.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelG.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelG.Location = New System.Drawing.Point(664, 313)
        Me.BetAtGainLevelG.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelG.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelG.Name = "BetAtGainLevelG"
        Me.BetAtGainLevelG.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelG.TabIndex = 3562
        Me.BetAtGainLevelG.TabStop = False
        Me.BetAtGainLevelG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtGainLevelG.Visible = False
        '
        'BetAtGainLevelF
        '
        Me.BetAtGainLevelF.AutoSize = True
        Me.BetAtGainLevelF.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelF.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelF.Location = New System.Drawing.Point(664, 283)
        Me.BetAtGainLevelF.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelF.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelF.Name = "BetAtGainLevelF"
        Me.BetAtGainLevelF.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelF.TabIndex = 3561
        Me.BetAtGainLevelF.TabStop = False
        Me.BetAtGainLevelF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtGainLevelF.Visible = False
        '
        'BetAtGainLevelE
        '
        Me.BetAtGainLevelE.AutoSize = True
        Me.BetAtGainLevelE.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelE.Location = New System.Drawing.Point(664, 253)

    End Sub

End Class
