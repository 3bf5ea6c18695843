Partial Class Form20
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'LossLevelLetterG
        '
        LossLevelLetterG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterG.UseCompatibleTextRendering = True
        LossLevelLetterG.Visible = False
        '
        'LabelGainsGoToAtI
        '
        LabelGainsGoToAtI.BackColor = System.Drawing.Color.PaleGreen
        LabelGainsGoToAtI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelGainsGoToAtI.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LabelGainsGoToAtI.Location = New System.Drawing.Point(904, 373)
        LabelGainsGoToAtI.Name = "LabelGainsGoToAtI"
        LabelGainsGoToAtI.Size = New System.Drawing.Size(33, 26)
        LabelGainsGoToAtI.TabIndex = 3486
        LabelGainsGoToAtI.Text = "A"
        LabelGainsGoToAtI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelGainsGoToAtI.Visible = False
        '
        'LossLevelLetterF
        '
        LossLevelLetterF.BackColor = System.Drawing.Color.Lavender
        LossLevelLetterF.Cursor = System.Windows.Forms.Cursors.Default
        LossLevelLetterF.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LossLevelLetterF.ForeColor = System.Drawing.SystemColors.ControlText
        LossLevelLetterF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterF.Location = New System.Drawing.Point(363, 284)
        LossLevelLetterF.Name = "LossLevelLetterF"
        LossLevelLetterF.RightToLeft = System.Windows.Forms.RightToLeft.No
        LossLevelLetterF.Size = New System.Drawing.Size(32, 26)
        LossLevelLetterF.TabIndex = 3542
        LossLevelLetterF.Text = "F"
        LossLevelLetterF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterF.UseCompatibleTextRendering = True
        LossLevelLetterF.Visible = False
        '
        'LossesNumAtLevelB
        '
        LossesNumAtLevelB.BackColor = System.Drawing.SystemColors.Window
        LossesNumAtLevelB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesNumAtLevelB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesNumAtLevelB.Location = New System.Drawing.Point(152, 163)
        LossesNumAtLevelB.Margin = New System.Windows.Forms.Padding(2)
        LossesNumAtLevelB.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        LossesNumAtLevelB.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelB.Name = "LossesNumAtLevelB"
        LossesNumAtLevelB.Size = New System.Drawing.Size(47, 26)
        LossesNumAtLevelB.TabIndex = 3417
        LossesNumAtLevelB.TabStop = False
        LossesNumAtLevelB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesNumAtLevelB.Value = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelB.Visible = False
        '
        'LabelGainsGoToAtH
        '
        LabelGainsGoToAtH.BackColor = System.Drawing.Color.PaleGreen
        LabelGainsGoToAtH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelGainsGoToAtH.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LabelGainsGoToAtH.Location = New System.Drawing.Point(904, 343)
        LabelGainsGoToAtH.Name = "LabelGainsGoToAtH"
        LabelGainsGoToAtH.Size = New System.Drawing.Size(33, 26)
        LabelGainsGoToAtH.TabIndex = 3485
        LabelGainsGoToAtH.Text = "A"
        LabelGainsGoToAtH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelGainsGoToAtH.Visible = False
        '
        'LossLevelLetterE
        '
        LossLevelLetterE.BackColor = System.Drawing.Color.Lavender
        LossLevelLetterE.Cursor = System.Windows.Forms.Cursors.Default
        LossLevelLetterE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LossLevelLetterE.ForeColor = System.Drawing.SystemColors.ControlText
        LossLevelLetterE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterE.Location = New System.Drawing.Point(363, 254)
        LossLevelLetterE.Name = "LossLevelLetterE"
        LossLevelLetterE.RightToLeft = System.Windows.Forms.RightToLeft.No
        LossLevelLetterE.Size = New System.Drawing.Size(32, 26)
        LossLevelLetterE.TabIndex = 3541
        LossLevelLetterE.Text = "E"
        LossLevelLetterE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterE.UseCompatibleTextRendering = True
        LossLevelLetterE.Visible = False
        '
        'LossesNumAtLevelC
        '
        LossesNumAtLevelC.BackColor = System.Drawing.SystemColors.Window
        LossesNumAtLevelC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesNumAtLevelC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesNumAtLevelC.Location = New System.Drawing.Point(152, 193)
        LossesNumAtLevelC.Margin = New System.Windows.Forms.Padding(2)
        LossesNumAtLevelC.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        LossesNumAtLevelC.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelC.Name = "LossesNumAtLevelC"
        LossesNumAtLevelC.Size = New System.Drawing.Size(47, 26)
        LossesNumAtLevelC.TabIndex = 3421
        LossesNumAtLevelC.TabStop = False
        LossesNumAtLevelC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesNumAtLevelC.Value = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelC.Visible = False
        '
        'GainLevelLetterK
        '
        GainLevelLetterK.BackColor = System.Drawing.Color.Lavender
        GainLevelLetterK.Cursor = System.Windows.Forms.Cursors.Default
        GainLevelLetterK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        GainLevelLetterK.ForeColor = System.Drawing.SystemColors.ControlText
        GainLevelLetterK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        GainLevelLetterK.Location = New System.Drawing.Point(606, 434)
        GainLevelLetterK.Name = "GainLevelLetterK"
        GainLevelLetterK.RightToLeft = System.Windows.Forms.RightToLeft.No
        GainLevelLetterK.Size = New System.Drawing.Size(32, 26)
        GainLevelLetterK.TabIndex = 3594
        GainLevelLetterK.Text = "K"
        GainLevelLetterK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        GainLevelLetterK.UseCompatibleTextRendering = True
        GainLevelLetterK.Visible = False
        '
        'LossesNumAtLevelD
        '
        LossesNumAtLevelD.BackColor = System.Drawing.SystemColors.Window
        LossesNumAtLevelD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesNumAtLevelD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesNumAtLevelD.Location = New System.Drawing.Point(152, 223)
        LossesNumAtLevelD.Margin = New System.Windows.Forms.Padding(2)
        LossesNumAtLevelD.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        LossesNumAtLevelD.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelD.Name = "LossesNumAtLevelD"
        LossesNumAtLevelD.Size = New System.Drawing.Size(47, 26)
        LossesNumAtLevelD.TabIndex = 3425
        LossesNumAtLevelD.TabStop = False
        LossesNumAtLevelD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesNumAtLevelD.Value = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelD.Visible = False
        '
        'LossLevelLetterD
        '
        LossLevelLetterD.BackColor = System.Drawing.Color.Lavender
        LossLevelLetterD.Cursor = System.Windows.Forms.Cursors.Default
        LossLevelLetterD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LossLevelLetterD.ForeColor = System.Drawing.SystemColors.ControlText
        LossLevelLetterD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterD.Location = New System.Drawing.Point(363, 224)
        LossLevelLetterD.Name = "LossLevelLetterD"
        LossLevelLetterD.RightToLeft = System.Windows.Forms.RightToLeft.No
        LossLevelLetterD.Size = New System.Drawing.Size(32, 26)
        LossLevelLetterD.TabIndex = 3540
        LossLevelLetterD.Text = "D"
        LossLevelLetterD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterD.UseCompatibleTextRendering = True
        LossLevelLetterD.Visible = False
        '
        'LabelGainsGoToAtG
        '
        LabelGainsGoToAtG.BackColor = System.Drawing.Color.PaleGreen
        LabelGainsGoToAtG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelGainsGoToAtG.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LabelGainsGoToAtG.Location = New System.Drawing.Point(904, 313)
        LabelGainsGoToAtG.Name = "LabelGainsGoToAtG"
        LabelGainsGoToAtG.Size = New System.Drawing.Size(33, 26)
        LabelGainsGoToAtG.TabIndex = 3484
        LabelGainsGoToAtG.Text = "A"
        LabelGainsGoToAtG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelGainsGoToAtG.Visible = False
        '
        'LossesNumAtLevelE
        '
        LossesNumAtLevelE.BackColor = System.Drawing.SystemColors.Window
        LossesNumAtLevelE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesNumAtLevelE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesNumAtLevelE.Location = New System.Drawing.Point(152, 253)
        LossesNumAtLevelE.Margin = New System.Windows.Forms.Padding(2)
        LossesNumAtLevelE.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        LossesNumAtLevelE.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelE.Name = "LossesNumAtLevelE"
        LossesNumAtLevelE.Size = New System.Drawing.Size(47, 26)
        LossesNumAtLevelE.TabIndex = 3429
        LossesNumAtLevelE.TabStop = False
        LossesNumAtLevelE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesNumAtLevelE.Value = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelE.Visible = False
        '
        'LossesNumAtLevelF
        '
        LossesNumAtLevelF.BackColor = System.Drawing.SystemColors.Window
        LossesNumAtLevelF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesNumAtLevelF.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesNumAtLevelF.Location = New System.Drawing.Point(152, 283)
        LossesNumAtLevelF.Margin = New System.Windows.Forms.Padding(2)
        LossesNumAtLevelF.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        LossesNumAtLevelF.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelF.Name = "LossesNumAtLevelF"
        LossesNumAtLevelF.Size = New System.Drawing.Size(47, 26)
        LossesNumAtLevelF.TabIndex = 3433
        LossesNumAtLevelF.TabStop = False
        LossesNumAtLevelF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesNumAtLevelF.Value = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelF.Visible = False
        '
        'LabelGainsGoToAtF
        '
        LabelGainsGoToAtF.BackColor = System.Drawing.Color.PaleGreen
        LabelGainsGoToAtF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelGainsGoToAtF.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LabelGainsGoToAtF.Location = New System.Drawing.Point(904, 283)
        LabelGainsGoToAtF.Name = "LabelGainsGoToAtF"
        LabelGainsGoToAtF.Size = New System.Drawing.Size(33, 26)
        LabelGainsGoToAtF.TabIndex = 3483
        LabelGainsGoToAtF.Text = "A"
        LabelGainsGoToAtF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelGainsGoToAtF.Visible = False
        '
        'LossLevelLetterC
        '
        LossLevelLetterC.BackColor = System.Drawing.Color.Lavender
        LossLevelLetterC.Cursor = System.Windows.Forms.Cursors.Default
        LossLevelLetterC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LossLevelLetterC.ForeColor = System.Drawing.SystemColors.ControlText
        LossLevelLetterC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterC.Location = New System.Drawing.Point(363, 194)
        LossLevelLetterC.Name = "LossLevelLetterC"
        LossLevelLetterC.RightToLeft = System.Windows.Forms.RightToLeft.No
        LossLevelLetterC.Size = New System.Drawing.Size(32, 26)
        LossLevelLetterC.TabIndex = 3539
        LossLevelLetterC.Text = "C"
        LossLevelLetterC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterC.UseCompatibleTextRendering = True
        LossLevelLetterC.Visible = False
        '
        'LossesNumAtLevelG
        '
        LossesNumAtLevelG.BackColor = System.Drawing.SystemColors.Window
        LossesNumAtLevelG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesNumAtLevelG.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesNumAtLevelG.Location = New System.Drawing.Point(152, 313)
        LossesNumAtLevelG.Margin = New System.Windows.Forms.Padding(2)
        LossesNumAtLevelG.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        LossesNumAtLevelG.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelG.Name = "LossesNumAtLevelG"
        LossesNumAtLevelG.Size = New System.Drawing.Size(47, 26)
        LossesNumAtLevelG.TabIndex = 3437
        LossesNumAtLevelG.TabStop = False
        LossesNumAtLevelG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesNumAtLevelG.Value = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelG.Visible = False
        '
        'GainLevelLetterJ
        '
        GainLevelLetterJ.BackColor = System.Drawing.Color.Lavender
        GainLevelLetterJ.Cursor = System.Windows.Forms.Cursors.Default
        GainLevelLetterJ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        GainLevelLetterJ.ForeColor = System.Drawing.SystemColors.ControlText
        GainLevelLetterJ.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        GainLevelLetterJ.Location = New System.Drawing.Point(606, 404)
        GainLevelLetterJ.Name = "GainLevelLetterJ"
        GainLevelLetterJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        GainLevelLetterJ.Size = New System.Drawing.Size(32, 26)
        GainLevelLetterJ.TabIndex = 3593
        GainLevelLetterJ.Text = "J"
        GainLevelLetterJ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        GainLevelLetterJ.UseCompatibleTextRendering = True
        GainLevelLetterJ.Visible = False
        '
        'LossesNumAtLevelH
        '
        LossesNumAtLevelH.BackColor = System.Drawing.SystemColors.Window
        LossesNumAtLevelH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesNumAtLevelH.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesNumAtLevelH.Location = New System.Drawing.Point(152, 343)
        LossesNumAtLevelH.Margin = New System.Windows.Forms.Padding(2)
        LossesNumAtLevelH.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        LossesNumAtLevelH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelH.Name = "LossesNumAtLevelH"
        LossesNumAtLevelH.Size = New System.Drawing.Size(47, 26)
        LossesNumAtLevelH.TabIndex = 3441
        LossesNumAtLevelH.TabStop = False
        LossesNumAtLevelH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesNumAtLevelH.Value = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelH.Visible = False
        '
        'LossesNumAtLevelI
        '
        LossesNumAtLevelI.BackColor = System.Drawing.SystemColors.Window
        LossesNumAtLevelI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesNumAtLevelI.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesNumAtLevelI.Location = New System.Drawing.Point(152, 373)
        LossesNumAtLevelI.Margin = New System.Windows.Forms.Padding(2)
        LossesNumAtLevelI.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        LossesNumAtLevelI.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelI.Name = "LossesNumAtLevelI"
        LossesNumAtLevelI.Size = New System.Drawing.Size(47, 26)
        LossesNumAtLevelI.TabIndex = 3445
        LossesNumAtLevelI.TabStop = False
        LossesNumAtLevelI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesNumAtLevelI.Value = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelI.Visible = False
        '
        'LabelGainsGoToAtE
        '
        LabelGainsGoToAtE.BackColor = System.Drawing.Color.PaleGreen
        LabelGainsGoToAtE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelGainsGoToAtE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LabelGainsGoToAtE.Location = New System.Drawing.Point(904, 253)
        LabelGainsGoToAtE.Name = "LabelGainsGoToAtE"
        LabelGainsGoToAtE.Size = New System.Drawing.Size(33, 26)
        LabelGainsGoToAtE.TabIndex = 3482
        LabelGainsGoToAtE.Text = "A"
        LabelGainsGoToAtE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelGainsGoToAtE.Visible = False
        '
        'LossesNumAtLevelJ
        '
        LossesNumAtLevelJ.BackColor = System.Drawing.SystemColors.Window
        LossesNumAtLevelJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesNumAtLevelJ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesNumAtLevelJ.Location = New System.Drawing.Point(152, 403)
        LossesNumAtLevelJ.Margin = New System.Windows.Forms.Padding(2)
        LossesNumAtLevelJ.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        LossesNumAtLevelJ.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelJ.Name = "LossesNumAtLevelJ"
        LossesNumAtLevelJ.Size = New System.Drawing.Size(47, 26)
        LossesNumAtLevelJ.TabIndex = 3447
        LossesNumAtLevelJ.TabStop = False
        LossesNumAtLevelJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesNumAtLevelJ.Value = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelJ.Visible = False
        '
        'LossLevelLetterB
        '
        LossLevelLetterB.BackColor = System.Drawing.Color.Lavender
        LossLevelLetterB.Cursor = System.Windows.Forms.Cursors.Default
        LossLevelLetterB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LossLevelLetterB.ForeColor = System.Drawing.SystemColors.ControlText
        LossLevelLetterB.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterB.Location = New System.Drawing.Point(363, 164)
        LossLevelLetterB.Name = "LossLevelLetterB"
        LossLevelLetterB.RightToLeft = System.Windows.Forms.RightToLeft.No
        LossLevelLetterB.Size = New System.Drawing.Size(32, 26)
        LossLevelLetterB.TabIndex = 3537
        LossLevelLetterB.Text = "B"
        LossLevelLetterB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterB.UseCompatibleTextRendering = True
        '
        'LabelGainsGoToAtD
        '
        LabelGainsGoToAtD.BackColor = System.Drawing.Color.PaleGreen
        LabelGainsGoToAtD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelGainsGoToAtD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LabelGainsGoToAtD.Location = New System.Drawing.Point(904, 223)
        LabelGainsGoToAtD.Name = "LabelGainsGoToAtD"
        LabelGainsGoToAtD.Size = New System.Drawing.Size(33, 26)
        LabelGainsGoToAtD.TabIndex = 3481
        LabelGainsGoToAtD.Text = "A"
        LabelGainsGoToAtD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelGainsGoToAtD.Visible = False
        '
        'LossesNumAtLevelK
        '
        LossesNumAtLevelK.BackColor = System.Drawing.SystemColors.Window
        LossesNumAtLevelK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesNumAtLevelK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesNumAtLevelK.Location = New System.Drawing.Point(152, 433)
        LossesNumAtLevelK.Margin = New System.Windows.Forms.Padding(2)
        LossesNumAtLevelK.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        LossesNumAtLevelK.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelK.Name = "LossesNumAtLevelK"
        LossesNumAtLevelK.Size = New System.Drawing.Size(47, 26)
        LossesNumAtLevelK.TabIndex = 3449
        LossesNumAtLevelK.TabStop = False
        LossesNumAtLevelK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesNumAtLevelK.Value = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelK.Visible = False
        '
        'LossesNumAtLevelL
        '
        LossesNumAtLevelL.BackColor = System.Drawing.SystemColors.Window
        LossesNumAtLevelL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesNumAtLevelL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesNumAtLevelL.Location = New System.Drawing.Point(152, 463)
        LossesNumAtLevelL.Margin = New System.Windows.Forms.Padding(2)
        LossesNumAtLevelL.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        LossesNumAtLevelL.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelL.Name = "LossesNumAtLevelL"
        LossesNumAtLevelL.Size = New System.Drawing.Size(47, 26)
        LossesNumAtLevelL.TabIndex = 3451
        LossesNumAtLevelL.TabStop = False
        LossesNumAtLevelL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesNumAtLevelL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelL.Visible = False
        '
        'GainLevelLetterI
        '
        GainLevelLetterI.BackColor = System.Drawing.Color.Lavender
        GainLevelLetterI.Cursor = System.Windows.Forms.Cursors.Default
        GainLevelLetterI.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        GainLevelLetterI.ForeColor = System.Drawing.SystemColors.ControlText
        GainLevelLetterI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        GainLevelLetterI.Location = New System.Drawing.Point(606, 374)
        GainLevelLetterI.Name = "GainLevelLetterI"
        GainLevelLetterI.RightToLeft = System.Windows.Forms.RightToLeft.No
        GainLevelLetterI.Size = New System.Drawing.Size(32, 26)
        GainLevelLetterI.TabIndex = 3592
        GainLevelLetterI.Text = "I"
        GainLevelLetterI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        GainLevelLetterI.UseCompatibleTextRendering = True
        GainLevelLetterI.Visible = False
        '
        'LossLevelLetterA
        '
        LossLevelLetterA.BackColor = System.Drawing.Color.Lavender
        LossLevelLetterA.Cursor = System.Windows.Forms.Cursors.Default
        LossLevelLetterA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LossLevelLetterA.ForeColor = System.Drawing.SystemColors.ControlText
        LossLevelLetterA.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterA.Location = New System.Drawing.Point(363, 134)
        LossLevelLetterA.Name = "LossLevelLetterA"
        LossLevelLetterA.RightToLeft = System.Windows.Forms.RightToLeft.No
        LossLevelLetterA.Size = New System.Drawing.Size(32, 26)
        LossLevelLetterA.TabIndex = 3536
        LossLevelLetterA.Text = "A"
        LossLevelLetterA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LossLevelLetterA.UseCompatibleTextRendering = True
        '
        'LossesNumAtLevelM
        '
        LossesNumAtLevelM.BackColor = System.Drawing.SystemColors.Window
        LossesNumAtLevelM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesNumAtLevelM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesNumAtLevelM.Location = New System.Drawing.Point(152, 493)
        LossesNumAtLevelM.Margin = New System.Windows.Forms.Padding(2)
        LossesNumAtLevelM.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        LossesNumAtLevelM.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelM.Name = "LossesNumAtLevelM"
        LossesNumAtLevelM.Size = New System.Drawing.Size(47, 26)
        LossesNumAtLevelM.TabIndex = 3453
        LossesNumAtLevelM.TabStop = False
        LossesNumAtLevelM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesNumAtLevelM.Value = New Decimal(New Integer() {1, 0, 0, 0})
        LossesNumAtLevelM.Visible = False
        '
        'LabelGainsGoToAtC
        '
        LabelGainsGoToAtC.BackColor = System.Drawing.Color.PaleGreen
        LabelGainsGoToAtC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelGainsGoToAtC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LabelGainsGoToAtC.Location = New System.Drawing.Point(904, 193)
        LabelGainsGoToAtC.Name = "LabelGainsGoToAtC"
        LabelGainsGoToAtC.Size = New System.Drawing.Size(33, 26)
        LabelGainsGoToAtC.TabIndex = 3480
        LabelGainsGoToAtC.Text = "A"
        LabelGainsGoToAtC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelGainsGoToAtC.Visible = False
        '
        'NoBetsLossRunLevelC
        '
        NoBetsLossRunLevelC.BackColor = System.Drawing.Color.Lavender
        NoBetsLossRunLevelC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NoBetsLossRunLevelC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NoBetsLossRunLevelC.Location = New System.Drawing.Point(252, 193)
        NoBetsLossRunLevelC.Name = "NoBetsLossRunLevelC"
        NoBetsLossRunLevelC.Size = New System.Drawing.Size(56, 26)
        NoBetsLossRunLevelC.TabIndex = 3466
        NoBetsLossRunLevelC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NoBetsLossRunLevelC.Visible = False
        '
        'NoBetsLossRunLevelE
        '
        NoBetsLossRunLevelE.BackColor = System.Drawing.Color.Lavender
        NoBetsLossRunLevelE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NoBetsLossRunLevelE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NoBetsLossRunLevelE.Location = New System.Drawing.Point(252, 253)
        NoBetsLossRunLevelE.Name = "NoBetsLossRunLevelE"
        NoBetsLossRunLevelE.Size = New System.Drawing.Size(56, 26)
        NoBetsLossRunLevelE.TabIndex = 3467
        NoBetsLossRunLevelE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NoBetsLossRunLevelE.Visible = False
        '
        'LabelGainsGoToAtB
        '
        LabelGainsGoToAtB.BackColor = System.Drawing.Color.PaleGreen
        LabelGainsGoToAtB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelGainsGoToAtB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LabelGainsGoToAtB.Location = New System.Drawing.Point(904, 163)
        LabelGainsGoToAtB.Name = "LabelGainsGoToAtB"
        LabelGainsGoToAtB.Size = New System.Drawing.Size(33, 26)
        LabelGainsGoToAtB.TabIndex = 3479
        LabelGainsGoToAtB.Text = "A"
        LabelGainsGoToAtB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelGainsGoToAtB.Visible = False
        '
        'NoBetsLossRunLevelD
        '
        NoBetsLossRunLevelD.BackColor = System.Drawing.Color.Lavender
        NoBetsLossRunLevelD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NoBetsLossRunLevelD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NoBetsLossRunLevelD.Location = New System.Drawing.Point(252, 223)
        NoBetsLossRunLevelD.Name = "NoBetsLossRunLevelD"
        NoBetsLossRunLevelD.Size = New System.Drawing.Size(56, 26)
        NoBetsLossRunLevelD.TabIndex = 3468
        NoBetsLossRunLevelD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NoBetsLossRunLevelD.Visible = False
        '
        'GainLevelLetterH
        '
        GainLevelLetterH.BackColor = System.Drawing.Color.Lavender
        GainLevelLetterH.Cursor = System.Windows.Forms.Cursors.Default
        GainLevelLetterH.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        GainLevelLetterH.ForeColor = System.Drawing.SystemColors.ControlText
        GainLevelLetterH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        GainLevelLetterH.Location = New System.Drawing.Point(606, 344)
        GainLevelLetterH.Name = "GainLevelLetterH"
        GainLevelLetterH.RightToLeft = System.Windows.Forms.RightToLeft.No
        GainLevelLetterH.Size = New System.Drawing.Size(32, 26)
        GainLevelLetterH.TabIndex = 3591
        GainLevelLetterH.Text = "H"
        GainLevelLetterH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        GainLevelLetterH.UseCompatibleTextRendering = True
        GainLevelLetterH.Visible = False
        '
        'NoBetsLossRunLevelF
        '
        NoBetsLossRunLevelF.BackColor = System.Drawing.Color.Lavender
        NoBetsLossRunLevelF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NoBetsLossRunLevelF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NoBetsLossRunLevelF.Location = New System.Drawing.Point(252, 283)
        NoBetsLossRunLevelF.Name = "NoBetsLossRunLevelF"
        NoBetsLossRunLevelF.Size = New System.Drawing.Size(56, 26)
        NoBetsLossRunLevelF.TabIndex = 3470
        NoBetsLossRunLevelF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NoBetsLossRunLevelF.Visible = False
        '
        'NoBetsLossRunLevelG
        '
        NoBetsLossRunLevelG.BackColor = System.Drawing.Color.Lavender
        NoBetsLossRunLevelG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NoBetsLossRunLevelG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NoBetsLossRunLevelG.Location = New System.Drawing.Point(252, 313)
        NoBetsLossRunLevelG.Name = "NoBetsLossRunLevelG"
        NoBetsLossRunLevelG.Size = New System.Drawing.Size(56, 26)
        NoBetsLossRunLevelG.TabIndex = 3472
        NoBetsLossRunLevelG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NoBetsLossRunLevelG.Visible = False
        '
        'LabelGainsGoToAtA
        '
        LabelGainsGoToAtA.BackColor = System.Drawing.Color.PaleGreen
        LabelGainsGoToAtA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelGainsGoToAtA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        LabelGainsGoToAtA.Location = New System.Drawing.Point(904, 133)
        LabelGainsGoToAtA.Name = "LabelGainsGoToAtA"
        LabelGainsGoToAtA.Size = New System.Drawing.Size(33, 26)
        LabelGainsGoToAtA.TabIndex = 3478
        LabelGainsGoToAtA.Text = "A"
        LabelGainsGoToAtA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoBetsLossRunLevelI
        '
        NoBetsLossRunLevelI.BackColor = System.Drawing.Color.Lavender
        NoBetsLossRunLevelI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NoBetsLossRunLevelI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NoBetsLossRunLevelI.Location = New System.Drawing.Point(252, 373)
        NoBetsLossRunLevelI.Name = "NoBetsLossRunLevelI"
        NoBetsLossRunLevelI.Size = New System.Drawing.Size(56, 26)
        NoBetsLossRunLevelI.TabIndex = 3469
        NoBetsLossRunLevelI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NoBetsLossRunLevelI.Visible = False
        '
        'GainsNumAtLevelM
        '
        GainsNumAtLevelM.BackColor = System.Drawing.SystemColors.Window
        GainsNumAtLevelM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        GainsNumAtLevelM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GainsNumAtLevelM.Location = New System.Drawing.Point(787, 493)
        GainsNumAtLevelM.Margin = New System.Windows.Forms.Padding(2)
        GainsNumAtLevelM.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        GainsNumAtLevelM.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        GainsNumAtLevelM.Name = "GainsNumAtLevelM"
        GainsNumAtLevelM.Size = New System.Drawing.Size(47, 26)
        GainsNumAtLevelM.TabIndex = 3463
        GainsNumAtLevelM.TabStop = False
        GainsNumAtLevelM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GainsNumAtLevelM.Value = New Decimal(New Integer() {1, 0, 0, 0})
        GainsNumAtLevelM.Visible = False
        '
        'NoBetsLossRunLevelH
        '
        NoBetsLossRunLevelH.BackColor = System.Drawing.Color.Lavender
        NoBetsLossRunLevelH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NoBetsLossRunLevelH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NoBetsLossRunLevelH.Location = New System.Drawing.Point(252, 343)
        NoBetsLossRunLevelH.Name = "NoBetsLossRunLevelH"
        NoBetsLossRunLevelH.Size = New System.Drawing.Size(56, 26)
        NoBetsLossRunLevelH.TabIndex = 3471
        NoBetsLossRunLevelH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NoBetsLossRunLevelH.Visible = False
        '
        'GainLevelLetterG
        '
        GainLevelLetterG.BackColor = System.Drawing.Color.Lavender
        GainLevelLetterG.Cursor = System.Windows.Forms.Cursors.Default
        GainLevelLetterG.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        GainLevelLetterG.ForeColor = System.Drawing.SystemColors.ControlText
        GainLevelLetterG.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        GainLevelLetterG.Location = New System.Drawing.Point(606, 314)
        GainLevelLetterG.Name = "GainLevelLetterG"
        GainLevelLetterG.RightToLeft = System.Windows.Forms.RightToLeft.No
        GainLevelLetterG.Size = New System.Drawing.Size(32, 26)
        GainLevelLetterG.TabIndex = 3590
        GainLevelLetterG.Text = "G"
        GainLevelLetterG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        GainLevelLetterG.UseCompatibleTextRendering = True
        GainLevelLetterG.Visible = False
        '
        'NoBetsLossRunLevelJ
        '
        NoBetsLossRunLevelJ.BackColor = System.Drawing.Color.Lavender
        NoBetsLossRunLevelJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NoBetsLossRunLevelJ.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NoBetsLossRunLevelJ.Location = New System.Drawing.Point(252, 403)
        NoBetsLossRunLevelJ.Name = "NoBetsLossRunLevelJ"
        NoBetsLossRunLevelJ.Size = New System.Drawing.Size(56, 26)
        NoBetsLossRunLevelJ.TabIndex = 3474
        NoBetsLossRunLevelJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NoBetsLossRunLevelJ.Visible = False
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.BackColor = System.Drawing.Color.Lavender
        Label56.Cursor = System.Windows.Forms.Cursors.Default
        Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Label56.ForeColor = System.Drawing.Color.Crimson
        Label56.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label56.Location = New System.Drawing.Point(665, 112)
        Label56.Name = "Label56"
        Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label56.Size = New System.Drawing.Size(70, 17)
        Label56.TabIndex = 3555
        Label56.Text = "INITIAL BET"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Label56, "Set the Initial Bet to wager for all" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dealt Hands during each Gain Run (1 - 10,000)")
        Label56.UseCompatibleTextRendering = True
        '
        'NoBetsLossRunLevelK
        '
        NoBetsLossRunLevelK.BackColor = System.Drawing.Color.Lavender
        NoBetsLossRunLevelK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NoBetsLossRunLevelK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NoBetsLossRunLevelK.Location = New System.Drawing.Point(252, 433)
        NoBetsLossRunLevelK.Name = "NoBetsLossRunLevelK"
        NoBetsLossRunLevelK.Size = New System.Drawing.Size(56, 26)
        NoBetsLossRunLevelK.TabIndex = 3476
        NoBetsLossRunLevelK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NoBetsLossRunLevelK.Visible = False
        '
        'NoBetsLossRunLevelM
        '
        NoBetsLossRunLevelM.BackColor = System.Drawing.Color.Lavender
        NoBetsLossRunLevelM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NoBetsLossRunLevelM.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NoBetsLossRunLevelM.Location = New System.Drawing.Point(252, 493)
        NoBetsLossRunLevelM.Name = "NoBetsLossRunLevelM"
        NoBetsLossRunLevelM.Size = New System.Drawing.Size(56, 26)
        NoBetsLossRunLevelM.TabIndex = 3473
        NoBetsLossRunLevelM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NoBetsLossRunLevelM.Visible = False
        '
        'GainsNumAtLevelL
        '
        GainsNumAtLevelL.BackColor = System.Drawing.SystemColors.Window
        GainsNumAtLevelL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        GainsNumAtLevelL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GainsNumAtLevelL.Location = New System.Drawing.Point(787, 463)
        GainsNumAtLevelL.Margin = New System.Windows.Forms.Padding(2)
        GainsNumAtLevelL.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        GainsNumAtLevelL.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        GainsNumAtLevelL.Name = "GainsNumAtLevelL"
        GainsNumAtLevelL.Size = New System.Drawing.Size(47, 26)
        GainsNumAtLevelL.TabIndex = 3461
        GainsNumAtLevelL.TabStop = False
        GainsNumAtLevelL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GainsNumAtLevelL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        GainsNumAtLevelL.Visible = False
        '
        'NoBetsLossRunLevelL
        '
        NoBetsLossRunLevelL.BackColor = System.Drawing.Color.Lavender
        NoBetsLossRunLevelL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NoBetsLossRunLevelL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NoBetsLossRunLevelL.Location = New System.Drawing.Point(252, 463)
        NoBetsLossRunLevelL.Name = "NoBetsLossRunLevelL"
        NoBetsLossRunLevelL.Size = New System.Drawing.Size(56, 26)
        NoBetsLossRunLevelL.TabIndex = 3475
        NoBetsLossRunLevelL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NoBetsLossRunLevelL.Visible = False
        '
        'GainLevelLetterF
        '
        GainLevelLetterF.BackColor = System.Drawing.Color.Lavender
        GainLevelLetterF.Cursor = System.Windows.Forms.Cursors.Default
        GainLevelLetterF.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        GainLevelLetterF.ForeColor = System.Drawing.SystemColors.ControlText
        GainLevelLetterF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        GainLevelLetterF.Location = New System.Drawing.Point(606, 284)
        GainLevelLetterF.Name = "GainLevelLetterF"
        GainLevelLetterF.RightToLeft = System.Windows.Forms.RightToLeft.No
        GainLevelLetterF.Size = New System.Drawing.Size(32, 26)
        GainLevelLetterF.TabIndex = 3589
        GainLevelLetterF.Text = "F"
        GainLevelLetterF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        GainLevelLetterF.UseCompatibleTextRendering = True
        GainLevelLetterF.Visible = False
        '
        'NoBetsLossRunLevelB
        '
        NoBetsLossRunLevelB.BackColor = System.Drawing.Color.Lavender
        NoBetsLossRunLevelB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NoBetsLossRunLevelB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NoBetsLossRunLevelB.Location = New System.Drawing.Point(252, 163)
        NoBetsLossRunLevelB.Name = "NoBetsLossRunLevelB"
        NoBetsLossRunLevelB.Size = New System.Drawing.Size(56, 26)
        NoBetsLossRunLevelB.TabIndex = 3465
        NoBetsLossRunLevelB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.BackColor = System.Drawing.Color.Lavender
        Label55.Cursor = System.Windows.Forms.Cursors.Default
        Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Label55.ForeColor = System.Drawing.Color.Crimson
        Label55.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label55.Location = New System.Drawing.Point(760, 101)
        Label55.Name = "Label55"
        Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label55.Size = New System.Drawing.Size(104, 30)
        Label55.TabIndex = 3553
        Label55.Text = "BET LEVEL GAIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    RUN COUNT"
        Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTip1.SetToolTip(Label55, "Set the number of consecutive Gains at each" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bet Level before going to a different Level")
        Label55.UseCompatibleTextRendering = True
        '
        'LossesGoToAtLevelM
        '
        LossesGoToAtLevelM.BackColor = System.Drawing.SystemColors.Window
        LossesGoToAtLevelM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesGoToAtLevelM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesGoToAtLevelM.Location = New System.Drawing.Point(33, 493)
        LossesGoToAtLevelM.Margin = New System.Windows.Forms.Padding(2)
        LossesGoToAtLevelM.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        LossesGoToAtLevelM.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        LossesGoToAtLevelM.Name = "LossesGoToAtLevelM"
        LossesGoToAtLevelM.Size = New System.Drawing.Size(50, 26)
        LossesGoToAtLevelM.TabIndex = 3533
        LossesGoToAtLevelM.TabStop = False
        LossesGoToAtLevelM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        LossesGoToAtLevelM.Value = New Decimal(New Integer() {13, 0, 0, 0})
        LossesGoToAtLevelM.Visible = False
        '
        'LossesGoToAtLevelL
        '
        LossesGoToAtLevelL.BackColor = System.Drawing.SystemColors.Window
        LossesGoToAtLevelL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LossesGoToAtLevelL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LossesGoToAtLevelL.Location = New System.Drawing.Point(33, 463)
        LossesGoToAtLevelL.Margin = New System.Windows.Forms.Padding(2)
        LossesGoToAtLevelL.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        LossesGoToAtLevelL.Minimum = New Decimal(New Integer() {13, 0, 0, 0})
        LossesGoToAtLevelL.Name = "LossesGoToAtLevelL"
        LossesGoToAtLevelL.Size = New System.Drawing.Size(50, 26)
        LossesGoToAtLevelL.TabIndex = 3532
    End Sub

End Class
