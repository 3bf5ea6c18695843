' Handles this window's menu and toolbar clicks by opening other forms on top of it. Most handlers
' first record in UserGuideOpened whether Form10 was showing and hide it. They then disable
' Label57 and open a target form modally, placed 25 by 31 pixels from this window's corner, so
' each handler blocks until that form closes. Import and Save share Form8 as a chooser and change
' its panel and captions per mode. They then read SaveOrImport to decide whether to show Form11 as
' an OK-only confirmation, with shared flags declared outside this class.
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hover and leave swap ButtonGuide between two colors, so it is highlighted only while the
    ''' pointer rests on it.
    ''' </summary>
    Private Sub ButtonGuide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGuide.MouseHover
        ButtonGuide.BackColor = Color.OrangeRed
    End Sub

    Private Sub ButtonGuide_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGuide.MouseLeave
        ButtonGuide.BackColor = Color.LightSalmon
    End Sub

    ''' <summary>
    ''' Serves both the UserGuide menu item and ButtonGuide, and opens Form10 without a modal wait,
    ''' so this window stays usable beside it.
    ''' </summary>
    Private Sub UserGuide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserGuide.Click, ButtonGuide.Click
        ' ResetSimulation is set to "No" only when Form10 is hidden at the time of the click;
        ' clicking while it is already visible leaves the flag untouched.
        If Form10.Visible = False Then ResetSimulation = "No"

        If Form10.Visible = False Then
            ' Only a hidden Form10 is repositioned, 25 pixels right and 31 down from this window's
            ' top-left corner; an already visible one keeps its place.
            Form10.Location = Me.Location + New Size(25, 31)
            Form10.Activate()
            Form10.Visible = True
        End If

        ' Runs in both cases, so an already open Form10 is simply made visible and given focus
        ' instead of being placed again.
        Form10.Visible = True
        Form10.Focus()
    End Sub

    ''' <summary>
    ''' Import entry point for both the menu item and the toolbar button.
    ''' </summary>
    Private Sub ImportMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportMenu.Click, ImportToolStrip.Click
        ' Stores in UserGuideOpened whether Form10 was showing ("Yes") or not ("No") before hiding
        ' it, so the modal dialog below opens without it; every dialog handler below repeats this
        ' pattern.
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If

        ' Keyboard focus is moved to TrackBar1 before the dialog opens, as in most handlers below.
        TrackBar1.Focus()
        ' The block below runs only when the counter becomes exactly 1. From 0 it goes to 1 on the
        ' first import and runs; a second import goes from 1 to 2 and skips it, so the Form6
        ' adjustments happen once.
        ShowForm6Sequence = ShowForm6Sequence + 1
        ' Set to "No" here, whereas the pre-set wagers handler sets it to "Yes" before showing
        ' Form6 itself.
        Form6VisibilityChanged = "No"
        ' Steps 90 of Form6's up-down controls down once each, in nine groups of ten:
        ' NumericUpDown10n followed by NumericUpDown1n1 to 1n9, for n from 1 to 9. DownButton
        ' subtracts the control's Increment and stops at its Minimum, so a control already at its
        ' minimum stays put.
        If ShowForm6Sequence = 1 Then
            Form6.NumericUpDown101.DownButton()
            Form6.NumericUpDown111.DownButton()
            Form6.NumericUpDown112.DownButton()
            Form6.NumericUpDown113.DownButton()
            Form6.NumericUpDown114.DownButton()
            Form6.NumericUpDown115.DownButton()
            Form6.NumericUpDown116.DownButton()
            Form6.NumericUpDown117.DownButton()
            Form6.NumericUpDown118.DownButton()
            Form6.NumericUpDown119.DownButton()
            Form6.NumericUpDown102.DownButton()
            Form6.NumericUpDown121.DownButton()
            Form6.NumericUpDown122.DownButton()
            Form6.NumericUpDown123.DownButton()
            Form6.NumericUpDown124.DownButton()
            Form6.NumericUpDown125.DownButton()
            Form6.NumericUpDown126.DownButton()
            Form6.NumericUpDown127.DownButton()
            Form6.NumericUpDown128.DownButton()
            Form6.NumericUpDown129.DownButton()
            Form6.NumericUpDown103.DownButton()
            Form6.NumericUpDown131.DownButton()
            Form6.NumericUpDown132.DownButton()
            Form6.NumericUpDown133.DownButton()
            Form6.NumericUpDown134.DownButton()
            Form6.NumericUpDown135.DownButton()
            Form6.NumericUpDown136.DownButton()
            Form6.NumericUpDown137.DownButton()
            Form6.NumericUpDown138.DownButton()
            Form6.NumericUpDown139.DownButton()
            Form6.NumericUpDown104.DownButton()
            Form6.NumericUpDown141.DownButton()
            Form6.NumericUpDown142.DownButton()
            Form6.NumericUpDown143.DownButton()
            Form6.NumericUpDown144.DownButton()
            Form6.NumericUpDown145.DownButton()
            Form6.NumericUpDown146.DownButton()
            Form6.NumericUpDown147.DownButton()
            Form6.NumericUpDown148.DownButton()
            Form6.NumericUpDown149.DownButton()
            Form6.NumericUpDown105.DownButton()
            Form6.NumericUpDown151.DownButton()
            Form6.NumericUpDown152.DownButton()
            Form6.NumericUpDown153.DownButton()
            Form6.NumericUpDown154.DownButton()
            Form6.NumericUpDown155.DownButton()
            Form6.NumericUpDown156.DownButton()
            Form6.NumericUpDown157.DownButton()
            Form6.NumericUpDown158.DownButton()
            Form6.NumericUpDown159.DownButton()
            Form6.NumericUpDown106.DownButton()
            Form6.NumericUpDown161.DownButton()
            Form6.NumericUpDown162.DownButton()
            Form6.NumericUpDown163.DownButton()
            Form6.NumericUpDown164.DownButton()
            Form6.NumericUpDown165.DownButton()
            Form6.NumericUpDown166.DownButton()
            Form6.NumericUpDown167.DownButton()
            Form6.NumericUpDown168.DownButton()
            Form6.NumericUpDown169.DownButton()
            Form6.NumericUpDown107.DownButton()
            Form6.NumericUpDown171.DownButton()
            Form6.NumericUpDown172.DownButton()
            Form6.NumericUpDown173.DownButton()
            Form6.NumericUpDown174.DownButton()
            Form6.NumericUpDown175.DownButton()
            Form6.NumericUpDown176.DownButton()
            Form6.NumericUpDown177.DownButton()
            Form6.NumericUpDown178.DownButton()
            Form6.NumericUpDown179.DownButton()
            Form6.NumericUpDown108.DownButton()
            Form6.NumericUpDown181.DownButton()
            Form6.NumericUpDown182.DownButton()
            Form6.NumericUpDown183.DownButton()
            Form6.NumericUpDown184.DownButton()
            Form6.NumericUpDown185.DownButton()
            Form6.NumericUpDown186.DownButton()
            Form6.NumericUpDown187.DownButton()
            Form6.NumericUpDown188.DownButton()
            Form6.NumericUpDown189.DownButton()
            Form6.NumericUpDown109.DownButton()
            Form6.NumericUpDown191.DownButton()
            Form6.NumericUpDown192.DownButton()
            Form6.NumericUpDown193.DownButton()
            Form6.NumericUpDown194.DownButton()
            Form6.NumericUpDown195.DownButton()
            Form6.NumericUpDown196.DownButton()
            Form6.NumericUpDown197.DownButton()
            Form6.NumericUpDown198.DownButton()
            Form6.NumericUpDown199.DownButton()
            ' Hides Form6's LineLoss9, LineLossDown9, Line191 and Line192 in the same one-time
            ' pass.
            Form6.LineLoss9.Visible = False
            Form6.LineLossDown9.Visible = False
            Form6.Line191.Visible = False
            Form6.Line192.Visible = False
        End If
        ' Form8 serves both import and save: import hides Panel1, while save shows it, and each
        ' caller sets the title and prompt itself before opening the form.
        Form8.Panel1.Visible = False
        Form8.Text = "Import System Setup"
        Form8.Label9.Text = "Choose a Setup to Import"
        Label57.Enabled = False
        ' ShowDialog blocks until Form8 closes, and SaveOrImport is read only afterwards; any
        ' value other than "Import" skips the confirmation.
        Form8.ShowDialog()
        If SaveOrImport = "Import" Then
            ' Form11 is turned into a one-button message box: Button1 reads OK, while Button2 is
            ' disabled and hidden and Button3 is hidden.
            Form11.Label1.Text = "Rules, System Strategy Imported"
            Form11.Button1.Text = "OK"
            Form11.Button2.Enabled = False
            Form11.Button2.Visible = False
            Form11.Button3.Visible = False
            Form11.ShowDialog()
        End If
        ' Refreshed from PlayStrategyCurrent after every import attempt, whether or not a setup
        ' was imported.
        Label37.Text = "CURRENT SETUP: " & PlayStrategyCurrent
    End Sub

    ''' <summary>
    ''' Follows the import handler, but shows Form8's Panel1 with a replace prompt, skips the
    ''' one-time Form6 pass and leaves Label37 unchanged.
    ''' </summary>
    Private Sub SaveMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMenu.Click, SaveToolStrip.Click
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If
        TrackBar1.Focus()
        Form8.Panel1.Visible = True
        Form8.Text = "Save System Setup"
        Form8.Label9.Text = "Choose a Setup to Replace with the Current Setup"
        Label57.Enabled = False
        Form8.ShowDialog()
        ' Only "Save" in SaveOrImport after the dialog closes produces the confirmation.
        If SaveOrImport = "Save" Then
            Form11.Label1.Text = "Current Setup of Rules and System Strategy Saved"
            Form11.Button1.Text = "OK"
            Form11.Button2.Enabled = False
            Form11.Button2.Visible = False
            Form11.Button3.Visible = False
            Form11.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Opens Form2 modally. Like the handlers that follow, it disables Label57 first and places the
    ''' form 25 by 31 pixels from this window's corner, replacing any earlier position.
    ''' </summary>
    Private Sub GameRulesMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GameRulesMenu.Click, GameRulesToolStrip.Click
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If
        TrackBar1.Focus()
        Label57.Enabled = False

        Form2.Location = Me.Location + New Size(25, 31)
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closes this window; it is wired only to the menu item, not to a toolbar button.
    ''' </summary>
    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same hide, focus and offset steps, opening Form3 from either its menu item or its toolbar
    ''' button.
    ''' </summary>
    Private Sub DealtHandMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DealtHandMenu.Click, DealtHandToolStrip1.Click
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If
        TrackBar1.Focus()
        Label57.Enabled = False
        Form3.Location = Me.Location + New Size(25, 31)
        Form3.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same steps, opening Form4.
    ''' </summary>
    Private Sub DealtHandAfterHitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DealtHandAfterHitMenu.Click, DealtHandAfterHitToolStrip1.Click
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If
        TrackBar1.Focus()
        Label57.Enabled = False
        Form4.Location = Me.Location + New Size(25, 31)
        Form4.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same steps, opening Form5.
    ''' </summary>
    Private Sub SplitHandMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplitHandMenu.Click, SplitHandToolStrip1.Click
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If
        TrackBar1.Focus()
        Label57.Enabled = False
        Form5.Location = Me.Location + New Size(25, 31)
        Form5.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same steps, opening Form9.
    ''' </summary>
    Private Sub SplitHandAfterHitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplitHandAfterHitMenu.Click, SplitHandAfterHitToolStrip1.Click
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If
        TrackBar1.Focus()
        Label57.Enabled = False
        Form9.Location = Me.Location + New Size(25, 31)
        Form9.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same steps, opening Form13; the handler returns only after Form13 is closed.
    ''' </summary>
    Private Sub CalcWagersMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcWagersMenu.Click, CalcWagersToolStrip.Click
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If

        TrackBar1.Focus()
        Label57.Enabled = False
        Form13.Location = Me.Location + New Size(25, 31)
        Form13.ShowDialog()
    End Sub

    ''' <summary>
    ''' Unlike the other dialog handlers, this one does not move focus to TrackBar1.
    ''' </summary>
    Private Sub PreSetWagersMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreSetWagersMenu.Click, PreSetWagersToolStrip.Click
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If
        ' Set to "Yes" just before Form6 is shown here, the opposite of the value the import
        ' handler sets.
        Form6VisibilityChanged = "Yes"
        Label57.Enabled = False
        Form6.Location = Me.Location + New Size(25, 31)
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Wired to both BalanceDepenentToolStrip and BalanceDependentMenu, opening Form18 with the
    ''' same steps.
    ''' </summary>
    Private Sub BankrollDependentMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalanceDepenentToolStrip.Click, BalanceDependentMenu.Click
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If
        TrackBar1.Focus()
        Label57.Enabled = False
        Form18.Location = Me.Location + New Size(25, 31)
        Form18.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same steps, opening Form19 from either its toolbar button or its menu item.
    ''' </summary>
    Private Sub BalanceDeviationsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalanceDeviationsToolStrip.Click, BalanceDeviationsMenu.Click
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If
        TrackBar1.Focus()
        Label57.Enabled = False
        Form19.Location = Me.Location + New Size(25, 31)
        Form19.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same steps, opening Form20.
    ''' </summary>
    Private Sub GainLossRunsPreSetMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainLossRunsPreSetMenu.Click, GainLossRunsPreSetToolStrip.Click
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If
        TrackBar1.Focus()
        Label57.Enabled = False
        Form20.Location = Me.Location + New Size(25, 31)
        Form20.ShowDialog()
    End Sub

    ''' <summary>
    ''' Last of the modal handlers; same steps, opening Form21 at the shared offset.
    ''' </summary>
    Private Sub PresetForLongRunsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresetForLongRunsMenu.Click, PresetForLongRunsToolStrip.Click
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If
        TrackBar1.Focus()
        Label57.Enabled = False
        Form21.Location = Me.Location + New Size(25, 31)
        Form21.ShowDialog()

    End Sub

End Class
