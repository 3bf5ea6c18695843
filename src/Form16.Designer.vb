<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form16
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form16))
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ExportHelpClose = New System.Windows.Forms.Label()
        Me.ExportHelpLabel = New System.Windows.Forms.Label()
        Me.UseOtherSS = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UseGnumericSS = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.HelpTipExport = New System.Windows.Forms.Label()
        Me.ExportQuestion = New System.Windows.Forms.Button()
        Me.OpenSessionResults = New System.Windows.Forms.RadioButton()
        Me.OpenDealtHandResults = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonOK.Location = New System.Drawing.Point(474, 202)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(76, 27)
        Me.ButtonOK.TabIndex = 2
        Me.ButtonOK.TabStop = False
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseCompatibleTextRendering = True
        Me.ButtonOK.UseVisualStyleBackColor = False
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonCancel.Location = New System.Drawing.Point(11, 202)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(76, 27)
        Me.ButtonCancel.TabIndex = 132
        Me.ButtonCancel.TabStop = False
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseCompatibleTextRendering = True
        Me.ButtonCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Info
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 44)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 14)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "OPEN DATA FILE :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightYellow
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ExportHelpClose)
        Me.Panel1.Controls.Add(Me.ExportHelpLabel)
        Me.Panel1.Controls.Add(Me.UseOtherSS)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.UseGnumericSS)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(11, 11)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(11, 0, 11, 0)
        Me.Panel1.Size = New System.Drawing.Size(539, 178)
        Me.Panel1.TabIndex = 134
        '
        'ExportHelpClose
        '
        Me.ExportHelpClose.AutoSize = True
        Me.ExportHelpClose.BackColor = System.Drawing.Color.OldLace
        Me.ExportHelpClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExportHelpClose.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportHelpClose.ForeColor = System.Drawing.Color.Red
        Me.ExportHelpClose.Location = New System.Drawing.Point(485, 154)
        Me.ExportHelpClose.Name = "ExportHelpClose"
        Me.ExportHelpClose.Size = New System.Drawing.Size(42, 13)
        Me.ExportHelpClose.TabIndex = 3375
        Me.ExportHelpClose.Text = "Close"
        Me.ExportHelpClose.Visible = False
        '
        'ExportHelpLabel
        '
        Me.ExportHelpLabel.BackColor = System.Drawing.Color.OldLace
        Me.ExportHelpLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportHelpLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExportHelpLabel.Location = New System.Drawing.Point(1, 1)
        Me.ExportHelpLabel.Name = "ExportHelpLabel"
        Me.ExportHelpLabel.Size = New System.Drawing.Size(535, 174)
        Me.ExportHelpLabel.TabIndex = 3374
        Me.ExportHelpLabel.Text = resources.GetString("ExportHelpLabel.Text")
        Me.ExportHelpLabel.Visible = False
        '
        'UseOtherSS
        '
        Me.UseOtherSS.AutoSize = True
        Me.UseOtherSS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.UseOtherSS.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UseOtherSS.Location = New System.Drawing.Point(340, 108)
        Me.UseOtherSS.Margin = New System.Windows.Forms.Padding(2)
        Me.UseOtherSS.Name = "UseOtherSS"
        Me.UseOtherSS.Size = New System.Drawing.Size(126, 21)
        Me.UseOtherSS.TabIndex = 356
        Me.UseOtherSS.Text = "Other Program"
        Me.ToolTip1.SetToolTip(Me.UseOtherSS, "Through Windows Explorer")
        Me.UseOtherSS.UseCompatibleTextRendering = True
        Me.UseOtherSS.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Info
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(331, 46)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 14)
        Me.Label2.TabIndex = 355
        Me.Label2.Text = "OPEN FILE WITH :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UseGnumericSS
        '
        Me.UseGnumericSS.AutoSize = True
        Me.UseGnumericSS.Checked = True
        Me.UseGnumericSS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.UseGnumericSS.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UseGnumericSS.Location = New System.Drawing.Point(340, 74)
        Me.UseGnumericSS.Margin = New System.Windows.Forms.Padding(2)
        Me.UseGnumericSS.Name = "UseGnumericSS"
        Me.UseGnumericSS.Size = New System.Drawing.Size(180, 21)
        Me.UseGnumericSS.TabIndex = 357
        Me.UseGnumericSS.TabStop = True
        Me.UseGnumericSS.Text = "Gnumeric Spreadsheet"
        Me.UseGnumericSS.UseCompatibleTextRendering = True
        Me.UseGnumericSS.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightYellow
        Me.Panel2.Controls.Add(Me.HelpTipExport)
        Me.Panel2.Controls.Add(Me.ExportQuestion)
        Me.Panel2.Controls.Add(Me.OpenSessionResults)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.OpenDealtHandResults)
        Me.Panel2.Location = New System.Drawing.Point(14, 2)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(294, 148)
        Me.Panel2.TabIndex = 135
        '
        'HelpTipExport
        '
        Me.HelpTipExport.AutoSize = True
        Me.HelpTipExport.BackColor = System.Drawing.Color.LightYellow
        Me.HelpTipExport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTipExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTipExport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTipExport.Location = New System.Drawing.Point(170, 45)
        Me.HelpTipExport.Name = "HelpTipExport"
        Me.HelpTipExport.Size = New System.Drawing.Size(31, 15)
        Me.HelpTipExport.TabIndex = 3377
        Me.HelpTipExport.Text = "Help"
        Me.HelpTipExport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTipExport.Visible = False
        '
        'ExportQuestion
        '
        Me.ExportQuestion.BackColor = System.Drawing.Color.LightYellow
        Me.ExportQuestion.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2Crop
        Me.ExportQuestion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ExportQuestion.FlatAppearance.BorderColor = System.Drawing.Color.LightYellow
        Me.ExportQuestion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExportQuestion.Location = New System.Drawing.Point(143, 31)
        Me.ExportQuestion.Name = "ExportQuestion"
        Me.ExportQuestion.Size = New System.Drawing.Size(20, 20)
        Me.ExportQuestion.TabIndex = 3378
        Me.ExportQuestion.TabStop = False
        Me.ExportQuestion.UseVisualStyleBackColor = False
        '
        'OpenSessionResults
        '
        Me.OpenSessionResults.AutoSize = True
        Me.OpenSessionResults.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.OpenSessionResults.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OpenSessionResults.Location = New System.Drawing.Point(17, 106)
        Me.OpenSessionResults.Margin = New System.Windows.Forms.Padding(2)
        Me.OpenSessionResults.Name = "OpenSessionResults"
        Me.OpenSessionResults.Size = New System.Drawing.Size(238, 21)
        Me.OpenSessionResults.TabIndex = 353
        Me.OpenSessionResults.Text = "Session_Results_Gnumeric.csv"
        Me.ToolTip1.SetToolTip(Me.OpenSessionResults, "In Folder C:\BlackjackAnalyst1-0\Session_Data")
        Me.OpenSessionResults.UseCompatibleTextRendering = True
        Me.OpenSessionResults.UseVisualStyleBackColor = True
        '
        'OpenDealtHandResults
        '
        Me.OpenDealtHandResults.AutoSize = True
        Me.OpenDealtHandResults.Checked = True
        Me.OpenDealtHandResults.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.OpenDealtHandResults.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OpenDealtHandResults.Location = New System.Drawing.Point(17, 72)
        Me.OpenDealtHandResults.Margin = New System.Windows.Forms.Padding(2)
        Me.OpenDealtHandResults.Name = "OpenDealtHandResults"
        Me.OpenDealtHandResults.Size = New System.Drawing.Size(266, 21)
        Me.OpenDealtHandResults.TabIndex = 354
        Me.OpenDealtHandResults.TabStop = True
        Me.OpenDealtHandResults.Text = "Dealt_Hand_Results_Gnumeric.csv"
        Me.ToolTip1.SetToolTip(Me.OpenDealtHandResults, "In Folder C:\BlackjackAnalyst1-0\Dealt_Hand_Data")
        Me.OpenDealtHandResults.UseCompatibleTextRendering = True
        Me.OpenDealtHandResults.UseVisualStyleBackColor = True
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
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(94, 195)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(374, 40)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "Gnumeric will display a Maximum of 100,000 results"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form16
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(562, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(568, 269)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(568, 269)
        Me.Name = "Form16"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Export Results"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UseOtherSS As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UseGnumericSS As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents OpenSessionResults As System.Windows.Forms.RadioButton
    Friend WithEvents OpenDealtHandResults As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ExportHelpClose As System.Windows.Forms.Label
    Friend WithEvents ExportHelpLabel As System.Windows.Forms.Label
    Friend WithEvents ExportQuestion As System.Windows.Forms.Button
    Friend WithEvents HelpTipExport As System.Windows.Forms.Label
End Class
