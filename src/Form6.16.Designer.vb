Partial Class Form6
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.NumericUpDown172.Items.Add("36")
        Me.NumericUpDown172.Items.Add("35")
        Me.NumericUpDown172.Items.Add("34")
        Me.NumericUpDown172.Items.Add("33")
        Me.NumericUpDown172.Items.Add("32")
        Me.NumericUpDown172.Items.Add("31")
        Me.NumericUpDown172.Items.Add("30")
        Me.NumericUpDown172.Items.Add("29")
        Me.NumericUpDown172.Items.Add("28")
        Me.NumericUpDown172.Items.Add("27")
        Me.NumericUpDown172.Items.Add("26")
        Me.NumericUpDown172.Items.Add("25")
        Me.NumericUpDown172.Items.Add("24")
        Me.NumericUpDown172.Items.Add("23")
        Me.NumericUpDown172.Items.Add("22")
        Me.NumericUpDown172.Items.Add("21")
        Me.NumericUpDown172.Items.Add("20")
        Me.NumericUpDown172.Items.Add("19")
        Me.NumericUpDown172.Items.Add("18")
        Me.NumericUpDown172.Items.Add("17")
        Me.NumericUpDown172.Items.Add("16")
        Me.NumericUpDown172.Items.Add("15")
        Me.NumericUpDown172.Items.Add("14")
        Me.NumericUpDown172.Items.Add("13")
        Me.NumericUpDown172.Items.Add("12")
        Me.NumericUpDown172.Items.Add("11")
        Me.NumericUpDown172.Items.Add("10")
        Me.NumericUpDown172.Items.Add("9")
        Me.NumericUpDown172.Items.Add("8")
        Me.NumericUpDown172.Items.Add("7")
        Me.NumericUpDown172.Items.Add("6")
        Me.NumericUpDown172.Items.Add("5")
        Me.NumericUpDown172.Items.Add("4")
        Me.NumericUpDown172.Items.Add("3")
        Me.NumericUpDown172.Items.Add("2")
        Me.NumericUpDown172.Items.Add("1")
        Me.NumericUpDown172.Items.Add("To Start")
        Me.NumericUpDown172.Location = New System.Drawing.Point(219, 413)
        Me.NumericUpDown172.Margin = New System.Windows.Forms.Padding(8)
        Me.NumericUpDown172.Name = "NumericUpDown172"
        Me.NumericUpDown172.ReadOnly = True
        Me.NumericUpDown172.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown172.TabIndex = 67
        Me.NumericUpDown172.Text = "To Start"
        Me.NumericUpDown172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown172.Visible = False
        '
        'NumericUpDown171
        '
        Me.NumericUpDown171.BackColor = System.Drawing.Color.PaleGreen
        Me.NumericUpDown171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown171.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown171.Items.Add("10000")
        Me.NumericUpDown171.Items.Add("9900")
        Me.NumericUpDown171.Items.Add("9800")
        Me.NumericUpDown171.Items.Add("9700")
        Me.NumericUpDown171.Items.Add("9600")
        Me.NumericUpDown171.Items.Add("9500")
        Me.NumericUpDown171.Items.Add("9400")
        Me.NumericUpDown171.Items.Add("9300")
        Me.NumericUpDown171.Items.Add("9200")
        Me.NumericUpDown171.Items.Add("9100")
        Me.NumericUpDown171.Items.Add("9000")
        Me.NumericUpDown171.Items.Add("8900")
        Me.NumericUpDown171.Items.Add("8800")
        Me.NumericUpDown171.Items.Add("8700")
        Me.NumericUpDown171.Items.Add("8600")
        Me.NumericUpDown171.Items.Add("8500")
        Me.NumericUpDown171.Items.Add("8400")
        Me.NumericUpDown171.Items.Add("8300")
        Me.NumericUpDown171.Items.Add("8200")
        Me.NumericUpDown171.Items.Add("8100")
        Me.NumericUpDown171.Items.Add("8000")
        Me.NumericUpDown171.Items.Add("7900")
        Me.NumericUpDown171.Items.Add("7800")
        Me.NumericUpDown171.Items.Add("7700")
        Me.NumericUpDown171.Items.Add("7600")
        Me.NumericUpDown171.Items.Add("7500")
        Me.NumericUpDown171.Items.Add("7400")
        Me.NumericUpDown171.Items.Add("7300")
        Me.NumericUpDown171.Items.Add("7200")
        Me.NumericUpDown171.Items.Add("7100")
        Me.NumericUpDown171.Items.Add("7000")
        Me.NumericUpDown171.Items.Add("6900")
        Me.NumericUpDown171.Items.Add("6800")
        Me.NumericUpDown171.Items.Add("6700")
        Me.NumericUpDown171.Items.Add("6600")
        Me.NumericUpDown171.Items.Add("6500")
        Me.NumericUpDown171.Items.Add("6400")
        Me.NumericUpDown171.Items.Add("6300")
        Me.NumericUpDown171.Items.Add("6200")
        Me.NumericUpDown171.Items.Add("6100")
        Me.NumericUpDown171.Items.Add("6000")
        Me.NumericUpDown171.Items.Add("5900")
        Me.NumericUpDown171.Items.Add("5800")
        Me.NumericUpDown171.Items.Add("5700")
        Me.NumericUpDown171.Items.Add("5600")
        Me.NumericUpDown171.Items.Add("5500")
        Me.NumericUpDown171.Items.Add("5400")
        Me.NumericUpDown171.Items.Add("5300")
        Me.NumericUpDown171.Items.Add("5200")
        Me.NumericUpDown171.Items.Add("5100")
        Me.NumericUpDown171.Items.Add("5000")
        Me.NumericUpDown171.Items.Add("4900")
        Me.NumericUpDown171.Items.Add("4800")
        Me.NumericUpDown171.Items.Add("4700")
        Me.NumericUpDown171.Items.Add("4600")
        Me.NumericUpDown171.Items.Add("4500")
        Me.NumericUpDown171.Items.Add("4400")
        Me.NumericUpDown171.Items.Add("4300")
        Me.NumericUpDown171.Items.Add("4200")
        Me.NumericUpDown171.Items.Add("4100")
        Me.NumericUpDown171.Items.Add("4000")
        Me.NumericUpDown171.Items.Add("3900")
        Me.NumericUpDown171.Items.Add("3800")
        Me.NumericUpDown171.Items.Add("3700")
        Me.NumericUpDown171.Items.Add("3600")
        Me.NumericUpDown171.Items.Add("3500")
        Me.NumericUpDown171.Items.Add("3400")
        Me.NumericUpDown171.Items.Add("3300")
        Me.NumericUpDown171.Items.Add("3200")
        Me.NumericUpDown171.Items.Add("3100")
        Me.NumericUpDown171.Items.Add("3000")
        Me.NumericUpDown171.Items.Add("2900")
        Me.NumericUpDown171.Items.Add("2800")
        Me.NumericUpDown171.Items.Add("2700")
        Me.NumericUpDown171.Items.Add("2600")
        Me.NumericUpDown171.Items.Add("2500")
        Me.NumericUpDown171.Items.Add("2400")
        Me.NumericUpDown171.Items.Add("2300")
        Me.NumericUpDown171.Items.Add("2200")
        Me.NumericUpDown171.Items.Add("2100")
        Me.NumericUpDown171.Items.Add("2000")
        Me.NumericUpDown171.Items.Add("1900")
        Me.NumericUpDown171.Items.Add("1800")
        Me.NumericUpDown171.Items.Add("1700")
        Me.NumericUpDown171.Items.Add("1600")
        Me.NumericUpDown171.Items.Add("1500")
        Me.NumericUpDown171.Items.Add("1400")
        Me.NumericUpDown171.Items.Add("1300")
        Me.NumericUpDown171.Items.Add("1200")
        Me.NumericUpDown171.Items.Add("1100")
        Me.NumericUpDown171.Items.Add("1000")
        Me.NumericUpDown171.Items.Add("990")
        Me.NumericUpDown171.Items.Add("980")
        Me.NumericUpDown171.Items.Add("970")
        Me.NumericUpDown171.Items.Add("960")
        Me.NumericUpDown171.Items.Add("950")
        Me.NumericUpDown171.Items.Add("940")
        Me.NumericUpDown171.Items.Add("930")
        Me.NumericUpDown171.Items.Add("920")
        Me.NumericUpDown171.Items.Add("910")
        Me.NumericUpDown171.Items.Add("900")
        Me.NumericUpDown171.Items.Add("890")
        Me.NumericUpDown171.Items.Add("880")
        Me.NumericUpDown171.Items.Add("870")
        Me.NumericUpDown171.Items.Add("860")
        Me.NumericUpDown171.Items.Add("850")
        Me.NumericUpDown171.Items.Add("840")
        Me.NumericUpDown171.Items.Add("830")
        Me.NumericUpDown171.Items.Add("820")
        Me.NumericUpDown171.Items.Add("810")
        Me.NumericUpDown171.Items.Add("800")
        Me.NumericUpDown171.Items.Add("790")
        Me.NumericUpDown171.Items.Add("780")
        Me.NumericUpDown171.Items.Add("770")
        Me.NumericUpDown171.Items.Add("760")
        Me.NumericUpDown171.Items.Add("750")
        Me.NumericUpDown171.Items.Add("740")
        Me.NumericUpDown171.Items.Add("730")
        Me.NumericUpDown171.Items.Add("720")
        Me.NumericUpDown171.Items.Add("710")
        Me.NumericUpDown171.Items.Add("700")
        Me.NumericUpDown171.Items.Add("690")
        Me.NumericUpDown171.Items.Add("680")
        Me.NumericUpDown171.Items.Add("670")
        Me.NumericUpDown171.Items.Add("660")
        Me.NumericUpDown171.Items.Add("650")
        Me.NumericUpDown171.Items.Add("640")
        Me.NumericUpDown171.Items.Add("630")
        Me.NumericUpDown171.Items.Add("620")
        Me.NumericUpDown171.Items.Add("610")
        Me.NumericUpDown171.Items.Add("600")
        Me.NumericUpDown171.Items.Add("590")
        Me.NumericUpDown171.Items.Add("580")
        Me.NumericUpDown171.Items.Add("570")
        Me.NumericUpDown171.Items.Add("560")
        Me.NumericUpDown171.Items.Add("550")
        Me.NumericUpDown171.Items.Add("540")
        Me.NumericUpDown171.Items.Add("530")
        Me.NumericUpDown171.Items.Add("520")
        Me.NumericUpDown171.Items.Add("510")
        Me.NumericUpDown171.Items.Add("500")
        Me.NumericUpDown171.Items.Add("490")
        Me.NumericUpDown171.Items.Add("480")
        Me.NumericUpDown171.Items.Add("470")
        Me.NumericUpDown171.Items.Add("460")
        Me.NumericUpDown171.Items.Add("450")
        Me.NumericUpDown171.Items.Add("440")
        Me.NumericUpDown171.Items.Add("430")
        Me.NumericUpDown171.Items.Add("420")
        Me.NumericUpDown171.Items.Add("410")
        Me.NumericUpDown171.Items.Add("400")
        Me.NumericUpDown171.Items.Add("390")
        Me.NumericUpDown171.Items.Add("380")
        Me.NumericUpDown171.Items.Add("370")
        Me.NumericUpDown171.Items.Add("360")
        Me.NumericUpDown171.Items.Add("350")
        Me.NumericUpDown171.Items.Add("340")
        Me.NumericUpDown171.Items.Add("330")
        Me.NumericUpDown171.Items.Add("320")
        Me.NumericUpDown171.Items.Add("310")
        Me.NumericUpDown171.Items.Add("300")
        Me.NumericUpDown171.Items.Add("290")
        Me.NumericUpDown171.Items.Add("280")
        Me.NumericUpDown171.Items.Add("270")
        Me.NumericUpDown171.Items.Add("260")
        Me.NumericUpDown171.Items.Add("250")
        Me.NumericUpDown171.Items.Add("240")
        Me.NumericUpDown171.Items.Add("230")
        Me.NumericUpDown171.Items.Add("220")
        Me.NumericUpDown171.Items.Add("210")
        Me.NumericUpDown171.Items.Add("200")
        Me.NumericUpDown171.Items.Add("195")
        Me.NumericUpDown171.Items.Add("190")
        Me.NumericUpDown171.Items.Add("185")
        Me.NumericUpDown171.Items.Add("180")
        Me.NumericUpDown171.Items.Add("175")
        Me.NumericUpDown171.Items.Add("170")
        Me.NumericUpDown171.Items.Add("165")
        Me.NumericUpDown171.Items.Add("160")
        Me.NumericUpDown171.Items.Add("155")
        Me.NumericUpDown171.Items.Add("150")
        Me.NumericUpDown171.Items.Add("145")
        Me.NumericUpDown171.Items.Add("140")
        Me.NumericUpDown171.Items.Add("135")
        Me.NumericUpDown171.Items.Add("130")
        Me.NumericUpDown171.Items.Add("125")
        Me.NumericUpDown171.Items.Add("120")
        Me.NumericUpDown171.Items.Add("115")
        Me.NumericUpDown171.Items.Add("110")
        Me.NumericUpDown171.Items.Add("105")
        Me.NumericUpDown171.Items.Add("100")
        Me.NumericUpDown171.Items.Add("99")
        Me.NumericUpDown171.Items.Add("98")
        Me.NumericUpDown171.Items.Add("97")
        Me.NumericUpDown171.Items.Add("96")
        Me.NumericUpDown171.Items.Add("95")
        Me.NumericUpDown171.Items.Add("94")
        Me.NumericUpDown171.Items.Add("93")
        Me.NumericUpDown171.Items.Add("92")
        Me.NumericUpDown171.Items.Add("91")
        Me.NumericUpDown171.Items.Add("90")
        Me.NumericUpDown171.Items.Add("89")
        Me.NumericUpDown171.Items.Add("88")
        Me.NumericUpDown171.Items.Add("87")
        Me.NumericUpDown171.Items.Add("86")
        Me.NumericUpDown171.Items.Add("85")
        Me.NumericUpDown171.Items.Add("84")
        Me.NumericUpDown171.Items.Add("83")
        Me.NumericUpDown171.Items.Add("82")
        Me.NumericUpDown171.Items.Add("81")
        Me.NumericUpDown171.Items.Add("80")
        Me.NumericUpDown171.Items.Add("79")
        Me.NumericUpDown171.Items.Add("78")
        Me.NumericUpDown171.Items.Add("77")
        Me.NumericUpDown171.Items.Add("76")
        Me.NumericUpDown171.Items.Add("75")
        Me.NumericUpDown171.Items.Add("74")
        Me.NumericUpDown171.Items.Add("73")
        Me.NumericUpDown171.Items.Add("72")
        Me.NumericUpDown171.Items.Add("71")
        Me.NumericUpDown171.Items.Add("70")
        Me.NumericUpDown171.Items.Add("69")
        Me.NumericUpDown171.Items.Add("68")
        Me.NumericUpDown171.Items.Add("67")
        Me.NumericUpDown171.Items.Add("66")
        Me.NumericUpDown171.Items.Add("65")
        Me.NumericUpDown171.Items.Add("64")
        Me.NumericUpDown171.Items.Add("63")
        Me.NumericUpDown171.Items.Add("62")
        Me.NumericUpDown171.Items.Add("61")
        Me.NumericUpDown171.Items.Add("60")
        Me.NumericUpDown171.Items.Add("59")
        Me.NumericUpDown171.Items.Add("58")
        Me.NumericUpDown171.Items.Add("57")
        Me.NumericUpDown171.Items.Add("56")
        Me.NumericUpDown171.Items.Add("55")
        Me.NumericUpDown171.Items.Add("54")
        Me.NumericUpDown171.Items.Add("53")
        Me.NumericUpDown171.Items.Add("52")
        Me.NumericUpDown171.Items.Add("51")
        Me.NumericUpDown171.Items.Add("50")
        Me.NumericUpDown171.Items.Add("49")
        Me.NumericUpDown171.Items.Add("48")
        Me.NumericUpDown171.Items.Add("47")
        Me.NumericUpDown171.Items.Add("46")
        Me.NumericUpDown171.Items.Add("45")
        Me.NumericUpDown171.Items.Add("44")
        Me.NumericUpDown171.Items.Add("43")
        Me.NumericUpDown171.Items.Add("42")
        Me.NumericUpDown171.Items.Add("41")
        Me.NumericUpDown171.Items.Add("40")
        Me.NumericUpDown171.Items.Add("39")
        Me.NumericUpDown171.Items.Add("38")
        Me.NumericUpDown171.Items.Add("37")
        Me.NumericUpDown171.Items.Add("36")
        Me.NumericUpDown171.Items.Add("35")
        Me.NumericUpDown171.Items.Add("34")
        Me.NumericUpDown171.Items.Add("33")
        Me.NumericUpDown171.Items.Add("32")
        Me.NumericUpDown171.Items.Add("31")
        Me.NumericUpDown171.Items.Add("30")
        Me.NumericUpDown171.Items.Add("29")
        Me.NumericUpDown171.Items.Add("28")
        Me.NumericUpDown171.Items.Add("27")
        Me.NumericUpDown171.Items.Add("26")
        Me.NumericUpDown171.Items.Add("25")
        Me.NumericUpDown171.Items.Add("24")
        Me.NumericUpDown171.Items.Add("23")
        Me.NumericUpDown171.Items.Add("22")
        Me.NumericUpDown171.Items.Add("21")
        Me.NumericUpDown171.Items.Add("20")
        Me.NumericUpDown171.Items.Add("19")
        Me.NumericUpDown171.Items.Add("18")
        Me.NumericUpDown171.Items.Add("17")
        Me.NumericUpDown171.Items.Add("16")
        Me.NumericUpDown171.Items.Add("15")
        Me.NumericUpDown171.Items.Add("14")
        Me.NumericUpDown171.Items.Add("13")
        Me.NumericUpDown171.Items.Add("12")
        Me.NumericUpDown171.Items.Add("11")
        Me.NumericUpDown171.Items.Add("10")
        Me.NumericUpDown171.Items.Add("9")
        Me.NumericUpDown171.Items.Add("8")
        Me.NumericUpDown171.Items.Add("7")
        Me.NumericUpDown171.Items.Add("6")
        Me.NumericUpDown171.Items.Add("5")
        Me.NumericUpDown171.Items.Add("4")
        Me.NumericUpDown171.Items.Add("3")
        Me.NumericUpDown171.Items.Add("2")
        Me.NumericUpDown171.Items.Add("1")
        Me.NumericUpDown171.Items.Add("To Start")
        Me.NumericUpDown171.Location = New System.Drawing.Point(133, 413)
        Me.NumericUpDown171.Margin = New System.Windows.Forms.Padding(8)
        Me.NumericUpDown171.Name = "NumericUpDown171"
        Me.NumericUpDown171.ReadOnly = True
        Me.NumericUpDown171.Size = New System.Drawing.Size(72, 26)
        Me.NumericUpDown171.TabIndex = 66
        Me.NumericUpDown171.Text = "To Start"
        Me.NumericUpDown171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown171.Visible = False
        '
        'LabelToStart4
        '
        Me.LabelToStart4.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelToStart4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelToStart4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelToStart4.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelToStart4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelToStart4.Location = New System.Drawing.Point(905, 269)
        Me.LabelToStart4.Name = "LabelToStart4"
        Me.LabelToStart4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelToStart4.Size = New System.Drawing.Size(62, 26)
        Me.LabelToStart4.TabIndex = 3102
        Me.LabelToStart4.Text = "To Start"
        Me.LabelToStart4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelToStart4.UseCompatibleTextRendering = True
        Me.LabelToStart4.Visible = False
        '
        'LabelToStart3
        '
        Me.LabelToStart3.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelToStart3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelToStart3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelToStart3.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelToStart3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelToStart3.Location = New System.Drawing.Point(905, 221)
        Me.LabelToStart3.Name = "LabelToStart3"
        Me.LabelToStart3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelToStart3.Size = New System.Drawing.Size(62, 26)
        Me.LabelToStart3.TabIndex = 3101
        Me.LabelToStart3.Text = "To Start"
        Me.LabelToStart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelToStart3.UseCompatibleTextRendering = True
        Me.LabelToStart3.Visible = False
        '
        'LabelToStart8
        '
        Me.LabelToStart8.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelToStart8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelToStart8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelToStart8.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelToStart8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelToStart8.Location = New System.Drawing.Point(905, 461)
        Me.LabelToStart8.Name = "LabelToStart8"
        Me.LabelToStart8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelToStart8.Size = New System.Drawing.Size(62, 26)
        Me.LabelToStart8.TabIndex = 3106
        Me.LabelToStart8.Text = "To Start"
        Me.LabelToStart8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelToStart8.UseCompatibleTextRendering = True
        Me.LabelToStart8.Visible = False
        '
        'LabelToStart7
        '
        Me.LabelToStart7.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelToStart7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelToStart7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelToStart7.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelToStart7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelToStart7.Location = New System.Drawing.Point(905, 413)
        Me.LabelToStart7.Name = "LabelToStart7"
        Me.LabelToStart7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelToStart7.Size = New System.Drawing.Size(62, 26)
        Me.LabelToStart7.TabIndex = 3105
        Me.LabelToStart7.Text = "To Start"
        Me.LabelToStart7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelToStart7.UseCompatibleTextRendering = True
        Me.LabelToStart7.Visible = False
        '
        'LabelToStart6
        '
        Me.LabelToStart6.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelToStart6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelToStart6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelToStart6.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelToStart6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelToStart6.Location = New System.Drawing.Point(905, 365)
        Me.LabelToStart6.Name = "LabelToStart6"
        Me.LabelToStart6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelToStart6.Size = New System.Drawing.Size(62, 26)
        Me.LabelToStart6.TabIndex = 3104
        Me.LabelToStart6.Text = "To Start"
        Me.LabelToStart6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelToStart6.UseCompatibleTextRendering = True
        Me.LabelToStart6.Visible = False
        '
        'LabelToStart5
        '
        Me.LabelToStart5.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelToStart5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelToStart5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelToStart5.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelToStart5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelToStart5.Location = New System.Drawing.Point(905, 317)
        Me.LabelToStart5.Name = "LabelToStart5"
        Me.LabelToStart5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelToStart5.Size = New System.Drawing.Size(62, 26)
        Me.LabelToStart5.TabIndex = 3103
        Me.LabelToStart5.Text = "To Start"
        Me.LabelToStart5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelToStart5.UseCompatibleTextRendering = True
        Me.LabelToStart5.Visible = False
        '
        'LabelToStart9
        '
        Me.LabelToStart9.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelToStart9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelToStart9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelToStart9.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelToStart9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelToStart9.Location = New System.Drawing.Point(905, 509)
        Me.LabelToStart9.Name = "LabelToStart9"
        Me.LabelToStart9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelToStart9.Size = New System.Drawing.Size(62, 26)
        Me.LabelToStart9.TabIndex = 3107
        Me.LabelToStart9.Text = "To Start"
        Me.LabelToStart9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelToStart9.UseCompatibleTextRendering = True
        Me.LabelToStart9.Visible = False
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
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Lavender
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(61, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(144, 15)
        Me.Label9.TabIndex = 3355
        Me.Label9.Text = "LOSS RUN  (PRIMARY)"
        Me.ToolTip3.SetToolTip(Me.Label9, "LOSS PROGRESSION :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Consecutive hands that result    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in a decrease of Ba" & _
                "lance")
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Lavender
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(213, 106)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(146, 17)
        Me.Label10.TabIndex = 3356
        Me.Label10.Text = "GAIN RUN  (SECONDARY)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip3.SetToolTip(Me.Label10, "WIN PROGRESSION :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Consecutive hands that result    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in an increase of Ba" & _
                "lance")
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Lavender
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(62, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(132, 15)
        Me.Label5.TabIndex = 3470
        Me.Label5.Text = "GAIN RUN  (PRIMARY)"
        Me.ToolTip3.SetToolTip(Me.Label5, "WIN PROGRESSION :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Consecutive hands that result    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in an increase of Ba" & _
                "lance")
        Me.Label5.UseCompatibleTextRendering = True
        Me.Label5.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Lavender
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Location = New System.Drawing.Point(210, 106)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(149, 17)
        Me.Label16.TabIndex = 3471
        Me.Label16.Text = "LOSS RUN  (SECONDARY)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip3.SetToolTip(Me.Label16, "LOSS PROGRESSION :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Consecutive hands that result    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in a decrease of Ba" & _
                "lance")
        Me.Label16.UseCompatibleTextRendering = True
        Me.Label16.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Lavender
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(83, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(173, 17)
        Me.Label11.TabIndex = 3357
        Me.Label11.Text = "ON RETURN TO PRIMARY RUN"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Question1HelpPanel
        '
        Me.Question1HelpPanel.BackColor = System.Drawing.Color.OrangeRed
        Me.Question1HelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Question1HelpPanel.Controls.Add(Me.Question1Close)
        Me.Question1HelpPanel.Controls.Add(Me.Question1Help)
        Me.Question1HelpPanel.Location = New System.Drawing.Point(96, 308)
        Me.Question1HelpPanel.Name = "Question1HelpPanel"
        Me.Question1HelpPanel.Size = New System.Drawing.Size(361, 172)
        Me.Question1HelpPanel.TabIndex = 3236
        Me.Question1HelpPanel.Visible = False
        '
        'Question1Close
        '
        Me.Question1Close.AutoSize = True
        Me.Question1Close.BackColor = System.Drawing.Color.OldLace
        Me.Question1Close.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question1Close.ForeColor = System.Drawing.Color.Red
        Me.Question1Close.Location = New System.Drawing.Point(302, 144)
        Me.Question1Close.Name = "Question1Close"
        Me.Question1Close.Size = New System.Drawing.Size(42, 13)
        Me.Question1Close.TabIndex = 2729
        Me.Question1Close.Text = "Close"
        '
        'Question1Help
        '
        Me.Question1Help.BackColor = System.Drawing.Color.OldLace
        Me.Question1Help.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question1Help.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Question1Help.Location = New System.Drawing.Point(3, 3)
        Me.Question1Help.Name = "Question1Help"
        Me.Question1Help.Size = New System.Drawing.Size(352, 164)
        Me.Question1Help.TabIndex = 2726
        Me.Question1Help.Text = resources.GetString("Question1Help.Text")
        '
        'Question2Close
        '
        Me.Question2Close.AutoSize = True
        Me.Question2Close.BackColor = System.Drawing.Color.OldLace
        Me.Question2Close.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question2Close.ForeColor = System.Drawing.Color.Red
        Me.Question2Close.Location = New System.Drawing.Point(317, 82)
        Me.Question2Close.Name = "Question2Close"
        Me.Question2Close.Size = New System.Drawing.Size(42, 13)
        Me.Question2Close.TabIndex = 2729
        Me.Question2Close.Text = "Close"
        '
        'Question2Help
        '
        Me.Question2Help.BackColor = System.Drawing.Color.OldLace
        Me.Question2Help.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question2Help.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Question2Help.Location = New System.Drawing.Point(3, 3)
        Me.Question2Help.Name = "Question2Help"
        Me.Question2Help.Size = New System.Drawing.Size(366, 101)
        Me.Question2Help.TabIndex = 2726
        Me.Question2Help.Text = resources.GetString("Question2Help.Text")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Lavender
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(684, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 3238
        Me.Label4.Text = "or Gain"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Question2HelpPanel
        '
        Me.Question2HelpPanel.BackColor = System.Drawing.Color.OrangeRed
        Me.Question2HelpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Question2HelpPanel.Controls.Add(Me.Question2Close)
        Me.Question2HelpPanel.Controls.Add(Me.Question2Help)
        Me.Question2HelpPanel.Location = New System.Drawing.Point(577, 308)
        Me.Question2HelpPanel.Name = "Question2HelpPanel"
        Me.Question2HelpPanel.Size = New System.Drawing.Size(375, 109)
        Me.Question2HelpPanel.TabIndex = 3242
        Me.Question2HelpPanel.Visible = False
        '
        'ArrowUp191
        '
        Me.ArrowUp191.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp191.Location = New System.Drawing.Point(148, 535)
        Me.ArrowUp191.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp191.Name = "ArrowUp191"
        Me.ArrowUp191.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp191.TabIndex = 3145
        Me.ArrowUp191.Visible = False
        '
        'Arrow199
        '
        Me.Arrow199.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow199.Location = New System.Drawing.Point(892, 515)
        Me.Arrow199.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow199.Name = "Arrow199"
        Me.Arrow199.Size = New System.Drawing.Size(13, 13)
        Me.Arrow199.TabIndex = 3233
        Me.Arrow199.Visible = False
        '
        'Arrow198
        '
        Me.Arrow198.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow198.Location = New System.Drawing.Point(806, 515)
        Me.Arrow198.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow198.Name = "Arrow198"
        Me.Arrow198.Size = New System.Drawing.Size(13, 13)
        Me.Arrow198.TabIndex = 3232
        Me.Arrow198.Visible = False
        '
        'Arrow197
        '
        Me.Arrow197.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow197.Location = New System.Drawing.Point(720, 515)
        Me.Arrow197.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow197.Name = "Arrow197"
        Me.Arrow197.Size = New System.Drawing.Size(13, 13)
        Me.Arrow197.TabIndex = 3231
        Me.Arrow197.Visible = False
        '
        'Arrow196
        '
        Me.Arrow196.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow196.Location = New System.Drawing.Point(634, 515)
        Me.Arrow196.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow196.Name = "Arrow196"
        Me.Arrow196.Size = New System.Drawing.Size(13, 13)
        Me.Arrow196.TabIndex = 3230
        Me.Arrow196.Visible = False
        '
        'Arrow195
        '
        Me.Arrow195.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow195.Location = New System.Drawing.Point(548, 515)
        Me.Arrow195.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow195.Name = "Arrow195"
        Me.Arrow195.Size = New System.Drawing.Size(13, 13)
        Me.Arrow195.TabIndex = 3229
        Me.Arrow195.Visible = False
        '
        'Arrow194
        '
        Me.Arrow194.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow194.Location = New System.Drawing.Point(462, 515)
        Me.Arrow194.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow194.Name = "Arrow194"
        Me.Arrow194.Size = New System.Drawing.Size(13, 13)
        Me.Arrow194.TabIndex = 3228
        Me.Arrow194.Visible = False
        '
        'Arrow193
        '
        Me.Arrow193.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow193.Location = New System.Drawing.Point(377, 515)
        Me.Arrow193.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow193.Name = "Arrow193"
        Me.Arrow193.Size = New System.Drawing.Size(13, 13)
        Me.Arrow193.TabIndex = 3227
        Me.Arrow193.Visible = False
        '
        'Arrow192
        '
        Me.Arrow192.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow192.Location = New System.Drawing.Point(291, 515)
        Me.Arrow192.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow192.Name = "Arrow192"
        Me.Arrow192.Size = New System.Drawing.Size(13, 13)
        Me.Arrow192.TabIndex = 3226
        Me.Arrow192.Visible = False
        '
        'Arrow191
        '
        Me.Arrow191.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow191.Location = New System.Drawing.Point(205, 515)
        Me.Arrow191.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow191.Name = "Arrow191"
        Me.Arrow191.Size = New System.Drawing.Size(13, 13)
        Me.Arrow191.TabIndex = 3225
        Me.Arrow191.Visible = False
        '
        'Arrow189
        '
        Me.Arrow189.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow189.Location = New System.Drawing.Point(892, 468)
        Me.Arrow189.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow189.Name = "Arrow189"
        Me.Arrow189.Size = New System.Drawing.Size(13, 13)
        Me.Arrow189.TabIndex = 3224
        Me.Arrow189.Visible = False
        '
        'Arrow179
        '
        Me.Arrow179.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow179.Location = New System.Drawing.Point(892, 420)
        Me.Arrow179.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow179.Name = "Arrow179"
        Me.Arrow179.Size = New System.Drawing.Size(13, 13)
        Me.Arrow179.TabIndex = 3223
        Me.Arrow179.Visible = False
        '
        'Arrow188
        '
        Me.Arrow188.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow188.Location = New System.Drawing.Point(806, 468)
        Me.Arrow188.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow188.Name = "Arrow188"
        Me.Arrow188.Size = New System.Drawing.Size(13, 13)
        Me.Arrow188.TabIndex = 3222
        Me.Arrow188.Visible = False
        '
        'Arrow187
        '
        Me.Arrow187.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow187.Location = New System.Drawing.Point(720, 468)
        Me.Arrow187.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow187.Name = "Arrow187"
        Me.Arrow187.Size = New System.Drawing.Size(13, 13)
        Me.Arrow187.TabIndex = 3221
        Me.Arrow187.Visible = False
        '
        'Arrow186
        '
        Me.Arrow186.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow186.Location = New System.Drawing.Point(634, 468)
        Me.Arrow186.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow186.Name = "Arrow186"
        Me.Arrow186.Size = New System.Drawing.Size(13, 13)
        Me.Arrow186.TabIndex = 3220
        Me.Arrow186.Visible = False
        '
        'Arrow185
        '
        Me.Arrow185.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow185.Location = New System.Drawing.Point(548, 468)
        Me.Arrow185.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow185.Name = "Arrow185"
        Me.Arrow185.Size = New System.Drawing.Size(13, 13)
        Me.Arrow185.TabIndex = 3219
        Me.Arrow185.Visible = False
        '
        'Arrow184
        '
        Me.Arrow184.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow184.Location = New System.Drawing.Point(462, 468)
        Me.Arrow184.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow184.Name = "Arrow184"
        Me.Arrow184.Size = New System.Drawing.Size(13, 13)
        Me.Arrow184.TabIndex = 3218
        Me.Arrow184.Visible = False
        '
        'Arrow183
        '
        Me.Arrow183.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow183.Location = New System.Drawing.Point(377, 468)
        Me.Arrow183.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow183.Name = "Arrow183"
        Me.Arrow183.Size = New System.Drawing.Size(13, 13)
        Me.Arrow183.TabIndex = 3217
        Me.Arrow183.Visible = False
        '
        'Arrow182
        '
        Me.Arrow182.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow182.Location = New System.Drawing.Point(291, 468)
        Me.Arrow182.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow182.Name = "Arrow182"
        Me.Arrow182.Size = New System.Drawing.Size(13, 13)
        Me.Arrow182.TabIndex = 3216
        Me.Arrow182.Visible = False
        '
        'Arrow181
        '
        Me.Arrow181.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow181.Location = New System.Drawing.Point(205, 468)
        Me.Arrow181.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow181.Name = "Arrow181"
        Me.Arrow181.Size = New System.Drawing.Size(13, 13)
        Me.Arrow181.TabIndex = 3215
        Me.Arrow181.Visible = False
        '
        'Arrow178
        '
        Me.Arrow178.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow178.Location = New System.Drawing.Point(806, 420)
        Me.Arrow178.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow178.Name = "Arrow178"
        Me.Arrow178.Size = New System.Drawing.Size(13, 13)
        Me.Arrow178.TabIndex = 3214
        Me.Arrow178.Visible = False
        '
        'Arrow177
        '
        Me.Arrow177.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow177.Location = New System.Drawing.Point(720, 420)
        Me.Arrow177.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow177.Name = "Arrow177"
        Me.Arrow177.Size = New System.Drawing.Size(13, 13)
        Me.Arrow177.TabIndex = 3213
        Me.Arrow177.Visible = False
        '
        'Arrow176
        '
        Me.Arrow176.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow176.Location = New System.Drawing.Point(634, 420)
        Me.Arrow176.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow176.Name = "Arrow176"
        Me.Arrow176.Size = New System.Drawing.Size(13, 13)
        Me.Arrow176.TabIndex = 3212
        Me.Arrow176.Visible = False
        '
        'Arrow175
        '
        Me.Arrow175.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow175.Location = New System.Drawing.Point(548, 420)
        Me.Arrow175.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow175.Name = "Arrow175"
        Me.Arrow175.Size = New System.Drawing.Size(13, 13)
        Me.Arrow175.TabIndex = 3211
        Me.Arrow175.Visible = False
        '
        'Arrow174
        '
        Me.Arrow174.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow174.Location = New System.Drawing.Point(462, 420)
        Me.Arrow174.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow174.Name = "Arrow174"
        Me.Arrow174.Size = New System.Drawing.Size(13, 13)
        Me.Arrow174.TabIndex = 3210
        Me.Arrow174.Visible = False
        '
        'Arrow173
        '
        Me.Arrow173.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow173.Location = New System.Drawing.Point(377, 420)
        Me.Arrow173.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow173.Name = "Arrow173"
        Me.Arrow173.Size = New System.Drawing.Size(13, 13)
        Me.Arrow173.TabIndex = 3209
        Me.Arrow173.Visible = False
        '
        'Arrow172
        '
        Me.Arrow172.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow172.Location = New System.Drawing.Point(291, 420)
        Me.Arrow172.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow172.Name = "Arrow172"
        Me.Arrow172.Size = New System.Drawing.Size(13, 13)
        Me.Arrow172.TabIndex = 3208
        Me.Arrow172.Visible = False
        '
        'Arrow171
        '
        Me.Arrow171.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow171.Location = New System.Drawing.Point(205, 420)
        Me.Arrow171.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow171.Name = "Arrow171"
        Me.Arrow171.Size = New System.Drawing.Size(13, 13)
        Me.Arrow171.TabIndex = 3207
        Me.Arrow171.Visible = False
        '
        'Arrow169
        '
        Me.Arrow169.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow169.Location = New System.Drawing.Point(892, 371)
        Me.Arrow169.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow169.Name = "Arrow169"
        Me.Arrow169.Size = New System.Drawing.Size(13, 13)
        Me.Arrow169.TabIndex = 3206
        Me.Arrow169.Visible = False
        '
        'Arrow159
        '
        Me.Arrow159.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow159.Location = New System.Drawing.Point(892, 323)
        Me.Arrow159.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow159.Name = "Arrow159"
        Me.Arrow159.Size = New System.Drawing.Size(13, 13)
        Me.Arrow159.TabIndex = 3205
        Me.Arrow159.Visible = False
        '
        'Arrow168
        '
        Me.Arrow168.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow168.Location = New System.Drawing.Point(806, 371)
        Me.Arrow168.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow168.Name = "Arrow168"
        Me.Arrow168.Size = New System.Drawing.Size(13, 13)
        Me.Arrow168.TabIndex = 3204
        Me.Arrow168.Visible = False
        '
        'Arrow167
        '
        Me.Arrow167.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow167.Location = New System.Drawing.Point(720, 371)
        Me.Arrow167.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow167.Name = "Arrow167"
        Me.Arrow167.Size = New System.Drawing.Size(13, 13)
        Me.Arrow167.TabIndex = 3203
        Me.Arrow167.Visible = False
        '
        'Arrow166
        '
        Me.Arrow166.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow166.Location = New System.Drawing.Point(634, 371)
        Me.Arrow166.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow166.Name = "Arrow166"
        Me.Arrow166.Size = New System.Drawing.Size(13, 13)
        Me.Arrow166.TabIndex = 3202
        Me.Arrow166.Visible = False
        '
        'Arrow165
        '
        Me.Arrow165.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow165.Location = New System.Drawing.Point(548, 371)
        Me.Arrow165.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow165.Name = "Arrow165"
        Me.Arrow165.Size = New System.Drawing.Size(13, 13)
        Me.Arrow165.TabIndex = 3201
        Me.Arrow165.Visible = False
        '
        'Arrow164
        '
        Me.Arrow164.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow164.Location = New System.Drawing.Point(462, 371)
        Me.Arrow164.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow164.Name = "Arrow164"
        Me.Arrow164.Size = New System.Drawing.Size(13, 13)
        Me.Arrow164.TabIndex = 3200
        Me.Arrow164.Visible = False
        '
        'Arrow163
        '
        Me.Arrow163.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow163.Location = New System.Drawing.Point(377, 371)
        Me.Arrow163.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow163.Name = "Arrow163"
        Me.Arrow163.Size = New System.Drawing.Size(13, 13)
        Me.Arrow163.TabIndex = 3199
        Me.Arrow163.Visible = False
        '
        'Arrow162
        '
        Me.Arrow162.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow162.Location = New System.Drawing.Point(291, 371)
        Me.Arrow162.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow162.Name = "Arrow162"
        Me.Arrow162.Size = New System.Drawing.Size(13, 13)
        Me.Arrow162.TabIndex = 3198
        Me.Arrow162.Visible = False
        '
        'Arrow161
        '
        Me.Arrow161.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow161.Location = New System.Drawing.Point(205, 371)
        Me.Arrow161.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow161.Name = "Arrow161"
        Me.Arrow161.Size = New System.Drawing.Size(13, 13)
        Me.Arrow161.TabIndex = 3197
        Me.Arrow161.Visible = False
        '
        'Arrow158
        '
        Me.Arrow158.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow158.Location = New System.Drawing.Point(806, 323)
        Me.Arrow158.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow158.Name = "Arrow158"
        Me.Arrow158.Size = New System.Drawing.Size(13, 13)
        Me.Arrow158.TabIndex = 3196
        Me.Arrow158.Visible = False
        '
        'Arrow157
        '
        Me.Arrow157.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow157.Location = New System.Drawing.Point(720, 323)
        Me.Arrow157.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow157.Name = "Arrow157"
        Me.Arrow157.Size = New System.Drawing.Size(13, 13)
        Me.Arrow157.TabIndex = 3195
        Me.Arrow157.Visible = False
        '
        'Arrow156
        '
        Me.Arrow156.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow156.Location = New System.Drawing.Point(634, 323)
        Me.Arrow156.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow156.Name = "Arrow156"
        Me.Arrow156.Size = New System.Drawing.Size(13, 13)
        Me.Arrow156.TabIndex = 3194
        Me.Arrow156.Visible = False
        '
        'Arrow155
        '
        Me.Arrow155.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow155.Location = New System.Drawing.Point(548, 323)
        Me.Arrow155.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow155.Name = "Arrow155"
        Me.Arrow155.Size = New System.Drawing.Size(13, 13)
        Me.Arrow155.TabIndex = 3193
        Me.Arrow155.Visible = False
        '
        'Arrow154
        '
        Me.Arrow154.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow154.Location = New System.Drawing.Point(462, 323)
        Me.Arrow154.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow154.Name = "Arrow154"
        Me.Arrow154.Size = New System.Drawing.Size(13, 13)
        Me.Arrow154.TabIndex = 3192
        Me.Arrow154.Visible = False
        '
        'Arrow153
        '
        Me.Arrow153.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow153.Location = New System.Drawing.Point(377, 323)
        Me.Arrow153.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow153.Name = "Arrow153"
        Me.Arrow153.Size = New System.Drawing.Size(13, 13)
        Me.Arrow153.TabIndex = 3191
        Me.Arrow153.Visible = False
        '
        'Arrow152
        '
        Me.Arrow152.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow152.Location = New System.Drawing.Point(291, 323)
        Me.Arrow152.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow152.Name = "Arrow152"
        Me.Arrow152.Size = New System.Drawing.Size(13, 13)
        Me.Arrow152.TabIndex = 3190
        Me.Arrow152.Visible = False
        '
        'Arrow151
        '
        Me.Arrow151.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow151.Location = New System.Drawing.Point(205, 323)
        Me.Arrow151.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow151.Name = "Arrow151"
        Me.Arrow151.Size = New System.Drawing.Size(13, 13)
    End Sub

End Class
