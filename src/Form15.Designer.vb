<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form15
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form15))
        Me.StratHelpCloseButton = New System.Windows.Forms.Label()
        Me.StrategyHelp = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'StratHelpCloseButton
        '
        Me.StratHelpCloseButton.AutoSize = True
        Me.StratHelpCloseButton.BackColor = System.Drawing.Color.OldLace
        Me.StratHelpCloseButton.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StratHelpCloseButton.ForeColor = System.Drawing.Color.Red
        Me.StratHelpCloseButton.Location = New System.Drawing.Point(396, 232)
        Me.StratHelpCloseButton.Name = "StratHelpCloseButton"
        Me.StratHelpCloseButton.Size = New System.Drawing.Size(42, 13)
        Me.StratHelpCloseButton.TabIndex = 2731
        Me.StratHelpCloseButton.Text = "Close"
        '
        'StrategyHelp
        '
        Me.StrategyHelp.BackColor = System.Drawing.Color.OldLace
        Me.StrategyHelp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StrategyHelp.Location = New System.Drawing.Point(0, 0)
        Me.StrategyHelp.Multiline = True
        Me.StrategyHelp.Name = "StrategyHelp"
        Me.StrategyHelp.ReadOnly = True
        Me.StrategyHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.StrategyHelp.Size = New System.Drawing.Size(465, 252)
        Me.StrategyHelp.TabIndex = 2730
        Me.StrategyHelp.Text = resources.GetString("StrategyHelp.Text")
        '
        'Form15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(467, 254)
        Me.Controls.Add(Me.StratHelpCloseButton)
        Me.Controls.Add(Me.StrategyHelp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(473, 283)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(473, 283)
        Me.Name = "Form15"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Game Rules Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StratHelpCloseButton As System.Windows.Forms.Label
    Friend WithEvents StrategyHelp As System.Windows.Forms.TextBox
End Class
