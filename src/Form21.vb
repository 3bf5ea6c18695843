' Declares a Windows Forms form's child controls and a set of public fields that hold settings as
' plain values: Integer fields for counts and per-level amounts, and String fields for check box
' and radio button states. Nothing in this class reads or writes these fields or ties them to the
' controls, so any copying between fields and controls must be done by other members of the form
' or by its callers. The level fields come in four runs: win and loss sets A with twelve levels
' each, and sets B with ten levels each.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The container for non-control components. Here it is only declared, so it stays Nothing
    ''' unless other code assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods handle this control's events through Handles clauses. Friend makes
    ''' the control reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents BetNoSplitDuringLosses As System.Windows.Forms.NumericUpDown
    Friend WithEvents NoDDduringLossesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BetNoDDduringLosses As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents OnGainToBetAButton As System.Windows.Forms.RadioButton
    Friend WithEvents OnGainToStartButton As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BetNoDDduringGains As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents GoBackNumberOfLevelsInGains As System.Windows.Forms.NumericUpDown
    Friend WithEvents OnLossGoBackButton As System.Windows.Forms.RadioButton
    Friend WithEvents GoBackNumberOfLevelsInLosses As System.Windows.Forms.NumericUpDown
    Friend WithEvents OnGainGoBackButton As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Stored as a String rather than a Boolean, so callers must agree on the text they compare it
    ''' against.
    ''' </summary>
    Public FormLoaded As String

    Public InGoBackNumberOfLevelsInGains As Integer
    Public InGoBackNumberOfLevelsInLosses As Integer

    ''' <summary>
    ''' These checked states are kept as text. Any code that turns them back into a control's
    ''' Checked property must parse or compare the strings.
    ''' </summary>
    Public InOnLossGoBackLvlButtnChecked As String
    Public InOnGainGoBackLvlButtnChecked As String

    Public InBankRollForm21 As Integer
    Public InStartBetForm21 As Integer

    Public InBetNoDblDnduringGains As Integer
    Public InBetNoSplitDuringGains As Integer
    Public InBetNoDblDduringLosses As Integer
    Public InBetNoSpltDuringLosses As Integer

    Public InOnLossGoToStartButtnChecked As String
    Public InOnLossGoToBetAButtonChecked As String
    Public InOnGainGoToStartButtnChecked As String
    Public InOnGainGoToBetAButtonChecked As String

    Public InNoDDnDuringGainsCheckBoxChk As String
    Public InNoSplDuringGainsCheckBoxChk As String
    Public InNoDDnDuringLossesChckBoxChk As String
    Public InNoSplDuringLossesChckBoxChk As String

    ''' <summary>
    ''' The A win levels run from 01 to 12, but the B win levels stop at 10. Code that loops over
    ''' both sets needs separate bounds.
    ''' </summary>
    Public InBetWinProgLevelA01 As Integer
    Public InBetWinProgLevelA02 As Integer
    Public InBetWinProgLevelA03 As Integer
    Public InBetWinProgLevelA04 As Integer
    Public InBetWinProgLevelA05 As Integer
    Public InBetWinProgLevelA06 As Integer
    Public InBetWinProgLevelA07 As Integer
    Public InBetWinProgLevelA08 As Integer
    Public InBetWinProgLevelA09 As Integer
    Public InBetWinProgLevelA10 As Integer
    Public InBetWinProgLevelA11 As Integer
    Public InBetWinProgLevelA12 As Integer

    Public InBetWinProgLevelB01 As Integer
    Public InBetWinProgLevelB02 As Integer
    Public InBetWinProgLevelB03 As Integer
    Public InBetWinProgLevelB04 As Integer
    Public InBetWinProgLevelB05 As Integer
    Public InBetWinProgLevelB06 As Integer
    Public InBetWinProgLevelB07 As Integer
    Public InBetWinProgLevelB08 As Integer
    Public InBetWinProgLevelB09 As Integer
    Public InBetWinProgLevelB10 As Integer

    ''' <summary>
    ''' The loss levels use the same 12 and 10 split as the win levels above.
    ''' </summary>
    Public InBetLossProgLevelA01 As Integer
    Public InBetLossProgLevelA02 As Integer
    Public InBetLossProgLevelA03 As Integer
    Public InBetLossProgLevelA04 As Integer
    Public InBetLossProgLevelA05 As Integer
    Public InBetLossProgLevelA06 As Integer
    Public InBetLossProgLevelA07 As Integer
    Public InBetLossProgLevelA08 As Integer
    Public InBetLossProgLevelA09 As Integer
    Public InBetLossProgLevelA10 As Integer
    Public InBetLossProgLevelA11 As Integer
    Public InBetLossProgLevelA12 As Integer

    Public InBetLossProgLevelB01 As Integer
    Public InBetLossProgLevelB02 As Integer
    Public InBetLossProgLevelB03 As Integer
    Public InBetLossProgLevelB04 As Integer
    Public InBetLossProgLevelB05 As Integer
    Public InBetLossProgLevelB06 As Integer
    Public InBetLossProgLevelB07 As Integer
    Public InBetLossProgLevelB08 As Integer
    Public InBetLossProgLevelB09 As Integer
    Public InBetLossProgLevelB10 As Integer

End Class
