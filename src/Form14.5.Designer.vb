Partial Class Form14
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.PCTotalLoss10.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss10.Name = "PCTotalLoss10"
        Me.PCTotalLoss10.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss10.TabIndex = 89
        Me.PCTotalLoss10.Text = "0.00"
        Me.PCTotalLoss10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss9
        '
        Me.PCTotalLoss9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss9.Location = New System.Drawing.Point(429, 129)
        Me.PCTotalLoss9.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss9.Name = "PCTotalLoss9"
        Me.PCTotalLoss9.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss9.TabIndex = 88
        Me.PCTotalLoss9.Text = "0.00"
        Me.PCTotalLoss9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss8
        '
        Me.PCTotalLoss8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss8.Location = New System.Drawing.Point(429, 114)
        Me.PCTotalLoss8.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss8.Name = "PCTotalLoss8"
        Me.PCTotalLoss8.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss8.TabIndex = 87
        Me.PCTotalLoss8.Text = "0.00"
        Me.PCTotalLoss8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss7
        '
        Me.PCTotalLoss7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss7.Location = New System.Drawing.Point(429, 98)
        Me.PCTotalLoss7.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss7.Name = "PCTotalLoss7"
        Me.PCTotalLoss7.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss7.TabIndex = 86
        Me.PCTotalLoss7.Text = "0.00"
        Me.PCTotalLoss7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss6
        '
        Me.PCTotalLoss6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss6.Location = New System.Drawing.Point(429, 82)
        Me.PCTotalLoss6.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss6.Name = "PCTotalLoss6"
        Me.PCTotalLoss6.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss6.TabIndex = 85
        Me.PCTotalLoss6.Text = "0.00"
        Me.PCTotalLoss6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss5
        '
        Me.PCTotalLoss5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss5.Location = New System.Drawing.Point(429, 66)
        Me.PCTotalLoss5.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss5.Name = "PCTotalLoss5"
        Me.PCTotalLoss5.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss5.TabIndex = 84
        Me.PCTotalLoss5.Text = "0.00"
        Me.PCTotalLoss5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss4
        '
        Me.PCTotalLoss4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss4.Location = New System.Drawing.Point(429, 50)
        Me.PCTotalLoss4.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss4.Name = "PCTotalLoss4"
        Me.PCTotalLoss4.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss4.TabIndex = 83
        Me.PCTotalLoss4.Text = "0.00"
        Me.PCTotalLoss4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss3
        '
        Me.PCTotalLoss3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss3.Location = New System.Drawing.Point(429, 34)
        Me.PCTotalLoss3.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss3.Name = "PCTotalLoss3"
        Me.PCTotalLoss3.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss3.TabIndex = 82
        Me.PCTotalLoss3.Text = "0.00"
        Me.PCTotalLoss3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss2
        '
        Me.PCTotalLoss2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss2.Location = New System.Drawing.Point(429, 18)
        Me.PCTotalLoss2.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss2.Name = "PCTotalLoss2"
        Me.PCTotalLoss2.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss2.TabIndex = 81
        Me.PCTotalLoss2.Text = "0.00"
        Me.PCTotalLoss2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss1
        '
        Me.PCTotalLoss1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss1.Location = New System.Drawing.Point(429, 2)
        Me.PCTotalLoss1.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss1.Name = "PCTotalLoss1"
        Me.PCTotalLoss1.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss1.TabIndex = 80
        Me.PCTotalLoss1.Text = "0.00"
        Me.PCTotalLoss1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss20
        '
        Me.LabelLoss20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss20.Location = New System.Drawing.Point(330, 305)
        Me.LabelLoss20.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss20.Name = "LabelLoss20"
        Me.LabelLoss20.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss20.TabIndex = 79
        Me.LabelLoss20.Text = "0.00"
        Me.LabelLoss20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss19
        '
        Me.LabelLoss19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss19.Location = New System.Drawing.Point(330, 289)
        Me.LabelLoss19.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss19.Name = "LabelLoss19"
        Me.LabelLoss19.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss19.TabIndex = 78
        Me.LabelLoss19.Text = "0.00"
        Me.LabelLoss19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss18
        '
        Me.LabelLoss18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss18.Location = New System.Drawing.Point(330, 273)
        Me.LabelLoss18.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss18.Name = "LabelLoss18"
        Me.LabelLoss18.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss18.TabIndex = 77
        Me.LabelLoss18.Text = "0.00"
        Me.LabelLoss18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss17
        '
        Me.LabelLoss17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss17.Location = New System.Drawing.Point(330, 257)
        Me.LabelLoss17.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss17.Name = "LabelLoss17"
        Me.LabelLoss17.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss17.TabIndex = 76
        Me.LabelLoss17.Text = "0.00"
        Me.LabelLoss17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss16
        '
        Me.LabelLoss16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss16.Location = New System.Drawing.Point(330, 241)
        Me.LabelLoss16.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss16.Name = "LabelLoss16"
        Me.LabelLoss16.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss16.TabIndex = 75
        Me.LabelLoss16.Text = "0.00"
        Me.LabelLoss16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss15
        '
        Me.LabelLoss15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss15.Location = New System.Drawing.Point(330, 225)
        Me.LabelLoss15.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss15.Name = "LabelLoss15"
        Me.LabelLoss15.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss15.TabIndex = 74
        Me.LabelLoss15.Text = "0.00"
        Me.LabelLoss15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss14
        '
        Me.LabelLoss14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss14.Location = New System.Drawing.Point(330, 209)
        Me.LabelLoss14.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss14.Name = "LabelLoss14"
        Me.LabelLoss14.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss14.TabIndex = 73
        Me.LabelLoss14.Text = "0.00"
        Me.LabelLoss14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss13
        '
        Me.LabelLoss13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss13.Location = New System.Drawing.Point(330, 193)
        Me.LabelLoss13.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss13.Name = "LabelLoss13"
        Me.LabelLoss13.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss13.TabIndex = 72
        Me.LabelLoss13.Text = "0.00"
        Me.LabelLoss13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss12
        '
        Me.LabelLoss12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss12.Location = New System.Drawing.Point(330, 177)
        Me.LabelLoss12.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss12.Name = "LabelLoss12"
        Me.LabelLoss12.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss12.TabIndex = 71
        Me.LabelLoss12.Text = "0.00"
        Me.LabelLoss12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss11
        '
        Me.LabelLoss11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss11.Location = New System.Drawing.Point(330, 161)
        Me.LabelLoss11.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss11.Name = "LabelLoss11"
        Me.LabelLoss11.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss11.TabIndex = 70
        Me.LabelLoss11.Text = "0.00"
        Me.LabelLoss11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss10
        '
        Me.LabelLoss10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss10.Location = New System.Drawing.Point(330, 145)
        Me.LabelLoss10.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss10.Name = "LabelLoss10"
        Me.LabelLoss10.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss10.TabIndex = 69
        Me.LabelLoss10.Text = "0.00"
        Me.LabelLoss10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss9
        '
        Me.LabelLoss9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss9.Location = New System.Drawing.Point(330, 129)
        Me.LabelLoss9.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss9.Name = "LabelLoss9"
        Me.LabelLoss9.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss9.TabIndex = 68
        Me.LabelLoss9.Text = "0.00"
        Me.LabelLoss9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss8
        '
        Me.LabelLoss8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss8.Location = New System.Drawing.Point(330, 114)
        Me.LabelLoss8.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss8.Name = "LabelLoss8"
        Me.LabelLoss8.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss8.TabIndex = 67
        Me.LabelLoss8.Text = "0.00"
        Me.LabelLoss8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss7
        '
        Me.LabelLoss7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss7.Location = New System.Drawing.Point(330, 98)
        Me.LabelLoss7.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss7.Name = "LabelLoss7"
        Me.LabelLoss7.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss7.TabIndex = 66
        Me.LabelLoss7.Text = "0.00"
        Me.LabelLoss7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss6
        '
        Me.LabelLoss6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss6.Location = New System.Drawing.Point(330, 82)
        Me.LabelLoss6.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss6.Name = "LabelLoss6"
        Me.LabelLoss6.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss6.TabIndex = 65
        Me.LabelLoss6.Text = "0.00"
        Me.LabelLoss6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss5
        '
        Me.LabelLoss5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss5.Location = New System.Drawing.Point(330, 66)
        Me.LabelLoss5.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss5.Name = "LabelLoss5"
        Me.LabelLoss5.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss5.TabIndex = 64
        Me.LabelLoss5.Text = "0.00"
        Me.LabelLoss5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss4
        '
        Me.LabelLoss4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss4.Location = New System.Drawing.Point(330, 50)
        Me.LabelLoss4.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss4.Name = "LabelLoss4"
        Me.LabelLoss4.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss4.TabIndex = 63
        Me.LabelLoss4.Text = "0.00"
        Me.LabelLoss4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss3
        '
        Me.LabelLoss3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss3.Location = New System.Drawing.Point(330, 34)
        Me.LabelLoss3.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss3.Name = "LabelLoss3"
        Me.LabelLoss3.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss3.TabIndex = 62
        Me.LabelLoss3.Text = "0.00"
        Me.LabelLoss3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss2
        '
        Me.LabelLoss2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss2.Location = New System.Drawing.Point(330, 18)
        Me.LabelLoss2.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss2.Name = "LabelLoss2"
        Me.LabelLoss2.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss2.TabIndex = 61
        Me.LabelLoss2.Text = "0.00"
        Me.LabelLoss2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoss1
        '
        Me.LabelLoss1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoss1.Location = New System.Drawing.Point(330, 2)
        Me.LabelLoss1.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelLoss1.Name = "LabelLoss1"
        Me.LabelLoss1.Size = New System.Drawing.Size(79, 14)
        Me.LabelLoss1.TabIndex = 60
        Me.LabelLoss1.Text = "0.00"
        Me.LabelLoss1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain20
        '
        Me.PCTotalGain20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain20.Location = New System.Drawing.Point(206, 305)
        Me.PCTotalGain20.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain20.Name = "PCTotalGain20"
        Me.PCTotalGain20.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain20.TabIndex = 59
        Me.PCTotalGain20.Text = "0.00"
        Me.PCTotalGain20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain19
        '
        Me.PCTotalGain19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain19.Location = New System.Drawing.Point(206, 289)
        Me.PCTotalGain19.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain19.Name = "PCTotalGain19"
        Me.PCTotalGain19.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain19.TabIndex = 58
        Me.PCTotalGain19.Text = "0.00"
        Me.PCTotalGain19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain18
        '
        Me.PCTotalGain18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain18.Location = New System.Drawing.Point(206, 273)
        Me.PCTotalGain18.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain18.Name = "PCTotalGain18"
        Me.PCTotalGain18.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain18.TabIndex = 57
        Me.PCTotalGain18.Text = "0.00"
        Me.PCTotalGain18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain17
        '
        Me.PCTotalGain17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain17.Location = New System.Drawing.Point(206, 257)
        Me.PCTotalGain17.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain17.Name = "PCTotalGain17"
        Me.PCTotalGain17.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain17.TabIndex = 56
        Me.PCTotalGain17.Text = "0.00"
        Me.PCTotalGain17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain16
        '
        Me.PCTotalGain16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain16.Location = New System.Drawing.Point(206, 241)
        Me.PCTotalGain16.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain16.Name = "PCTotalGain16"
        Me.PCTotalGain16.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain16.TabIndex = 55
        Me.PCTotalGain16.Text = "0.00"
        Me.PCTotalGain16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain15
        '
        Me.PCTotalGain15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain15.Location = New System.Drawing.Point(206, 225)
        Me.PCTotalGain15.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain15.Name = "PCTotalGain15"
        Me.PCTotalGain15.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain15.TabIndex = 54
        Me.PCTotalGain15.Text = "0.00"
        Me.PCTotalGain15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain14
        '
        Me.PCTotalGain14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain14.Location = New System.Drawing.Point(206, 209)
        Me.PCTotalGain14.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain14.Name = "PCTotalGain14"
        Me.PCTotalGain14.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain14.TabIndex = 53
        Me.PCTotalGain14.Text = "0.00"
        Me.PCTotalGain14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain13
        '
        Me.PCTotalGain13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain13.Location = New System.Drawing.Point(206, 193)
        Me.PCTotalGain13.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain13.Name = "PCTotalGain13"
        Me.PCTotalGain13.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain13.TabIndex = 52
        Me.PCTotalGain13.Text = "0.00"
        Me.PCTotalGain13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain12
        '
        Me.PCTotalGain12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain12.Location = New System.Drawing.Point(206, 177)
        Me.PCTotalGain12.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain12.Name = "PCTotalGain12"
        Me.PCTotalGain12.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain12.TabIndex = 51
        Me.PCTotalGain12.Text = "0.00"
        Me.PCTotalGain12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain11
        '
        Me.PCTotalGain11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain11.Location = New System.Drawing.Point(206, 161)
        Me.PCTotalGain11.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain11.Name = "PCTotalGain11"
        Me.PCTotalGain11.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain11.TabIndex = 50
        Me.PCTotalGain11.Text = "0.00"
        Me.PCTotalGain11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain10
        '
        Me.PCTotalGain10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain10.Location = New System.Drawing.Point(206, 145)
        Me.PCTotalGain10.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain10.Name = "PCTotalGain10"
        Me.PCTotalGain10.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain10.TabIndex = 49
        Me.PCTotalGain10.Text = "0.00"
        Me.PCTotalGain10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain9
        '
        Me.PCTotalGain9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain9.Location = New System.Drawing.Point(206, 129)
        Me.PCTotalGain9.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain9.Name = "PCTotalGain9"
        Me.PCTotalGain9.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain9.TabIndex = 48
        Me.PCTotalGain9.Text = "0.00"
        Me.PCTotalGain9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain8
        '
        Me.PCTotalGain8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain8.Location = New System.Drawing.Point(206, 114)
        Me.PCTotalGain8.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain8.Name = "PCTotalGain8"
        Me.PCTotalGain8.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain8.TabIndex = 47
        Me.PCTotalGain8.Text = "0.00"
        Me.PCTotalGain8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain7
        '
        Me.PCTotalGain7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain7.Location = New System.Drawing.Point(206, 98)
        Me.PCTotalGain7.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain7.Name = "PCTotalGain7"
        Me.PCTotalGain7.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain7.TabIndex = 46
        Me.PCTotalGain7.Text = "0.00"
        Me.PCTotalGain7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain6
        '
        Me.PCTotalGain6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain6.Location = New System.Drawing.Point(206, 82)
        Me.PCTotalGain6.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain6.Name = "PCTotalGain6"
        Me.PCTotalGain6.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain6.TabIndex = 45
        Me.PCTotalGain6.Text = "0.00"
        Me.PCTotalGain6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain5
        '
        Me.PCTotalGain5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain5.Location = New System.Drawing.Point(206, 66)
        Me.PCTotalGain5.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain5.Name = "PCTotalGain5"
        Me.PCTotalGain5.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain5.TabIndex = 44
        Me.PCTotalGain5.Text = "0.00"
        Me.PCTotalGain5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain4
        '
        Me.PCTotalGain4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain4.Location = New System.Drawing.Point(206, 50)
        Me.PCTotalGain4.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain4.Name = "PCTotalGain4"
        Me.PCTotalGain4.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain4.TabIndex = 43
        Me.PCTotalGain4.Text = "0.00"
        Me.PCTotalGain4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain3
        '
        Me.PCTotalGain3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain3.Location = New System.Drawing.Point(206, 34)
        Me.PCTotalGain3.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain3.Name = "PCTotalGain3"
        Me.PCTotalGain3.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain3.TabIndex = 42
        Me.PCTotalGain3.Text = "0.00"
        Me.PCTotalGain3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain2
        '
        Me.PCTotalGain2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain2.Location = New System.Drawing.Point(206, 18)
        Me.PCTotalGain2.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain2.Name = "PCTotalGain2"
        Me.PCTotalGain2.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain2.TabIndex = 41
        Me.PCTotalGain2.Text = "0.00"
        Me.PCTotalGain2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalGain1
        '
        Me.PCTotalGain1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalGain1.Location = New System.Drawing.Point(206, 2)
        Me.PCTotalGain1.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalGain1.Name = "PCTotalGain1"
        Me.PCTotalGain1.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalGain1.TabIndex = 40
        Me.PCTotalGain1.Text = "0.00"
        Me.PCTotalGain1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain20
        '
        Me.LabelGain20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain20.Location = New System.Drawing.Point(113, 305)
        Me.LabelGain20.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain20.Name = "LabelGain20"
        Me.LabelGain20.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain20.TabIndex = 39
        Me.LabelGain20.Text = "0.00"
        Me.LabelGain20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain19
        '
        Me.LabelGain19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain19.Location = New System.Drawing.Point(113, 289)
        Me.LabelGain19.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain19.Name = "LabelGain19"
        Me.LabelGain19.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain19.TabIndex = 38
        Me.LabelGain19.Text = "0.00"
        Me.LabelGain19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain18
        '
        Me.LabelGain18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain18.Location = New System.Drawing.Point(113, 273)
        Me.LabelGain18.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain18.Name = "LabelGain18"
        Me.LabelGain18.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain18.TabIndex = 37
        Me.LabelGain18.Text = "0.00"
        Me.LabelGain18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain17
        '
        Me.LabelGain17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain17.Location = New System.Drawing.Point(113, 257)
        Me.LabelGain17.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain17.Name = "LabelGain17"
        Me.LabelGain17.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain17.TabIndex = 36
        Me.LabelGain17.Text = "0.00"
        Me.LabelGain17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain16
        '
        Me.LabelGain16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain16.Location = New System.Drawing.Point(113, 241)
        Me.LabelGain16.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain16.Name = "LabelGain16"
        Me.LabelGain16.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain16.TabIndex = 35
        Me.LabelGain16.Text = "0.00"
        Me.LabelGain16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain15
        '
        Me.LabelGain15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain15.Location = New System.Drawing.Point(113, 225)
        Me.LabelGain15.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain15.Name = "LabelGain15"
        Me.LabelGain15.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain15.TabIndex = 34
        Me.LabelGain15.Text = "0.00"
        Me.LabelGain15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain14
        '
        Me.LabelGain14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain14.Location = New System.Drawing.Point(113, 209)
        Me.LabelGain14.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain14.Name = "LabelGain14"
        Me.LabelGain14.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain14.TabIndex = 33
        Me.LabelGain14.Text = "0.00"
        Me.LabelGain14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain13
        '
        Me.LabelGain13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain13.Location = New System.Drawing.Point(113, 193)
        Me.LabelGain13.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain13.Name = "LabelGain13"
        Me.LabelGain13.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain13.TabIndex = 32
        Me.LabelGain13.Text = "0.00"
        Me.LabelGain13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain12
        '
        Me.LabelGain12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain12.Location = New System.Drawing.Point(113, 177)
        Me.LabelGain12.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain12.Name = "LabelGain12"
        Me.LabelGain12.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain12.TabIndex = 31
        Me.LabelGain12.Text = "0.00"
        Me.LabelGain12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain11
        '
        Me.LabelGain11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain11.Location = New System.Drawing.Point(113, 161)
        Me.LabelGain11.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain11.Name = "LabelGain11"
        Me.LabelGain11.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain11.TabIndex = 30
        Me.LabelGain11.Text = "0.00"
        Me.LabelGain11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain10
        '
        Me.LabelGain10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain10.Location = New System.Drawing.Point(113, 145)
        Me.LabelGain10.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain10.Name = "LabelGain10"
        Me.LabelGain10.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain10.TabIndex = 29
        Me.LabelGain10.Text = "0.00"
        Me.LabelGain10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain9
        '
        Me.LabelGain9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain9.Location = New System.Drawing.Point(113, 129)
        Me.LabelGain9.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain9.Name = "LabelGain9"
        Me.LabelGain9.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain9.TabIndex = 28
        Me.LabelGain9.Text = "0.00"
        Me.LabelGain9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain8
        '
        Me.LabelGain8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain8.Location = New System.Drawing.Point(113, 114)
        Me.LabelGain8.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain8.Name = "LabelGain8"
        Me.LabelGain8.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain8.TabIndex = 27
        Me.LabelGain8.Text = "0.00"
        Me.LabelGain8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain7
        '
        Me.LabelGain7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain7.Location = New System.Drawing.Point(113, 98)
        Me.LabelGain7.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain7.Name = "LabelGain7"
        Me.LabelGain7.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain7.TabIndex = 26
        Me.LabelGain7.Text = "0.00"
        Me.LabelGain7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain6
        '
        Me.LabelGain6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain6.Location = New System.Drawing.Point(113, 82)
        Me.LabelGain6.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain6.Name = "LabelGain6"
        Me.LabelGain6.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain6.TabIndex = 25
        Me.LabelGain6.Text = "0.00"
        Me.LabelGain6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain5
        '
        Me.LabelGain5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain5.Location = New System.Drawing.Point(113, 66)
        Me.LabelGain5.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain5.Name = "LabelGain5"
        Me.LabelGain5.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain5.TabIndex = 24
        Me.LabelGain5.Text = "0.00"
        Me.LabelGain5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain4
        '
        Me.LabelGain4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain4.Location = New System.Drawing.Point(113, 50)
        Me.LabelGain4.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain4.Name = "LabelGain4"
        Me.LabelGain4.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain4.TabIndex = 23
        Me.LabelGain4.Text = "0.00"
        Me.LabelGain4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain3
        '
        Me.LabelGain3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain3.Location = New System.Drawing.Point(113, 34)
        Me.LabelGain3.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain3.Name = "LabelGain3"
        Me.LabelGain3.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain3.TabIndex = 22
        Me.LabelGain3.Text = "0.00"
        Me.LabelGain3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain2
        '
        Me.LabelGain2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain2.Location = New System.Drawing.Point(113, 18)
        Me.LabelGain2.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain2.Name = "LabelGain2"
        Me.LabelGain2.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain2.TabIndex = 21
        Me.LabelGain2.Text = "0.00"
        Me.LabelGain2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain1
        '
        Me.LabelGain1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGain1.Location = New System.Drawing.Point(113, 2)
        Me.LabelGain1.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LabelGain1.Name = "LabelGain1"
        Me.LabelGain1.Size = New System.Drawing.Size(79, 14)
        Me.LabelGain1.TabIndex = 20
        Me.LabelGain1.Text = "0.00"
        Me.LabelGain1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RunLabel20
        '
        Me.RunLabel20.AutoSize = True
        Me.RunLabel20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel20.Location = New System.Drawing.Point(5, 305)
        Me.RunLabel20.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel20.Name = "RunLabel20"
        Me.RunLabel20.Size = New System.Drawing.Size(25, 14)
        Me.RunLabel20.TabIndex = 19
        Me.RunLabel20.Text = ">19"
        '
        'RunLabel19
        '
        Me.RunLabel19.AutoSize = True
        Me.RunLabel19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel19.Location = New System.Drawing.Point(10, 289)
        Me.RunLabel19.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel19.Name = "RunLabel19"
        Me.RunLabel19.Size = New System.Drawing.Size(19, 14)
        Me.RunLabel19.TabIndex = 18
        Me.RunLabel19.Text = "19"
        '
        'RunLabel18
        '
        Me.RunLabel18.AutoSize = True
        Me.RunLabel18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel18.Location = New System.Drawing.Point(10, 273)
        Me.RunLabel18.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel18.Name = "RunLabel18"
        Me.RunLabel18.Size = New System.Drawing.Size(19, 14)
        Me.RunLabel18.TabIndex = 17
        Me.RunLabel18.Text = "18"
        '
        'RunLabel17
        '
        Me.RunLabel17.AutoSize = True
        Me.RunLabel17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel17.Location = New System.Drawing.Point(10, 257)
        Me.RunLabel17.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel17.Name = "RunLabel17"
        Me.RunLabel17.Size = New System.Drawing.Size(19, 14)
        Me.RunLabel17.TabIndex = 16
        Me.RunLabel17.Text = "17"
        '
        'RunLabel16
        '
        Me.RunLabel16.AutoSize = True
        Me.RunLabel16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel16.Location = New System.Drawing.Point(10, 241)
        Me.RunLabel16.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel16.Name = "RunLabel16"
        Me.RunLabel16.Size = New System.Drawing.Size(19, 14)
        Me.RunLabel16.TabIndex = 15
        Me.RunLabel16.Text = "16"
        '
        'RunLabel15
        '
        Me.RunLabel15.AutoSize = True
        Me.RunLabel15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel15.Location = New System.Drawing.Point(10, 225)
        Me.RunLabel15.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel15.Name = "RunLabel15"
        Me.RunLabel15.Size = New System.Drawing.Size(19, 14)
        Me.RunLabel15.TabIndex = 14
        Me.RunLabel15.Text = "15"
        '
        'RunLabel14
        '
        Me.RunLabel14.AutoSize = True
        Me.RunLabel14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel14.Location = New System.Drawing.Point(10, 209)
        Me.RunLabel14.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel14.Name = "RunLabel14"
        Me.RunLabel14.Size = New System.Drawing.Size(19, 14)
        Me.RunLabel14.TabIndex = 13
        Me.RunLabel14.Text = "14"
        '
        'RunLabel13
        '
        Me.RunLabel13.AutoSize = True
        Me.RunLabel13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel13.Location = New System.Drawing.Point(10, 193)
        Me.RunLabel13.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel13.Name = "RunLabel13"
        Me.RunLabel13.Size = New System.Drawing.Size(19, 14)
        Me.RunLabel13.TabIndex = 12
        Me.RunLabel13.Text = "13"
        '
        'RunLabel12
        '
        Me.RunLabel12.AutoSize = True
        Me.RunLabel12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel12.Location = New System.Drawing.Point(10, 177)
        Me.RunLabel12.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel12.Name = "RunLabel12"
        Me.RunLabel12.Size = New System.Drawing.Size(19, 14)
        Me.RunLabel12.TabIndex = 11
        Me.RunLabel12.Text = "12"
        '
        'RunLabel11
        '
        Me.RunLabel11.AutoSize = True
        Me.RunLabel11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel11.Location = New System.Drawing.Point(10, 161)
        Me.RunLabel11.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel11.Name = "RunLabel11"
        Me.RunLabel11.Size = New System.Drawing.Size(18, 14)
        Me.RunLabel11.TabIndex = 10
        Me.RunLabel11.Text = "11"
        '
        'RunLabel10
        '
        Me.RunLabel10.AutoSize = True
        Me.RunLabel10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel10.Location = New System.Drawing.Point(10, 145)
        Me.RunLabel10.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel10.Name = "RunLabel10"
        Me.RunLabel10.Size = New System.Drawing.Size(19, 14)
        Me.RunLabel10.TabIndex = 9
        Me.RunLabel10.Text = "10"
        '
        'RunLabel9
        '
        Me.RunLabel9.AutoSize = True
        Me.RunLabel9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel9.Location = New System.Drawing.Point(13, 129)
        Me.RunLabel9.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel9.Name = "RunLabel9"
        Me.RunLabel9.Size = New System.Drawing.Size(13, 14)
        Me.RunLabel9.TabIndex = 8
        Me.RunLabel9.Text = "9"
        '
        'RunLabel8
        '
        Me.RunLabel8.AutoSize = True
        Me.RunLabel8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunLabel8.Location = New System.Drawing.Point(13, 114)
        Me.RunLabel8.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RunLabel8.Name = "RunLabel8"
        Me.RunLabel8.Size = New System.Drawing.Size(13, 14)
        Me.RunLabel8.TabIndex = 7
        Me.RunLabel8.Text = "8"
        '
        'RunLabel7
        '
        Me.RunLabel7.AutoSize = True
    End Sub

End Class
