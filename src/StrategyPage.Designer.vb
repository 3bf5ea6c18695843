<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StrategyPage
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GridPanel = New System.Windows.Forms.Panel
        Me.LegendPanel = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.LegendH = New System.Windows.Forms.Label
        Me.LegendS = New System.Windows.Forms.Label
        Me.LegendD = New System.Windows.Forms.Label
        Me.LegendP = New System.Windows.Forms.Label
        Me.LegendR = New System.Windows.Forms.Label
        Me.LegendI = New System.Windows.Forms.Label
        Me.LegendNo = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.InfoLab71 = New System.Windows.Forms.Label
        Me.InfoLab72 = New System.Windows.Forms.Label
        Me.InfoLab73 = New System.Windows.Forms.Label
        Me.InfoLab74 = New System.Windows.Forms.Label
        Me.InfoLab75 = New System.Windows.Forms.Label
        Me.InfoLab76 = New System.Windows.Forms.Label
        Me.InfoLab77 = New System.Windows.Forms.Label
        Me.InfoLab78 = New System.Windows.Forms.Label
        Me.InfoLab79 = New System.Windows.Forms.Label
        Me.InfoLab80 = New System.Windows.Forms.Label
        Me.InfoLab91 = New System.Windows.Forms.Label
        Me.InfoLab92 = New System.Windows.Forms.Label
        Me.ButtonFinished = New System.Windows.Forms.Button
        Me.FinishedTip = New System.Windows.Forms.Label
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.CancelTip = New System.Windows.Forms.Label
        Me.ButtonGuide = New System.Windows.Forms.Button
        Me.LegendPanel.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(200, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(526, 22)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "PLAY STRATEGY - DEALT HAND"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(264, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(418, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "DEALER UP CARD"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridPanel
        '
        Me.GridPanel.Location = New System.Drawing.Point(200, 42)
        Me.GridPanel.Name = "GridPanel"
        Me.GridPanel.Size = New System.Drawing.Size(526, 526)
        Me.GridPanel.TabIndex = 3
        '
        'LegendPanel
        '
        Me.LegendPanel.BackColor = System.Drawing.SystemColors.Window
        Me.LegendPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LegendPanel.Controls.Add(Me.LegendNo)
        Me.LegendPanel.Controls.Add(Me.LegendI)
        Me.LegendPanel.Controls.Add(Me.LegendR)
        Me.LegendPanel.Controls.Add(Me.LegendP)
        Me.LegendPanel.Controls.Add(Me.LegendD)
        Me.LegendPanel.Controls.Add(Me.LegendS)
        Me.LegendPanel.Controls.Add(Me.LegendH)
        Me.LegendPanel.Controls.Add(Me.Label4)
        Me.LegendPanel.Location = New System.Drawing.Point(20, 42)
        Me.LegendPanel.Name = "LegendPanel"
        Me.LegendPanel.Size = New System.Drawing.Size(160, 150)
        Me.LegendPanel.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(0, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(158, 14)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "PLAYS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LegendH
        '
        Me.LegendH.BackColor = System.Drawing.Color.LimeGreen
        Me.LegendH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LegendH.Location = New System.Drawing.Point(8, 22)
        Me.LegendH.Name = "LegendH"
        Me.LegendH.Size = New System.Drawing.Size(142, 16)
        Me.LegendH.TabIndex = 6
        Me.LegendH.Text = "H   Hit"
        Me.LegendH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LegendS
        '
        Me.LegendS.BackColor = System.Drawing.Color.Crimson
        Me.LegendS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LegendS.Location = New System.Drawing.Point(8, 40)
        Me.LegendS.Name = "LegendS"
        Me.LegendS.Size = New System.Drawing.Size(142, 16)
        Me.LegendS.TabIndex = 7
        Me.LegendS.Text = "S   Stand"
        Me.LegendS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LegendD
        '
        Me.LegendD.BackColor = System.Drawing.Color.LightBlue
        Me.LegendD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LegendD.Location = New System.Drawing.Point(8, 58)
        Me.LegendD.Name = "LegendD"
        Me.LegendD.Size = New System.Drawing.Size(142, 16)
        Me.LegendD.TabIndex = 8
        Me.LegendD.Text = "D   Double down"
        Me.LegendD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LegendP
        '
        Me.LegendP.BackColor = System.Drawing.Color.Orchid
        Me.LegendP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LegendP.Location = New System.Drawing.Point(8, 76)
        Me.LegendP.Name = "LegendP"
        Me.LegendP.Size = New System.Drawing.Size(142, 16)
        Me.LegendP.TabIndex = 9
        Me.LegendP.Text = "P   Split"
        Me.LegendP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LegendR
        '
        Me.LegendR.BackColor = System.Drawing.Color.Wheat
        Me.LegendR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LegendR.Location = New System.Drawing.Point(8, 94)
        Me.LegendR.Name = "LegendR"
        Me.LegendR.Size = New System.Drawing.Size(142, 16)
        Me.LegendR.TabIndex = 10
        Me.LegendR.Text = "R   Surrender"
        Me.LegendR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LegendI
        '
        Me.LegendI.BackColor = System.Drawing.Color.Yellow
        Me.LegendI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LegendI.Location = New System.Drawing.Point(8, 112)
        Me.LegendI.Name = "LegendI"
        Me.LegendI.Size = New System.Drawing.Size(142, 16)
        Me.LegendI.TabIndex = 11
        Me.LegendI.Text = "I   Insure"
        Me.LegendI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LegendNo
        '
        Me.LegendNo.BackColor = System.Drawing.Color.Beige
        Me.LegendNo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LegendNo.Location = New System.Drawing.Point(8, 130)
        Me.LegendNo.Name = "LegendNo"
        Me.LegendNo.Size = New System.Drawing.Size(142, 16)
        Me.LegendNo.TabIndex = 12
        Me.LegendNo.Text = "-   No insurance"
        Me.LegendNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(20, 204)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 250)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Click a cell to change the play of that hand against the dealer's up card. Each click steps to the next play its row allows. Grey rows (hard 18, 19 and A,T) always stand. The Ins column is the insurance play when the dealer shows an ace. The game rules on the right may play some letters otherwise (no surrender plays R as H or S). Finished makes the simulation play this table; Cancel puts back the table as it was when the page opened."
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Window
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.InfoLab92)
        Me.Panel6.Controls.Add(Me.InfoLab91)
        Me.Panel6.Controls.Add(Me.InfoLab80)
        Me.Panel6.Controls.Add(Me.InfoLab79)
        Me.Panel6.Controls.Add(Me.InfoLab78)
        Me.Panel6.Controls.Add(Me.InfoLab77)
        Me.Panel6.Controls.Add(Me.InfoLab76)
        Me.Panel6.Controls.Add(Me.InfoLab75)
        Me.Panel6.Controls.Add(Me.InfoLab74)
        Me.Panel6.Controls.Add(Me.InfoLab73)
        Me.Panel6.Controls.Add(Me.InfoLab72)
        Me.Panel6.Controls.Add(Me.InfoLab71)
        Me.Panel6.Location = New System.Drawing.Point(800, 42)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(182, 244)
        Me.Panel6.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(0, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 14)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "GAME RULES"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'InfoLab71
        '
        Me.InfoLab71.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab71.Location = New System.Drawing.Point(0, 31)
        Me.InfoLab71.Name = "InfoLab71"
        Me.InfoLab71.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab71.TabIndex = 16
        Me.InfoLab71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab71.UseCompatibleTextRendering = True
        '
        'InfoLab72
        '
        Me.InfoLab72.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab72.Location = New System.Drawing.Point(0, 48)
        Me.InfoLab72.Name = "InfoLab72"
        Me.InfoLab72.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab72.TabIndex = 17
        Me.InfoLab72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab72.UseCompatibleTextRendering = True
        '
        'InfoLab73
        '
        Me.InfoLab73.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab73.Location = New System.Drawing.Point(0, 65)
        Me.InfoLab73.Name = "InfoLab73"
        Me.InfoLab73.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab73.TabIndex = 18
        Me.InfoLab73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab73.UseCompatibleTextRendering = True
        '
        'InfoLab74
        '
        Me.InfoLab74.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab74.Location = New System.Drawing.Point(0, 82)
        Me.InfoLab74.Name = "InfoLab74"
        Me.InfoLab74.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab74.TabIndex = 19
        Me.InfoLab74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab74.UseCompatibleTextRendering = True
        '
        'InfoLab75
        '
        Me.InfoLab75.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab75.Location = New System.Drawing.Point(0, 99)
        Me.InfoLab75.Name = "InfoLab75"
        Me.InfoLab75.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab75.TabIndex = 20
        Me.InfoLab75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab75.UseCompatibleTextRendering = True
        '
        'InfoLab76
        '
        Me.InfoLab76.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab76.Location = New System.Drawing.Point(0, 116)
        Me.InfoLab76.Name = "InfoLab76"
        Me.InfoLab76.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab76.TabIndex = 21
        Me.InfoLab76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab76.UseCompatibleTextRendering = True
        '
        'InfoLab77
        '
        Me.InfoLab77.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab77.Location = New System.Drawing.Point(0, 133)
        Me.InfoLab77.Name = "InfoLab77"
        Me.InfoLab77.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab77.TabIndex = 22
        Me.InfoLab77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab77.UseCompatibleTextRendering = True
        '
        'InfoLab78
        '
        Me.InfoLab78.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab78.Location = New System.Drawing.Point(0, 152)
        Me.InfoLab78.Name = "InfoLab78"
        Me.InfoLab78.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab78.TabIndex = 23
        Me.InfoLab78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab78.UseCompatibleTextRendering = True
        '
        'InfoLab79
        '
        Me.InfoLab79.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab79.Location = New System.Drawing.Point(0, 169)
        Me.InfoLab79.Name = "InfoLab79"
        Me.InfoLab79.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab79.TabIndex = 24
        Me.InfoLab79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab79.UseCompatibleTextRendering = True
        '
        'InfoLab80
        '
        Me.InfoLab80.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab80.Location = New System.Drawing.Point(0, 186)
        Me.InfoLab80.Name = "InfoLab80"
        Me.InfoLab80.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab80.TabIndex = 25
        Me.InfoLab80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab80.UseCompatibleTextRendering = True
        '
        'InfoLab91
        '
        Me.InfoLab91.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab91.Location = New System.Drawing.Point(0, 203)
        Me.InfoLab91.Name = "InfoLab91"
        Me.InfoLab91.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab91.TabIndex = 26
        Me.InfoLab91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab91.UseCompatibleTextRendering = True
        '
        'InfoLab92
        '
        Me.InfoLab92.BackColor = System.Drawing.SystemColors.Window
        Me.InfoLab92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InfoLab92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoLab92.Location = New System.Drawing.Point(0, 220)
        Me.InfoLab92.Name = "InfoLab92"
        Me.InfoLab92.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab92.TabIndex = 27
        Me.InfoLab92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InfoLab92.UseCompatibleTextRendering = True
        '
        'ButtonFinished
        '
        Me.ButtonFinished.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonFinished.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFinished.Location = New System.Drawing.Point(869, 566)
        Me.ButtonFinished.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonFinished.Name = "ButtonFinished"
        Me.ButtonFinished.Size = New System.Drawing.Size(110, 42)
        Me.ButtonFinished.TabIndex = 28
        Me.ButtonFinished.TabStop = False
        Me.ButtonFinished.Text = "Finished"
        Me.ButtonFinished.UseCompatibleTextRendering = True
        Me.ButtonFinished.UseVisualStyleBackColor = False
        '
        'FinishedTip
        '
        Me.FinishedTip.BackColor = System.Drawing.SystemColors.Info
        Me.FinishedTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinishedTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FinishedTip.Location = New System.Drawing.Point(741, 578)
        Me.FinishedTip.Name = "FinishedTip"
        Me.FinishedTip.Size = New System.Drawing.Size(124, 30)
        Me.FinishedTip.TabIndex = 29
        Me.FinishedTip.Text = "Keep changes and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set as PLAY STRATEGY"
        Me.FinishedTip.Visible = False
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(34, 566)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(110, 42)
        Me.ButtonCancel.TabIndex = 30
        Me.ButtonCancel.TabStop = False
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseCompatibleTextRendering = True
        Me.ButtonCancel.UseVisualStyleBackColor = False
        '
        'CancelTip
        '
        Me.CancelTip.BackColor = System.Drawing.SystemColors.Info
        Me.CancelTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CancelTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CancelTip.Location = New System.Drawing.Point(148, 591)
        Me.CancelTip.Name = "CancelTip"
        Me.CancelTip.Size = New System.Drawing.Size(119, 17)
        Me.CancelTip.TabIndex = 31
        Me.CancelTip.Text = "Discard changes (ESC)"
        Me.CancelTip.Visible = False
        '
        'ButtonGuide
        '
        Me.ButtonGuide.BackColor = System.Drawing.Color.LightSalmon
        Me.ButtonGuide.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.ButtonGuide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGuide.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGuide.Location = New System.Drawing.Point(923, 1)
        Me.ButtonGuide.Name = "ButtonGuide"
        Me.ButtonGuide.Size = New System.Drawing.Size(86, 24)
        Me.ButtonGuide.TabIndex = 32
        Me.ButtonGuide.TabStop = False
        Me.ButtonGuide.Text = "User Guide"
        Me.ButtonGuide.UseVisualStyleBackColor = False
        '
        'StrategyPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(1010, 619)
        Me.ControlBox = False
        Me.Controls.Add(Me.FinishedTip)
        Me.Controls.Add(Me.ButtonFinished)
        Me.Controls.Add(Me.ButtonGuide)
        Me.Controls.Add(Me.CancelTip)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LegendPanel)
        Me.Controls.Add(Me.GridPanel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1020, 652)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1020, 652)
        Me.Name = "StrategyPage"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Play Strategy - Dealt Hand"
        Me.LegendPanel.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents LegendPanel As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LegendH As System.Windows.Forms.Label
    Friend WithEvents LegendS As System.Windows.Forms.Label
    Friend WithEvents LegendD As System.Windows.Forms.Label
    Friend WithEvents LegendP As System.Windows.Forms.Label
    Friend WithEvents LegendR As System.Windows.Forms.Label
    Friend WithEvents LegendI As System.Windows.Forms.Label
    Friend WithEvents LegendNo As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents InfoLab71 As System.Windows.Forms.Label
    Friend WithEvents InfoLab72 As System.Windows.Forms.Label
    Friend WithEvents InfoLab73 As System.Windows.Forms.Label
    Friend WithEvents InfoLab74 As System.Windows.Forms.Label
    Friend WithEvents InfoLab75 As System.Windows.Forms.Label
    Friend WithEvents InfoLab76 As System.Windows.Forms.Label
    Friend WithEvents InfoLab77 As System.Windows.Forms.Label
    Friend WithEvents InfoLab78 As System.Windows.Forms.Label
    Friend WithEvents InfoLab79 As System.Windows.Forms.Label
    Friend WithEvents InfoLab80 As System.Windows.Forms.Label
    Friend WithEvents InfoLab91 As System.Windows.Forms.Label
    Friend WithEvents InfoLab92 As System.Windows.Forms.Label
    Friend WithEvents ButtonFinished As System.Windows.Forms.Button
    Friend WithEvents FinishedTip As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents CancelTip As System.Windows.Forms.Label
    Friend WithEvents ButtonGuide As System.Windows.Forms.Button
End Class
