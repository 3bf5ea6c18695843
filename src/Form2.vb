' Rules page for a blackjack simulation, where table rules are set through check boxes, radio
' buttons and combo boxes. Each time the page becomes visible, every control's Checked, Text or
' Enabled value is saved into shared In variables, and Cancel writes those values back, so an
' editing session can be undone. Finished takes the other path: it clears any unpicked starting
' cards, sets the shared navigation flags, runs the two rule-processing routines, copies rule text
' into labels on five other forms and then opens Form7 modally. Several handlers keep dependent
' controls consistent: surrender kinds follow RadioButton6, resplitting aces follows the split
' count, and deck penetration is locked while a starting card is fixed.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'GAME RULES PAGE

    Private Sub ButtonFinished_Click_1(sender As System.Object, e As System.EventArgs) Handles ButtonFinished.Click
        ' Only the index-0 case is handled here, where both the shared index and the shared rank
        ' are reset to 0. For any other selection these values are left as they are, so they must
        ' already have been set elsewhere.
        If PlayerCard1SelectBox.SelectedIndex = 0 Then
            PlayerCard1Index = 0
            PlayerCard1Rank = 0
        End If

        If PlayerCard2SelectBox.SelectedIndex = 0 Then
            PlayerCard2Index = 0
            PlayerCard2Rank = 0
        End If

        If DealerUpCardSelectBox.SelectedIndex = 0 Then
            DealerUpCardIndex = 0
            DealerUpCardRank = 0
        End If

        ' Cancel sets these same shared flags to "No" and "InSim", so other code can tell whether
        ' the page was left through Finished or through Cancel.
        ResetSimulation = "Yes"

        ToSimulationFrom = "GameRules"
        ToStrategyPageFirstTime = "No"

        ' The page position is stored in a shared variable so that the next form can use it.
        NextFormLocation = Me.Location

        ' Both routines run before the label copies below, which read the shared Surrender,
        ' MaxNumberSplits and BasicRule values. Their relative order is also kept.
        SETplayOPTIONSperRULES()

        SETplaySTRATEGYperRULES()

        ' The same label block repeats for Form3, Form4, Form5, Form14 and Form9. Labels do not
        ' map to rules in numeric order: InfoLab71 gets BasicRule6, InfoLab73 gets BasicRule5, and
        ' so on. Any change to this mapping must be repeated in all five blocks.
        Form3.InfoLab71.Text = BasicRule6
        Form3.InfoLab72.Text = BasicRule7
        Form3.InfoLab73.Text = BasicRule5
        ' The surrender line is blanked when Surrender is not "Yes", so text from an earlier run
        ' with surrender on does not stay on screen.
        If Surrender = "Yes" Then
            Form3.InfoLab74.Text = BasicRule11
        Else
            Form3.InfoLab74.Text = ""
        End If
        Form3.InfoLab75.Text = BasicRule1
        Form3.InfoLab76.Text = BasicRule3
        Form3.InfoLab77.Text = BasicRule2
        Form3.InfoLab78.Text = BasicRule4
        Form3.InfoLab79.Text = BasicRule8

        ' With MaxNumberSplits equal to 0, both split-related lines are blanked together. Any
        ' other value, including negative ones, shows both of them.
        If MaxNumberSplits = 0 Then
            Form3.InfoLab80.Text = ""
            Form3.InfoLab91.Text = ""
        Else
            Form3.InfoLab80.Text = BasicRule9
            Form3.InfoLab91.Text = BasicRule10
        End If

        Form3.InfoLab92.Text = BasicRule12


        Form4.InfoLab71.Text = BasicRule6
        Form4.InfoLab72.Text = BasicRule7
        Form4.InfoLab73.Text = BasicRule5
        If Surrender = "Yes" Then
            Form4.InfoLab74.Text = BasicRule11
        Else
            Form4.InfoLab74.Text = ""
        End If
        Form4.InfoLab75.Text = BasicRule1
        Form4.InfoLab76.Text = BasicRule3
        Form4.InfoLab77.Text = BasicRule2
        Form4.InfoLab78.Text = BasicRule4
        Form4.InfoLab79.Text = BasicRule8
        If MaxNumberSplits = 0 Then
            Form4.InfoLab80.Text = ""
            Form4.InfoLab91.Text = ""
        Else
            Form4.InfoLab80.Text = BasicRule9
            Form4.InfoLab91.Text = BasicRule10
        End If
        Form4.InfoLab92.Text = BasicRule12


        Form5.InfoLab71.Text = BasicRule6
        Form5.InfoLab72.Text = BasicRule7
        Form5.InfoLab73.Text = BasicRule5
        If Surrender = "Yes" Then
            Form5.InfoLab74.Text = BasicRule11
        Else
            Form5.InfoLab74.Text = ""
        End If
        Form5.InfoLab75.Text = BasicRule1
        Form5.InfoLab76.Text = BasicRule3
        Form5.InfoLab77.Text = BasicRule2
        Form5.InfoLab78.Text = BasicRule4
        Form5.InfoLab79.Text = BasicRule8
        If MaxNumberSplits = 0 Then
            Form5.InfoLab80.Text = ""
            Form5.InfoLab91.Text = ""
        Else
            Form5.InfoLab80.Text = BasicRule9
            Form5.InfoLab91.Text = BasicRule10
        End If
        Form5.InfoLab92.Text = BasicRule12


        ' Form14 differs from the other four forms here: its last rule line goes to InfoLab95
        ' instead of InfoLab92.
        Form14.InfoLab71.Text = BasicRule6
        Form14.InfoLab72.Text = BasicRule7
        Form14.InfoLab73.Text = BasicRule5
        If Surrender = "Yes" Then
            Form14.InfoLab74.Text = BasicRule11
        Else
            Form14.InfoLab74.Text = ""
        End If
        Form14.InfoLab75.Text = BasicRule1
        Form14.InfoLab76.Text = BasicRule3
        Form14.InfoLab77.Text = BasicRule2
        Form14.InfoLab78.Text = BasicRule4
        Form14.InfoLab79.Text = BasicRule8
        If MaxNumberSplits = 0 Then
            Form14.InfoLab80.Text = ""
            Form14.InfoLab91.Text = ""
        Else
            Form14.InfoLab80.Text = BasicRule9
            Form14.InfoLab91.Text = BasicRule10
        End If
        Form14.InfoLab95.Text = BasicRule12


        Form9.InfoLab71.Text = BasicRule6
        Form9.InfoLab72.Text = BasicRule7
        Form9.InfoLab73.Text = BasicRule5
        If Surrender = "Yes" Then
            Form9.InfoLab74.Text = BasicRule11
        Else
            Form9.InfoLab74.Text = ""
        End If
        Form9.InfoLab75.Text = BasicRule1
        Form9.InfoLab76.Text = BasicRule3
        Form9.InfoLab77.Text = BasicRule2
        Form9.InfoLab78.Text = BasicRule4
        Form9.InfoLab79.Text = BasicRule8
        If MaxNumberSplits = 0 Then
            Form9.InfoLab80.Text = ""
            Form9.InfoLab91.Text = ""
        Else
            Form9.InfoLab80.Text = BasicRule9
            Form9.InfoLab91.Text = BasicRule10
        End If
        Form9.InfoLab92.Text = BasicRule12

        ' RadioButton8 is the zero-split option, as its save into ZeroSplitCheckIn shows. When it
        ' is checked, all four split-hand entries in Form14's menu and toolstrip are disabled.
        ' Otherwise all four are re-enabled.
        If RadioButton8.Checked = True Then

            Form14.SplitHandMenu.Enabled = False
            Form14.SplitHandToolStrip1.Enabled = False
            Form14.SplitHandAfterHitMenu.Enabled = False
            Form14.SplitHandAfterHitToolStrip1.Enabled = False
        Else
            Form14.SplitHandMenu.Enabled = True
            Form14.SplitHandToolStrip1.Enabled = True
            Form14.SplitHandAfterHitMenu.Enabled = True
            Form14.SplitHandAfterHitToolStrip1.Enabled = True
        End If


        ' Focus is moved to a label before the dialog opens. ShowDialog blocks until Form7 closes,
        ' so this handler ends only after that.
        Label8.Focus()
        Form7.ShowDialog()

    End Sub

    ''' <summary>
    ''' CheckBox1 and CheckBox3 (early and late surrender) work as a pair where exactly one stays
    ''' checked. The click has already toggled CheckBox1, but the result depends only on CheckBox3.
    ''' If late was on, the pair switches to early; if late was off, it switches back to late.
    ''' Clicking the checked box therefore never leaves both boxes unchecked.
    ''' </summary>
    Private Sub CheckBox1_Click(sender As System.Object, e As System.EventArgs) Handles CheckBox1.Click
        If CheckBox1.Enabled = True Then

            If CheckBox3.Checked = True Then
                CheckBox1.Checked = True
                CheckBox3.Checked = False
            Else
                CheckBox1.Checked = False
                CheckBox3.Checked = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' This mirrors CheckBox1_Click with the roles of the two boxes swapped. A click on either box
    ''' always swaps which of the pair is checked.
    ''' </summary>
    Private Sub CheckBox3_Click(sender As System.Object, e As System.EventArgs) Handles CheckBox3.Click
        If CheckBox3.Enabled = True Then
            If CheckBox1.Checked = True Then
                CheckBox3.Checked = True
                CheckBox1.Checked = False
            Else
                CheckBox3.Checked = False
                CheckBox1.Checked = True
            End If
        End If

    End Sub


    Private Sub ButtonGuide_MouseHover(sender As System.Object, e As System.EventArgs) Handles ButtonGuide.MouseHover
        ButtonGuide.BackColor = Color.OrangeRed
    End Sub
    Private Sub ButtonGuide_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonGuide.MouseLeave
        ButtonGuide.BackColor = Color.LightSalmon
    End Sub
    ''' <summary>
    ''' The guide is moved to this page's position, offset by 25,31, only when it is hidden. A guide
    ''' that is already open keeps its place and is just brought to the front.
    ''' </summary>
    Private Sub ButtonGuide_Click(sender As Object, e As System.EventArgs) Handles ButtonGuide.Click
        If Form10.Visible = False Then
            Form10.Location = Me.Location + New Size(25, 31)
            Form10.Activate()
            Form10.Visible = True
        End If
        Form10.Visible = True
        Form10.Focus()
    End Sub

    ''' <summary>
    ''' The cancel tip appears only while the pointer is over the button. The leave handler and the
    ''' click handler both hide it.
    ''' </summary>
    Private Sub ButtonCancel_MouseHover(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.MouseHover
        CancelTip.Visible = True
        ButtonCancel.BackColor = Color.Gold
    End Sub
    Private Sub ButtonCancel_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonCancel.MouseLeave
        CancelTip.Visible = False

        ButtonCancel.BackColor = Color.LightSteelBlue
    End Sub
    ''' <summary>
    ''' Every control is restored from the snapshot taken in Form2_VisibleChanged. The order of the
    ''' lines matters, because setting a radio button's Checked value raises its CheckedChanged
    ''' handler. For example, restoring RadioButton9 may uncheck and lock CheckBox5, so CheckBox5 is
    ''' restored after it.
    ''' </summary>
    Private Sub ButtonCancel_Click(sender As Object, e As System.EventArgs) Handles ButtonCancel.Click
        ResetSimulation = "No"

        ToSimulationFrom = "InSim"
        CancelTip.Visible = False

        ToStrategyPageFirstTime = "No"

        NextFormLocation = Me.Location

        ' Checked states are restored together with their Enabled states, because the change
        ' handlers on this page disable controls and an edit session may have changed them.
        CheckBox6.Checked = PermittedAfterSplitCheckIn
        CheckBox7.Checked = OnlyOnHardCountCheckIn
        CheckBox10.Checked = OnAnyNumCardsCheckIn
        CheckBox8.Checked = OnlyOn1011CheckIn
        CheckBox9.Checked = OnlyOn91011CheckIn
        NoDoubleCheckBox.Checked = NoDoubleCheckIn
        ComboBox1.Text = NumOfDecksSelectIn
        ComboBox2.Text = DeckPenetrateSelectIn
        ComboBox2.Enabled = DeckPenetrateEnableIn
        PlayerCard1SelectBox.Text = PlayerCard1SelectIn
        PlayerCard2SelectBox.Text = PlayerCard2SelectIn
        DealerUpCardSelectBox.Text = DealerUpCardSelectIn
        RadioButton17.Checked = StandSoft17CheckIn
        RadioButton18.Checked = DrawSoft17CheckIn
        FiveCard21CheckBox.Checked = FiveCard21CheckIn
        SixCard20CheckBox.Checked = SixCard20CheckIn
        TiesLost17CheckBox.Checked = TiesLost17CheckIn
        TiesLost18CheckBox.Checked = TiesLost18CheckIn
        TiesLost19CheckBox.Checked = TiesLost19CheckIn
        TiesLost20CheckBox.Checked = TiesLost20CheckIn
        TiesLost21CheckBox.Checked = TiesLost21CheckIn
        ' Restoring these four split radio buttons raises their handlers, which may uncheck
        ' CheckBox5 and change whether CheckBox5 and CheckBox16 are enabled. That is why CheckBox5
        ' and CheckBox16 are restored afterward.
        RadioButton8.Checked = ZeroSplitCheckIn
        RadioButton9.Checked = OneSplitCheckIn
        RadioButton10.Checked = TwoSplitCheckIn
        RadioButton11.Checked = ThreeSplitCheckIn
        CheckBox5.Checked = ResplitAcesCheckIn
        CheckBox16.Checked = DrawToSplitAcesCheckIn
        RadioButton16.Checked = BJ32CheckIn
        RadioButton14.Checked = BJ21CheckIn
        RadioButton15.Checked = BJ31CheckIn
        RadioButton5.Checked = BJ11CheckIn
        RadioButton19.Checked = BJ65CheckIn
        BJPays75Check.Checked = BJ75CheckIn
        SplitAcesNotCheck.Checked = NoSplitAcesCheckIn
        WinWith5CardsCheckBox.Checked = WinWith5CardsCheckIn
        Count21AutoWinCheckBox.Checked = Count21AutoWinCheckIn
        BonusPaysSplitsCheckBox.Checked = BonusPaysSplitsCheckIn
        SixCard21WinCheckBox.Checked = SixCard21WinCheckIn
        SevenCard21WinCheckBox.Checked = SevenCard21WinCheckIn
        SevensMixWinCheckBox.Checked = SevensMixWinCheckIn
        Six78WinCheckBox.Checked = Six78WinCheckIn
        SurrAfterDoubleCheckBox.Checked = SurrAfterDoubleCheckIn
        SurrAfterDoubleCheckBox.Enabled = SurrAfterDoubleEnabledIn
        P21vsBJPushCheckBox.Checked = P21vsBJPushCheckIn
        P21vsBJPushCheckBox.Enabled = P21vsBJPushEnabledIn
        Count21AutoWinCheckBox.Enabled = Count21AutoWinEnabledIn
        BonusPaysSplitsCheckBox.Enabled = BonusPaysSplitsEnabledIn
        SixCard20CheckBox.Enabled = SixCard20EnabledIn
        WinWith5CardsCheckBox.Enabled = WinWith5CardsEnabledIn
        FiveCard21CheckBox.Enabled = FiveCard21EnabledIn
        SixCard21WinCheckBox.Enabled = SixCard21WinEnabledIn
        SevenCard21WinCheckBox.Enabled = SevenCard21WinEnabledIn
        SevensMixWinCheckBox.Enabled = SevensMixWinEnabledIn
        Six78WinCheckBox.Enabled = Six78WinEnabledIn
        RadioButton12.Checked = BJTiePushCheckIn
        RadioButton13.Checked = BJTiePlayerWinsCheckIn
        RadioButton20.Checked = BJTieDealerWinsCheckIn
        RadioButton1.Checked = PeekAor10CheckIn
        RadioButton2.Checked = PeekAOnlyCheckIn
        PeekOn10onlyCheckBox.Checked = PeekOn10onlyCheckIn
        RadioButton3.Checked = NoPeekLoseOriginalCheckIn
        RadioButton4.Checked = NoPeekLoseAllCheckIn
        RadioButton7.Checked = NoSurrenderCheckIn
        RadioButton6.Checked = SurrPermittedCheckIn
        CheckBox1.Checked = SurrEarlyCheckIn
        CheckBox3.Checked = SurrLateCheckIn
        CheckBox2.Checked = SurrAfterSplitCheckIn
        CheckBox4.Checked = SurrOnAnyCheckIn
        CheckBox17.Checked = InsurAllowedCheckIn
        CheckBox1.Enabled = SurrEarlyEnableIn
        CheckBox3.Enabled = SurrLateEnableIn
        CheckBox2.Enabled = SurrAfterSplitEnableIn
        CheckBox4.Enabled = SurrOnAnyEnableIn
        CardsCheckBox.Checked = SpanishDeckCheckIn
        Dealer22CheckBox.Checked = Dealer22CheckIn
        Ace10SplitBJCheckBox.Checked = Ace10SplitBJCheckIn
        Label8.Focus()
        ' The rules page and the Form15 help window are both hidden, not closed, so their control
        ' values stay in place for the next visit.
        Me.Hide()
        Form15.Hide()

        Form14.Label57.Enabled = True

    End Sub

    ''' <summary>
    ''' With exactly one split allowed, resplitting aces is unchecked and locked, while drawing to
    ''' split aces stays available. When RadioButton9 loses its check, for example when zero splits
    ''' is chosen, CheckBox5 is re-enabled but stays unchecked.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked = True Then
            CheckBox5.Checked = False
            CheckBox5.Enabled = False
            CheckBox16.Enabled = True
        Else
            CheckBox5.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Two splits allow resplitting aces, so both ace options are enabled. The current check marks
    ''' are left unchanged.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked = True Then
            CheckBox5.Enabled = True
            CheckBox16.Enabled = True
        End If
    End Sub

    Private Sub RadioButton11_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked = True Then
            CheckBox5.Enabled = True
            CheckBox16.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all three card boxes. If any box shows something other than "NO", deck
    ''' penetration is forced to "0" and locked. For example, choosing only a dealer up card while
    ''' both player boxes stay on "NO" still locks it.
    ''' </summary>
    Private Sub PlayerCard1SelectBox_DropDownClosed(sender As System.Object, e As System.EventArgs) Handles PlayerCard1SelectBox.DropDownClosed, PlayerCard2SelectBox.DropDownClosed, DealerUpCardSelectBox.DropDownClosed
        If PlayerCard1SelectBox.Text <> "NO" Or DealerUpCardSelectBox.Text <> "NO" Or PlayerCard2SelectBox.Text <> "NO" Then
            ComboBox2.Text = "0"
            ComboBox2.Enabled = False
        End If
        Label8.Focus()
    End Sub


    ''' <summary>
    ''' Penetration is re-enabled only when all three boxes are back on "NO". Its text stays at "0";
    ''' the earlier value is not restored.
    ''' </summary>
    Private Sub PlayerCard1SelectBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles PlayerCard1SelectBox.SelectedIndexChanged, PlayerCard2SelectBox.SelectedIndexChanged, DealerUpCardSelectBox.SelectedIndexChanged
        If PlayerCard1SelectBox.Text = "NO" And DealerUpCardSelectBox.Text = "NO" And PlayerCard2SelectBox.Text = "NO" Then
            ComboBox2.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Each time the page is shown, the settings are saved into the In fields that Cancel restores.
    ''' </summary>
    Private Sub Form2_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
        ' The snapshot is taken only when the page is being shown, not when it is hidden. Because
        ' of this, Cancel returns to the state at the moment the page was opened.
        If Me.Visible = False Then Exit Sub
        ' If the user guide had been opened before, it is shown again and focus is returned to
        ' this page.
        If UserGuideOpened = "Yes" Then
            Form10.Visible = True
            Me.Focus()
        End If
        ' Enabled flags are saved as well as Checked values, because dependent controls may be
        ' locked when the page opens and Cancel must return them to that same state.
        PermittedAfterSplitCheckIn = CheckBox6.Checked
        OnlyOnHardCountCheckIn = CheckBox7.Checked
        OnAnyNumCardsCheckIn = CheckBox10.Checked
        OnlyOn1011CheckIn = CheckBox8.Checked
        OnlyOn91011CheckIn = CheckBox9.Checked
        NoDoubleCheckIn = NoDoubleCheckBox.Checked
        NumOfDecksSelectIn = ComboBox1.Text
        DeckPenetrateSelectIn = ComboBox2.Text
        DeckPenetrateEnableIn = ComboBox2.Enabled
        PlayerCard1SelectIn = PlayerCard1SelectBox.Text
        PlayerCard2SelectIn = PlayerCard2SelectBox.Text
        DealerUpCardSelectIn = DealerUpCardSelectBox.Text
        StandSoft17CheckIn = RadioButton17.Checked
        DrawSoft17CheckIn = RadioButton18.Checked
        FiveCard21CheckIn = FiveCard21CheckBox.Checked
        SixCard20CheckIn = SixCard20CheckBox.Checked
        TiesLost17CheckIn = TiesLost17CheckBox.Checked
        TiesLost18CheckIn = TiesLost18CheckBox.Checked
        TiesLost19CheckIn = TiesLost19CheckBox.Checked
        TiesLost20CheckIn = TiesLost20CheckBox.Checked
        TiesLost21CheckIn = TiesLost21CheckBox.Checked
        ZeroSplitCheckIn = RadioButton8.Checked
        OneSplitCheckIn = RadioButton9.Checked
        TwoSplitCheckIn = RadioButton10.Checked
        ThreeSplitCheckIn = RadioButton11.Checked
        ResplitAcesCheckIn = CheckBox5.Checked
        DrawToSplitAcesCheckIn = CheckBox16.Checked
        BJ32CheckIn = RadioButton16.Checked
        BJ21CheckIn = RadioButton14.Checked
        BJ31CheckIn = RadioButton15.Checked
        BJ11CheckIn = RadioButton5.Checked
        BJ65CheckIn = RadioButton19.Checked
        BJ75CheckIn = BJPays75Check.Checked
        NoSplitAcesCheckIn = SplitAcesNotCheck.Checked
        WinWith5CardsCheckIn = WinWith5CardsCheckBox.Checked
        Count21AutoWinCheckIn = Count21AutoWinCheckBox.Checked
        BonusPaysSplitsCheckIn = BonusPaysSplitsCheckBox.Checked
        SixCard21WinCheckIn = SixCard21WinCheckBox.Checked
        SevenCard21WinCheckIn = SevenCard21WinCheckBox.Checked
        SevensMixWinCheckIn = SevensMixWinCheckBox.Checked
        Six78WinCheckIn = Six78WinCheckBox.Checked
        SurrAfterDoubleCheckIn = SurrAfterDoubleCheckBox.Checked
        SurrAfterDoubleEnabledIn = SurrAfterDoubleCheckBox.Enabled
        P21vsBJPushCheckIn = P21vsBJPushCheckBox.Checked
        P21vsBJPushEnabledIn = P21vsBJPushCheckBox.Enabled
        Count21AutoWinEnabledIn = Count21AutoWinCheckBox.Enabled
        BonusPaysSplitsEnabledIn = BonusPaysSplitsCheckBox.Enabled
        SixCard20EnabledIn = SixCard20CheckBox.Enabled
        WinWith5CardsEnabledIn = WinWith5CardsCheckBox.Enabled
        FiveCard21EnabledIn = FiveCard21CheckBox.Enabled
        SixCard21WinEnabledIn = SixCard21WinCheckBox.Enabled
        SevenCard21WinEnabledIn = SevenCard21WinCheckBox.Enabled
        SevensMixWinEnabledIn = SevensMixWinCheckBox.Enabled
        Six78WinEnabledIn = Six78WinCheckBox.Enabled
        BJTiePushCheckIn = RadioButton12.Checked
        BJTiePlayerWinsCheckIn = RadioButton13.Checked
        BJTieDealerWinsCheckIn = RadioButton20.Checked
        PeekAor10CheckIn = RadioButton1.Checked
        PeekAOnlyCheckIn = RadioButton2.Checked
        PeekOn10onlyCheckIn = PeekOn10onlyCheckBox.Checked
        NoPeekLoseOriginalCheckIn = RadioButton3.Checked
        NoPeekLoseAllCheckIn = RadioButton4.Checked
        NoSurrenderCheckIn = RadioButton7.Checked
        SurrPermittedCheckIn = RadioButton6.Checked
        SurrEarlyCheckIn = CheckBox1.Checked
        SurrLateCheckIn = CheckBox3.Checked
        SurrAfterSplitCheckIn = CheckBox2.Checked
        SurrOnAnyCheckIn = CheckBox4.Checked
        InsurAllowedCheckIn = CheckBox17.Checked
        SurrEarlyEnableIn = CheckBox1.Enabled
        SurrLateEnableIn = CheckBox3.Enabled
        SurrAfterSplitEnableIn = CheckBox2.Enabled
        SurrOnAnyEnableIn = CheckBox4.Enabled
        SpanishDeckCheckIn = CardsCheckBox.Checked
        Dealer22CheckIn = Dealer22CheckBox.Checked
        Ace10SplitBJCheckIn = Ace10SplitBJCheckBox.Checked
    End Sub

    ''' <summary>
    ''' The help window opens at the same 25,31 offset as the guide. It is shown non-modally, so the
    ''' rules page stays usable, and Cancel hides it.
    ''' </summary>
    Private Sub Question1_Click(sender As Object, e As System.EventArgs) Handles Question1.Click
        Form15.Location = Me.Location + New Size(25, 31)
        Form15.Show()
        Form15.Activate()
    End Sub

    Private Sub Question1_MouseHover(sender As Object, e As System.EventArgs) Handles Question1.MouseHover
        Question1.FlatAppearance.BorderColor = Color.Black
    End Sub

    Private Sub Question1_MouseLeave(sender As Object, e As System.EventArgs) Handles Question1.MouseLeave
        Question1.FlatAppearance.BorderColor = Color.Lavender
    End Sub

    ''' <summary>
    ''' With no surrender, the surrender kinds are locked.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton6.CheckedChanged
        ' The handler runs on both check and uncheck, so enabled-ness always follows RadioButton6.
        ' Only Enabled changes here: check marks on the locked boxes are not cleared, and they
        ' stay saved in the snapshot.
        CheckBox1.Enabled = RadioButton6.Checked
        CheckBox3.Enabled = RadioButton6.Checked
        CheckBox2.Enabled = RadioButton6.Checked
        CheckBox4.Enabled = RadioButton6.Checked
        SurrAfterDoubleCheckBox.Enabled = RadioButton6.Checked
    End Sub

End Class
