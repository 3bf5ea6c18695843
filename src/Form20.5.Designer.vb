Partial Class Form20
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.BetAtGainLevelE.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelE.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelE.Name = "BetAtGainLevelE"
        Me.BetAtGainLevelE.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelE.TabIndex = 3560
        Me.BetAtGainLevelE.TabStop = False
        Me.BetAtGainLevelE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtGainLevelE.Visible = False
        '
        'BetAtGainLevelD
        '
        Me.BetAtGainLevelD.AutoSize = True
        Me.BetAtGainLevelD.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelD.Location = New System.Drawing.Point(664, 223)
        Me.BetAtGainLevelD.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelD.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelD.Name = "BetAtGainLevelD"
        Me.BetAtGainLevelD.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelD.TabIndex = 3559
        Me.BetAtGainLevelD.TabStop = False
        Me.BetAtGainLevelD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtGainLevelD.Visible = False
        '
        'BetAtGainLevelC
        '
        Me.BetAtGainLevelC.AutoSize = True
        Me.BetAtGainLevelC.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelC.Location = New System.Drawing.Point(664, 193)
        Me.BetAtGainLevelC.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelC.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelC.Name = "BetAtGainLevelC"
        Me.BetAtGainLevelC.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelC.TabIndex = 3558
        Me.BetAtGainLevelC.TabStop = False
        Me.BetAtGainLevelC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BetAtGainLevelC.Visible = False
        '
        'BetAtGainLevelB
        '
        Me.BetAtGainLevelB.AutoSize = True
        Me.BetAtGainLevelB.BackColor = System.Drawing.SystemColors.Window
        Me.BetAtGainLevelB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetAtGainLevelB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetAtGainLevelB.Location = New System.Drawing.Point(664, 163)
        Me.BetAtGainLevelB.Margin = New System.Windows.Forms.Padding(2)
        Me.BetAtGainLevelB.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.BetAtGainLevelB.Name = "BetAtGainLevelB"
        Me.BetAtGainLevelB.Size = New System.Drawing.Size(73, 26)
        Me.BetAtGainLevelB.TabIndex = 3557
        Me.BetAtGainLevelB.TabStop = False
        Me.BetAtGainLevelB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'Question1
        '
        Me.Question1.BackColor = System.Drawing.Color.Transparent
        Me.Question1.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.Question1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Question1.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.Question1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Question1.Location = New System.Drawing.Point(522, 5)
        Me.Question1.Name = "Question1"
        Me.Question1.Size = New System.Drawing.Size(20, 20)
        Me.Question1.TabIndex = 3306
        Me.Question1.TabStop = False
        Me.Question1.UseVisualStyleBackColor = False
        '
        'Form20
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(1010, 619)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonFinished)
        Me.Controls.Add(Me.FinishedTip)
        Me.Controls.Add(Me.ButtonGuide)
        Me.Controls.Add(Me.Question1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.HelpTip1)
        Me.Controls.Add(Me.ResetTip)
        Me.Controls.Add(Me.CancelTip)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1020, 652)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1020, 652)
        Me.Name = "Form20"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blackjack Systems Analyst"
        Me.Question1HelpPanel.ResumeLayout(False)
        Me.Question1HelpPanel.PerformLayout()
        CType(Me.BankrollForm20UpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.BetNoSplitDuringLosses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetNoDDduringLosses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.BetNoSplitDuringGains, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetNoDDduringGains, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.BetAtGainLevelA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.StartPresetFlatDuringRuns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesNumAtLevelM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtLossLevelM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LossesGoToAtLevelA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsGoToAtLevelM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtGainLevelM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GainsNumAtLevelA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtGainLevelL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtGainLevelK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtGainLevelJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtGainLevelI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtGainLevelH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtGainLevelG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtGainLevelF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtGainLevelE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtGainLevelD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtGainLevelC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetAtGainLevelB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
