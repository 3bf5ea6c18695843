<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.SuspendLayout()
        '
        'InfoLab71
        '
        Me.InfoLab71.Location = New System.Drawing.Point(20, 40)
        Me.InfoLab71.Name = "InfoLab71"
        Me.InfoLab71.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab71.TabIndex = 0
        '
        'InfoLab72
        '
        Me.InfoLab72.Location = New System.Drawing.Point(20, 56)
        Me.InfoLab72.Name = "InfoLab72"
        Me.InfoLab72.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab72.TabIndex = 1
        '
        'InfoLab73
        '
        Me.InfoLab73.Location = New System.Drawing.Point(20, 72)
        Me.InfoLab73.Name = "InfoLab73"
        Me.InfoLab73.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab73.TabIndex = 2
        '
        'InfoLab74
        '
        Me.InfoLab74.Location = New System.Drawing.Point(20, 88)
        Me.InfoLab74.Name = "InfoLab74"
        Me.InfoLab74.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab74.TabIndex = 3
        '
        'InfoLab75
        '
        Me.InfoLab75.Location = New System.Drawing.Point(20, 104)
        Me.InfoLab75.Name = "InfoLab75"
        Me.InfoLab75.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab75.TabIndex = 4
        '
        'InfoLab76
        '
        Me.InfoLab76.Location = New System.Drawing.Point(20, 120)
        Me.InfoLab76.Name = "InfoLab76"
        Me.InfoLab76.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab76.TabIndex = 5
        '
        'InfoLab77
        '
        Me.InfoLab77.Location = New System.Drawing.Point(20, 136)
        Me.InfoLab77.Name = "InfoLab77"
        Me.InfoLab77.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab77.TabIndex = 6
        '
        'InfoLab78
        '
        Me.InfoLab78.Location = New System.Drawing.Point(20, 152)
        Me.InfoLab78.Name = "InfoLab78"
        Me.InfoLab78.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab78.TabIndex = 7
        '
        'InfoLab79
        '
        Me.InfoLab79.Location = New System.Drawing.Point(20, 168)
        Me.InfoLab79.Name = "InfoLab79"
        Me.InfoLab79.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab79.TabIndex = 8
        '
        'InfoLab80
        '
        Me.InfoLab80.Location = New System.Drawing.Point(20, 184)
        Me.InfoLab80.Name = "InfoLab80"
        Me.InfoLab80.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab80.TabIndex = 9
        '
        'InfoLab91
        '
        Me.InfoLab91.Location = New System.Drawing.Point(20, 200)
        Me.InfoLab91.Name = "InfoLab91"
        Me.InfoLab91.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab91.TabIndex = 10
        '
        'InfoLab92
        '
        Me.InfoLab92.Location = New System.Drawing.Point(20, 216)
        Me.InfoLab92.Name = "InfoLab92"
        Me.InfoLab92.Size = New System.Drawing.Size(180, 14)
        Me.InfoLab92.TabIndex = 11
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 619)
        Me.ControlBox = False
        Me.Controls.Add(Me.InfoLab92)
        Me.Controls.Add(Me.InfoLab91)
        Me.Controls.Add(Me.InfoLab80)
        Me.Controls.Add(Me.InfoLab79)
        Me.Controls.Add(Me.InfoLab78)
        Me.Controls.Add(Me.InfoLab77)
        Me.Controls.Add(Me.InfoLab76)
        Me.Controls.Add(Me.InfoLab75)
        Me.Controls.Add(Me.InfoLab74)
        Me.Controls.Add(Me.InfoLab73)
        Me.Controls.Add(Me.InfoLab72)
        Me.Controls.Add(Me.InfoLab71)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Form5"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Play Strategy - Split Hand"
        Me.ResumeLayout(False)

    End Sub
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
End Class
