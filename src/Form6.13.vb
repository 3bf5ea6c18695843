' Adds Form6's Reset and Cancel button behaviour, plus the panels and two radio buttons that Reset
' works on. Hovering either button shows its tip label and changes its back colour; leaving hides
' the tip and sets a second colour. Clicking Reset checks both radio buttons and moves focus to
' NumericUpDown7. It then writes fixed SelectedIndex values into every NumericUpDown1xy control
' whose last digit is not zero, and sets NumericUpDown7 to 100. Last, it hides the selectors 121
' through 191 by tens, all of 192 to 199, and the row-9 arrows, panels and label, so only hiding
' happens here and nothing is made visible again.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Panels drawn as connector lines for the 19x group; Reset hides every one of them. WithEvents
    ''' lets Handles clauses anywhere in the partial Form6 attach to their events.
    ''' </summary>
    Friend WithEvents LineLoss9 As System.Windows.Forms.Panel
    Friend WithEvents Line191 As System.Windows.Forms.Panel
    Friend WithEvents Line192 As System.Windows.Forms.Panel
    Friend WithEvents Line194 As System.Windows.Forms.Panel
    Friend WithEvents Line193 As System.Windows.Forms.Panel
    Friend WithEvents Line198 As System.Windows.Forms.Panel
    Friend WithEvents Line197 As System.Windows.Forms.Panel
    Friend WithEvents Line196 As System.Windows.Forms.Panel
    Friend WithEvents Line195 As System.Windows.Forms.Panel
    Friend WithEvents LineUpToStart9 As System.Windows.Forms.Panel
    Friend WithEvents Line199 As System.Windows.Forms.Panel
    Friend WithEvents LineLossDown9 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Both radio buttons are forced to Checked by Reset, in a fixed order.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton

    '''-------------------------------------------'''
    ''' Reset Button
    '''-------------------------------------------'''
    Private Sub ButtonReset_MouseHover1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.MouseHover
        ' MouseHover fires only after the pointer rests on the button briefly, so the tip appears
        ' with a delay, while MouseLeave below hides it at once.
        ResetTip.Visible = True
        ButtonReset.BackColor = Color.Fuchsia
    End Sub

    Private Sub ButtonReset_MouseLeave1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.MouseLeave
        ResetTip.Visible = False
        ' Violet is the colour the button keeps after every hover, so its look before the first
        ' hover comes only from how the button was set up.
        ButtonReset.BackColor = Color.Violet
    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        ' RadioButton3 is checked before RadioButton1, so if the two share a container the
        ' automatic uncheck leaves RadioButton1 as the one checked.
        RadioButton3.Checked = True
        RadioButton1.Checked = True
        ' Focus moves before any values change, so change handlers that read the focused control
        ' see NumericUpDown7.
        NumericUpDown7.Focus()
        ' Only this first control gets 289; all the others get 290. Each list must already hold
        ' more items than the index (at least 290 or 291), because an out-of-range SelectedIndex
        ' throws ArgumentOutOfRangeException and stops the reset partway.
        NumericUpDown101.SelectedIndex = 289
        NumericUpDown102.SelectedIndex = 290
        NumericUpDown103.SelectedIndex = 290
        NumericUpDown104.SelectedIndex = 290
        NumericUpDown105.SelectedIndex = 290
        NumericUpDown106.SelectedIndex = 290
        NumericUpDown107.SelectedIndex = 290
        NumericUpDown108.SelectedIndex = 290
        NumericUpDown109.SelectedIndex = 290
        ' Numbers ending in zero (110, 120 and so on) are skipped in every group of ten, so those
        ' controls keep whatever index they had.
        NumericUpDown111.SelectedIndex = 290
        NumericUpDown112.SelectedIndex = 290
        NumericUpDown113.SelectedIndex = 290
        NumericUpDown114.SelectedIndex = 290
        NumericUpDown115.SelectedIndex = 290
        NumericUpDown116.SelectedIndex = 290
        NumericUpDown117.SelectedIndex = 290
        NumericUpDown118.SelectedIndex = 290
        NumericUpDown119.SelectedIndex = 290
        NumericUpDown121.SelectedIndex = 290
        NumericUpDown122.SelectedIndex = 290
        NumericUpDown123.SelectedIndex = 290
        NumericUpDown124.SelectedIndex = 290
        NumericUpDown125.SelectedIndex = 290
        NumericUpDown126.SelectedIndex = 290
        NumericUpDown127.SelectedIndex = 290
        NumericUpDown128.SelectedIndex = 290
        NumericUpDown129.SelectedIndex = 290
        NumericUpDown131.SelectedIndex = 290
        NumericUpDown132.SelectedIndex = 290
        NumericUpDown133.SelectedIndex = 290
        NumericUpDown134.SelectedIndex = 290
        NumericUpDown135.SelectedIndex = 290
        NumericUpDown136.SelectedIndex = 290
        NumericUpDown137.SelectedIndex = 290
        NumericUpDown138.SelectedIndex = 290
        NumericUpDown139.SelectedIndex = 290
        NumericUpDown141.SelectedIndex = 290
        NumericUpDown142.SelectedIndex = 290
        NumericUpDown143.SelectedIndex = 290
        NumericUpDown144.SelectedIndex = 290
        NumericUpDown145.SelectedIndex = 290
        NumericUpDown146.SelectedIndex = 290
        NumericUpDown147.SelectedIndex = 290
        NumericUpDown148.SelectedIndex = 290
        NumericUpDown149.SelectedIndex = 290
        NumericUpDown151.SelectedIndex = 290
        NumericUpDown152.SelectedIndex = 290
        NumericUpDown153.SelectedIndex = 290
        NumericUpDown154.SelectedIndex = 290
        NumericUpDown155.SelectedIndex = 290
        NumericUpDown156.SelectedIndex = 290
        NumericUpDown157.SelectedIndex = 290
        NumericUpDown158.SelectedIndex = 290
        NumericUpDown159.SelectedIndex = 290
        NumericUpDown161.SelectedIndex = 290
        NumericUpDown162.SelectedIndex = 290
        NumericUpDown163.SelectedIndex = 290
        NumericUpDown164.SelectedIndex = 290
        NumericUpDown165.SelectedIndex = 290
        NumericUpDown166.SelectedIndex = 290
        NumericUpDown167.SelectedIndex = 290
        NumericUpDown168.SelectedIndex = 290
        NumericUpDown169.SelectedIndex = 290
        NumericUpDown171.SelectedIndex = 290
        NumericUpDown172.SelectedIndex = 290
        NumericUpDown173.SelectedIndex = 290
        NumericUpDown174.SelectedIndex = 290
        NumericUpDown175.SelectedIndex = 290
        NumericUpDown176.SelectedIndex = 290
        NumericUpDown177.SelectedIndex = 290
        NumericUpDown178.SelectedIndex = 290
        NumericUpDown179.SelectedIndex = 290
        NumericUpDown181.SelectedIndex = 290
        NumericUpDown182.SelectedIndex = 290
        NumericUpDown183.SelectedIndex = 290
        NumericUpDown184.SelectedIndex = 290
        NumericUpDown185.SelectedIndex = 290
        NumericUpDown186.SelectedIndex = 290
        NumericUpDown187.SelectedIndex = 290
        NumericUpDown188.SelectedIndex = 290
        NumericUpDown189.SelectedIndex = 290
        NumericUpDown191.SelectedIndex = 290
        NumericUpDown192.SelectedIndex = 290
        NumericUpDown193.SelectedIndex = 290
        NumericUpDown194.SelectedIndex = 290
        NumericUpDown195.SelectedIndex = 290
        NumericUpDown196.SelectedIndex = 290
        NumericUpDown197.SelectedIndex = 290
        NumericUpDown198.SelectedIndex = 290
        NumericUpDown199.SelectedIndex = 290
        ' The value is set after all the index assignments, so any handler fired by them that
        ' changes NumericUpDown7 is overridden by 100.
        NumericUpDown7.Value = 100
        ' Visibility is cleared only after every index is set. Even if an index-change handler
        ' shows one of these controls, it still ends hidden.
        NumericUpDown121.Visible = False
        NumericUpDown131.Visible = False
        NumericUpDown141.Visible = False
        NumericUpDown151.Visible = False
        NumericUpDown161.Visible = False
        NumericUpDown171.Visible = False
        NumericUpDown181.Visible = False
        NumericUpDown191.Visible = False
        NumericUpDown192.Visible = False
        NumericUpDown193.Visible = False
        NumericUpDown194.Visible = False
        NumericUpDown195.Visible = False
        NumericUpDown196.Visible = False
        NumericUpDown197.Visible = False
        NumericUpDown198.Visible = False
        NumericUpDown199.Visible = False
        ' Arrows, panels and label for the 19x group are hidden together with its selectors, so
        ' the diagram shows none of that group after a reset.
        Arrow109.Visible = False
        Arrow191.Visible = False
        Arrow192.Visible = False
        Arrow193.Visible = False
        Arrow194.Visible = False
        Arrow195.Visible = False
        Arrow196.Visible = False
        Arrow197.Visible = False
        Arrow198.Visible = False
        Arrow199.Visible = False
        LabelToStart9.Visible = False
        LineLoss9.Visible = False
        LineLossDown9.Visible = False
        ArrowLossUp9.Visible = False
        LineUpToStart9.Visible = False
        Line191.Visible = False
        Line192.Visible = False
        Line193.Visible = False
        Line194.Visible = False
        Line195.Visible = False
        Line196.Visible = False
        Line197.Visible = False
        Line198.Visible = False
        Line199.Visible = False
        ArrowUp191.Visible = False
        ArrowUp192.Visible = False
        ArrowUp193.Visible = False
        ArrowUp194.Visible = False
        ArrowUp195.Visible = False
        ArrowUp196.Visible = False
        ArrowUp197.Visible = False
        ArrowUp198.Visible = False
        ArrowUp199.Visible = False
    End Sub


    '''-------------------------------------------'''
    ''' Cancel Button
    '''-------------------------------------------'''
    Private Sub ButtonCancel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.MouseHover
        ' Same hover pattern as Reset: show the tip and switch to the highlight colour.
        CancelTip.Visible = True
        ButtonCancel.BackColor = Color.Gold
    End Sub

    Private Sub ButtonCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.MouseLeave
        CancelTip.Visible = False
        ' LightSteelBlue is the colour left after each hover ends.
        ButtonCancel.BackColor = Color.LightSteelBlue
    End Sub


End Class
