' Declares a Windows Forms form holding two pairs of checkbox and NumericUpDown controls, a panel,
' and a large set of public Integer and String fields for bet settings in gain runs and loss runs.
' No method is declared here, so nothing in this class body reads, validates or links the fields
' to the controls. Any code holding a Form20 reference can read or overwrite every field directly.
' Integer fields start at 0 and String fields at Nothing until something assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these controls WithEvents lets methods with a Handles clause receive their events.
    ''' Assigning a different control instance to one of these fields moves those handlers to the
    ''' new object, so they should not be reassigned casually.
    ''' </summary>
    Friend WithEvents BetNoDDduringGains As System.Windows.Forms.NumericUpDown
    Friend WithEvents NoSplitDuringGainsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BetNoSplitDuringGains As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents NoSplitDuringLossesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BetNoSplitDuringLosses As System.Windows.Forms.NumericUpDown
    Friend WithEvents NoDDduringLossesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BetNoDDduringLosses As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' These are plain Integer fields with no property logic, so no range or sign is enforced on
    ''' what callers store.
    ''' </summary>
    Public InBankForm20 As Integer
    Public InStartFlatBetDuringRuns As Integer

    ''' <summary>
    ''' Check states are kept as Strings rather than Booleans, so readers must compare text. An
    ''' unassigned one is Nothing, so calling a String method on it before it is set throws a
    ''' NullReferenceException.
    ''' </summary>
    Public InOnGainGoToStartBetButtonCheck As String
    Public InOnGainGoToBetLevelAButtonChek As String
    Public InOnGainGoToSameBetLevelChecked As String

    Public InOnLossGoToStartBetButtonCheck As String
    Public InOnLossGoToBetLevelAButtonChek As String
    Public InOnLossGoToSameBetLevelChecked As String

    Public InNoDoubleDuringGainsCheckBoxChk As String
    Public InNoSplitsDuringGainsCheckBoxChk As String

    Public InNoDoubleDuringLossesChckBoxChk As String
    Public InNoSplitsDuringLossesChckBoxChk As String

    ''' <summary>
    ''' These are Integer companions to the no-double and no-split String flags above, and they read
    ''' as 0 until set.
    ''' </summary>
    Public InBetNoDoublDuringGainRun As Integer
    Public InBetNoSplitDuringGainRun As Integer
    Public InBetNoDoublDuringLossRun As Integer
    Public InBetNoSplitDuringLossRun As Integer

    ''' <summary>
    ''' There are thirteen bet amounts for loss runs, one per letter A through M. They are separate
    ''' fields rather than an array, so code stepping through levels must name each field. Adding a
    ''' level means adding a field to every matching lettered group.
    ''' </summary>
    Public InBetAtLossLevelA As Integer
    Public InBetAtLossLevelB As Integer
    Public InBetAtLossLevelC As Integer
    Public InBetAtLossLevelD As Integer
    Public InBetAtLossLevelE As Integer
    Public InBetAtLossLevelF As Integer
    Public InBetAtLossLevelG As Integer
    Public InBetAtLossLevelH As Integer
    Public InBetAtLossLevelI As Integer
    Public InBetAtLossLevelJ As Integer
    Public InBetAtLossLevelK As Integer
    Public InBetAtLossLevelL As Integer
    Public InBetAtLossLevelM As Integer

    ''' <summary>
    ''' These per-level counts for loss runs use the same A through M lettering as the bet amounts,
    ''' so fields are paired by their letter.
    ''' </summary>
    Public InLossesNumAtLevelA As Integer
    Public InLossesNumAtLevelB As Integer
    Public InLossesNumAtLevelC As Integer
    Public InLossesNumAtLevelD As Integer
    Public InLossesNumAtLevelE As Integer
    Public InLossesNumAtLevelF As Integer
    Public InLossesNumAtLevelG As Integer
    Public InLossesNumAtLevelH As Integer
    Public InLossesNumAtLevelI As Integer
    Public InLossesNumAtLevelJ As Integer
    Public InLossesNumAtLevelK As Integer
    Public InLossesNumAtLevelL As Integer
    Public InLossesNumAtLevelM As Integer

    ''' <summary>
    ''' This is a third loss-run group, again with one field per letter A through M.
    ''' </summary>
    Public InLossesGoToAtLevelA As Integer
    Public InLossesGoToAtLevelB As Integer
    Public InLossesGoToAtLevelC As Integer
    Public InLossesGoToAtLevelD As Integer
    Public InLossesGoToAtLevelE As Integer
    Public InLossesGoToAtLevelF As Integer
    Public InLossesGoToAtLevelG As Integer
    Public InLossesGoToAtLevelH As Integer
    Public InLossesGoToAtLevelI As Integer
    Public InLossesGoToAtLevelJ As Integer
    Public InLossesGoToAtLevelK As Integer
    Public InLossesGoToAtLevelL As Integer
    Public InLossesGoToAtLevelM As Integer

    ''' <summary>
    ''' This group starts at B, so there are twelve fields and no A entry. Code that maps a letter
    ''' to one of these fields must handle A separately.
    ''' </summary>
    Public PreviousBetAtLossLevelB As Integer
    Public PreviousBetAtLossLevelC As Integer
    Public PreviousBetAtLossLevelD As Integer
    Public PreviousBetAtLossLevelE As Integer
    Public PreviousBetAtLossLevelF As Integer
    Public PreviousBetAtLossLevelG As Integer
    Public PreviousBetAtLossLevelH As Integer
    Public PreviousBetAtLossLevelI As Integer
    Public PreviousBetAtLossLevelJ As Integer
    Public PreviousBetAtLossLevelK As Integer
    Public PreviousBetAtLossLevelL As Integer
    Public PreviousBetAtLossLevelM As Integer

    ''' <summary>
    ''' The current loss level is held two ways, as a number and as a letter. Nothing here keeps
    ''' them in step, so code that updates one must update the other.
    ''' </summary>
    Public BetLevelNumberLosses As Integer
    Public BetLevelLetterLosses As String

    ''' <summary>
    ''' The gain-run groups mirror the loss-run groups above, using the same A through M lettering
    ''' and the same field-per-level layout.
    ''' </summary>
    Public InBetAtGainLevelA As Integer
    Public InBetAtGainLevelB As Integer
    Public InBetAtGainLevelC As Integer
    Public InBetAtGainLevelD As Integer
    Public InBetAtGainLevelE As Integer
    Public InBetAtGainLevelF As Integer
    Public InBetAtGainLevelG As Integer
    Public InBetAtGainLevelH As Integer
    Public InBetAtGainLevelI As Integer
    Public InBetAtGainLevelJ As Integer
    Public InBetAtGainLevelK As Integer
    Public InBetAtGainLevelL As Integer
    Public InBetAtGainLevelM As Integer

    Public InGainsNumAtLevelA As Integer
    Public InGainsNumAtLevelB As Integer
    Public InGainsNumAtLevelC As Integer
    Public InGainsNumAtLevelD As Integer
    Public InGainsNumAtLevelE As Integer
    Public InGainsNumAtLevelF As Integer
    Public InGainsNumAtLevelG As Integer
    Public InGainsNumAtLevelH As Integer
    Public InGainsNumAtLevelI As Integer
    Public InGainsNumAtLevelJ As Integer
    Public InGainsNumAtLevelK As Integer
    Public InGainsNumAtLevelL As Integer
    Public InGainsNumAtLevelM As Integer

    Public InGainsGoToAtLevelA As Integer
    Public InGainsGoToAtLevelB As Integer
    Public InGainsGoToAtLevelC As Integer
    Public InGainsGoToAtLevelD As Integer
    Public InGainsGoToAtLevelE As Integer
    Public InGainsGoToAtLevelF As Integer
    Public InGainsGoToAtLevelG As Integer
    Public InGainsGoToAtLevelH As Integer
    Public InGainsGoToAtLevelI As Integer
    Public InGainsGoToAtLevelJ As Integer
    Public InGainsGoToAtLevelK As Integer
    Public InGainsGoToAtLevelL As Integer
    Public InGainsGoToAtLevelM As Integer

    ''' <summary>
    ''' Like the loss side, this group starts at B and has no A entry.
    ''' </summary>
    Public PreviousBetAtGainLevelB As Integer
    Public PreviousBetAtGainLevelC As Integer
    Public PreviousBetAtGainLevelD As Integer
    Public PreviousBetAtGainLevelE As Integer
    Public PreviousBetAtGainLevelF As Integer
    Public PreviousBetAtGainLevelG As Integer
    Public PreviousBetAtGainLevelH As Integer
    Public PreviousBetAtGainLevelI As Integer
    Public PreviousBetAtGainLevelJ As Integer
    Public PreviousBetAtGainLevelK As Integer
    Public PreviousBetAtGainLevelL As Integer
    Public PreviousBetAtGainLevelM As Integer

    ''' <summary>
    ''' The gain position is held as both a number and a letter, like the loss side. The gain side
    ''' also carries a count of levels, which the loss side has no field for.
    ''' </summary>
    Public BetLevelNumberGains As Integer
    Public NumberOfBetLevelsInGainRuns As Integer
    Public BetLevelLetterGains As String

End Class
