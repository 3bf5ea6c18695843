Partial Class Form14
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'LabelAvgInitialBetDealtHand
        '
        Me.LabelAvgInitialBetDealtHand.BackColor = System.Drawing.Color.White
        Me.LabelAvgInitialBetDealtHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAvgInitialBetDealtHand.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelAvgInitialBetDealtHand.Location = New System.Drawing.Point(310, 100)
        Me.LabelAvgInitialBetDealtHand.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.LabelAvgInitialBetDealtHand.Name = "LabelAvgInitialBetDealtHand"
        Me.LabelAvgInitialBetDealtHand.Size = New System.Drawing.Size(173, 17)
        Me.LabelAvgInitialBetDealtHand.TabIndex = 383
        Me.LabelAvgInitialBetDealtHand.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelAvgInitialBetDealtHand.UseCompatibleTextRendering = True
        '
        'LabelAvgNetAvgInitialBet
        '
        Me.LabelAvgNetAvgInitialBet.BackColor = System.Drawing.Color.White
        Me.LabelAvgNetAvgInitialBet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAvgNetAvgInitialBet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelAvgNetAvgInitialBet.Location = New System.Drawing.Point(392, 157)
        Me.LabelAvgNetAvgInitialBet.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.LabelAvgNetAvgInitialBet.Name = "LabelAvgNetAvgInitialBet"
        Me.LabelAvgNetAvgInitialBet.Size = New System.Drawing.Size(91, 17)
        Me.LabelAvgNetAvgInitialBet.TabIndex = 381
        Me.LabelAvgNetAvgInitialBet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelAvgNetAvgInitialBet.UseCompatibleTextRendering = True
        '
        'LabelAvgNetDealtHand
        '
        Me.LabelAvgNetDealtHand.BackColor = System.Drawing.Color.White
        Me.LabelAvgNetDealtHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAvgNetDealtHand.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelAvgNetDealtHand.Location = New System.Drawing.Point(310, 138)
        Me.LabelAvgNetDealtHand.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.LabelAvgNetDealtHand.Name = "LabelAvgNetDealtHand"
        Me.LabelAvgNetDealtHand.Size = New System.Drawing.Size(173, 17)
        Me.LabelAvgNetDealtHand.TabIndex = 379
        Me.LabelAvgNetDealtHand.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelAvgNetDealtHand.UseCompatibleTextRendering = True
        '
        'LabelAvgTotalBetDealtHand
        '
        Me.LabelAvgTotalBetDealtHand.BackColor = System.Drawing.Color.White
        Me.LabelAvgTotalBetDealtHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAvgTotalBetDealtHand.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelAvgTotalBetDealtHand.Location = New System.Drawing.Point(310, 119)
        Me.LabelAvgTotalBetDealtHand.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.LabelAvgTotalBetDealtHand.Name = "LabelAvgTotalBetDealtHand"
        Me.LabelAvgTotalBetDealtHand.Size = New System.Drawing.Size(173, 17)
        Me.LabelAvgTotalBetDealtHand.TabIndex = 377
        Me.LabelAvgTotalBetDealtHand.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelAvgTotalBetDealtHand.UseCompatibleTextRendering = True
        '
        'LabelTotalAllBets
        '
        Me.LabelTotalAllBets.BackColor = System.Drawing.Color.White
        Me.LabelTotalAllBets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTotalAllBets.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelTotalAllBets.Location = New System.Drawing.Point(310, 81)
        Me.LabelTotalAllBets.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.LabelTotalAllBets.Name = "LabelTotalAllBets"
        Me.LabelTotalAllBets.Size = New System.Drawing.Size(173, 17)
        Me.LabelTotalAllBets.TabIndex = 375
        Me.LabelTotalAllBets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelTotalAllBets.UseCompatibleTextRendering = True
        '
        'ButtonGameStats
        '
        Me.ButtonGameStats.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonGameStats.Enabled = False
        Me.ButtonGameStats.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.ButtonGameStats.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonGameStats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGameStats.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGameStats.Location = New System.Drawing.Point(509, 82)
        Me.ButtonGameStats.Name = "ButtonGameStats"
        Me.ButtonGameStats.Size = New System.Drawing.Size(166, 30)
        Me.ButtonGameStats.TabIndex = 3022
        Me.ButtonGameStats.TabStop = False
        Me.ButtonGameStats.Text = "Game Statistics"
        Me.ButtonGameStats.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonGameStats.UseVisualStyleBackColor = False
        '
        'ButtonStrategyAnalysis
        '
        Me.ButtonStrategyAnalysis.BackColor = System.Drawing.Color.MistyRose
        Me.ButtonStrategyAnalysis.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.ButtonStrategyAnalysis.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonStrategyAnalysis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonStrategyAnalysis.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStrategyAnalysis.Location = New System.Drawing.Point(675, 82)
        Me.ButtonStrategyAnalysis.Name = "ButtonStrategyAnalysis"
        Me.ButtonStrategyAnalysis.Size = New System.Drawing.Size(166, 25)
        Me.ButtonStrategyAnalysis.TabIndex = 3023
        Me.ButtonStrategyAnalysis.TabStop = False
        Me.ButtonStrategyAnalysis.Text = "Strategy Results"
        Me.ButtonStrategyAnalysis.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonStrategyAnalysis.UseVisualStyleBackColor = False
        '
        'PanelHeaderGainLossRuns
        '
        Me.PanelHeaderGainLossRuns.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelHeaderGainLossRuns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelHeaderGainLossRuns.Controls.Add(Me.Label59)
        Me.PanelHeaderGainLossRuns.Controls.Add(Me.Label44)
        Me.PanelHeaderGainLossRuns.Controls.Add(Me.Panel15)
        Me.PanelHeaderGainLossRuns.Controls.Add(Me.Panel9)
        Me.PanelHeaderGainLossRuns.Controls.Add(Me.Label72)
        Me.PanelHeaderGainLossRuns.Controls.Add(Me.Label70)
        Me.PanelHeaderGainLossRuns.Controls.Add(Me.Label68)
        Me.PanelHeaderGainLossRuns.Controls.Add(Me.Label66)
        Me.PanelHeaderGainLossRuns.Controls.Add(Me.Label65)
        Me.PanelHeaderGainLossRuns.Location = New System.Drawing.Point(509, 111)
        Me.PanelHeaderGainLossRuns.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelHeaderGainLossRuns.Name = "PanelHeaderGainLossRuns"
        Me.PanelHeaderGainLossRuns.Size = New System.Drawing.Size(496, 20)
        Me.PanelHeaderGainLossRuns.TabIndex = 3025
        Me.PanelHeaderGainLossRuns.Visible = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.Location = New System.Drawing.Point(254, -1)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1, 20)
        Me.Panel15.TabIndex = 3030
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(43, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1, 20)
        Me.Panel9.TabIndex = 3029
        '
        'ButtonGainLossRuns
        '
        Me.ButtonGainLossRuns.BackColor = System.Drawing.Color.MistyRose
        Me.ButtonGainLossRuns.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.ButtonGainLossRuns.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonGainLossRuns.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGainLossRuns.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGainLossRuns.Location = New System.Drawing.Point(841, 82)
        Me.ButtonGainLossRuns.Name = "ButtonGainLossRuns"
        Me.ButtonGainLossRuns.Size = New System.Drawing.Size(166, 25)
        Me.ButtonGainLossRuns.TabIndex = 3026
        Me.ButtonGainLossRuns.TabStop = False
        Me.ButtonGainLossRuns.Text = "Gain / Loss Runs"
        Me.ButtonGainLossRuns.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonGainLossRuns.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.LossRunCount20)
        Me.Panel12.Controls.Add(Me.LossRunCount19)
        Me.Panel12.Controls.Add(Me.LossRunCount18)
        Me.Panel12.Controls.Add(Me.LossRunCount17)
        Me.Panel12.Controls.Add(Me.LossRunCount16)
        Me.Panel12.Controls.Add(Me.LossRunCount15)
        Me.Panel12.Controls.Add(Me.LossRunCount14)
        Me.Panel12.Controls.Add(Me.LossRunCount13)
        Me.Panel12.Controls.Add(Me.LossRunCount12)
        Me.Panel12.Controls.Add(Me.LossRunCount11)
        Me.Panel12.Controls.Add(Me.LossRunCount10)
        Me.Panel12.Controls.Add(Me.LossRunCount9)
        Me.Panel12.Controls.Add(Me.LossRunCount8)
        Me.Panel12.Controls.Add(Me.LossRunCount7)
        Me.Panel12.Controls.Add(Me.LossRunCount6)
        Me.Panel12.Controls.Add(Me.LossRunCount5)
        Me.Panel12.Controls.Add(Me.LossRunCount4)
        Me.Panel12.Controls.Add(Me.LossRunCount3)
        Me.Panel12.Controls.Add(Me.LossRunCount2)
        Me.Panel12.Controls.Add(Me.LossRunCount1)
        Me.Panel12.Controls.Add(Me.GainRunCount20)
        Me.Panel12.Controls.Add(Me.GainRunCount19)
        Me.Panel12.Controls.Add(Me.GainRunCount18)
        Me.Panel12.Controls.Add(Me.GainRunCount17)
        Me.Panel12.Controls.Add(Me.GainRunCount16)
        Me.Panel12.Controls.Add(Me.GainRunCount15)
        Me.Panel12.Controls.Add(Me.GainRunCount14)
        Me.Panel12.Controls.Add(Me.GainRunCount13)
        Me.Panel12.Controls.Add(Me.GainRunCount12)
        Me.Panel12.Controls.Add(Me.GainRunCount11)
        Me.Panel12.Controls.Add(Me.GainRunCount10)
        Me.Panel12.Controls.Add(Me.GainRunCount9)
        Me.Panel12.Controls.Add(Me.GainRunCount8)
        Me.Panel12.Controls.Add(Me.GainRunCount7)
        Me.Panel12.Controls.Add(Me.GainRunCount6)
        Me.Panel12.Controls.Add(Me.GainRunCount5)
        Me.Panel12.Controls.Add(Me.GainRunCount4)
        Me.Panel12.Controls.Add(Me.GainRunCount3)
        Me.Panel12.Controls.Add(Me.GainRunCount2)
        Me.Panel12.Controls.Add(Me.GainRunCount1)
        Me.Panel12.Controls.Add(Me.Panel16)
        Me.Panel12.Controls.Add(Me.Panel11)
        Me.Panel12.Controls.Add(Me.PCTotalLoss20)
        Me.Panel12.Controls.Add(Me.PCTotalLoss19)
        Me.Panel12.Controls.Add(Me.PCTotalLoss18)
        Me.Panel12.Controls.Add(Me.PCTotalLoss17)
        Me.Panel12.Controls.Add(Me.PCTotalLoss16)
        Me.Panel12.Controls.Add(Me.PCTotalLoss15)
        Me.Panel12.Controls.Add(Me.PCTotalLoss14)
        Me.Panel12.Controls.Add(Me.PCTotalLoss13)
        Me.Panel12.Controls.Add(Me.PCTotalLoss12)
        Me.Panel12.Controls.Add(Me.PCTotalLoss11)
        Me.Panel12.Controls.Add(Me.PCTotalLoss10)
        Me.Panel12.Controls.Add(Me.PCTotalLoss9)
        Me.Panel12.Controls.Add(Me.PCTotalLoss8)
        Me.Panel12.Controls.Add(Me.PCTotalLoss7)
        Me.Panel12.Controls.Add(Me.PCTotalLoss6)
        Me.Panel12.Controls.Add(Me.PCTotalLoss5)
        Me.Panel12.Controls.Add(Me.PCTotalLoss4)
        Me.Panel12.Controls.Add(Me.PCTotalLoss3)
        Me.Panel12.Controls.Add(Me.PCTotalLoss2)
        Me.Panel12.Controls.Add(Me.PCTotalLoss1)
        Me.Panel12.Controls.Add(Me.LabelLoss20)
        Me.Panel12.Controls.Add(Me.LabelLoss19)
        Me.Panel12.Controls.Add(Me.LabelLoss18)
        Me.Panel12.Controls.Add(Me.LabelLoss17)
        Me.Panel12.Controls.Add(Me.LabelLoss16)
        Me.Panel12.Controls.Add(Me.LabelLoss15)
        Me.Panel12.Controls.Add(Me.LabelLoss14)
        Me.Panel12.Controls.Add(Me.LabelLoss13)
        Me.Panel12.Controls.Add(Me.LabelLoss12)
        Me.Panel12.Controls.Add(Me.LabelLoss11)
        Me.Panel12.Controls.Add(Me.LabelLoss10)
        Me.Panel12.Controls.Add(Me.LabelLoss9)
        Me.Panel12.Controls.Add(Me.LabelLoss8)
        Me.Panel12.Controls.Add(Me.LabelLoss7)
        Me.Panel12.Controls.Add(Me.LabelLoss6)
        Me.Panel12.Controls.Add(Me.LabelLoss5)
        Me.Panel12.Controls.Add(Me.LabelLoss4)
        Me.Panel12.Controls.Add(Me.LabelLoss3)
        Me.Panel12.Controls.Add(Me.LabelLoss2)
        Me.Panel12.Controls.Add(Me.LabelLoss1)
        Me.Panel12.Controls.Add(Me.PCTotalGain20)
        Me.Panel12.Controls.Add(Me.PCTotalGain19)
        Me.Panel12.Controls.Add(Me.PCTotalGain18)
        Me.Panel12.Controls.Add(Me.PCTotalGain17)
        Me.Panel12.Controls.Add(Me.PCTotalGain16)
        Me.Panel12.Controls.Add(Me.PCTotalGain15)
        Me.Panel12.Controls.Add(Me.PCTotalGain14)
        Me.Panel12.Controls.Add(Me.PCTotalGain13)
        Me.Panel12.Controls.Add(Me.PCTotalGain12)
        Me.Panel12.Controls.Add(Me.PCTotalGain11)
        Me.Panel12.Controls.Add(Me.PCTotalGain10)
        Me.Panel12.Controls.Add(Me.PCTotalGain9)
        Me.Panel12.Controls.Add(Me.PCTotalGain8)
        Me.Panel12.Controls.Add(Me.PCTotalGain7)
        Me.Panel12.Controls.Add(Me.PCTotalGain6)
        Me.Panel12.Controls.Add(Me.PCTotalGain5)
        Me.Panel12.Controls.Add(Me.PCTotalGain4)
        Me.Panel12.Controls.Add(Me.PCTotalGain3)
        Me.Panel12.Controls.Add(Me.PCTotalGain2)
        Me.Panel12.Controls.Add(Me.PCTotalGain1)
        Me.Panel12.Controls.Add(Me.LabelGain20)
        Me.Panel12.Controls.Add(Me.LabelGain19)
        Me.Panel12.Controls.Add(Me.LabelGain18)
        Me.Panel12.Controls.Add(Me.LabelGain17)
        Me.Panel12.Controls.Add(Me.LabelGain16)
        Me.Panel12.Controls.Add(Me.LabelGain15)
        Me.Panel12.Controls.Add(Me.LabelGain14)
        Me.Panel12.Controls.Add(Me.LabelGain13)
        Me.Panel12.Controls.Add(Me.LabelGain12)
        Me.Panel12.Controls.Add(Me.LabelGain11)
        Me.Panel12.Controls.Add(Me.LabelGain10)
        Me.Panel12.Controls.Add(Me.LabelGain9)
        Me.Panel12.Controls.Add(Me.LabelGain8)
        Me.Panel12.Controls.Add(Me.LabelGain7)
        Me.Panel12.Controls.Add(Me.LabelGain6)
        Me.Panel12.Controls.Add(Me.LabelGain5)
        Me.Panel12.Controls.Add(Me.LabelGain4)
        Me.Panel12.Controls.Add(Me.LabelGain3)
        Me.Panel12.Controls.Add(Me.LabelGain2)
        Me.Panel12.Controls.Add(Me.LabelGain1)
        Me.Panel12.Controls.Add(Me.RunLabel20)
        Me.Panel12.Controls.Add(Me.RunLabel19)
        Me.Panel12.Controls.Add(Me.RunLabel18)
        Me.Panel12.Controls.Add(Me.RunLabel17)
        Me.Panel12.Controls.Add(Me.RunLabel16)
        Me.Panel12.Controls.Add(Me.RunLabel15)
        Me.Panel12.Controls.Add(Me.RunLabel14)
        Me.Panel12.Controls.Add(Me.RunLabel13)
        Me.Panel12.Controls.Add(Me.RunLabel12)
        Me.Panel12.Controls.Add(Me.RunLabel11)
        Me.Panel12.Controls.Add(Me.RunLabel10)
        Me.Panel12.Controls.Add(Me.RunLabel9)
        Me.Panel12.Controls.Add(Me.RunLabel8)
        Me.Panel12.Controls.Add(Me.RunLabel7)
        Me.Panel12.Controls.Add(Me.RunLabel6)
        Me.Panel12.Controls.Add(Me.RunLabel5)
        Me.Panel12.Controls.Add(Me.RunLabel4)
        Me.Panel12.Controls.Add(Me.RunLabel3)
        Me.Panel12.Controls.Add(Me.RunLabel2)
        Me.Panel12.Controls.Add(Me.RunLabel1)
        Me.Panel12.Location = New System.Drawing.Point(-1, -1)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(478, 324)
        Me.Panel12.TabIndex = 3027
        '
        'LossRunCount20
        '
        Me.LossRunCount20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount20.Location = New System.Drawing.Point(258, 305)
        Me.LossRunCount20.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount20.Name = "LossRunCount20"
        Me.LossRunCount20.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount20.TabIndex = 3072
        Me.LossRunCount20.Text = "0"
        Me.LossRunCount20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount19
        '
        Me.LossRunCount19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount19.Location = New System.Drawing.Point(258, 289)
        Me.LossRunCount19.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount19.Name = "LossRunCount19"
        Me.LossRunCount19.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount19.TabIndex = 3071
        Me.LossRunCount19.Text = "0"
        Me.LossRunCount19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount18
        '
        Me.LossRunCount18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount18.Location = New System.Drawing.Point(258, 273)
        Me.LossRunCount18.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount18.Name = "LossRunCount18"
        Me.LossRunCount18.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount18.TabIndex = 3070
        Me.LossRunCount18.Text = "0"
        Me.LossRunCount18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount17
        '
        Me.LossRunCount17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount17.Location = New System.Drawing.Point(258, 257)
        Me.LossRunCount17.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount17.Name = "LossRunCount17"
        Me.LossRunCount17.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount17.TabIndex = 3069
        Me.LossRunCount17.Text = "0"
        Me.LossRunCount17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount16
        '
        Me.LossRunCount16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount16.Location = New System.Drawing.Point(258, 241)
        Me.LossRunCount16.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount16.Name = "LossRunCount16"
        Me.LossRunCount16.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount16.TabIndex = 3068
        Me.LossRunCount16.Text = "0"
        Me.LossRunCount16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount15
        '
        Me.LossRunCount15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount15.Location = New System.Drawing.Point(258, 225)
        Me.LossRunCount15.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount15.Name = "LossRunCount15"
        Me.LossRunCount15.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount15.TabIndex = 3067
        Me.LossRunCount15.Text = "0"
        Me.LossRunCount15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount14
        '
        Me.LossRunCount14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount14.Location = New System.Drawing.Point(258, 209)
        Me.LossRunCount14.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount14.Name = "LossRunCount14"
        Me.LossRunCount14.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount14.TabIndex = 3066
        Me.LossRunCount14.Text = "0"
        Me.LossRunCount14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount13
        '
        Me.LossRunCount13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount13.Location = New System.Drawing.Point(258, 193)
        Me.LossRunCount13.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount13.Name = "LossRunCount13"
        Me.LossRunCount13.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount13.TabIndex = 3065
        Me.LossRunCount13.Text = "0"
        Me.LossRunCount13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount12
        '
        Me.LossRunCount12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount12.Location = New System.Drawing.Point(258, 177)
        Me.LossRunCount12.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount12.Name = "LossRunCount12"
        Me.LossRunCount12.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount12.TabIndex = 3064
        Me.LossRunCount12.Text = "0"
        Me.LossRunCount12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount11
        '
        Me.LossRunCount11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount11.Location = New System.Drawing.Point(258, 161)
        Me.LossRunCount11.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount11.Name = "LossRunCount11"
        Me.LossRunCount11.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount11.TabIndex = 3063
        Me.LossRunCount11.Text = "0"
        Me.LossRunCount11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount10
        '
        Me.LossRunCount10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount10.Location = New System.Drawing.Point(258, 145)
        Me.LossRunCount10.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount10.Name = "LossRunCount10"
        Me.LossRunCount10.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount10.TabIndex = 3062
        Me.LossRunCount10.Text = "0"
        Me.LossRunCount10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount9
        '
        Me.LossRunCount9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount9.Location = New System.Drawing.Point(258, 129)
        Me.LossRunCount9.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount9.Name = "LossRunCount9"
        Me.LossRunCount9.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount9.TabIndex = 3061
        Me.LossRunCount9.Text = "0"
        Me.LossRunCount9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount8
        '
        Me.LossRunCount8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount8.Location = New System.Drawing.Point(258, 114)
        Me.LossRunCount8.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount8.Name = "LossRunCount8"
        Me.LossRunCount8.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount8.TabIndex = 3060
        Me.LossRunCount8.Text = "0"
        Me.LossRunCount8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount7
        '
        Me.LossRunCount7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount7.Location = New System.Drawing.Point(258, 98)
        Me.LossRunCount7.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount7.Name = "LossRunCount7"
        Me.LossRunCount7.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount7.TabIndex = 3059
        Me.LossRunCount7.Text = "0"
        Me.LossRunCount7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount6
        '
        Me.LossRunCount6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount6.Location = New System.Drawing.Point(258, 82)
        Me.LossRunCount6.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount6.Name = "LossRunCount6"
        Me.LossRunCount6.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount6.TabIndex = 3058
        Me.LossRunCount6.Text = "0"
        Me.LossRunCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount5
        '
        Me.LossRunCount5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount5.Location = New System.Drawing.Point(258, 66)
        Me.LossRunCount5.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount5.Name = "LossRunCount5"
        Me.LossRunCount5.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount5.TabIndex = 3057
        Me.LossRunCount5.Text = "0"
        Me.LossRunCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount4
        '
        Me.LossRunCount4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount4.Location = New System.Drawing.Point(258, 50)
        Me.LossRunCount4.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount4.Name = "LossRunCount4"
        Me.LossRunCount4.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount4.TabIndex = 3056
        Me.LossRunCount4.Text = "0"
        Me.LossRunCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount3
        '
        Me.LossRunCount3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount3.Location = New System.Drawing.Point(258, 34)
        Me.LossRunCount3.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount3.Name = "LossRunCount3"
        Me.LossRunCount3.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount3.TabIndex = 3055
        Me.LossRunCount3.Text = "0"
        Me.LossRunCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount2
        '
        Me.LossRunCount2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount2.Location = New System.Drawing.Point(258, 18)
        Me.LossRunCount2.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount2.Name = "LossRunCount2"
        Me.LossRunCount2.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount2.TabIndex = 3054
        Me.LossRunCount2.Text = "0"
        Me.LossRunCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LossRunCount1
        '
        Me.LossRunCount1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LossRunCount1.Location = New System.Drawing.Point(258, 2)
        Me.LossRunCount1.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.LossRunCount1.Name = "LossRunCount1"
        Me.LossRunCount1.Size = New System.Drawing.Size(62, 14)
        Me.LossRunCount1.TabIndex = 3053
        Me.LossRunCount1.Text = "0"
        Me.LossRunCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount20
        '
        Me.GainRunCount20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount20.Location = New System.Drawing.Point(47, 305)
        Me.GainRunCount20.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount20.Name = "GainRunCount20"
        Me.GainRunCount20.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount20.TabIndex = 3052
        Me.GainRunCount20.Text = "0"
        Me.GainRunCount20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount19
        '
        Me.GainRunCount19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount19.Location = New System.Drawing.Point(47, 289)
        Me.GainRunCount19.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount19.Name = "GainRunCount19"
        Me.GainRunCount19.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount19.TabIndex = 3051
        Me.GainRunCount19.Text = "0"
        Me.GainRunCount19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount18
        '
        Me.GainRunCount18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount18.Location = New System.Drawing.Point(47, 273)
        Me.GainRunCount18.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount18.Name = "GainRunCount18"
        Me.GainRunCount18.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount18.TabIndex = 3050
        Me.GainRunCount18.Text = "0"
        Me.GainRunCount18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount17
        '
        Me.GainRunCount17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount17.Location = New System.Drawing.Point(47, 257)
        Me.GainRunCount17.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount17.Name = "GainRunCount17"
        Me.GainRunCount17.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount17.TabIndex = 3049
        Me.GainRunCount17.Text = "0"
        Me.GainRunCount17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount16
        '
        Me.GainRunCount16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount16.Location = New System.Drawing.Point(47, 241)
        Me.GainRunCount16.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount16.Name = "GainRunCount16"
        Me.GainRunCount16.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount16.TabIndex = 3048
        Me.GainRunCount16.Text = "0"
        Me.GainRunCount16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount15
        '
        Me.GainRunCount15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount15.Location = New System.Drawing.Point(47, 225)
        Me.GainRunCount15.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount15.Name = "GainRunCount15"
        Me.GainRunCount15.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount15.TabIndex = 3047
        Me.GainRunCount15.Text = "0"
        Me.GainRunCount15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount14
        '
        Me.GainRunCount14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount14.Location = New System.Drawing.Point(47, 209)
        Me.GainRunCount14.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount14.Name = "GainRunCount14"
        Me.GainRunCount14.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount14.TabIndex = 3046
        Me.GainRunCount14.Text = "0"
        Me.GainRunCount14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount13
        '
        Me.GainRunCount13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount13.Location = New System.Drawing.Point(47, 193)
        Me.GainRunCount13.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount13.Name = "GainRunCount13"
        Me.GainRunCount13.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount13.TabIndex = 3045
        Me.GainRunCount13.Text = "0"
        Me.GainRunCount13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount12
        '
        Me.GainRunCount12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount12.Location = New System.Drawing.Point(47, 177)
        Me.GainRunCount12.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount12.Name = "GainRunCount12"
        Me.GainRunCount12.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount12.TabIndex = 3044
        Me.GainRunCount12.Text = "0"
        Me.GainRunCount12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount11
        '
        Me.GainRunCount11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount11.Location = New System.Drawing.Point(47, 161)
        Me.GainRunCount11.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount11.Name = "GainRunCount11"
        Me.GainRunCount11.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount11.TabIndex = 3043
        Me.GainRunCount11.Text = "0"
        Me.GainRunCount11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount10
        '
        Me.GainRunCount10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount10.Location = New System.Drawing.Point(47, 145)
        Me.GainRunCount10.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount10.Name = "GainRunCount10"
        Me.GainRunCount10.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount10.TabIndex = 3042
        Me.GainRunCount10.Text = "0"
        Me.GainRunCount10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount9
        '
        Me.GainRunCount9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount9.Location = New System.Drawing.Point(47, 129)
        Me.GainRunCount9.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount9.Name = "GainRunCount9"
        Me.GainRunCount9.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount9.TabIndex = 3041
        Me.GainRunCount9.Text = "0"
        Me.GainRunCount9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount8
        '
        Me.GainRunCount8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount8.Location = New System.Drawing.Point(47, 114)
        Me.GainRunCount8.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount8.Name = "GainRunCount8"
        Me.GainRunCount8.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount8.TabIndex = 3040
        Me.GainRunCount8.Text = "0"
        Me.GainRunCount8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount7
        '
        Me.GainRunCount7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount7.Location = New System.Drawing.Point(47, 98)
        Me.GainRunCount7.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount7.Name = "GainRunCount7"
        Me.GainRunCount7.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount7.TabIndex = 3039
        Me.GainRunCount7.Text = "0"
        Me.GainRunCount7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount6
        '
        Me.GainRunCount6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount6.Location = New System.Drawing.Point(47, 82)
        Me.GainRunCount6.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount6.Name = "GainRunCount6"
        Me.GainRunCount6.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount6.TabIndex = 3038
        Me.GainRunCount6.Text = "0"
        Me.GainRunCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount5
        '
        Me.GainRunCount5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount5.Location = New System.Drawing.Point(47, 66)
        Me.GainRunCount5.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount5.Name = "GainRunCount5"
        Me.GainRunCount5.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount5.TabIndex = 3037
        Me.GainRunCount5.Text = "0"
        Me.GainRunCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount4
        '
        Me.GainRunCount4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount4.Location = New System.Drawing.Point(47, 50)
        Me.GainRunCount4.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount4.Name = "GainRunCount4"
        Me.GainRunCount4.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount4.TabIndex = 3036
        Me.GainRunCount4.Text = "0"
        Me.GainRunCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount3
        '
        Me.GainRunCount3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount3.Location = New System.Drawing.Point(47, 34)
        Me.GainRunCount3.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount3.Name = "GainRunCount3"
        Me.GainRunCount3.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount3.TabIndex = 3035
        Me.GainRunCount3.Text = "0"
        Me.GainRunCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount2
        '
        Me.GainRunCount2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount2.Location = New System.Drawing.Point(47, 18)
        Me.GainRunCount2.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount2.Name = "GainRunCount2"
        Me.GainRunCount2.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount2.TabIndex = 3034
        Me.GainRunCount2.Text = "0"
        Me.GainRunCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainRunCount1
        '
        Me.GainRunCount1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainRunCount1.Location = New System.Drawing.Point(47, 2)
        Me.GainRunCount1.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.GainRunCount1.Name = "GainRunCount1"
        Me.GainRunCount1.Size = New System.Drawing.Size(62, 14)
        Me.GainRunCount1.TabIndex = 3033
        Me.GainRunCount1.Text = "0"
        Me.GainRunCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Location = New System.Drawing.Point(254, -1)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1, 324)
        Me.Panel16.TabIndex = 3031
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(43, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1, 324)
        Me.Panel11.TabIndex = 3030
        '
        'PCTotalLoss20
        '
        Me.PCTotalLoss20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss20.Location = New System.Drawing.Point(429, 305)
        Me.PCTotalLoss20.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss20.Name = "PCTotalLoss20"
        Me.PCTotalLoss20.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss20.TabIndex = 99
        Me.PCTotalLoss20.Text = "0.00"
        Me.PCTotalLoss20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss19
        '
        Me.PCTotalLoss19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss19.Location = New System.Drawing.Point(429, 289)
        Me.PCTotalLoss19.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss19.Name = "PCTotalLoss19"
        Me.PCTotalLoss19.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss19.TabIndex = 98
        Me.PCTotalLoss19.Text = "0.00"
        Me.PCTotalLoss19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss18
        '
        Me.PCTotalLoss18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss18.Location = New System.Drawing.Point(429, 273)
        Me.PCTotalLoss18.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss18.Name = "PCTotalLoss18"
        Me.PCTotalLoss18.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss18.TabIndex = 97
        Me.PCTotalLoss18.Text = "0.00"
        Me.PCTotalLoss18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss17
        '
        Me.PCTotalLoss17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss17.Location = New System.Drawing.Point(429, 257)
        Me.PCTotalLoss17.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss17.Name = "PCTotalLoss17"
        Me.PCTotalLoss17.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss17.TabIndex = 96
        Me.PCTotalLoss17.Text = "0.00"
        Me.PCTotalLoss17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss16
        '
        Me.PCTotalLoss16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss16.Location = New System.Drawing.Point(429, 241)
        Me.PCTotalLoss16.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss16.Name = "PCTotalLoss16"
        Me.PCTotalLoss16.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss16.TabIndex = 95
        Me.PCTotalLoss16.Text = "0.00"
        Me.PCTotalLoss16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss15
        '
        Me.PCTotalLoss15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss15.Location = New System.Drawing.Point(429, 225)
        Me.PCTotalLoss15.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss15.Name = "PCTotalLoss15"
        Me.PCTotalLoss15.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss15.TabIndex = 94
        Me.PCTotalLoss15.Text = "0.00"
        Me.PCTotalLoss15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss14
        '
        Me.PCTotalLoss14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss14.Location = New System.Drawing.Point(429, 209)
        Me.PCTotalLoss14.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss14.Name = "PCTotalLoss14"
        Me.PCTotalLoss14.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss14.TabIndex = 93
        Me.PCTotalLoss14.Text = "0.00"
        Me.PCTotalLoss14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss13
        '
        Me.PCTotalLoss13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss13.Location = New System.Drawing.Point(429, 193)
        Me.PCTotalLoss13.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss13.Name = "PCTotalLoss13"
        Me.PCTotalLoss13.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss13.TabIndex = 92
        Me.PCTotalLoss13.Text = "0.00"
        Me.PCTotalLoss13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss12
        '
        Me.PCTotalLoss12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss12.Location = New System.Drawing.Point(429, 177)
        Me.PCTotalLoss12.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss12.Name = "PCTotalLoss12"
        Me.PCTotalLoss12.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss12.TabIndex = 91
        Me.PCTotalLoss12.Text = "0.00"
        Me.PCTotalLoss12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss11
        '
        Me.PCTotalLoss11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss11.Location = New System.Drawing.Point(429, 161)
        Me.PCTotalLoss11.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.PCTotalLoss11.Name = "PCTotalLoss11"
        Me.PCTotalLoss11.Size = New System.Drawing.Size(40, 14)
        Me.PCTotalLoss11.TabIndex = 90
        Me.PCTotalLoss11.Text = "0.00"
        Me.PCTotalLoss11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCTotalLoss10
        '
        Me.PCTotalLoss10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCTotalLoss10.Location = New System.Drawing.Point(429, 145)
    End Sub

End Class
