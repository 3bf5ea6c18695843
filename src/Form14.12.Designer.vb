Partial Class Form14
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelLoss7 As System.Windows.Forms.Label
    Friend WithEvents LabelLoss6 As System.Windows.Forms.Label
    Friend WithEvents LabelLoss5 As System.Windows.Forms.Label
    Friend WithEvents LabelLoss4 As System.Windows.Forms.Label
    Friend WithEvents LabelLoss3 As System.Windows.Forms.Label
    Friend WithEvents LabelLoss2 As System.Windows.Forms.Label
    Friend WithEvents LabelLoss1 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain20 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain19 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain18 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain17 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain16 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain15 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain14 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain13 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain12 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain11 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain10 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain9 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain8 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain7 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain6 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain5 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain4 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain3 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain2 As System.Windows.Forms.Label
    Friend WithEvents PCTotalGain1 As System.Windows.Forms.Label
    Friend WithEvents LabelGain20 As System.Windows.Forms.Label
    Friend WithEvents LabelGain19 As System.Windows.Forms.Label
    Friend WithEvents LabelGain18 As System.Windows.Forms.Label
    Friend WithEvents LabelGain17 As System.Windows.Forms.Label
    Friend WithEvents LabelGain16 As System.Windows.Forms.Label
    Friend WithEvents LabelGain15 As System.Windows.Forms.Label
    Friend WithEvents LabelGain14 As System.Windows.Forms.Label
    Friend WithEvents LabelGain13 As System.Windows.Forms.Label
    Friend WithEvents LabelGain12 As System.Windows.Forms.Label
    Friend WithEvents LabelGain11 As System.Windows.Forms.Label
    Friend WithEvents LabelGain10 As System.Windows.Forms.Label
    Friend WithEvents LabelGain9 As System.Windows.Forms.Label
    Friend WithEvents LabelGain8 As System.Windows.Forms.Label
    Friend WithEvents LabelGain7 As System.Windows.Forms.Label
    Friend WithEvents LabelGain6 As System.Windows.Forms.Label
    Friend WithEvents LabelGain5 As System.Windows.Forms.Label
    Friend WithEvents LabelGain4 As System.Windows.Forms.Label
    Friend WithEvents LabelGain3 As System.Windows.Forms.Label
    Friend WithEvents LabelGain2 As System.Windows.Forms.Label

End Class
