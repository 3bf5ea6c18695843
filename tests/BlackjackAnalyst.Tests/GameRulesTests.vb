Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports Blackjack_Analyst
Imports Xunit

Public Class GameRulesTests

    ' Game Rules from the menu, the page whole under Mono, Finished and Form7's OK: the rules go to
    ' the rule fields and the summaries, and the table the simulation plays loses what they forbid
    ' while the user's table stays.
    <Fact>
    Public Sub FinishedAppliesRulesAndSummaries()
        Dim main = ProgramStart.Run()
        Dim rules = Forms.Form2
        Dim size As Size
        Try
            ProgramStart.SetRules(
                Sub()
                    size = rules.ClientSize
                    rules.RadioButton18.Checked = True
                    rules.RadioButton7.Checked = True
                    rules.RadioButton8.Checked = True
                    rules.PeekOn10onlyCheckBox.Checked = True
                    rules.BJPays75Check.Checked = True
                End Sub)

            Assert.True(size.Width >= 1010 And size.Height >= 619, "the page shows its whole designed area")
            Assert.True(main.Enabled)
            Assert.Equal("No", DealerStand17)
            Assert.Equal("No", Surrender)
            Assert.Equal(0, MaxNumberSplits)
            Assert.Equal("With10only", DealerPeek)
            Assert.Equal(1.4, BJPayout)
            Assert.Equal("Dealer hits soft 17", main.InfoLab72.Text)
            Assert.Equal("", main.InfoLab74.Text)
            Assert.Equal("", main.InfoLab80.Text)
            Assert.False(main.SplitHandMenu.Enabled)
            Assert.Equal("H", P16DT)                'no surrender: 16 against a 10 hits
            Assert.Equal("R", PlayStrategy(118))    'in the user's table
            Assert.Equal("H", PlayStrategyRun(308)) '8,8 against a 10 plays as hard 16
            Assert.Equal("D", PlayStrategyRun(270)) '5,5 plays as hard 10
        Finally
            ProgramStart.SetRules(
                Sub()
                    rules.RadioButton17.Checked = True
                    rules.RadioButton6.Checked = True
                    rules.RadioButton11.Checked = True
                    rules.PeekOn10onlyCheckBox.Checked = False
                    rules.BJPays75Check.Checked = False
                End Sub)
        End Try
        Assert.True(rules.CheckBox3.Enabled)
        Assert.Equal("R", P16DT)
        Assert.Equal("P", PlayStrategyRun(308))
        Assert.Equal("AorT", DealerPeek)
        Assert.Equal(1.5, BJPayout)
    End Sub

    ' Cancel puts back what the page held when it was shown, the surrender kinds' Enabled included.
    <Fact>
    Public Sub CancelRestoresTheSnapshot()
        Dim main = ProgramStart.Run()
        Dim rules = Forms.Form2
        Dim decks = rules.ComboBox1.Text
        Dim lockedBySurrender As Boolean
        ProgramStart.Open(rules, AddressOf main.GameRulesMenu.PerformClick,
            Sub()
                rules.ComboBox1.Text = "8"
                rules.CheckBox17.Checked = False
                rules.RadioButton7.Checked = True
                lockedBySurrender = Not rules.CheckBox3.Enabled
                rules.ButtonCancel.PerformClick()
            End Sub)

        Assert.True(lockedBySurrender)
        Assert.True(main.Enabled)
        Assert.Equal(decks, rules.ComboBox1.Text)
        Assert.True(rules.CheckBox17.Checked)
        Assert.True(rules.RadioButton6.Checked)
        Assert.True(rules.CheckBox3.Enabled)
        Assert.Equal("No", ResetSimulation)
    End Sub

    ' A preset card locks the penetration at 0 when its list closes and is dealt in every hand;
    ' clearing all three unlocks the penetration.
    <Fact>
    Public Sub PresetCardLocksPenetration()
        ProgramStart.Run()
        Dim rules = Forms.Form2
        Dim before = rules.ComboBox2.Text
        Dim penetration As String = "", locked As Boolean
        Try
            ProgramStart.SetRules(
                Sub()
                    rules.DealerUpCardSelectBox.SelectedIndex = 1
                    GetType(ComboBox).GetMethod("OnDropDownClosed", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(rules.DealerUpCardSelectBox, New Object() {EventArgs.Empty})
                    penetration = rules.ComboBox2.Text
                    locked = Not rules.ComboBox2.Enabled
                End Sub)
            Assert.Equal("0", penetration)
            Assert.True(locked)
            Assert.Equal(1, DealerUpCardRank)
            Assert.Equal(0, DeckPenetration)
        Finally
            ProgramStart.SetRules(
                Sub()
                    rules.DealerUpCardSelectBox.SelectedIndex = 0
                    rules.ComboBox2.Text = before
                End Sub)
        End Try
        Assert.True(rules.ComboBox2.Enabled)
        Assert.Equal(0, DealerUpCardRank)
        Assert.NotEqual(0, DeckPenetration)
    End Sub

    ' The page's "?" opens the Game Rules help (Form15) on the page; its Close hides it.
    <Fact>
    Public Sub QuestionMarkOpensTheRulesHelp()
        Dim main = ProgramStart.Run()
        Dim rules = Forms.Form2
        Dim help = Forms.Form15
        Dim shownAt As Point, closed As Boolean
        ProgramStart.Open(rules, AddressOf main.GameRulesMenu.PerformClick,
            Sub()
                rules.Question1.PerformClick()
                If help.Visible Then shownAt = help.Location - New Size(rules.Location)
                ProgramStart.Click(help.StratHelpCloseButton)
                closed = Not help.Visible
                rules.ButtonCancel.PerformClick()
            End Sub)
        Assert.Equal(New Point(25, 31), shownAt)
        Assert.True(closed)
    End Sub

End Class
