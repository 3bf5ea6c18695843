Imports Blackjack_Analyst
Imports Xunit

Public Class GameRulesTests

    ' Finished applies the page's rules to the rule fields and the summaries, then Form7 ends the visit.
    <Fact>
    Public Sub FinishedAppliesRulesAndSummaries()
        Dim main = ProgramStart.Run()
        Dim rules = Blackjack_Analyst.My.MyProject.Forms.Form2
        rules.Show()
        rules.RadioButton18.Checked = True
        rules.RadioButton7.Checked = True
        rules.RadioButton8.Checked = True
        rules.PeekOn10onlyCheckBox.Checked = True
        rules.BJPays75Check.Checked = True
        Try
            ProgramStart.WhenShown(Blackjack_Analyst.My.MyProject.Forms.Form7, "ButtonOK_Click")
            ProgramStart.Handler(rules, "ButtonFinished_Click_1")

            Assert.False(rules.Visible)
            Assert.Equal("No", DealerStand17)
            Assert.Equal("No", Surrender)
            Assert.Equal(0, MaxNumberSplits)
            Assert.Equal("With10only", DealerPeek)
            Assert.Equal(1.4, BJPayout)
            Assert.Equal("Dealer hits soft 17", main.InfoLab72.Text)
            Assert.Equal("", main.InfoLab74.Text)
            Assert.Equal("", main.InfoLab80.Text)
            Assert.False(main.SplitHandMenu.Enabled)
            Assert.Equal("H", P16DT)             'no surrender: 16 against a 10 hits
        Finally
            rules.RadioButton17.Checked = True
            rules.RadioButton6.Checked = True
            rules.RadioButton11.Checked = True
            rules.PeekOn10onlyCheckBox.Checked = False
            rules.BJPays75Check.Checked = False
            rules.Hide()
            SETplayOPTIONSperRULES()
            SETplaySTRATEGYperRULES()
        End Try
        Assert.True(main.Enabled)
        Assert.True(rules.CheckBox3.Enabled)
        Assert.Equal("R", P16DT)
        Assert.Equal("AorT", DealerPeek)
        Assert.Equal(1.5, BJPayout)
    End Sub

    ' Cancel puts back what the page held when it was shown, the surrender kinds' Enabled included.
    <Fact>
    Public Sub CancelRestoresTheSnapshot()
        ProgramStart.Run()
        Dim rules = Blackjack_Analyst.My.MyProject.Forms.Form2
        rules.Show()
        Dim decks = rules.ComboBox1.Text
        rules.ComboBox1.Text = "8"
        rules.CheckBox17.Checked = False
        rules.RadioButton7.Checked = True
        Assert.False(rules.CheckBox3.Enabled)

        ProgramStart.Handler(rules, "ButtonCancel_Click")

        Assert.False(rules.Visible)
        Assert.Equal(decks, rules.ComboBox1.Text)
        Assert.True(rules.CheckBox17.Checked)
        Assert.True(rules.RadioButton6.Checked)
        Assert.True(rules.CheckBox3.Enabled)
        Assert.Equal("No", ResetSimulation)
    End Sub

    ' A preset card locks the penetration at 0; clearing all three unlocks it.
    <Fact>
    Public Sub PresetCardLocksPenetration()
        ProgramStart.Run()
        Dim rules = Blackjack_Analyst.My.MyProject.Forms.Form2
        Dim penetration = rules.ComboBox2.Text
        rules.DealerUpCardSelectBox.SelectedIndex = 1
        ProgramStart.Handler(rules, "PlayerCard1SelectBox_DropDownClosed")
        Assert.Equal("0", rules.ComboBox2.Text)
        Assert.False(rules.ComboBox2.Enabled)
        SETplayOPTIONSperRULES()
        Assert.Equal(1, DealerUpCardRank)

        rules.DealerUpCardSelectBox.SelectedIndex = 0
        Assert.True(rules.ComboBox2.Enabled)
        rules.ComboBox2.Text = penetration
        SETplayOPTIONSperRULES()
        Assert.Equal(0, DealerUpCardRank)
    End Sub

End Class
