''' <summary>
''' The User Guide: a modeless window that its callers place, show, activate and hide. Its Close
''' button hides it, so the instance keeps its place and text between showings.
''' </summary>
Public Class Form10

    Private Sub Form10_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = String.Join(vbCrLf, GuideLines)
    End Sub

    ''' <summary>
    ''' Each showing starts at the top of the guide with nothing selected.
    ''' </summary>
    Private Sub Form10_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            TextBox1.Select(0, 0)
            TextBox1.ScrollToCaret()
            Me.BeginInvoke(New MethodInvoker(AddressOf EnableUnderPage))
        End If
    End Sub

    ''' <summary>
    ''' Pages are shown with ShowDialog and show the guide again from their Shown or VisibleChanged
    ''' handler. Under Mono, ShowDialog disables every open form, hidden ones too (Windows only the
    ''' shown ones, which is why the callers hide the guide first), so the guide a page shows would
    ''' stay disabled. This runs once the page is up and enables the guide again so it can be read,
    ''' scrolled, closed and brought forward. Under Windows the guide is already enabled here.
    ''' </summary>
    Private Sub EnableUnderPage()
        If Me.Visible = True And Me.Enabled = False Then Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Callers bring an open guide forward with Focus. Under Mono focus alone does not raise the
    ''' window, so the guide raises itself when it gets the focus. Neither child takes the focus by
    ''' tab (TabStop False), so the focus lands on the form itself, as Form10.Focused tests expect.
    ''' </summary>
    Private Sub Form10_GotFocus(sender As Object, e As System.EventArgs) Handles Me.GotFocus
        Me.BringToFront()
    End Sub

    Private Sub ButtonClose_Click(sender As Object, e As System.EventArgs) Handles ButtonClose.Click
        Me.Visible = False
    End Sub

    Private Shared ReadOnly GuideLines As String() = {
        "BLACKJACK ANALYST - USER GUIDE",
        "",
        "The program plays simulated hands of Blackjack with the Game Rules, Play Strategy and Bet Strategy that you set, and reports the results of every Dealt Hand and every Session.",
        "",
        "MAIN WINDOW",
        "CURRENT SETUP names the rules and strategies in use.",
        "MODE: Test runs the hands without showing the cards, so long simulations finish quickly, and draws the graphs. Practice shows the cards, bets and results of each Dealt Hand as it is played, at the PRACTICE SPEED set with the slider.",
        "BET STRATEGY: choose one of the six ways the Initial Bet of each hand is set (see Bet Strategy pages below).",
        "TOTAL HANDS: the number of Dealt Hands to run.",
        "SESSIONS: a Session is a series of hands that begins with the Start Bet. A new Session, with shuffled cards, begins at MAXIMUM HANDS, at the SESSION PROFIT GOAL, at the SESSION LOSS LIMIT, or after MAXIMUM RUN consecutive Losses or Gains.",
        "STOP POINTS: check any of them to pause the simulation when it is reached.",
        "Start (ENTER) runs or continues the simulation, Stop (ESC) pauses it, and Reset clears the results.",
        "The label below SESSIONS shows the Shuffle Option in use.",
        "Results: the Game Statistics, Strategy Results and Gain / Loss Runs tabs. In Test mode the Graph buttons switch between Balance per Dealt Hand and Balance per Session. Plot After All Hands Run draws the graphs only at the end, which is much faster.",
        "Export Results opens the results files (see Export Results below).",
        "The question mark beside a section opens its help when the simulation is stopped or finished; Close hides it.",
        "",
        "MENUS AND TOOL BAR",
        "File - Import Setup: load a saved setup of Game Rules, Play Strategy and Bet Strategy. Save Setup: store the current setup in a chosen place, with a description. Set Basic Strategy: put back the basic play strategy for the default rules. Export Results. Exit.",
        "Window - Game Rules, the six Bet Strategy pages and the four Play Strategy pages.",
        "Options - Shuffle Options.",
        "Help - User Guide (this window), General Instructions (the start-up panel; tick 'Do not show on application startup' to hide it at start), Upgrade (opens the maker's web page).",
        "The tool bar buttons Import, Save, Game Rules, Bet Strategy, Play Strategy, Upgrade and User Guide do the same as the menus.",
        "",
        "PAGES",
        "Every page has Finished, which keeps the changes, Cancel (ESC), which puts back the settings the page opened with, a User Guide button, and question marks for its own help. The main window waits while a page is open.",
        "Game Rules: the shoe (decks, penetration, Spanish deck), preset Player or Dealer cards, the Dealer's play on soft 17 and peek, surrender, doubling and splits, the Blackjack payout, ties, insurance and bonuses.",
        "Play Strategy - Dealt Hand, Dealt Hand After Hit, Split Hand, Split Hand After Hit: a table of Player hands against the Dealer's up card. Click a cell to step to the next play its row allows: H Hit, S Stand, D Double down, P Split, R Surrender, I Insure.",
        "Bet Strategy pages (each has BANKROLL and START BET):",
        "  Calculated on Result - the next Bet is worked out from the Initial Bet or the Net Result of the last hand.",
        "  Preset for Short Runs - Bets set in advance for each hand of short runs of Gains or Losses.",
        "  Calculated on Balance - Bets worked out from the Session Balance.",
        "  Preset on Balance - a Bet for each range of the Session Balance.",
        "  Flat Bets During Runs - one flat Bet for each level of a Gain or Loss run.",
        "  Preset for Long Runs - Bets set in advance for each hand of long runs of Gains or Losses.",
        "Import / Save Setup: choose one of the saved setups to load, or to replace with the current setup.",
        "",
        "SHUFFLE OPTIONS (Options menu)",
        "Shuffles Randomized: every shuffle is new, so no two simulations see the same cards.",
        "Repeated in Sequence: the same SEQUENCE NUMBER (1 to 999) deals the same series of shuffles in each simulation, to compare rules or strategies on the same cards. OK keeps the choice and resets the simulation; Cancel discards it.",
        "",
        "EXPORT RESULTS",
        "In Test mode the program writes two files: Dealt_Hand_Results.csv, a row for each Dealt Hand, and Session_Results.csv, a row for each Session. Export Results copies them to Dealt_Hand_Results_Gnumeric.csv and Session_Results_Gnumeric.csv, keeping the header and the first 100,000 rows. Choose the file, and open it in the Gnumeric spreadsheet, or choose Other Program to open its folder and use any spreadsheet program."
    }

End Class
