Imports System.IO
Imports System.Linq
Imports Blackjack_Analyst
Imports Xunit

Public Class SimulationTests

    ' Dealt_Hand_Results.csv columns.
    Private Const Bet = 2, TotalBet = 3, Net = 4, Cards = 7, Count = 8, Decision = 9, Result = 10, DealerCount = 12, DealerResult = 13, Insurance = 14

    ' Game Rules with preset cards (index = rank, ace 1, ten 10; 0 = none) and any other choices,
    ' then a Test run of the given hands.
    Private Shared Function PresetRun(ByVal hands As Integer, ByVal card1 As Integer, ByVal card2 As Integer, ByVal up As Integer, Optional ByVal more As Action = Nothing) As String()()
        ProgramStart.SetRules(
            Sub()
                Forms.Form2.PlayerCard1SelectBox.SelectedIndex = card1
                Forms.Form2.PlayerCard2SelectBox.SelectedIndex = card2
                Forms.Form2.DealerUpCardSelectBox.SelectedIndex = up
                If more IsNot Nothing Then more()
            End Sub)
        Return ProgramStart.TestRun(hands)
    End Function

    ' Puts back the default rules and run settings that the tests change.
    Private Shared Sub Restore(ByVal main As Form14)
        ProgramStart.SetRules(
            Sub()
                Dim rules = Forms.Form2
                rules.PlayerCard1SelectBox.SelectedIndex = 0
                rules.PlayerCard2SelectBox.SelectedIndex = 0
                rules.DealerUpCardSelectBox.SelectedIndex = 0
                rules.ComboBox1.Text = "4"
                rules.RadioButton17.Checked = True
                rules.RadioButton16.Checked = True
                rules.RadioButton11.Checked = True
            End Sub)
        main.RadioButton3.Checked = True
        main.Button6.PerformClick()
        main.NumericUpDown2.Value = 1000
        main.HandsPerSessionUpDown.Value = 100
        main.SessionLLNumUpDown.Value = 10
        main.SessionEndStopCheckBox.Checked = False
        main.CheckBox2.Checked = False
    End Sub

    ' Start in Test mode plays the hands: the counts, the balance, both charts and both CSV files
    ' agree with each other.
    <Fact>
    Public Sub TestRunPlaysRecordsAndShowsTheHands()
        Dim main As Form14 = ProgramStart.Run()
        Try
            main.HandsPerSessionUpDown.Value = 25
            Dim rows = ProgramStart.TestRun(100)

            Assert.Equal(101, HANDNU)
            Assert.Equal("100", main.InfoLab25.Text)
            Assert.Equal(Enumerable.Range(1, 100), rows.Select(Function(r) CInt(r(0))))
            Assert.Equal(Val(main.InfoLab1.Text) + rows.Sum(Function(r) Val(r(Net))), BALANCE, 2)
            Assert.Equal(Format(BALANCE, "0.00"), main.InfoLab52.Text)
            Assert.Equal(100, main.Chart2.Series("Series2").Points.Count)
            Assert.InRange(SessionCurrent, 5, 101)
            Assert.Equal(SessionCurrent - 1, main.SessionBalancesChart.Series("Series2").Points.Count)
            Dim sessions = File.ReadAllLines(SessionResultsFile)
            Assert.StartsWith("Session,", sessions(0))
            Assert.Equal(SessionCurrent, sessions.Length)
            Dim wonLost = main.InfoLab53.Text.Split("/"c)
            Assert.Equal(100 + CInt(main.InfoLab56.Text), CInt(wonLost(0)) + CInt(wonLost(1)) + CInt(main.InfoLab55.Text))
            Assert.True(main.Button1.Enabled)
            Assert.False(main.Button9.Enabled)
            Assert.True(main.ExportDataButton.Enabled)
            Assert.False(main.NumericUpDown2.Enabled)
        Finally
            Restore(main)
        End Try
    End Sub

    ' Stop pauses the run; Start plays the rest of it, and the file goes on with one header.
    <Fact>
    Public Sub StopThenStartPlaysTheRestOfTheRun()
        Dim main As Form14 = ProgramStart.Run()
        Try
            main.Button6.PerformClick()
            main.RadioButton1.Checked = True
            main.NumericUpDown2.Value = 100
            main.Button1.PerformClick()
            ProgramStart.Pump(Function() HANDNU > 20)
            main.Button9.PerformClick()
            ProgramStart.Pump(Function() main.Timer1.Enabled = False)
            Assert.InRange(HANDNU, 21, 100)
            Assert.Equal(HANDNU - 1, SimulationCount)

            ProgramStart.Start()

            Assert.Equal(101, HANDNU)
            Dim lines = File.ReadAllLines(DealtHandResultsFile)
            Assert.Equal(101, lines.Length)
            Assert.Equal(Enumerable.Range(1, 100), lines.Skip(1).Select(Function(l) CInt(l.Split(","c)(0))))
        Finally
            Restore(main)
        End Try
    End Sub

    ' Reset clears the results and the state; the next Start writes the files anew.
    <Fact>
    Public Sub ResetClearsResultsAndStartsANewSimulation()
        Dim main As Form14 = ProgramStart.Run()
        Try
            ProgramStart.TestRun(20)
            main.Button6.PerformClick()

            Assert.Equal(1, HANDNU)
            Assert.Equal(1, SessionCurrent)
            Assert.Equal(BETstrategyBANKROLL(), BALANCE)
            Assert.Equal(Format(BALANCE, "0.00"), main.InfoLab1.Text)
            For Each label In {main.InfoLab25, main.InfoLab34, main.InfoLab53, main.InfoLab86, main.SessionsWLLabel}
                Assert.Equal("", label.Text)
            Next
            Assert.Equal(0, main.Chart2.Series("Series2").Points.Count)
            Assert.Equal(0, main.SessionBalancesChart.Series("Series2").Points.Count)
            Assert.True(main.NumericUpDown2.Enabled)

            main.NumericUpDown2.Value = 10
            ProgramStart.Start()
            Assert.Equal(11, File.ReadAllLines(DealtHandResultsFile).Length)
        Finally
            Restore(main)
        End Try
    End Sub

    ' After a Finished (or an Import), the next Start is a new simulation under the new setup,
    ' whatever Cancel or User Guide clicks come between; so is a newly selected bet strategy.
    <Fact>
    Public Sub ChangedSetupMakesTheNextStartANewSimulation()
        Dim main As Form14 = ProgramStart.Run()
        Dim rules = Forms.Form2
        Dim cancelRules As Action = Sub() ProgramStart.Open(rules, AddressOf main.GameRulesMenu.PerformClick, AddressOf rules.ButtonCancel.PerformClick)
        Dim newRun As Action(Of Integer) =
            Sub(hands)
                main.NumericUpDown2.Value = hands
                ProgramStart.Start()
                Assert.Equal(hands + 1, HANDNU)
                Assert.Equal(Enumerable.Range(1, hands), ProgramStart.HandRows().Select(Function(r) CInt(r(0))))
            End Sub
        Try
            main.HandsPerSessionUpDown.Value = 100
            main.SessionLLNumUpDown.Value = 1000
            ProgramStart.TestRun(20)
            ProgramStart.SetRules(Sub() rules.ComboBox1.Text = "8")
            cancelRules()
            newRun(60)                                  'going on, the 4-deck shoe would run out
            Assert.Equal(8, DECKS)

            ProgramStart.SetRules(Sub() rules.RadioButton18.Checked = True)
            ProgramStart.Open(Forms.Form3, AddressOf main.DealtHandMenu.PerformClick, AddressOf Forms.Form3.ButtonCancel.PerformClick)
            newRun(10)

            ProgramStart.SetRules(Sub() rules.RadioButton8.Checked = True)
            main.ButtonGuide.PerformClick()
            Forms.Form10.ButtonClose.PerformClick()
            newRun(10)

            main.RadioButton5.Checked = True
            cancelRules()
            newRun(10)
            Assert.Equal("CalcOnBalance", BetStrategyToUse)
        Finally
            Restore(main)
        End Try
    End Sub

    ' Practice shows the cards in place of the graphs; Stop After Dealt Hand stops after each hand.
    ' After a Stop in Practice, a Test run plays all its hands.
    <Fact>
    Public Sub PracticeShowsEachHandAndStopsAfterIt()
        Dim main As Form14 = ProgramStart.Run()
        Try
            main.Button6.PerformClick()
            main.NumericUpDown2.Value = 30
            main.RadioButton2.Checked = True
            Assert.True(main.TrackBar1.Enabled)
            Assert.False(main.Panel7.Visible)
            main.TrackBar1.Value = 70
            main.StopAfterDealtHandCheckbox.Checked = True
            ProgramStart.Start()

            Assert.Equal(2, HANDNU)
            Assert.True(main.PcardLab27.Visible)
            Assert.True(main.PcardLab28.Visible)
            Assert.NotEqual("", main.PcardLab27.Text)
            Assert.True(main.DcardLab39.Visible)
            Assert.Equal(Format(WLAmountNet, "0.00"), main.InfoLab12.Text)
            Assert.NotEqual("", main.InfoLab13.Text)

            ProgramStart.Start()
            Assert.Equal(3, HANDNU)

            main.StopAfterDealtHandCheckbox.Checked = False
            main.Button1.PerformClick()
            ProgramStart.Pump(Function() HANDNU > 5)
            main.Button9.PerformClick()
            ProgramStart.Pump(Function() Not main.Timer1.Enabled)
            Dim stopped = HANDNU
            main.RadioButton1.Checked = True
            ProgramStart.Start()
            Assert.Equal(stopped + 30, HANDNU)
        Finally
            main.StopAfterDealtHandCheckbox.Checked = False
            main.TrackBar1.Value = 50
            main.RadioButton1.Checked = True
            Restore(main)
        End Try
        Assert.True(main.Panel7.Visible)
        Assert.False(main.TrackBar1.Enabled)
    End Sub

    ' Preset cards deal one kind of hand each time: a blackjack is paid at the rules' payout (6 to
    ' 5); against an ace the dealer peeks, and a natural takes the bet before the player plays while
    ' insurance (set on the Dealt Hand page for 17) pays 2 to 1, and loses half a bet otherwise;
    ' 8,8 against 6 splits into two hands, and with one split allowed a further 8 is played as 16;
    ' 6,5 against 6 doubles; 12 against 2 hits, and a busted hand loses even when the dealer busts.
    <Fact>
    Public Sub PresetHandsArePlayedAndPaidByTheRules()
        Dim main As Form14 = ProgramStart.Run()
        Dim insure17 As Action = Sub() ProgramStart.OpenClickLeave(main.DealtHandMenu, Forms.Form3, Forms.Form3.ButtonFinished, 1122)
        Try
            Dim rows = PresetRun(20, 1, 10, 6, Sub() Forms.Form2.RadioButton19.Checked = True)
            Assert.All(rows, Sub(r) Assert.Equal(1.2 * Val(r(Bet)), Val(r(Net)), 2))
            Assert.All(rows, Sub(r) Assert.Equal("BJ", r(Decision)))
            Assert.Equal("20 / 0", main.InfoLab34.Text)

            insure17()
            rows = PresetRun(40, 10, 7, 1)
            Assert.Contains(rows, Function(r) r(DealerResult) = "BLACKJACK")
            Assert.Contains(rows, Function(r) r(DealerResult) <> "BLACKJACK")
            For Each r In rows
                If r(DealerResult) = "BLACKJACK" Then
                    Assert.Equal("T 7", r(Cards))
                    Assert.Equal(Val(r(Bet)), Val(r(Insurance)), 2)
                    Assert.Equal(0, Val(r(Net)), 2)
                Else
                    Assert.Equal(-Val(r(Bet)) / 2, Val(r(Insurance)), 2)
                    Assert.Equal(1.5 * Val(r(Bet)), Val(r(TotalBet)), 2)
                End If
            Next
            insure17()

            rows = PresetRun(30, 8, 8, 6, Sub() Forms.Form2.RadioButton9.Checked = True)
            For Each r In rows
                Dim hands = r(Cards).Split("|"c)
                Assert.Equal(2, hands.Length)
                Assert.StartsWith("8 ", hands(1).Trim())
                Assert.StartsWith("P | ", r(Decision))
                Assert.DoesNotContain("P", r(Decision).Substring(1))
                Dim results = r(Result).Split("|"c).Select(Function(x) Val(x.Trim().Split(" "c)(1)))
                Assert.Equal(results.Sum(), Val(r(Net)), 2)
            Next
            Assert.Equal("30", main.InfoLab56.Text)

            rows = PresetRun(20, 6, 5, 6)
            For Each r In rows
                Dim stake = 2 * Val(r(Bet)), player = CInt(r(Count)), dealer = CInt(r(DealerCount))
                Assert.Equal("D", r(Decision))
                Assert.Equal(3, r(Cards).Split(" "c).Length)
                Assert.Equal(If(r(DealerResult) = "BUST" Or player > dealer, stake, If(player < dealer, -stake, 0)), Val(r(Net)), 2)
            Next

            rows = PresetRun(80, 10, 2, 2)
            Assert.Contains(rows, Function(r) r(DealerResult) = "BUST" And CInt(r(Count)) > 21)
            For Each r In rows.Where(Function(x) CInt(x(Count)) > 21)
                Assert.Equal("H", r(Decision))
                Assert.Equal(-Val(r(Bet)), Val(r(Net)), 2)
            Next
            Assert.Equal(Format(100 * rows.Count(Function(r) CInt(r(Count)) > 21) / 80, "0.00"), main.InfoLab31.Text)
        Finally
            Restore(main)
        End Try
    End Sub

    ' 16 against 9 surrenders half the bet. A session ends on its hand count, and on its loss
    ' limit; with their stop points checked the run stops there.
    <Fact>
    Public Sub SurrenderLosesHalfAndSessionLimitsStopTheRun()
        Dim main As Form14 = ProgramStart.Run()
        Try
            main.HandsPerSessionUpDown.Value = 5
            main.SessionEndStopCheckBox.Checked = True
            Dim rows = PresetRun(50, 10, 6, 9)

            Assert.Equal(5, rows.Length)
            For Each r In rows
                Assert.Equal("R", r(Decision))
                Assert.Equal(-Val(r(Bet)) / 2, Val(r(Net)), 2)
            Next
            Assert.Equal("END OF SESSION. MAX HANDS DEALT", main.InfoLab64.Text)
            Assert.Equal(2, SessionCurrent)
            Assert.EndsWith(",END OF SESSION. MAX HANDS DEALT", File.ReadAllLines(SessionResultsFile)(1))

            main.HandsPerSessionUpDown.Value = 100
            main.SessionEndStopCheckBox.Checked = False
            main.SessionLLNumUpDown.Value = 2
            main.CheckBox2.Checked = True
            rows = ProgramStart.TestRun(50)

            Assert.Equal("LOSS LIMIT REACHED", main.InfoLab64.Text)
            Assert.InRange(rows.Length, 1, 49)
            Assert.True(Progress <= -2)
            Assert.True(Val(rows(rows.Length - 1)(6)) <= -2 And (rows.Length = 1 OrElse Val(rows(rows.Length - 2)(6)) > -2))
            Assert.Equal("0 / 1", main.InfoLab59.Text)
        Finally
            Restore(main)
        End Try
    End Sub

End Class
