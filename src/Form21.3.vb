' Each time this part of the form is shown, it copies the strategy page's settings into variables
' declared outside this part of the class. These settings are the win and loss progression bets,
' the bankroll and start bet, the back-off counts and the option check states. It then decides
' which bet boxes, arrows, covers and connecting lines are visible from the current bet values.
' The Shown handler does all of this in one pass, in a fixed order: it positions the form and
' raises Form10 when needed, then reads every control, then walks each progression row from slot
' 01 to its last slot. Visibility is worked out only from the numeric Value of each bet box, never
' from what is currently visible. Option Strict Off lets the control values be assigned to those
' outside variables through implicit conversion.
Option Strict Off

Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.OleDb

Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WinForms raises Shown only the first time a form instance is displayed. So this snapshot and
    ''' visibility pass run once per instance, and later edits to the controls are not copied by
    ''' this handler.
    ''' </summary>
    Private Sub Form21_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' The user guide flag is kept as a string, so only the exact text "Yes" shows Form10. Any
        ' other value, including an empty one, leaves Form10 as it is.
        If UserGuideOpened = "Yes" Then
            ' Form10 is made visible through its default instance. Focus is then handed back to
            ' this form so the strategy page stays the active window while the guide is on screen.
            Form10.Visible = True
            Me.Focus()
        End If

        ' Only the exact string "No" moves the form. On any other value, such as the first visit,
        ' the form keeps the location it opened at.
        If ToStrategyPageFirstTime = "No" Then
            ' NextFormLocation is read here but assigned elsewhere. If it was never set, the form
            ' moves to that variable's default point.
            Me.Location = NextFormLocation
        End If

        'The following is to load the Win and Loss Preset bets into variables.

        InBetWinProgLevelA01 = WinProgAbet01.Value
        InBetWinProgLevelA02 = WinProgAbet02.Value
        InBetWinProgLevelA03 = WinProgAbet03.Value
        InBetWinProgLevelA04 = WinProgAbet04.Value
        InBetWinProgLevelA05 = WinProgAbet05.Value
        InBetWinProgLevelA06 = WinProgAbet06.Value
        InBetWinProgLevelA07 = WinProgAbet07.Value
        InBetWinProgLevelA08 = WinProgAbet08.Value
        InBetWinProgLevelA09 = WinProgAbet09.Value
        InBetWinProgLevelA10 = WinProgAbet10.Value
        InBetWinProgLevelA11 = WinProgAbet11.Value
        InBetWinProgLevelA12 = WinProgAbet12.Value
        InBetWinProgLevelB01 = WinProgBbet01.Value
        InBetWinProgLevelB02 = WinProgBbet02.Value
        InBetWinProgLevelB03 = WinProgBbet03.Value
        InBetWinProgLevelB04 = WinProgBbet04.Value
        InBetWinProgLevelB05 = WinProgBbet05.Value
        InBetWinProgLevelB06 = WinProgBbet06.Value
        InBetWinProgLevelB07 = WinProgBbet07.Value
        InBetWinProgLevelB08 = WinProgBbet08.Value
        InBetWinProgLevelB09 = WinProgBbet09.Value
        ' Row A of the win progression has twelve slots and row B has ten. This matches the
        ' twelve-then-ten chain of visibility blocks below, so adding a slot means adding both a
        ' variable copy here and a block there.
        InBetWinProgLevelB10 = WinProgBbet10.Value

        ' The loss progression is copied into its own set of variables, slot for slot like the win
        ' one. The two sequences are stored independently and may hold different bets.
        InBetLossProgLevelA01 = LossProgAbet01.Value
        InBetLossProgLevelA02 = LossProgAbet02.Value
        InBetLossProgLevelA03 = LossProgAbet03.Value
        InBetLossProgLevelA04 = LossProgAbet04.Value
        InBetLossProgLevelA05 = LossProgAbet05.Value
        InBetLossProgLevelA06 = LossProgAbet06.Value
        InBetLossProgLevelA07 = LossProgAbet07.Value
        InBetLossProgLevelA08 = LossProgAbet08.Value
        InBetLossProgLevelA09 = LossProgAbet09.Value
        InBetLossProgLevelA10 = LossProgAbet10.Value
        InBetLossProgLevelA11 = LossProgAbet11.Value
        InBetLossProgLevelA12 = LossProgAbet12.Value
        InBetLossProgLevelB01 = LossProgBbet01.Value
        InBetLossProgLevelB02 = LossProgBbet02.Value
        InBetLossProgLevelB03 = LossProgBbet03.Value
        InBetLossProgLevelB04 = LossProgBbet04.Value
        InBetLossProgLevelB05 = LossProgBbet05.Value
        InBetLossProgLevelB06 = LossProgBbet06.Value
        InBetLossProgLevelB07 = LossProgBbet07.Value
        InBetLossProgLevelB08 = LossProgBbet08.Value
        InBetLossProgLevelB09 = LossProgBbet09.Value
        ' LossProgBbet10 is the last loss slot. As on the win side, the loss chain has twelve A
        ' slots and ten B slots.
        InBetLossProgLevelB10 = LossProgBbet10.Value

        ' This is the bet sequence data entered and saved when the Test a Bet or the Start Studying Button is clicked
        ' when the Strategy Page opens then these variables are loaded with data from the controlers on the Blackjack Spreadsheet Page

        InBankRollForm21 = BankrollPresetBetsLongRuns.Value
        ' Both values are taken from this form's controls as they stand at the moment Shown fires,
        ' not recomputed from the bet tables above.
        InStartBetForm21 = StartPresetBetLongRuns.Value

        ' The following are what number of bets do you wish to back off after a run of Gains or Losses
        ' to NOT double down or surrender.

        InBetNoDblDnduringGains = BetNoDDduringGains.Value
        ' The gain-side counts are copied whether or not the matching check boxes further down are
        ' ticked. Consumers of these variables must check the flags themselves.
        InBetNoSplitDuringGains = BetNoSplitDuringGains.Value
        ' This number is also used at the end of this method to pick the singular or plural
        ' wording of Label8.
        InGoBackNumberOfLevelsInGains = GoBackNumberOfLevelsInGains.Value

        ' Loss-side counterparts of the gain counts. They are read the same way and are also
        ' copied regardless of the check boxes.
        InBetNoDblDduringLosses = BetNoDDduringLosses.Value
        InBetNoSpltDuringLosses = BetNoSplitDuringLosses.Value
        ' Also used at the end of this method to pick the wording of Label9.
        InGoBackNumberOfLevelsInLosses = GoBackNumberOfLevelsInLosses.Value

        ' The following are checkbox values for OnLossGoToStart, OnLossGoToBetA,OnLossGoBackLvl,OnGainGoToStart,
        ' OnGainGoToBetA, OnGainGoBackLvl, NoDoubleDnDurGains & NoSplitsDurGains, NoDoubleDnDurLosses & NoSpltsDurLosses

        InOnLossGoToStartButtnChecked = OnLossToStartButton.Checked
        ' Each Checked state is copied as is. The loss group and the gain group are read
        ' separately, so a choice on one side does not affect the copy of the other.
        InOnLossGoToBetAButtonChecked = OnLossToBetAButton.Checked
        InOnLossGoBackLvlButtnChecked = OnLossGoBackButton.Checked
        InOnGainGoToStartButtnChecked = OnGainToStartButton.Checked
        InOnGainGoToBetAButtonChecked = OnGainToBetAButton.Checked
        InOnGainGoBackLvlButtnChecked = OnGainGoBackButton.Checked

        ' These four flags pair with the counts read above: two for gains and two for losses, each
        ' covering double down or split.
        InNoDDnDuringGainsCheckBoxChk = NoDDduringGainsCheckBox.Checked
        InNoSplDuringGainsCheckBoxChk = NoSplitDuringGainsCheckBox.Checked
        InNoDDnDuringLossesChckBoxChk = NoDDduringLossesCheckBox.Checked
        InNoSplDuringLossesChckBoxChk = NoSplitDuringLossesCheckBox.Checked

        'This code is for showing and hiding the cover girl above the win progression groupbox. When cover girl is hiding
        'the numeric control to enter a number while the box is active the number will not change.

        If WinProgAbet01.Value = 0 Then
            ' Slot 01 has no earlier slot to compare with. A zero here shows its cover and hides
            ' both the outgoing arrow and slot 02, so an empty progression shows just one
            ' coverable box.
            CoverWinProgA01.Visible = True
            WinProgAArrowR01.Visible = False
            WinProgAbet02.Visible = False
        Else
            ' A non-zero first bet removes the cover and opens the chain by revealing the arrow
            ' and slot 02.
            CoverWinProgA01.Visible = False
            WinProgAArrowR01.Visible = True
            WinProgAbet02.Visible = True
        End If

        ' From slot 02 on, the cover shows only when this slot is zero and the one before it is
        ' not, which marks the first empty slot after a filled run. Example: A01=5, A02=10, A03=0,
        ' A04=0. This gives A02 and A03 visible, arrows R01 and R02 shown, CoverWinProgA03 shown,
        ' A04 hidden, and CoverWinProgA04 hidden.
        If WinProgAbet02.Value = 0 Then
            If WinProgAbet01.Value = 0 Then
                CoverWinProgA02.Visible = False
            Else
                CoverWinProgA02.Visible = True
            End If
            ' A zero slot hides its outgoing arrow and the next slot's box, so the visible chain
            ' stops at this slot.
            WinProgAArrowR02.Visible = False
            WinProgAbet03.Visible = False
        Else
            ' A non-zero slot clears its own cover and reveals its arrow and the next box, ready
            ' for the next bet in the sequence.
            CoverWinProgA02.Visible = False
            WinProgAArrowR02.Visible = True
            WinProgAbet03.Visible = True
        End If

        ' Each block sets only its own cover and arrow and the next slot's box, and no control is
        ' set by two blocks. The order of the blocks therefore does not change the final
        ' visibility.
        If WinProgAbet03.Value = 0 Then
            If WinProgAbet02.Value = 0 Then
                CoverWinProgA03.Visible = False
            Else
                CoverWinProgA03.Visible = True
            End If
            WinProgAArrowR03.Visible = False
            WinProgAbet04.Visible = False
        Else
            CoverWinProgA03.Visible = False
            WinProgAArrowR03.Visible = True
            WinProgAbet04.Visible = True
        End If

        If WinProgAbet04.Value = 0 Then
            If WinProgAbet03.Value = 0 Then
                CoverWinProgA04.Visible = False
            Else
                CoverWinProgA04.Visible = True
            End If
            WinProgAArrowR04.Visible = False
            WinProgAbet05.Visible = False
        Else
            CoverWinProgA04.Visible = False
            WinProgAArrowR04.Visible = True
            WinProgAbet05.Visible = True
        End If

        If WinProgAbet05.Value = 0 Then
            If WinProgAbet04.Value = 0 Then
                CoverWinProgA05.Visible = False
            Else
                CoverWinProgA05.Visible = True
            End If
            WinProgAArrowR05.Visible = False
            WinProgAbet06.Visible = False
        Else
            CoverWinProgA05.Visible = False
            WinProgAArrowR05.Visible = True
            WinProgAbet06.Visible = True
        End If

        If WinProgAbet06.Value = 0 Then
            If WinProgAbet05.Value = 0 Then
                CoverWinProgA06.Visible = False
            Else
                CoverWinProgA06.Visible = True
            End If
            WinProgAArrowR06.Visible = False
            WinProgAbet07.Visible = False
        Else
            CoverWinProgA06.Visible = False
            WinProgAArrowR06.Visible = True
            WinProgAbet07.Visible = True
        End If

        If WinProgAbet07.Value = 0 Then
            If WinProgAbet06.Value = 0 Then
                CoverWinProgA07.Visible = False
            Else
                CoverWinProgA07.Visible = True
            End If
            WinProgAArrowR07.Visible = False
            WinProgAbet08.Visible = False
        Else
            CoverWinProgA07.Visible = False
            WinProgAArrowR07.Visible = True
            WinProgAbet08.Visible = True
        End If

        If WinProgAbet08.Value = 0 Then
            If WinProgAbet07.Value = 0 Then
                CoverWinProgA08.Visible = False
            Else
                CoverWinProgA08.Visible = True
            End If
            WinProgAArrowR08.Visible = False
            WinProgAbet09.Visible = False
        Else
            CoverWinProgA08.Visible = False
            WinProgAArrowR08.Visible = True
            WinProgAbet09.Visible = True
        End If

        If WinProgAbet09.Value = 0 Then
            If WinProgAbet08.Value = 0 Then
                CoverWinProgA09.Visible = False
            Else
                CoverWinProgA09.Visible = True
            End If
            WinProgAArrowR09.Visible = False
            WinProgAbet10.Visible = False
        Else
            CoverWinProgA09.Visible = False
            WinProgAArrowR09.Visible = True
            WinProgAbet10.Visible = True
        End If

        If WinProgAbet10.Value = 0 Then
            If WinProgAbet09.Value = 0 Then
                CoverWinProgA10.Visible = False
            Else
                CoverWinProgA10.Visible = True
            End If
            WinProgAArrowR10.Visible = False
            WinProgAbet11.Visible = False
        Else
            CoverWinProgA10.Visible = False
            WinProgAArrowR10.Visible = True
            WinProgAbet11.Visible = True
        End If

        ' A11's block decides whether A12 can be seen. A12's own block comes next and differs from
        ' the rest because A12 ends row A.
        If WinProgAbet11.Value = 0 Then
            If WinProgAbet10.Value = 0 Then
                CoverWinProgA11.Visible = False
            Else
                CoverWinProgA11.Visible = True
            End If
            WinProgAArrowR11.Visible = False
            WinProgAbet12.Visible = False
        Else
            CoverWinProgA11.Visible = False
            WinProgAArrowR11.Visible = True
            WinProgAbet12.Visible = True
        End If

        ' A12 ends row A, so instead of a next A box it controls the bridge to row B. Row B's
        ' first box, B01, is only made visible here, so row B appears once A12 holds a non-zero
        ' bet.
        If WinProgAbet12.Value = 0 Then
            If WinProgAbet11.Value = 0 Then
                CoverWinProgA12.Visible = False
            Else
                CoverWinProgA12.Visible = True
            End If
            WinProgAArrowR12.Visible = False
            ' The five GainLine controls are hidden together with B01, so the connector from row A
            ' to row B never shows without its target box.
            GainLine01.Visible = False
            GainLine02.Visible = False
            GainLine03.Visible = False
            GainLine04.Visible = False
            GainLine05.Visible = False
            WinProgBbet01.Visible = False
        Else
            CoverWinProgA12.Visible = False
            WinProgAArrowR12.Visible = True
            ' The five GainLine controls and B01 are shown together when A12 is non-zero.
            GainLine01.Visible = True
            GainLine02.Visible = True
            GainLine03.Visible = True
            GainLine04.Visible = True
            GainLine05.Visible = True
            WinProgBbet01.Visible = True
        End If

        ' B01's cover compares with A12 rather than with a B slot, so the first-empty-slot rule
        ' carries on from the end of row A into the start of row B.
        If WinProgBbet01.Value = 0 Then
            If WinProgAbet12.Value = 0 Then
                CoverWinProgB01.Visible = False
            Else
                CoverWinProgB01.Visible = True
            End If
            WinProgBArrowR01.Visible = False
            WinProgBbet02.Visible = False
        Else
            CoverWinProgB01.Visible = False
            WinProgBArrowR01.Visible = True
            WinProgBbet02.Visible = True
        End If

        ' From B02 to B10 the blocks follow the same pattern as row A, each looking back one slot
        ' within row B.
        If WinProgBbet02.Value = 0 Then
            If WinProgBbet01.Value = 0 Then
                CoverWinProgB02.Visible = False
            Else
                CoverWinProgB02.Visible = True
            End If
            WinProgBArrowR02.Visible = False
            WinProgBbet03.Visible = False
        Else
            CoverWinProgB02.Visible = False
            WinProgBArrowR02.Visible = True
            WinProgBbet03.Visible = True
        End If

        If WinProgBbet03.Value = 0 Then
            If WinProgBbet02.Value = 0 Then
                CoverWinProgB03.Visible = False
            Else
                CoverWinProgB03.Visible = True
            End If
            WinProgBArrowR03.Visible = False
            WinProgBbet04.Visible = False
        Else
            CoverWinProgB03.Visible = False
            WinProgBArrowR03.Visible = True
            WinProgBbet04.Visible = True
        End If

        If WinProgBbet04.Value = 0 Then
            If WinProgBbet03.Value = 0 Then
                CoverWinProgB04.Visible = False
            Else
                CoverWinProgB04.Visible = True
            End If
            WinProgBArrowR04.Visible = False
            WinProgBbet05.Visible = False
        Else
            CoverWinProgB04.Visible = False
            WinProgBArrowR04.Visible = True
            WinProgBbet05.Visible = True
        End If

        If WinProgBbet05.Value = 0 Then
            If WinProgBbet04.Value = 0 Then
                CoverWinProgB05.Visible = False
            Else
                CoverWinProgB05.Visible = True
            End If
            WinProgBArrowR05.Visible = False
            WinProgBbet06.Visible = False
        Else
            CoverWinProgB05.Visible = False
            WinProgBArrowR05.Visible = True
            WinProgBbet06.Visible = True
        End If

        If WinProgBbet06.Value = 0 Then
            If WinProgBbet05.Value = 0 Then
                CoverWinProgB06.Visible = False
            Else
                CoverWinProgB06.Visible = True
            End If
            WinProgBArrowR06.Visible = False
            WinProgBbet07.Visible = False
        Else
            CoverWinProgB06.Visible = False
            WinProgBArrowR06.Visible = True
            WinProgBbet07.Visible = True
        End If

        If WinProgBbet07.Value = 0 Then
            If WinProgBbet06.Value = 0 Then
                CoverWinProgB07.Visible = False
            Else
                CoverWinProgB07.Visible = True
            End If
            WinProgBArrowR07.Visible = False
            WinProgBbet08.Visible = False
        Else
            CoverWinProgB07.Visible = False
            WinProgBArrowR07.Visible = True
            WinProgBbet08.Visible = True
        End If

        If WinProgBbet08.Value = 0 Then
            If WinProgBbet07.Value = 0 Then
                CoverWinProgB08.Visible = False
            Else
                CoverWinProgB08.Visible = True
            End If
            WinProgBArrowR08.Visible = False
            WinProgBbet09.Visible = False
        Else
            CoverWinProgB08.Visible = False
            WinProgBArrowR08.Visible = True
            WinProgBbet09.Visible = True
        End If

        If WinProgBbet09.Value = 0 Then
            If WinProgBbet08.Value = 0 Then
                CoverWinProgB09.Visible = False
            Else
                CoverWinProgB09.Visible = True
            End If
            WinProgBArrowR09.Visible = False
            WinProgBbet10.Visible = False
        Else
            CoverWinProgB09.Visible = False
            WinProgBArrowR09.Visible = True
            WinProgBbet10.Visible = True
        End If

        ' B10 is the last win slot. Instead of revealing another bet box it toggles
        ' WinProgBgoto15.
        If WinProgBbet10.Value = 0 Then
            If WinProgBbet09.Value = 0 Then
                CoverWinProgB10.Visible = False
            Else
                CoverWinProgB10.Visible = True
            End If
            WinProgBArrowR10.Visible = False
            ' WinProgBgoto15 is hidden whenever B10 is zero and shown only when B10 holds a bet.
            WinProgBgoto15.Visible = False
        Else
            CoverWinProgB10.Visible = False
            WinProgBArrowR10.Visible = True
            WinProgBgoto15.Visible = True
        End If


        '''''''-----------------------------------
        'This code is for showing and hiding the cover girl above the loss progression groupbox. When cover girl is hiding
        'the numeric control to enter a number while the box is active the number will not change.

        If LossProgAbet01.Value = 0 Then
            ' The loss chain repeats the win rules slot for slot, with LossLine connectors and
            ' LossProgBgoto15 in place of the gain ones. The two sections share no code, so they
            ' stay in step only when both are edited together.
            CoverLossProgA01.Visible = True
            LossProgAArrowR01.Visible = False
            LossProgAbet02.Visible = False
        Else
            CoverLossProgA01.Visible = False
            LossProgAArrowR01.Visible = True
            LossProgAbet02.Visible = True
        End If

        ' Example: LossProgAbet01=0 and LossProgAbet02=0. The first block shows CoverLossProgA01
        ' and hides A02. This block then hides CoverLossProgA02 because A01 is also zero, leaving
        ' a single covered box.
        If LossProgAbet02.Value = 0 Then
            If LossProgAbet01.Value = 0 Then
                CoverLossProgA02.Visible = False
            Else
                CoverLossProgA02.Visible = True
            End If
            LossProgAArrowR02.Visible = False
            LossProgAbet03.Visible = False
        Else
            CoverLossProgA02.Visible = False
            LossProgAArrowR02.Visible = True
            LossProgAbet03.Visible = True
        End If

        If LossProgAbet03.Value = 0 Then
            If LossProgAbet02.Value = 0 Then
                CoverLossProgA03.Visible = False
            Else
                CoverLossProgA03.Visible = True
            End If
            LossProgAArrowR03.Visible = False
            LossProgAbet04.Visible = False
        Else
            CoverLossProgA03.Visible = False
            LossProgAArrowR03.Visible = True
            LossProgAbet04.Visible = True
        End If

        If LossProgAbet04.Value = 0 Then
            If LossProgAbet03.Value = 0 Then
                CoverLossProgA04.Visible = False
            Else
                CoverLossProgA04.Visible = True
            End If
            LossProgAArrowR04.Visible = False
            LossProgAbet05.Visible = False
        Else
            CoverLossProgA04.Visible = False
            LossProgAArrowR04.Visible = True
            LossProgAbet05.Visible = True
        End If

        If LossProgAbet05.Value = 0 Then
            If LossProgAbet04.Value = 0 Then
                CoverLossProgA05.Visible = False
            Else
                CoverLossProgA05.Visible = True
            End If
            LossProgAArrowR05.Visible = False
            LossProgAbet06.Visible = False
        Else
            CoverLossProgA05.Visible = False
            LossProgAArrowR05.Visible = True
            LossProgAbet06.Visible = True
        End If

        If LossProgAbet06.Value = 0 Then
            If LossProgAbet05.Value = 0 Then
                CoverLossProgA06.Visible = False
            Else
                CoverLossProgA06.Visible = True
            End If
            LossProgAArrowR06.Visible = False
            LossProgAbet07.Visible = False
        Else
            CoverLossProgA06.Visible = False
            LossProgAArrowR06.Visible = True
            LossProgAbet07.Visible = True
        End If

        If LossProgAbet07.Value = 0 Then
            If LossProgAbet06.Value = 0 Then
                CoverLossProgA07.Visible = False
            Else
                CoverLossProgA07.Visible = True
            End If
            LossProgAArrowR07.Visible = False
            LossProgAbet08.Visible = False
        Else
            CoverLossProgA07.Visible = False
            LossProgAArrowR07.Visible = True
            LossProgAbet08.Visible = True
        End If

        If LossProgAbet08.Value = 0 Then
            If LossProgAbet07.Value = 0 Then
                CoverLossProgA08.Visible = False
            Else
                CoverLossProgA08.Visible = True
            End If
            LossProgAArrowR08.Visible = False
            LossProgAbet09.Visible = False
        Else
            CoverLossProgA08.Visible = False
            LossProgAArrowR08.Visible = True
            LossProgAbet09.Visible = True
        End If

        If LossProgAbet09.Value = 0 Then
            If LossProgAbet08.Value = 0 Then
                CoverLossProgA09.Visible = False
            Else
                CoverLossProgA09.Visible = True
            End If
            LossProgAArrowR09.Visible = False
            LossProgAbet10.Visible = False
        Else
            CoverLossProgA09.Visible = False
            LossProgAArrowR09.Visible = True
            LossProgAbet10.Visible = True
        End If

        If LossProgAbet10.Value = 0 Then
            If LossProgAbet09.Value = 0 Then
                CoverLossProgA10.Visible = False
            Else
                CoverLossProgA10.Visible = True
            End If
            LossProgAArrowR10.Visible = False
            LossProgAbet11.Visible = False
        Else
            CoverLossProgA10.Visible = False
            LossProgAArrowR10.Visible = True
            LossProgAbet11.Visible = True
        End If

        If LossProgAbet11.Value = 0 Then
            If LossProgAbet10.Value = 0 Then
                CoverLossProgA11.Visible = False
            Else
                CoverLossProgA11.Visible = True
            End If
            LossProgAArrowR11.Visible = False
            LossProgAbet12.Visible = False
        Else
            CoverLossProgA11.Visible = False
            LossProgAArrowR11.Visible = True
            LossProgAbet12.Visible = True
        End If

        ' LossProgAbet12 is the bridge from the loss row A to row B. It is the only place where
        ' LossProgBbet01 and the LossLine connectors change visibility.
        If LossProgAbet12.Value = 0 Then
            If LossProgAbet11.Value = 0 Then
                CoverLossProgA12.Visible = False
            Else
                CoverLossProgA12.Visible = True
            End If
            LossProgAArrowR12.Visible = False
            ' The five LossLine controls are hidden together with LossProgBbet01, so no loss
            ' connector shows without its target box.
            LossLine01.Visible = False
            LossLine02.Visible = False
            LossLine03.Visible = False
            LossLine04.Visible = False
            LossLine05.Visible = False
            LossProgBbet01.Visible = False
        Else
            CoverLossProgA12.Visible = False
            LossProgAArrowR12.Visible = True
            LossLine01.Visible = True
            LossLine02.Visible = True
            LossLine03.Visible = True
            LossLine04.Visible = True
            LossLine05.Visible = True
            LossProgBbet01.Visible = True
        End If

        ' As on the win side, LossProgBbet01's cover looks back to LossProgAbet12 so that the
        ' first empty slot is found across the row change.
        If LossProgBbet01.Value = 0 Then
            If LossProgAbet12.Value = 0 Then
                CoverLossProgB01.Visible = False
            Else
                CoverLossProgB01.Visible = True
            End If
            LossProgBArrowR01.Visible = False
            LossProgBbet02.Visible = False
        Else
            CoverLossProgB01.Visible = False
            LossProgBArrowR01.Visible = True
            LossProgBbet02.Visible = True
        End If

        If LossProgBbet02.Value = 0 Then
            If LossProgBbet01.Value = 0 Then
                CoverLossProgB02.Visible = False
            Else
                CoverLossProgB02.Visible = True
            End If
            LossProgBArrowR02.Visible = False
            LossProgBbet03.Visible = False
        Else
            CoverLossProgB02.Visible = False
            LossProgBArrowR02.Visible = True
            LossProgBbet03.Visible = True
        End If

        If LossProgBbet03.Value = 0 Then
            If LossProgBbet02.Value = 0 Then
                CoverLossProgB03.Visible = False
            Else
                CoverLossProgB03.Visible = True
            End If
            LossProgBArrowR03.Visible = False
            LossProgBbet04.Visible = False
        Else
            CoverLossProgB03.Visible = False
            LossProgBArrowR03.Visible = True
            LossProgBbet04.Visible = True
        End If

        If LossProgBbet04.Value = 0 Then
            If LossProgBbet03.Value = 0 Then
                CoverLossProgB04.Visible = False
            Else
                CoverLossProgB04.Visible = True
            End If
            LossProgBArrowR04.Visible = False
            LossProgBbet05.Visible = False
        Else
            CoverLossProgB04.Visible = False
            LossProgBArrowR04.Visible = True
            LossProgBbet05.Visible = True
        End If

        If LossProgBbet05.Value = 0 Then
            If LossProgBbet04.Value = 0 Then
                CoverLossProgB05.Visible = False
            Else
                CoverLossProgB05.Visible = True
            End If
            LossProgBArrowR05.Visible = False
            LossProgBbet06.Visible = False
        Else
            CoverLossProgB05.Visible = False
            LossProgBArrowR05.Visible = True
            LossProgBbet06.Visible = True
        End If

        If LossProgBbet06.Value = 0 Then
            If LossProgBbet05.Value = 0 Then
                CoverLossProgB06.Visible = False
            Else
                CoverLossProgB06.Visible = True
            End If
            LossProgBArrowR06.Visible = False
            LossProgBbet07.Visible = False
        Else
            CoverLossProgB06.Visible = False
            LossProgBArrowR06.Visible = True
            LossProgBbet07.Visible = True
        End If

        If LossProgBbet07.Value = 0 Then
            If LossProgBbet06.Value = 0 Then
                CoverLossProgB07.Visible = False
            Else
                CoverLossProgB07.Visible = True
            End If
            LossProgBArrowR07.Visible = False
            LossProgBbet08.Visible = False
        Else
            CoverLossProgB07.Visible = False
            LossProgBArrowR07.Visible = True
            LossProgBbet08.Visible = True
        End If

        If LossProgBbet08.Value = 0 Then
            If LossProgBbet07.Value = 0 Then
                CoverLossProgB08.Visible = False
            Else
                CoverLossProgB08.Visible = True
            End If
            LossProgBArrowR08.Visible = False
            LossProgBbet09.Visible = False
        Else
            CoverLossProgB08.Visible = False
            LossProgBArrowR08.Visible = True
            LossProgBbet09.Visible = True
        End If

        If LossProgBbet09.Value = 0 Then
            If LossProgBbet08.Value = 0 Then
                CoverLossProgB09.Visible = False
            Else
                CoverLossProgB09.Visible = True
            End If
            LossProgBArrowR09.Visible = False
            LossProgBbet10.Visible = False
        Else
            CoverLossProgB09.Visible = False
            LossProgBArrowR09.Visible = True
            LossProgBbet10.Visible = True
        End If

        ' LossProgBbet10 ends the loss chain. It toggles LossProgBgoto15 instead of another bet
        ' box, and the control shows only when this last slot is non-zero.
        If LossProgBbet10.Value = 0 Then
            If LossProgBbet09.Value = 0 Then
                CoverLossProgB10.Visible = False
            Else
                CoverLossProgB10.Visible = True
            End If
            LossProgBArrowR10.Visible = False
            LossProgBgoto15.Visible = False
        Else
            CoverLossProgB10.Visible = False
            LossProgBArrowR10.Visible = True
            LossProgBgoto15.Visible = True
        End If

        ' Only a value of exactly 1 selects the singular wording. Values of 0, 2 or more all read
        ' "Levels".
        If GoBackNumberOfLevelsInGains.Value = 1 Then
            Label8.Text = "Level in RUN OF GAINS"
        Else
            Label8.Text = "Levels in RUN OF GAINS"
        End If

        ' Same rule for the loss label: exactly 1 gives "Level" and any other value gives
        ' "Levels".
        If GoBackNumberOfLevelsInLosses.Value = 1 Then
            Label9.Text = "Level in RUN OF LOSSES"
        Else
            Label9.Text = "Levels in RUN OF LOSSES"
        End If

    End Sub

End Class
