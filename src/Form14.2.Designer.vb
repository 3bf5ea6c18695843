Partial Class Form14
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Label34
        '
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label34.UseCompatibleTextRendering = True
        Me.Label34.Visible = False
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Lavender
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(278, 509)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(51, 17)
        Me.Label33.TabIndex = 2992
        Me.Label33.Text = "RESULT"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label33.UseCompatibleTextRendering = True
        Me.Label33.Visible = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Lavender
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(280, 406)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(51, 17)
        Me.Label32.TabIndex = 2991
        Me.Label32.Text = "RESULT"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label32.UseCompatibleTextRendering = True
        Me.Label32.Visible = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Lavender
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(115, 607)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(59, 17)
        Me.Label31.TabIndex = 2990
        Me.Label31.Text = "DECISION"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label31.UseCompatibleTextRendering = True
        Me.Label31.Visible = False
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Lavender
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(115, 509)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(59, 17)
        Me.Label30.TabIndex = 2989
        Me.Label30.Text = "DECISION"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label30.UseCompatibleTextRendering = True
        Me.Label30.Visible = False
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Lavender
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(115, 406)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(59, 17)
        Me.Label29.TabIndex = 2988
        Me.Label29.Text = "DECISION"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.UseCompatibleTextRendering = True
        Me.Label29.Visible = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Lavender
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(115, 305)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(59, 17)
        Me.Label28.TabIndex = 2987
        Me.Label28.Text = "DECISION"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label28.UseCompatibleTextRendering = True
        Me.Label28.Visible = False
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Lavender
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(278, 304)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(51, 17)
        Me.Label27.TabIndex = 2986
        Me.Label27.Text = "RESULT"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label27.UseCompatibleTextRendering = True
        Me.Label27.Visible = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Lavender
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(8, 212)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(63, 17)
        Me.Label21.TabIndex = 2985
        Me.Label21.Text = "PLAYER"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.UseCompatibleTextRendering = True
        Me.Label21.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Lavender
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(4, 607)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(45, 17)
        Me.Label7.TabIndex = 2984
        Me.Label7.Text = "COUNT"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.UseCompatibleTextRendering = True
        Me.Label7.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(4, 509)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(45, 17)
        Me.Label2.TabIndex = 2983
        Me.Label2.Text = "COUNT"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.UseCompatibleTextRendering = True
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lavender
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(4, 407)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(45, 17)
        Me.Label1.TabIndex = 2982
        Me.Label1.Text = "COUNT"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.UseCompatibleTextRendering = True
        Me.Label1.Visible = False
        '
        'InfoLab5
        '
        Me.InfoLab5.BackColor = System.Drawing.Color.White
        Me.InfoLab5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab5.Location = New System.Drawing.Point(177, 607)
        Me.InfoLab5.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab5.Name = "InfoLab5"
        Me.InfoLab5.Size = New System.Drawing.Size(95, 17)
        Me.InfoLab5.TabIndex = 2981
        Me.InfoLab5.Text = "5"
        Me.InfoLab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab5.UseCompatibleTextRendering = True
        Me.InfoLab5.Visible = False
        '
        'InfoLab4
        '
        Me.InfoLab4.BackColor = System.Drawing.Color.White
        Me.InfoLab4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab4.Location = New System.Drawing.Point(177, 509)
        Me.InfoLab4.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab4.Name = "InfoLab4"
        Me.InfoLab4.Size = New System.Drawing.Size(95, 17)
        Me.InfoLab4.TabIndex = 2980
        Me.InfoLab4.Text = "4"
        Me.InfoLab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab4.UseCompatibleTextRendering = True
        Me.InfoLab4.Visible = False
        '
        'InfoLab3
        '
        Me.InfoLab3.BackColor = System.Drawing.Color.White
        Me.InfoLab3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab3.Location = New System.Drawing.Point(177, 406)
        Me.InfoLab3.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab3.Name = "InfoLab3"
        Me.InfoLab3.Size = New System.Drawing.Size(95, 17)
        Me.InfoLab3.TabIndex = 2979
        Me.InfoLab3.Text = "3"
        Me.InfoLab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab3.UseCompatibleTextRendering = True
        Me.InfoLab3.Visible = False
        '
        'InfoLab2
        '
        Me.InfoLab2.BackColor = System.Drawing.Color.White
        Me.InfoLab2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab2.Location = New System.Drawing.Point(177, 305)
        Me.InfoLab2.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab2.Name = "InfoLab2"
        Me.InfoLab2.Size = New System.Drawing.Size(95, 17)
        Me.InfoLab2.TabIndex = 2978
        Me.InfoLab2.Text = "2"
        Me.InfoLab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab2.UseCompatibleTextRendering = True
        Me.InfoLab2.Visible = False
        '
        'InfoLab16
        '
        Me.InfoLab16.BackColor = System.Drawing.Color.White
        Me.InfoLab16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab16.Location = New System.Drawing.Point(331, 607)
        Me.InfoLab16.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab16.Name = "InfoLab16"
        Me.InfoLab16.Size = New System.Drawing.Size(173, 17)
        Me.InfoLab16.TabIndex = 2977
        Me.InfoLab16.Text = "16"
        Me.InfoLab16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab16.UseCompatibleTextRendering = True
        Me.InfoLab16.Visible = False
        '
        'InfoLab15
        '
        Me.InfoLab15.BackColor = System.Drawing.Color.White
        Me.InfoLab15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab15.Location = New System.Drawing.Point(331, 509)
        Me.InfoLab15.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab15.Name = "InfoLab15"
        Me.InfoLab15.Size = New System.Drawing.Size(173, 17)
        Me.InfoLab15.TabIndex = 2976
        Me.InfoLab15.Text = "15"
        Me.InfoLab15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab15.UseCompatibleTextRendering = True
        Me.InfoLab15.Visible = False
        '
        'InfoLab14
        '
        Me.InfoLab14.BackColor = System.Drawing.Color.White
        Me.InfoLab14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab14.Location = New System.Drawing.Point(331, 406)
        Me.InfoLab14.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab14.Name = "InfoLab14"
        Me.InfoLab14.Size = New System.Drawing.Size(173, 17)
        Me.InfoLab14.TabIndex = 2975
        Me.InfoLab14.Text = "14"
        Me.InfoLab14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab14.UseCompatibleTextRendering = True
        Me.InfoLab14.Visible = False
        '
        'InfoLab13
        '
        Me.InfoLab13.BackColor = System.Drawing.Color.White
        Me.InfoLab13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab13.Location = New System.Drawing.Point(331, 304)
        Me.InfoLab13.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab13.Name = "InfoLab13"
        Me.InfoLab13.Size = New System.Drawing.Size(173, 17)
        Me.InfoLab13.TabIndex = 2974
        Me.InfoLab13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab13.UseCompatibleTextRendering = True
        Me.InfoLab13.Visible = False
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Lavender
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(2, 542)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(80, 30)
        Me.Label69.TabIndex = 2973
        Me.Label69.Text = "SPLIT HAND 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BET"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label69.UseCompatibleTextRendering = True
        Me.Label69.Visible = False
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Lavender
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(2, 443)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(80, 30)
        Me.Label71.TabIndex = 2972
        Me.Label71.Text = "SPLIT HAND 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BET"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label71.UseCompatibleTextRendering = True
        Me.Label71.Visible = False
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Lavender
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(2, 341)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(80, 30)
        Me.Label73.TabIndex = 2971
        Me.Label73.Text = "SPLIT HAND 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BET"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label73.UseCompatibleTextRendering = True
        Me.Label73.Visible = False
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Lavender
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(2, 239)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(80, 30)
        Me.Label74.TabIndex = 2970
        Me.Label74.Text = "DEALT HAND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BET"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label74.UseCompatibleTextRendering = True
        Me.Label74.Visible = False
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Lavender
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(4, 305)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(45, 17)
        Me.Label80.TabIndex = 2969
        Me.Label80.Text = "COUNT"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label80.UseCompatibleTextRendering = True
        Me.Label80.Visible = False
        '
        'InfoLab9
        '
        Me.InfoLab9.BackColor = System.Drawing.Color.White
        Me.InfoLab9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab9.Location = New System.Drawing.Point(7, 573)
        Me.InfoLab9.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab9.Name = "InfoLab9"
        Me.InfoLab9.Size = New System.Drawing.Size(73, 17)
        Me.InfoLab9.TabIndex = 2968
        Me.InfoLab9.Text = "9"
        Me.InfoLab9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab9.UseCompatibleTextRendering = True
        Me.InfoLab9.Visible = False
        '
        'InfoLab8
        '
        Me.InfoLab8.BackColor = System.Drawing.Color.White
        Me.InfoLab8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab8.Location = New System.Drawing.Point(7, 474)
        Me.InfoLab8.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab8.Name = "InfoLab8"
        Me.InfoLab8.Size = New System.Drawing.Size(73, 17)
        Me.InfoLab8.TabIndex = 2967
        Me.InfoLab8.Text = "8"
        Me.InfoLab8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab8.UseCompatibleTextRendering = True
        Me.InfoLab8.Visible = False
        '
        'InfoLab7
        '
        Me.InfoLab7.BackColor = System.Drawing.Color.White
        Me.InfoLab7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab7.Location = New System.Drawing.Point(7, 372)
        Me.InfoLab7.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab7.Name = "InfoLab7"
        Me.InfoLab7.Size = New System.Drawing.Size(73, 17)
        Me.InfoLab7.TabIndex = 2966
        Me.InfoLab7.Text = "7"
        Me.InfoLab7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab7.UseCompatibleTextRendering = True
        Me.InfoLab7.Visible = False
        '
        'InfoLab6
        '
        Me.InfoLab6.BackColor = System.Drawing.Color.White
        Me.InfoLab6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoLab6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLab6.Location = New System.Drawing.Point(7, 270)
        Me.InfoLab6.Margin = New System.Windows.Forms.Padding(3)
        Me.InfoLab6.Name = "InfoLab6"
        Me.InfoLab6.Size = New System.Drawing.Size(73, 17)
        Me.InfoLab6.TabIndex = 2965
        Me.InfoLab6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab6.UseCompatibleTextRendering = True
        Me.InfoLab6.Visible = False
        '
        'PcardCntLab93
        '
        Me.PcardCntLab93.BackColor = System.Drawing.Color.White
        Me.PcardCntLab93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcardCntLab93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PcardCntLab93.Location = New System.Drawing.Point(83, 607)
        Me.PcardCntLab93.Margin = New System.Windows.Forms.Padding(3)
        Me.PcardCntLab93.Name = "PcardCntLab93"
        Me.PcardCntLab93.Size = New System.Drawing.Size(24, 17)
        Me.PcardCntLab93.TabIndex = 2964
        Me.PcardCntLab93.Text = "93"
        Me.PcardCntLab93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardCntLab93.UseCompatibleTextRendering = True
        Me.PcardCntLab93.Visible = False
        '
        'PcardCntLab94
        '
        Me.PcardCntLab94.BackColor = System.Drawing.Color.White
        Me.PcardCntLab94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcardCntLab94.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PcardCntLab94.Location = New System.Drawing.Point(53, 607)
        Me.PcardCntLab94.Margin = New System.Windows.Forms.Padding(3)
        Me.PcardCntLab94.Name = "PcardCntLab94"
        Me.PcardCntLab94.Size = New System.Drawing.Size(24, 17)
        Me.PcardCntLab94.TabIndex = 2963
        Me.PcardCntLab94.Text = "94"
        Me.PcardCntLab94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardCntLab94.UseCompatibleTextRendering = True
        Me.PcardCntLab94.Visible = False
        '
        'PcardLab86
        '
        Me.PcardLab86.BackColor = System.Drawing.Color.White
        Me.PcardLab86.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab86.Location = New System.Drawing.Point(461, 544)
        Me.PcardLab86.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab86.Name = "PcardLab86"
        Me.PcardLab86.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab86.TabIndex = 2962
        Me.PcardLab86.Text = "86"
        Me.PcardLab86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab86.Visible = False
        '
        'PcardLab87
        '
        Me.PcardLab87.BackColor = System.Drawing.Color.White
        Me.PcardLab87.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab87.Location = New System.Drawing.Point(414, 544)
        Me.PcardLab87.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab87.Name = "PcardLab87"
        Me.PcardLab87.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab87.TabIndex = 2961
        Me.PcardLab87.Text = "87"
        Me.PcardLab87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab87.Visible = False
        '
        'PcardLab88
        '
        Me.PcardLab88.BackColor = System.Drawing.Color.White
        Me.PcardLab88.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab88.Location = New System.Drawing.Point(367, 544)
        Me.PcardLab88.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab88.Name = "PcardLab88"
        Me.PcardLab88.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab88.TabIndex = 2960
        Me.PcardLab88.Text = "88"
        Me.PcardLab88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab88.Visible = False
        '
        'PcardLab89
        '
        Me.PcardLab89.BackColor = System.Drawing.Color.White
        Me.PcardLab89.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab89.Location = New System.Drawing.Point(320, 544)
        Me.PcardLab89.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab89.Name = "PcardLab89"
        Me.PcardLab89.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab89.TabIndex = 2959
        Me.PcardLab89.Text = "89"
        Me.PcardLab89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab89.Visible = False
        '
        'PcardLab90
        '
        Me.PcardLab90.BackColor = System.Drawing.Color.White
        Me.PcardLab90.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab90.Location = New System.Drawing.Point(273, 544)
        Me.PcardLab90.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab90.Name = "PcardLab90"
        Me.PcardLab90.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab90.TabIndex = 2958
        Me.PcardLab90.Text = "90"
        Me.PcardLab90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab90.Visible = False
        '
        'PcardLab91
        '
        Me.PcardLab91.BackColor = System.Drawing.Color.White
        Me.PcardLab91.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab91.Location = New System.Drawing.Point(226, 544)
        Me.PcardLab91.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab91.Name = "PcardLab91"
        Me.PcardLab91.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab91.TabIndex = 2957
        Me.PcardLab91.Text = "91"
        Me.PcardLab91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab91.Visible = False
        '
        'PcardLab92
        '
        Me.PcardLab92.BackColor = System.Drawing.Color.White
        Me.PcardLab92.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab92.Location = New System.Drawing.Point(179, 544)
        Me.PcardLab92.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab92.Name = "PcardLab92"
        Me.PcardLab92.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab92.TabIndex = 2956
        Me.PcardLab92.Text = "92"
        Me.PcardLab92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab92.Visible = False
        '
        'PcardLab95
        '
        Me.PcardLab95.BackColor = System.Drawing.Color.White
        Me.PcardLab95.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab95.Location = New System.Drawing.Point(132, 544)
        Me.PcardLab95.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab95.Name = "PcardLab95"
        Me.PcardLab95.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab95.TabIndex = 2955
        Me.PcardLab95.Text = "95"
        Me.PcardLab95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab95.Visible = False
        '
        'PcardLab96
        '
        Me.PcardLab96.BackColor = System.Drawing.Color.White
        Me.PcardLab96.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab96.Location = New System.Drawing.Point(85, 544)
        Me.PcardLab96.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab96.Name = "PcardLab96"
        Me.PcardLab96.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab96.TabIndex = 2954
        Me.PcardLab96.Text = "96"
        Me.PcardLab96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab96.Visible = False
        '
        'PcardCntLab81
        '
        Me.PcardCntLab81.BackColor = System.Drawing.Color.White
        Me.PcardCntLab81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcardCntLab81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PcardCntLab81.Location = New System.Drawing.Point(83, 509)
        Me.PcardCntLab81.Margin = New System.Windows.Forms.Padding(3)
        Me.PcardCntLab81.Name = "PcardCntLab81"
        Me.PcardCntLab81.Size = New System.Drawing.Size(24, 17)
        Me.PcardCntLab81.TabIndex = 2953
        Me.PcardCntLab81.Text = "81"
        Me.PcardCntLab81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardCntLab81.UseCompatibleTextRendering = True
        Me.PcardCntLab81.Visible = False
        '
        'PcardCntLab82
        '
        Me.PcardCntLab82.BackColor = System.Drawing.Color.White
        Me.PcardCntLab82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcardCntLab82.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PcardCntLab82.Location = New System.Drawing.Point(53, 509)
        Me.PcardCntLab82.Margin = New System.Windows.Forms.Padding(3)
        Me.PcardCntLab82.Name = "PcardCntLab82"
        Me.PcardCntLab82.Size = New System.Drawing.Size(24, 17)
        Me.PcardCntLab82.TabIndex = 2952
        Me.PcardCntLab82.Text = "82"
        Me.PcardCntLab82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardCntLab82.UseCompatibleTextRendering = True
        Me.PcardCntLab82.Visible = False
        '
        'PcardLab74
        '
        Me.PcardLab74.BackColor = System.Drawing.Color.White
        Me.PcardLab74.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab74.Location = New System.Drawing.Point(461, 446)
        Me.PcardLab74.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab74.Name = "PcardLab74"
        Me.PcardLab74.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab74.TabIndex = 2951
        Me.PcardLab74.Text = "74"
        Me.PcardLab74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab74.Visible = False
        '
        'PcardLab75
        '
        Me.PcardLab75.BackColor = System.Drawing.Color.White
        Me.PcardLab75.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab75.Location = New System.Drawing.Point(414, 446)
        Me.PcardLab75.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab75.Name = "PcardLab75"
        Me.PcardLab75.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab75.TabIndex = 2950
        Me.PcardLab75.Text = "75"
        Me.PcardLab75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab75.Visible = False
        '
        'PcardLab76
        '
        Me.PcardLab76.BackColor = System.Drawing.Color.White
        Me.PcardLab76.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab76.Location = New System.Drawing.Point(367, 446)
        Me.PcardLab76.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab76.Name = "PcardLab76"
        Me.PcardLab76.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab76.TabIndex = 2949
        Me.PcardLab76.Text = "76"
        Me.PcardLab76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab76.Visible = False
        '
        'PcardLab77
        '
        Me.PcardLab77.BackColor = System.Drawing.Color.White
        Me.PcardLab77.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab77.Location = New System.Drawing.Point(320, 446)
        Me.PcardLab77.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab77.Name = "PcardLab77"
        Me.PcardLab77.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab77.TabIndex = 2948
        Me.PcardLab77.Text = "77"
        Me.PcardLab77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab77.Visible = False
        '
        'PcardLab78
        '
        Me.PcardLab78.BackColor = System.Drawing.Color.White
        Me.PcardLab78.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab78.Location = New System.Drawing.Point(273, 446)
        Me.PcardLab78.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab78.Name = "PcardLab78"
        Me.PcardLab78.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab78.TabIndex = 2947
        Me.PcardLab78.Text = "78"
        Me.PcardLab78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab78.Visible = False
        '
        'PcardLab79
        '
        Me.PcardLab79.BackColor = System.Drawing.Color.White
        Me.PcardLab79.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab79.Location = New System.Drawing.Point(226, 446)
        Me.PcardLab79.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab79.Name = "PcardLab79"
        Me.PcardLab79.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab79.TabIndex = 2946
        Me.PcardLab79.Text = "79"
        Me.PcardLab79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab79.Visible = False
        '
        'PcardLab80
        '
        Me.PcardLab80.BackColor = System.Drawing.Color.White
        Me.PcardLab80.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab80.Location = New System.Drawing.Point(179, 446)
        Me.PcardLab80.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab80.Name = "PcardLab80"
        Me.PcardLab80.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab80.TabIndex = 2945
        Me.PcardLab80.Text = "80"
        Me.PcardLab80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab80.Visible = False
        '
        'PcardLab83
        '
        Me.PcardLab83.BackColor = System.Drawing.Color.White
        Me.PcardLab83.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab83.Location = New System.Drawing.Point(132, 446)
        Me.PcardLab83.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab83.Name = "PcardLab83"
        Me.PcardLab83.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab83.TabIndex = 2944
        Me.PcardLab83.Text = "83"
        Me.PcardLab83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab83.Visible = False
        '
        'PcardLab84
        '
        Me.PcardLab84.BackColor = System.Drawing.Color.White
        Me.PcardLab84.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab84.Location = New System.Drawing.Point(85, 446)
        Me.PcardLab84.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab84.Name = "PcardLab84"
        Me.PcardLab84.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab84.TabIndex = 2943
        Me.PcardLab84.Text = "84"
        Me.PcardLab84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab84.Visible = False
        '
        'PcardCntLab57
        '
        Me.PcardCntLab57.BackColor = System.Drawing.Color.White
        Me.PcardCntLab57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcardCntLab57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PcardCntLab57.Location = New System.Drawing.Point(83, 407)
        Me.PcardCntLab57.Margin = New System.Windows.Forms.Padding(3)
        Me.PcardCntLab57.Name = "PcardCntLab57"
        Me.PcardCntLab57.Size = New System.Drawing.Size(24, 17)
        Me.PcardCntLab57.TabIndex = 2942
        Me.PcardCntLab57.Text = "57"
        Me.PcardCntLab57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardCntLab57.UseCompatibleTextRendering = True
        Me.PcardCntLab57.Visible = False
        '
        'PcardCntLab50
        '
        Me.PcardCntLab50.BackColor = System.Drawing.Color.White
        Me.PcardCntLab50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcardCntLab50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PcardCntLab50.Location = New System.Drawing.Point(53, 407)
        Me.PcardCntLab50.Margin = New System.Windows.Forms.Padding(3)
        Me.PcardCntLab50.Name = "PcardCntLab50"
        Me.PcardCntLab50.Size = New System.Drawing.Size(24, 17)
        Me.PcardCntLab50.TabIndex = 2941
        Me.PcardCntLab50.Text = "50"
        Me.PcardCntLab50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardCntLab50.UseCompatibleTextRendering = True
        Me.PcardCntLab50.Visible = False
        '
        'PcardLab71
        '
        Me.PcardLab71.BackColor = System.Drawing.Color.White
        Me.PcardLab71.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab71.Location = New System.Drawing.Point(461, 343)
        Me.PcardLab71.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab71.Name = "PcardLab71"
        Me.PcardLab71.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab71.TabIndex = 2940
        Me.PcardLab71.Text = "71"
        Me.PcardLab71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab71.Visible = False
        '
        'PcardLab70
        '
        Me.PcardLab70.BackColor = System.Drawing.Color.White
        Me.PcardLab70.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab70.Location = New System.Drawing.Point(414, 343)
        Me.PcardLab70.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab70.Name = "PcardLab70"
        Me.PcardLab70.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab70.TabIndex = 2939
        Me.PcardLab70.Text = "70"
        Me.PcardLab70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab70.Visible = False
        '
        'PcardLab69
        '
        Me.PcardLab69.BackColor = System.Drawing.Color.White
        Me.PcardLab69.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab69.Location = New System.Drawing.Point(367, 343)
        Me.PcardLab69.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab69.Name = "PcardLab69"
        Me.PcardLab69.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab69.TabIndex = 2938
        Me.PcardLab69.Text = "69"
        Me.PcardLab69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab69.Visible = False
        '
        'PcardLab68
        '
        Me.PcardLab68.BackColor = System.Drawing.Color.White
        Me.PcardLab68.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab68.Location = New System.Drawing.Point(320, 343)
        Me.PcardLab68.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab68.Name = "PcardLab68"
        Me.PcardLab68.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab68.TabIndex = 2937
        Me.PcardLab68.Text = "68"
        Me.PcardLab68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab68.Visible = False
        '
        'PcardLab67
        '
        Me.PcardLab67.BackColor = System.Drawing.Color.White
        Me.PcardLab67.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab67.Location = New System.Drawing.Point(273, 343)
        Me.PcardLab67.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab67.Name = "PcardLab67"
        Me.PcardLab67.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab67.TabIndex = 2936
        Me.PcardLab67.Text = "67"
        Me.PcardLab67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab67.Visible = False
        '
        'PcardLab66
        '
        Me.PcardLab66.BackColor = System.Drawing.Color.White
        Me.PcardLab66.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab66.Location = New System.Drawing.Point(226, 343)
        Me.PcardLab66.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab66.Name = "PcardLab66"
        Me.PcardLab66.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab66.TabIndex = 2935
        Me.PcardLab66.Text = "66"
        Me.PcardLab66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab66.Visible = False
        '
        'PcardLab65
        '
        Me.PcardLab65.BackColor = System.Drawing.Color.White
        Me.PcardLab65.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab65.Location = New System.Drawing.Point(179, 343)
        Me.PcardLab65.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab65.Name = "PcardLab65"
        Me.PcardLab65.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab65.TabIndex = 2934
        Me.PcardLab65.Text = "65"
        Me.PcardLab65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab65.Visible = False
        '
        'PcardLab38
        '
        Me.PcardLab38.BackColor = System.Drawing.Color.White
        Me.PcardLab38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab38.Location = New System.Drawing.Point(132, 343)
        Me.PcardLab38.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab38.Name = "PcardLab38"
        Me.PcardLab38.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab38.TabIndex = 2933
        Me.PcardLab38.Text = "38"
        Me.PcardLab38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab38.Visible = False
        '
        'PcardLab37
        '
        Me.PcardLab37.BackColor = System.Drawing.Color.White
        Me.PcardLab37.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab37.Location = New System.Drawing.Point(85, 343)
        Me.PcardLab37.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.PcardLab37.Name = "PcardLab37"
        Me.PcardLab37.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab37.TabIndex = 2932
        Me.PcardLab37.Text = "37"
        Me.PcardLab37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab37.Visible = False
        '
        'PcardCntLab56
        '
        Me.PcardCntLab56.BackColor = System.Drawing.Color.White
        Me.PcardCntLab56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcardCntLab56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PcardCntLab56.Location = New System.Drawing.Point(83, 305)
        Me.PcardCntLab56.Margin = New System.Windows.Forms.Padding(3)
        Me.PcardCntLab56.Name = "PcardCntLab56"
        Me.PcardCntLab56.Size = New System.Drawing.Size(24, 17)
        Me.PcardCntLab56.TabIndex = 2931
        Me.PcardCntLab56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardCntLab56.UseCompatibleTextRendering = True
        Me.PcardCntLab56.Visible = False
        '
        'PcardCntLab49
        '
        Me.PcardCntLab49.BackColor = System.Drawing.Color.White
        Me.PcardCntLab49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PcardCntLab49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PcardCntLab49.Location = New System.Drawing.Point(53, 305)
        Me.PcardCntLab49.Margin = New System.Windows.Forms.Padding(3)
        Me.PcardCntLab49.Name = "PcardCntLab49"
        Me.PcardCntLab49.Size = New System.Drawing.Size(24, 17)
        Me.PcardCntLab49.TabIndex = 2930
        Me.PcardCntLab49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardCntLab49.UseCompatibleTextRendering = True
        Me.PcardCntLab49.Visible = False
        '
        'PcardLab35
        '
        Me.PcardLab35.BackColor = System.Drawing.Color.White
        Me.PcardLab35.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab35.Location = New System.Drawing.Point(461, 241)
        Me.PcardLab35.Margin = New System.Windows.Forms.Padding(2)
        Me.PcardLab35.Name = "PcardLab35"
        Me.PcardLab35.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab35.TabIndex = 2929
        Me.PcardLab35.Text = "35"
        Me.PcardLab35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab35.Visible = False
        '
        'PcardLab34
        '
        Me.PcardLab34.BackColor = System.Drawing.Color.White
        Me.PcardLab34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab34.Location = New System.Drawing.Point(414, 241)
        Me.PcardLab34.Margin = New System.Windows.Forms.Padding(2)
        Me.PcardLab34.Name = "PcardLab34"
        Me.PcardLab34.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab34.TabIndex = 2928
        Me.PcardLab34.Text = "34"
        Me.PcardLab34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab34.Visible = False
        '
        'PcardLab33
        '
        Me.PcardLab33.BackColor = System.Drawing.Color.White
        Me.PcardLab33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab33.Location = New System.Drawing.Point(367, 241)
        Me.PcardLab33.Margin = New System.Windows.Forms.Padding(2)
        Me.PcardLab33.Name = "PcardLab33"
        Me.PcardLab33.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab33.TabIndex = 2927
        Me.PcardLab33.Text = "33"
        Me.PcardLab33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab33.Visible = False
        '
        'PcardLab32
        '
        Me.PcardLab32.BackColor = System.Drawing.Color.White
        Me.PcardLab32.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab32.Location = New System.Drawing.Point(320, 241)
        Me.PcardLab32.Margin = New System.Windows.Forms.Padding(2)
        Me.PcardLab32.Name = "PcardLab32"
        Me.PcardLab32.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab32.TabIndex = 2926
        Me.PcardLab32.Text = "32"
        Me.PcardLab32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab32.Visible = False
        '
        'PcardLab31
        '
        Me.PcardLab31.BackColor = System.Drawing.Color.White
        Me.PcardLab31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab31.Location = New System.Drawing.Point(273, 241)
        Me.PcardLab31.Margin = New System.Windows.Forms.Padding(2)
        Me.PcardLab31.Name = "PcardLab31"
        Me.PcardLab31.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab31.TabIndex = 2925
        Me.PcardLab31.Text = "31"
        Me.PcardLab31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab31.Visible = False
        '
        'PcardLab30
        '
        Me.PcardLab30.BackColor = System.Drawing.Color.White
        Me.PcardLab30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab30.Location = New System.Drawing.Point(226, 241)
        Me.PcardLab30.Margin = New System.Windows.Forms.Padding(2)
        Me.PcardLab30.Name = "PcardLab30"
        Me.PcardLab30.Size = New System.Drawing.Size(43, 58)
        Me.PcardLab30.TabIndex = 2924
        Me.PcardLab30.Text = "30"
        Me.PcardLab30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PcardLab30.Visible = False
        '
        'PcardLab29
        '
        Me.PcardLab29.BackColor = System.Drawing.Color.White
        Me.PcardLab29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PcardLab29.Location = New System.Drawing.Point(179, 241)
    End Sub

End Class
