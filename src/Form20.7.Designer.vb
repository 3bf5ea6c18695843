Partial Class Form20
    Inherits System.Windows.Forms.Form

    Friend WithEvents LossesNumAtLevelB As System.Windows.Forms.NumericUpDown
    Friend WithEvents NoBetsLossRunLevelB As System.Windows.Forms.Label
    Friend WithEvents NoBetsLossRunLevelL As System.Windows.Forms.Label
    Friend WithEvents NoBetsLossRunLevelM As System.Windows.Forms.Label
    Friend WithEvents NoBetsLossRunLevelK As System.Windows.Forms.Label
    Friend WithEvents NoBetsLossRunLevelJ As System.Windows.Forms.Label
    Friend WithEvents NoBetsLossRunLevelH As System.Windows.Forms.Label
    Friend WithEvents NoBetsLossRunLevelI As System.Windows.Forms.Label
    Friend WithEvents NoBetsLossRunLevelG As System.Windows.Forms.Label
    Friend WithEvents NoBetsLossRunLevelF As System.Windows.Forms.Label
    Friend WithEvents NoBetsLossRunLevelD As System.Windows.Forms.Label
    Friend WithEvents NoBetsLossRunLevelE As System.Windows.Forms.Label
    Friend WithEvents NoBetsLossRunLevelC As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtM As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtL As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtK As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtJ As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtI As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtH As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtG As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtF As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtE As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtD As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtC As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtB As System.Windows.Forms.Label
    Friend WithEvents LabelLossesGoToAtA As System.Windows.Forms.Label
    Friend WithEvents LossesGoToAtLevelA As System.Windows.Forms.NumericUpDown
    Friend WithEvents LossesGoToAtLevelB As System.Windows.Forms.NumericUpDown
    Friend WithEvents LossesGoToAtLevelC As System.Windows.Forms.NumericUpDown
    Friend WithEvents LossesGoToAtLevelD As System.Windows.Forms.NumericUpDown
    Friend WithEvents LossesGoToAtLevelE As System.Windows.Forms.NumericUpDown
    Friend WithEvents LossesGoToAtLevelF As System.Windows.Forms.NumericUpDown
    Friend WithEvents LossesGoToAtLevelG As System.Windows.Forms.NumericUpDown
    Friend WithEvents LossesGoToAtLevelH As System.Windows.Forms.NumericUpDown
    Friend WithEvents LossesGoToAtLevelI As System.Windows.Forms.NumericUpDown
    Friend WithEvents LossesGoToAtLevelJ As System.Windows.Forms.NumericUpDown
    Friend WithEvents LossesGoToAtLevelK As System.Windows.Forms.NumericUpDown
    Friend WithEvents LossesGoToAtLevelL As System.Windows.Forms.NumericUpDown
    Friend WithEvents LossesGoToAtLevelM As System.Windows.Forms.NumericUpDown
End Class
