<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form17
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form17))
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RandomOptionsHelpClose = New System.Windows.Forms.Label()
        Me.RandomOptionsHelpLabel = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.SequenceSeedNumUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ShuffleRepeatButton = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShuffleRandomButton = New System.Windows.Forms.RadioButton()
        Me.RandomizeQuestion = New System.Windows.Forms.Button()
        Me.HelpTipRandomize = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.SequenceSeedNumUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightYellow
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.RandomOptionsHelpClose)
        Me.Panel1.Controls.Add(Me.RandomOptionsHelpLabel)
        Me.Panel1.Controls.Add(Me.Label95)
        Me.Panel1.Controls.Add(Me.SequenceSeedNumUpDown)
        Me.Panel1.Controls.Add(Me.ShuffleRepeatButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ShuffleRandomButton)
        Me.Panel1.Controls.Add(Me.RandomizeQuestion)
        Me.Panel1.Controls.Add(Me.HelpTipRandomize)
        Me.Panel1.Location = New System.Drawing.Point(11, 11)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(11, 0, 11, 0)
        Me.Panel1.Size = New System.Drawing.Size(539, 178)
        Me.Panel1.TabIndex = 134
        '
        'RandomOptionsHelpClose
        '
        Me.RandomOptionsHelpClose.AutoSize = True
        Me.RandomOptionsHelpClose.BackColor = System.Drawing.Color.OldLace
        Me.RandomOptionsHelpClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RandomOptionsHelpClose.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomOptionsHelpClose.ForeColor = System.Drawing.Color.Red
        Me.RandomOptionsHelpClose.Location = New System.Drawing.Point(483, 154)
        Me.RandomOptionsHelpClose.Name = "RandomOptionsHelpClose"
        Me.RandomOptionsHelpClose.Size = New System.Drawing.Size(42, 13)
        Me.RandomOptionsHelpClose.TabIndex = 3373
        Me.RandomOptionsHelpClose.Text = "Close"
        Me.RandomOptionsHelpClose.Visible = False
        '
        'RandomOptionsHelpLabel
        '
        Me.RandomOptionsHelpLabel.BackColor = System.Drawing.Color.OldLace
        Me.RandomOptionsHelpLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomOptionsHelpLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RandomOptionsHelpLabel.Location = New System.Drawing.Point(1, 1)
        Me.RandomOptionsHelpLabel.Name = "RandomOptionsHelpLabel"
        Me.RandomOptionsHelpLabel.Size = New System.Drawing.Size(535, 174)
        Me.RandomOptionsHelpLabel.TabIndex = 3372
        Me.RandomOptionsHelpLabel.Text = resources.GetString("RandomOptionsHelpLabel.Text")
        Me.RandomOptionsHelpLabel.Visible = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.SystemColors.Info
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(211, 107)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(143, 20)
        Me.Label95.TabIndex = 3371
        Me.Label95.Text = "SEQUENCE NUMBER"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label95, "Enter a number from 1 to 999" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to designate a repeated sequence")
        Me.Label95.UseCompatibleTextRendering = True
        '
        'SequenceSeedNumUpDown
        '
        Me.SequenceSeedNumUpDown.AutoSize = True
        Me.SequenceSeedNumUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.SequenceSeedNumUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SequenceSeedNumUpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SequenceSeedNumUpDown.Location = New System.Drawing.Point(232, 131)
        Me.SequenceSeedNumUpDown.Margin = New System.Windows.Forms.Padding(2)
        Me.SequenceSeedNumUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.SequenceSeedNumUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SequenceSeedNumUpDown.Name = "SequenceSeedNumUpDown"
        Me.SequenceSeedNumUpDown.Size = New System.Drawing.Size(92, 26)
        Me.SequenceSeedNumUpDown.TabIndex = 3370
        Me.SequenceSeedNumUpDown.TabStop = False
        Me.SequenceSeedNumUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SequenceSeedNumUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ShuffleRepeatButton
        '
        Me.ShuffleRepeatButton.AutoSize = True
        Me.ShuffleRepeatButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.ShuffleRepeatButton.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ShuffleRepeatButton.Location = New System.Drawing.Point(84, 86)
        Me.ShuffleRepeatButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ShuffleRepeatButton.Name = "ShuffleRepeatButton"
        Me.ShuffleRepeatButton.Size = New System.Drawing.Size(402, 21)
        Me.ShuffleRepeatButton.TabIndex = 356
        Me.ShuffleRepeatButton.Text = "Different Randomized Shuffles Repeated in Sequence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ShuffleRepeatButton.UseCompatibleTextRendering = True
        Me.ShuffleRepeatButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Info
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(74, 25)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 14)
        Me.Label1.TabIndex = 355
        Me.Label1.Text = "SHUFFLE OPTIONS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShuffleRandomButton
        '
        Me.ShuffleRandomButton.AutoSize = True
        Me.ShuffleRandomButton.Checked = True
        Me.ShuffleRandomButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.ShuffleRandomButton.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ShuffleRandomButton.Location = New System.Drawing.Point(84, 54)
        Me.ShuffleRandomButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ShuffleRandomButton.Name = "ShuffleRandomButton"
        Me.ShuffleRandomButton.Size = New System.Drawing.Size(297, 21)
        Me.ShuffleRandomButton.TabIndex = 357
        Me.ShuffleRandomButton.TabStop = True
        Me.ShuffleRandomButton.Text = "Shuffles Randomized and Not Repeated"
        Me.ShuffleRandomButton.UseCompatibleTextRendering = True
        Me.ShuffleRandomButton.UseVisualStyleBackColor = True
        '
        'RandomizeQuestion
        '
        Me.RandomizeQuestion.BackColor = System.Drawing.Color.LightYellow
        Me.RandomizeQuestion.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2Crop
        Me.RandomizeQuestion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RandomizeQuestion.FlatAppearance.BorderColor = System.Drawing.Color.LightYellow
        Me.RandomizeQuestion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RandomizeQuestion.Location = New System.Drawing.Point(224, 17)
        Me.RandomizeQuestion.Name = "RandomizeQuestion"
        Me.RandomizeQuestion.Size = New System.Drawing.Size(20, 20)
        Me.RandomizeQuestion.TabIndex = 3376
        Me.RandomizeQuestion.TabStop = False
        Me.RandomizeQuestion.UseVisualStyleBackColor = False
        '
        'HelpTipRandomize
        '
        Me.HelpTipRandomize.AutoSize = True
        Me.HelpTipRandomize.BackColor = System.Drawing.Color.LightYellow
        Me.HelpTipRandomize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTipRandomize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTipRandomize.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTipRandomize.Location = New System.Drawing.Point(253, 25)
        Me.HelpTipRandomize.Name = "HelpTipRandomize"
        Me.HelpTipRandomize.Size = New System.Drawing.Size(31, 15)
        Me.HelpTipRandomize.TabIndex = 3375
        Me.HelpTipRandomize.Text = "Help"
        Me.HelpTipRandomize.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTipRandomize.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(118, 193)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(326, 42)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "Results and statistics, using the same sequence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "number, may differ with changes in Ga" & _
            "me Rules," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bet Strategy, Play Strategy or Session Settings"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Visible = False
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
        'Form17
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
        Me.Name = "Form17"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Shuffle Options"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SequenceSeedNumUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ShuffleRepeatButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShuffleRandomButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents SequenceSeedNumUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RandomOptionsHelpLabel As System.Windows.Forms.Label
    Friend WithEvents RandomOptionsHelpClose As System.Windows.Forms.Label
    Friend WithEvents HelpTipRandomize As System.Windows.Forms.Label
    Friend WithEvents RandomizeQuestion As System.Windows.Forms.Button

End Class
