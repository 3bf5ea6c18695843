Imports System.IO
Imports System.Linq
Imports Blackjack_Analyst
Imports Xunit

Public Class SimulationTests

    Private Shared ReadOnly Forms As Blackjack_Analyst.My.MyProject.MyForms = Blackjack_Analyst.My.MyProject.Forms

    ' Dealt_Hand_Results.csv columns.
    Private Const Bet = 2, TotalBet = 3, Net = 4, Cards = 7, Count = 8, Decision = 9, Result = 10, DealerCount = 12, DealerResult = 13, Insurance = 14

    ' Reset, then a Test-mode run of the given hands through Form14's own Start; the rows of the
    ' dealt-hand file when the run has ended.
    Private Shared Function TestRun(ByVal main As Form14, ByVal hands As Integer) As String()()
        ProgramStart.Handler(main, "Button6_Click")
        main.RadioButton1.Checked = True
        main.NumericUpDown2.Value = hands
        ProgramStart.Handler(main, "Button1_Click")
        ProgramStart.Pump(Function() main.Timer1.Enabled = False)
        Assert.False(main.Timer1.Enabled)
        Return File.ReadAllLines(DealtHandResultsFile).Skip(1).Select(Function(l) l.Split(","c)).ToArray()
    End Function

    ' The same with the rules page's preset cards (index = rank, ace 1, ten 10; 0 = none).
    Private Shared Function PresetRun(ByVal main As Form14, ByVal hands As Integer, ByVal card1 As Integer, ByVal card2 As Integer, ByVal up As Integer) As String()()
        Forms.Form2.PlayerCard1SelectBox.SelectedIndex = card1
        Forms.Form2.PlayerCard2SelectBox.SelectedIndex = card2
        Forms.Form2.DealerUpCardSelectBox.SelectedIndex = up
        SETplayOPTIONSperRULES()
        SETplaySTRATEGYperRULES()
        Return TestRun(main, hands)
    End Function

    ' Puts back the default rules and run settings that the tests change.
    Private Shared Sub Restore(ByVal main As Form14)
        Dim rules = Forms.Form2
        rules.PlayerCard1SelectBox.SelectedIndex = 0
        rules.PlayerCard2SelectBox.SelectedIndex = 0
        rules.DealerUpCardSelectBox.SelectedIndex = 0
        rules.RadioButton16.Checked = True
        rules.RadioButton11.Checked = True
        SETplayOPTIONSperRULES()
        PLAYstrategyTOarray()
        SETplaySTRATEGYperRULES()
        main.NumericUpDown2.Value = 1000
        main.HandsPerSessionUpDown.Value = 100
        main.SessionLLNumUpDown.Value = 10
        main.SessionEndStopCheckBox.Checked = False
        main.CheckBox2.Checked = False
        ProgramStart.Handler(main, "Button6_Click")
    End Sub

    Private Shared Function Money(ByVal text As String) As Double
        Return Val(text)
    End Function

    ' Start in Test mode plays the hands: the counts, the balance, both charts and both CSV files
    ' agree with each other.
    <Fact>
    Public Sub TestRunPlaysRecordsAndShowsTheHands()
        Dim main As Form14 = ProgramStart.Run()
        Try
            main.HandsPerSessionUpDown.Value = 50
            Dim rows = TestRun(main, 200)

            Assert.Equal(201, HANDNU)
            Assert.Equal("200", main.InfoLab25.Text)
            Assert.Equal(Enumerable.Range(1, 200), rows.Select(Function(r) CInt(r(0))))
            Assert.Equal(Money(main.InfoLab1.Text) + rows.Sum(Function(r) Money(r(Net))), BALANCE, 2)
            Assert.Equal(Format(BALANCE, "0.00"), main.InfoLab52.Text)
            Assert.Equal(200, main.Chart2.Series("Series2").Points.Count)
            Assert.InRange(SessionCurrent, 5, 201)
            Assert.Equal(SessionCurrent - 1, main.SessionBalancesChart.Series("Series2").Points.Count)
            Dim sessions = File.ReadAllLines(SessionResultsFile)
            Assert.StartsWith("Session,", sessions(0))
            Assert.Equal(SessionCurrent, sessions.Length)
            Dim wonLost = main.InfoLab53.Text.Split("/"c)
            Assert.Equal(200 + CInt(main.InfoLab56.Text), CInt(wonLost(0)) + CInt(wonLost(1)) + CInt(main.InfoLab55.Text))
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
            ProgramStart.Handler(main, "Button6_Click")
            main.RadioButton1.Checked = True
            main.NumericUpDown2.Value = 100
            ProgramStart.Handler(main, "Button1_Click")
            ProgramStart.Pump(Function() HANDNU > 20)
            ProgramStart.Handler(main, "Button9_Click")
            ProgramStart.Pump(Function() main.Timer1.Enabled = False)
            Assert.InRange(HANDNU, 21, 100)
            Assert.Equal(HANDNU - 1, SimulationCount)

            ProgramStart.Handler(main, "Button1_Click")
            ProgramStart.Pump(Function() main.Timer1.Enabled = False)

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
            TestRun(main, 20)
            ProgramStart.Handler(main, "Button6_Click")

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
            ProgramStart.Handler(main, "Button1_Click")
            ProgramStart.Pump(Function() main.Timer1.Enabled = False)
            Assert.Equal(11, File.ReadAllLines(DealtHandResultsFile).Length)
        Finally
            Restore(main)
        End Try
    End Sub

    ' Practice shows the cards in place of the graphs; Stop After Dealt Hand stops after each hand.
    <Fact>
    Public Sub PracticeShowsEachHandAndStopsAfterIt()
        Dim main As Form14 = ProgramStart.Run()
        Try
            ProgramStart.Handler(main, "Button6_Click")
            main.RadioButton2.Checked = True
            Assert.True(main.TrackBar1.Enabled)
            Assert.False(main.Panel7.Visible)
            main.TrackBar1.Value = 70
            main.StopAfterDealtHandCheckbox.Checked = True
            ProgramStart.Handler(main, "Button1_Click")
            ProgramStart.Pump(Function() main.Timer1.Enabled = False)

            Assert.Equal(2, HANDNU)
            Assert.True(main.PcardLab27.Visible)
            Assert.True(main.PcardLab28.Visible)
            Assert.NotEqual("", main.PcardLab27.Text)
            Assert.True(main.DcardLab39.Visible)
            Assert.Equal(Format(WLAmountNet, "0.00"), main.InfoLab12.Text)
            Assert.NotEqual("", main.InfoLab13.Text)

            ProgramStart.Handler(main, "Button1_Click")
            ProgramStart.Pump(Function() main.Timer1.Enabled = False)
            Assert.Equal(3, HANDNU)
        Finally
            main.StopAfterDealtHandCheckbox.Checked = False
            main.TrackBar1.Value = 50
            main.RadioButton1.Checked = True
            Restore(main)
        End Try
        Assert.True(main.Panel7.Visible)
        Assert.False(main.TrackBar1.Enabled)
    End Sub

    ' A dealt blackjack is paid at the rules' payout (here 6 to 5) and ends the hand.
    <Fact>
    Public Sub BlackjackIsPaidAtTheRulesPayout()
        Dim main As Form14 = ProgramStart.Run()
        Try
            Forms.Form2.RadioButton19.Checked = True
            Dim rows = PresetRun(main, 20, 1, 10, 6)

            Assert.Equal(20, rows.Length)
            For Each r In rows
                Assert.Equal(1.2 * Money(r(Bet)), Money(r(Net)), 2)
                Assert.Equal("BJ", r(Decision))
            Next
            Assert.Equal("20 / 0", main.InfoLab34.Text)
        Finally
            Restore(main)
        End Try
    End Sub

    ' Against an ace the dealer peeks: a natural takes the bet before the player plays; insurance
    ' (taken on 17 here) pays 2 to 1 then and loses half a bet otherwise.
    <Fact>
    Public Sub DealerNaturalAtThePeekEndsTheHandAndPaysInsurance()
        Dim main As Form14 = ProgramStart.Run()
        Try
            PlayStrategy(1122) = "I"            'insure hard 17
            PLAYstrategyTOarray()
            Dim rows = PresetRun(main, 40, 10, 7, 1)

            Assert.Contains(rows, Function(r) r(DealerResult) = "BLACKJACK")
            Assert.Contains(rows, Function(r) r(DealerResult) <> "BLACKJACK")
            For Each r In rows
                If r(DealerResult) = "BLACKJACK" Then
                    Assert.Equal("T 7", r(Cards))
                    Assert.Equal(Money(r(Bet)), Money(r(Insurance)), 2)
                    Assert.Equal(0, Money(r(Net)), 2)
                Else
                    Assert.Equal(-Money(r(Bet)) / 2, Money(r(Insurance)), 2)
                    Assert.Equal(1.5 * Money(r(Bet)), Money(r(TotalBet)), 2)
                End If
            Next
        Finally
            PlayStrategy(1122) = "-"
            Restore(main)
        End Try
    End Sub

    ' 8,8 against 6 splits into two hands, each with its own bet, decision and result; with one
    ' split allowed, a further 8 is played as a hard 16.
    <Fact>
    Public Sub SplitPairMakesTwoHandsUpToTheRulesLimit()
        Dim main As Form14 = ProgramStart.Run()
        Try
            Forms.Form2.RadioButton9.Checked = True
            Dim rows = PresetRun(main, 30, 8, 8, 6)

            For Each r In rows
                Dim hands = r(Cards).Split("|"c)
                Assert.Equal(2, hands.Length)
                Assert.StartsWith("8 ", hands(0).Trim())
                Assert.StartsWith("8 ", hands(1).Trim())
                Assert.StartsWith("P | ", r(Decision))
                Assert.DoesNotContain("P", r(Decision).Substring(1))
                Dim results = r(Result).Split("|"c).Select(Function(x) Money(x.Trim().Split(" "c)(1)))
                Assert.Equal(results.Sum(), Money(r(Net)), 2)
                Assert.InRange(Money(r(TotalBet)), 2 * Money(r(Bet)), 4 * Money(r(Bet)))
            Next
            Assert.Equal("30", main.InfoLab56.Text)
        Finally
            Restore(main)
        End Try
    End Sub

    ' 6,5 against 6 doubles: twice the bet, one card, paid by the totals.
    <Fact>
    Public Sub DoubleTakesOneCardForTwiceTheBet()
        Dim main As Form14 = ProgramStart.Run()
        Try
            Dim rows = PresetRun(main, 20, 6, 5, 6)

            For Each r In rows
                Dim stake = 2 * Money(r(Bet))
                Assert.Equal("D", r(Decision))
                Assert.Equal(3, r(Cards).Split(" "c).Length)
                Assert.Equal(stake, Money(r(TotalBet)), 2)
                Dim player = CInt(r(Count)), dealer = CInt(r(DealerCount))
                Dim expected = If(r(DealerResult) = "BUST" Or player > dealer, stake, If(player < dealer, -stake, 0))
                Assert.Equal(expected, Money(r(Net)), 2)
            Next
            Assert.Equal("20", main.InfoLab57.Text)
        Finally
            Restore(main)
        End Try
    End Sub

    ' 12 against 2 hits; a busted hand loses even when the dealer busts too.
    <Fact>
    Public Sub BustedHandLosesEvenWhenTheDealerBusts()
        Dim main As Form14 = ProgramStart.Run()
        Try
            Dim rows = PresetRun(main, 80, 10, 2, 2)

            Assert.Contains(rows, Function(r) r(DealerResult) = "BUST" And CInt(r(Count)) > 21)
            For Each r In rows
                Assert.Equal("H", r(Decision))
                If CInt(r(Count)) > 21 Then
                    Assert.StartsWith("BUST", r(Result))
                    Assert.Equal(-Money(r(Bet)), Money(r(Net)), 2)
                End If
            Next
            Assert.Equal(PCTof(rows.Count(Function(r) CInt(r(Count)) > 21), 80), main.InfoLab31.Text)
        Finally
            Restore(main)
        End Try
    End Sub

    Private Shared Function PCTof(ByVal part As Integer, ByVal whole As Integer) As String
        Return Format(100 * part / whole, "0.00")
    End Function

    ' 16 against 9 surrenders half the bet. A session ends on its hand count, and on its loss
    ' limit; with their stop points checked the run stops there.
    <Fact>
    Public Sub SurrenderLosesHalfAndSessionLimitsStopTheRun()
        Dim main As Form14 = ProgramStart.Run()
        Try
            main.HandsPerSessionUpDown.Value = 5
            main.SessionEndStopCheckBox.Checked = True
            Dim rows = PresetRun(main, 50, 10, 6, 9)

            Assert.Equal(5, rows.Length)
            For Each r In rows
                Assert.Equal("R", r(Decision))
                Assert.Equal(-Money(r(Bet)) / 2, Money(r(Net)), 2)
            Next
            Assert.Equal("END OF SESSION. MAX HANDS DEALT", main.InfoLab64.Text)
            Assert.Equal(2, SessionCurrent)
            Assert.EndsWith(",END OF SESSION. MAX HANDS DEALT", File.ReadAllLines(SessionResultsFile)(1))

            main.HandsPerSessionUpDown.Value = 100
            main.SessionEndStopCheckBox.Checked = False
            main.SessionLLNumUpDown.Value = 2
            main.CheckBox2.Checked = True
            rows = TestRun(main, 50)

            Assert.Equal("LOSS LIMIT REACHED", main.InfoLab64.Text)
            Assert.InRange(rows.Length, 1, 49)
            Assert.True(Progress <= -2)
            Assert.True(Money(rows(rows.Length - 1)(6)) <= -2 And (rows.Length = 1 OrElse Money(rows(rows.Length - 2)(6)) > -2))
            Assert.Equal("0 / 1", main.InfoLab59.Text)
        Finally
            Restore(main)
        End Try
    End Sub

End Class
