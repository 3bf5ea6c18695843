<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form14
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ExportDataButton = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.HandBalancesGraphButton = New System.Windows.Forms.Button()
        Me.SessionBalancesGraphButton = New System.Windows.Forms.Button()
        Me.GraphAfterRun = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.BalanceDevStratRadioButton = New System.Windows.Forms.RadioButton()
        Me.GainLossRunStratRadioButton = New System.Windows.Forms.RadioButton()
        Me.LongRunPreSetBetStrategy = New System.Windows.Forms.RadioButton()
        Me.SessionEndStopCheckBox = New System.Windows.Forms.CheckBox()
        Me.StopAfterDealtHandCheckbox = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.ShuffleOptionSetLabel2 = New System.Windows.Forms.Label()
        Me.InfoLab64 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetBasicStrategyMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GainLossExportMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameRulesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BettingStrategyMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalcWagersMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreSetWagersMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalanceDependentMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalanceDeviationsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GainLossRunsPreSetMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PresetForLongRunsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlayStrategyMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DealtHandMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DealtHandAfterHitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitHandMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitHandAfterHitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RepeatSequenceCards = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserGuide = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenInstructionsToolStripMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpgradeToolStripMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.GameRulesToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdjustBettingToolStrip = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CalcWagersToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreSetWagersToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalanceDepenentToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalanceDeviationsToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.GainLossRunsPreSetToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.PresetForLongRunsToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdjustPlayToolStrip1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DealtHandToolStrip1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DealtHandAfterHitToolStrip1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitHandToolStrip1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitHandAfterHitToolStrip1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BasicStrategyToolStrip1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripBuyButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.HelpTipMode = New System.Windows.Forms.Label()
        Me.ModeQuestion = New System.Windows.Forms.Button()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.RunCntReachedCheckBox = New System.Windows.Forms.CheckBox()
        Me.DelayQuestion = New System.Windows.Forms.Button()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.HelpTipDelay = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.HelpTipBetStrat = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.BetStrategyQuestion = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.InfoLab66 = New System.Windows.Forms.Label()
        Me.InfoLab85 = New System.Windows.Forms.Label()
        Me.InfoLab84 = New System.Windows.Forms.Label()
        Me.InfoLab83 = New System.Windows.Forms.Label()
        Me.InfoLab1 = New System.Windows.Forms.Label()
        Me.InfoLab46 = New System.Windows.Forms.Label()
        Me.InfoLab45 = New System.Windows.Forms.Label()
        Me.InfoLab44 = New System.Windows.Forms.Label()
        Me.InfoLab43 = New System.Windows.Forms.Label()
        Me.InfoLab42 = New System.Windows.Forms.Label()
        Me.InfoLab41 = New System.Windows.Forms.Label()
        Me.InfoLab34 = New System.Windows.Forms.Label()
        Me.InfoLab33 = New System.Windows.Forms.Label()
        Me.InfoLab31 = New System.Windows.Forms.Label()
        Me.InfoLab32 = New System.Windows.Forms.Label()
        Me.InfoLab59 = New System.Windows.Forms.Label()
        Me.InfoLab58 = New System.Windows.Forms.Label()
        Me.InfoLab57 = New System.Windows.Forms.Label()
        Me.InfoLab56 = New System.Windows.Forms.Label()
        Me.InfoLab52 = New System.Windows.Forms.Label()
        Me.InfoLab53 = New System.Windows.Forms.Label()
        Me.InfoLab54 = New System.Windows.Forms.Label()
        Me.InfoLab55 = New System.Windows.Forms.Label()
        Me.InfoLab61 = New System.Windows.Forms.Label()
        Me.InfoLab12 = New System.Windows.Forms.Label()
        Me.InfoLab11 = New System.Windows.Forms.Label()
        Me.InfoLab25 = New System.Windows.Forms.Label()
        Me.InfoLab24 = New System.Windows.Forms.Label()
        Me.InfoLab86 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.InfoLab5 = New System.Windows.Forms.Label()
        Me.InfoLab4 = New System.Windows.Forms.Label()
        Me.InfoLab3 = New System.Windows.Forms.Label()
        Me.InfoLab2 = New System.Windows.Forms.Label()
        Me.InfoLab16 = New System.Windows.Forms.Label()
        Me.InfoLab15 = New System.Windows.Forms.Label()
        Me.InfoLab14 = New System.Windows.Forms.Label()
        Me.InfoLab13 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.InfoLab9 = New System.Windows.Forms.Label()
        Me.InfoLab8 = New System.Windows.Forms.Label()
        Me.InfoLab7 = New System.Windows.Forms.Label()
        Me.InfoLab6 = New System.Windows.Forms.Label()
        Me.PcardCntLab93 = New System.Windows.Forms.Label()
        Me.PcardCntLab94 = New System.Windows.Forms.Label()
        Me.PcardLab86 = New System.Windows.Forms.Label()
        Me.PcardLab87 = New System.Windows.Forms.Label()
        Me.PcardLab88 = New System.Windows.Forms.Label()
        Me.PcardLab89 = New System.Windows.Forms.Label()
        Me.PcardLab90 = New System.Windows.Forms.Label()
        Me.PcardLab91 = New System.Windows.Forms.Label()
        Me.PcardLab92 = New System.Windows.Forms.Label()
        Me.PcardLab95 = New System.Windows.Forms.Label()
        Me.PcardLab96 = New System.Windows.Forms.Label()
        Me.PcardCntLab81 = New System.Windows.Forms.Label()
        Me.PcardCntLab82 = New System.Windows.Forms.Label()
        Me.PcardLab74 = New System.Windows.Forms.Label()
        Me.PcardLab75 = New System.Windows.Forms.Label()
        Me.PcardLab76 = New System.Windows.Forms.Label()
        Me.PcardLab77 = New System.Windows.Forms.Label()
        Me.PcardLab78 = New System.Windows.Forms.Label()
        Me.PcardLab79 = New System.Windows.Forms.Label()
        Me.PcardLab80 = New System.Windows.Forms.Label()
        Me.PcardLab83 = New System.Windows.Forms.Label()
        Me.PcardLab84 = New System.Windows.Forms.Label()
        Me.PcardCntLab57 = New System.Windows.Forms.Label()
        Me.PcardCntLab50 = New System.Windows.Forms.Label()
        Me.PcardLab71 = New System.Windows.Forms.Label()
        Me.PcardLab70 = New System.Windows.Forms.Label()
        Me.PcardLab69 = New System.Windows.Forms.Label()
        Me.PcardLab68 = New System.Windows.Forms.Label()
        Me.PcardLab67 = New System.Windows.Forms.Label()
        Me.PcardLab66 = New System.Windows.Forms.Label()
        Me.PcardLab65 = New System.Windows.Forms.Label()
        Me.PcardLab38 = New System.Windows.Forms.Label()
        Me.PcardLab37 = New System.Windows.Forms.Label()
        Me.PcardCntLab56 = New System.Windows.Forms.Label()
        Me.PcardCntLab49 = New System.Windows.Forms.Label()
        Me.PcardLab35 = New System.Windows.Forms.Label()
        Me.PcardLab34 = New System.Windows.Forms.Label()
        Me.PcardLab33 = New System.Windows.Forms.Label()
        Me.PcardLab32 = New System.Windows.Forms.Label()
        Me.PcardLab31 = New System.Windows.Forms.Label()
        Me.PcardLab30 = New System.Windows.Forms.Label()
        Me.PcardLab29 = New System.Windows.Forms.Label()
        Me.PcardLab28 = New System.Windows.Forms.Label()
        Me.PcardLab27 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.InfoLab92 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.InfoLab93 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.InfoLab10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.InfoLab17 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.DcardCntLab58 = New System.Windows.Forms.Label()
        Me.DcardCntLab51 = New System.Windows.Forms.Label()
        Me.DcardLab47 = New System.Windows.Forms.Label()
        Me.DcardLab46 = New System.Windows.Forms.Label()
        Me.DcardLab45 = New System.Windows.Forms.Label()
        Me.DcardLab44 = New System.Windows.Forms.Label()
        Me.DcardLab43 = New System.Windows.Forms.Label()
        Me.DcardLab42 = New System.Windows.Forms.Label()
        Me.DcardLab41 = New System.Windows.Forms.Label()
        Me.DcardLab40 = New System.Windows.Forms.Label()
        Me.DcardLab39 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ExportResultsHelpPanel = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ExportResultsHelpClose = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.BetStrategyHelpPanel = New System.Windows.Forms.Panel()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.BetStrategyHelpClose = New System.Windows.Forms.Label()
        Me.StrategyHelp = New System.Windows.Forms.Label()
        Me.SessionsHelpPanel = New System.Windows.Forms.Panel()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.SessionsHelpClose = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.ModeHelpPanel = New System.Windows.Forms.Panel()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.ModeHelpClose = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.GraphOptionsHelpPanel = New System.Windows.Forms.Panel()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.GraphOptionsHelpClose = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.DelayHelpPanel = New System.Windows.Forms.Panel()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.DelayHelpClose = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.HelpOnStartPanel = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.HelpOnStartClose = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.ButtonGuide = New System.Windows.Forms.Button()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.SessionsWLLabel = New System.Windows.Forms.Label()
        Me.SessionGainPCLabel = New System.Windows.Forms.Label()
        Me.PanelStrategyAnalysis = New System.Windows.Forms.Panel()
        Me.LabelGainsLosses = New System.Windows.Forms.Label()
        Me.LabelAvgInitialBetDealtHand = New System.Windows.Forms.Label()
        Me.LabelAvgNetAvgInitialBet = New System.Windows.Forms.Label()
        Me.LabelAvgNetDealtHand = New System.Windows.Forms.Label()
        Me.LabelAvgTotalBetDealtHand = New System.Windows.Forms.Label()
        Me.LabelTotalAllBets = New System.Windows.Forms.Label()
        Me.ButtonGameStats = New System.Windows.Forms.Button()
        Me.ButtonStrategyAnalysis = New System.Windows.Forms.Button()
        Me.PanelHeaderGainLossRuns = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.ButtonGainLossRuns = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.LossRunCount20 = New System.Windows.Forms.Label()
        Me.LossRunCount19 = New System.Windows.Forms.Label()
        Me.LossRunCount18 = New System.Windows.Forms.Label()
        Me.LossRunCount17 = New System.Windows.Forms.Label()
        Me.LossRunCount16 = New System.Windows.Forms.Label()
        Me.LossRunCount15 = New System.Windows.Forms.Label()
        Me.LossRunCount14 = New System.Windows.Forms.Label()
        Me.LossRunCount13 = New System.Windows.Forms.Label()
        Me.LossRunCount12 = New System.Windows.Forms.Label()
        Me.LossRunCount11 = New System.Windows.Forms.Label()
        Me.LossRunCount10 = New System.Windows.Forms.Label()
        Me.LossRunCount9 = New System.Windows.Forms.Label()
        Me.LossRunCount8 = New System.Windows.Forms.Label()
        Me.LossRunCount7 = New System.Windows.Forms.Label()
        Me.LossRunCount6 = New System.Windows.Forms.Label()
        Me.LossRunCount5 = New System.Windows.Forms.Label()
        Me.LossRunCount4 = New System.Windows.Forms.Label()
        Me.LossRunCount3 = New System.Windows.Forms.Label()
        Me.LossRunCount2 = New System.Windows.Forms.Label()
        Me.LossRunCount1 = New System.Windows.Forms.Label()
        Me.GainRunCount20 = New System.Windows.Forms.Label()
        Me.GainRunCount19 = New System.Windows.Forms.Label()
        Me.GainRunCount18 = New System.Windows.Forms.Label()
        Me.GainRunCount17 = New System.Windows.Forms.Label()
        Me.GainRunCount16 = New System.Windows.Forms.Label()
        Me.GainRunCount15 = New System.Windows.Forms.Label()
        Me.GainRunCount14 = New System.Windows.Forms.Label()
        Me.GainRunCount13 = New System.Windows.Forms.Label()
        Me.GainRunCount12 = New System.Windows.Forms.Label()
        Me.GainRunCount11 = New System.Windows.Forms.Label()
        Me.GainRunCount10 = New System.Windows.Forms.Label()
        Me.GainRunCount9 = New System.Windows.Forms.Label()
        Me.GainRunCount8 = New System.Windows.Forms.Label()
        Me.GainRunCount7 = New System.Windows.Forms.Label()
        Me.GainRunCount6 = New System.Windows.Forms.Label()
        Me.GainRunCount5 = New System.Windows.Forms.Label()
        Me.GainRunCount4 = New System.Windows.Forms.Label()
        Me.GainRunCount3 = New System.Windows.Forms.Label()
        Me.GainRunCount2 = New System.Windows.Forms.Label()
        Me.GainRunCount1 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PCTotalLoss20 = New System.Windows.Forms.Label()
        Me.PCTotalLoss19 = New System.Windows.Forms.Label()
        Me.PCTotalLoss18 = New System.Windows.Forms.Label()
        Me.PCTotalLoss17 = New System.Windows.Forms.Label()
        Me.PCTotalLoss16 = New System.Windows.Forms.Label()
        Me.PCTotalLoss15 = New System.Windows.Forms.Label()
        Me.PCTotalLoss14 = New System.Windows.Forms.Label()
        Me.PCTotalLoss13 = New System.Windows.Forms.Label()
        Me.PCTotalLoss12 = New System.Windows.Forms.Label()
        Me.PCTotalLoss11 = New System.Windows.Forms.Label()
        Me.PCTotalLoss10 = New System.Windows.Forms.Label()
        Me.PCTotalLoss9 = New System.Windows.Forms.Label()
        Me.PCTotalLoss8 = New System.Windows.Forms.Label()
        Me.PCTotalLoss7 = New System.Windows.Forms.Label()
        Me.PCTotalLoss6 = New System.Windows.Forms.Label()
        Me.PCTotalLoss5 = New System.Windows.Forms.Label()
        Me.PCTotalLoss4 = New System.Windows.Forms.Label()
        Me.PCTotalLoss3 = New System.Windows.Forms.Label()
        Me.PCTotalLoss2 = New System.Windows.Forms.Label()
        Me.PCTotalLoss1 = New System.Windows.Forms.Label()
        Me.LabelLoss20 = New System.Windows.Forms.Label()
        Me.LabelLoss19 = New System.Windows.Forms.Label()
        Me.LabelLoss18 = New System.Windows.Forms.Label()
        Me.LabelLoss17 = New System.Windows.Forms.Label()
        Me.LabelLoss16 = New System.Windows.Forms.Label()
        Me.LabelLoss15 = New System.Windows.Forms.Label()
        Me.LabelLoss14 = New System.Windows.Forms.Label()
        Me.LabelLoss13 = New System.Windows.Forms.Label()
        Me.LabelLoss12 = New System.Windows.Forms.Label()
        Me.LabelLoss11 = New System.Windows.Forms.Label()
        Me.LabelLoss10 = New System.Windows.Forms.Label()
        Me.LabelLoss9 = New System.Windows.Forms.Label()
        Me.LabelLoss8 = New System.Windows.Forms.Label()
        Me.LabelLoss7 = New System.Windows.Forms.Label()
        Me.LabelLoss6 = New System.Windows.Forms.Label()
        Me.LabelLoss5 = New System.Windows.Forms.Label()
        Me.LabelLoss4 = New System.Windows.Forms.Label()
        Me.LabelLoss3 = New System.Windows.Forms.Label()
        Me.LabelLoss2 = New System.Windows.Forms.Label()
        Me.LabelLoss1 = New System.Windows.Forms.Label()
        Me.PCTotalGain20 = New System.Windows.Forms.Label()
        Me.PCTotalGain19 = New System.Windows.Forms.Label()
        Me.PCTotalGain18 = New System.Windows.Forms.Label()
        Me.PCTotalGain17 = New System.Windows.Forms.Label()
        Me.PCTotalGain16 = New System.Windows.Forms.Label()
        Me.PCTotalGain15 = New System.Windows.Forms.Label()
        Me.PCTotalGain14 = New System.Windows.Forms.Label()
        Me.PCTotalGain13 = New System.Windows.Forms.Label()
        Me.PCTotalGain12 = New System.Windows.Forms.Label()
        Me.PCTotalGain11 = New System.Windows.Forms.Label()
        Me.PCTotalGain10 = New System.Windows.Forms.Label()
        Me.PCTotalGain9 = New System.Windows.Forms.Label()
        Me.PCTotalGain8 = New System.Windows.Forms.Label()
        Me.PCTotalGain7 = New System.Windows.Forms.Label()
        Me.PCTotalGain6 = New System.Windows.Forms.Label()
        Me.PCTotalGain5 = New System.Windows.Forms.Label()
        Me.PCTotalGain4 = New System.Windows.Forms.Label()
        Me.PCTotalGain3 = New System.Windows.Forms.Label()
        Me.PCTotalGain2 = New System.Windows.Forms.Label()
        Me.PCTotalGain1 = New System.Windows.Forms.Label()
        Me.LabelGain20 = New System.Windows.Forms.Label()
        Me.LabelGain19 = New System.Windows.Forms.Label()
        Me.LabelGain18 = New System.Windows.Forms.Label()
        Me.LabelGain17 = New System.Windows.Forms.Label()
        Me.LabelGain16 = New System.Windows.Forms.Label()
        Me.LabelGain15 = New System.Windows.Forms.Label()
        Me.LabelGain14 = New System.Windows.Forms.Label()
        Me.LabelGain13 = New System.Windows.Forms.Label()
        Me.LabelGain12 = New System.Windows.Forms.Label()
        Me.LabelGain11 = New System.Windows.Forms.Label()
        Me.LabelGain10 = New System.Windows.Forms.Label()
        Me.LabelGain9 = New System.Windows.Forms.Label()
        Me.LabelGain8 = New System.Windows.Forms.Label()
        Me.LabelGain7 = New System.Windows.Forms.Label()
        Me.LabelGain6 = New System.Windows.Forms.Label()
        Me.LabelGain5 = New System.Windows.Forms.Label()
        Me.LabelGain4 = New System.Windows.Forms.Label()
        Me.LabelGain3 = New System.Windows.Forms.Label()
        Me.LabelGain2 = New System.Windows.Forms.Label()
        Me.LabelGain1 = New System.Windows.Forms.Label()
        Me.RunLabel20 = New System.Windows.Forms.Label()
        Me.RunLabel19 = New System.Windows.Forms.Label()
        Me.RunLabel18 = New System.Windows.Forms.Label()
        Me.RunLabel17 = New System.Windows.Forms.Label()
        Me.RunLabel16 = New System.Windows.Forms.Label()
        Me.RunLabel15 = New System.Windows.Forms.Label()
        Me.RunLabel14 = New System.Windows.Forms.Label()
        Me.RunLabel13 = New System.Windows.Forms.Label()
        Me.RunLabel12 = New System.Windows.Forms.Label()
        Me.RunLabel11 = New System.Windows.Forms.Label()
        Me.RunLabel10 = New System.Windows.Forms.Label()
        Me.RunLabel9 = New System.Windows.Forms.Label()
        Me.RunLabel8 = New System.Windows.Forms.Label()
        Me.RunLabel7 = New System.Windows.Forms.Label()
        Me.RunLabel6 = New System.Windows.Forms.Label()
        Me.RunLabel5 = New System.Windows.Forms.Label()
        Me.RunLabel4 = New System.Windows.Forms.Label()
        Me.RunLabel3 = New System.Windows.Forms.Label()
        Me.RunLabel2 = New System.Windows.Forms.Label()
        Me.RunLabel1 = New System.Windows.Forms.Label()
        Me.PanelGainLossRuns = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.SessionsPanel = New System.Windows.Forms.Panel()
        Me.SessionMaxGRunCntUpDown = New System.Windows.Forms.NumericUpDown()
        Me.SessionMaxLRunCntUpDown = New System.Windows.Forms.NumericUpDown()
        Me.SessionPGNumUpDown = New System.Windows.Forms.NumericUpDown()
        Me.SessionLLNumUpDown = New System.Windows.Forms.NumericUpDown()
        Me.HelpTipSessions = New System.Windows.Forms.Label()
        Me.SessionQuestion = New System.Windows.Forms.Button()
        Me.HandsPerSessionUpDown = New System.Windows.Forms.NumericUpDown()
        Me.HelpTipGraphOptions = New System.Windows.Forms.Label()
        Me.SessionGraphPanel = New System.Windows.Forms.Panel()
        Me.SessionBalancesChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.GraphUIPanel = New System.Windows.Forms.Panel()
        Me.HelpTipExport = New System.Windows.Forms.Label()
        Me.ExportQuestion = New System.Windows.Forms.Button()
        Me.GraphOptionsQuestion = New System.Windows.Forms.Button()
        Me.InfoLab77 = New System.Windows.Forms.Label()
        Me.InfoLab71 = New System.Windows.Forms.Label()
        Me.InfoLab72 = New System.Windows.Forms.Label()
        Me.InfoLab73 = New System.Windows.Forms.Label()
        Me.InfoLab74 = New System.Windows.Forms.Label()
        Me.InfoLab75 = New System.Windows.Forms.Label()
        Me.InfoLab76 = New System.Windows.Forms.Label()
        Me.InfoLab78 = New System.Windows.Forms.Label()
        Me.InfoLab79 = New System.Windows.Forms.Label()
        Me.InfoLab80 = New System.Windows.Forms.Label()
        Me.InfoLab91 = New System.Windows.Forms.Label()
        Me.InfoLab95 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label99 = New System.Windows.Forms.Label()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.ExportResultsHelpPanel.SuspendLayout()
        Me.BetStrategyHelpPanel.SuspendLayout()
        Me.SessionsHelpPanel.SuspendLayout()
        Me.ModeHelpPanel.SuspendLayout()
        Me.GraphOptionsHelpPanel.SuspendLayout()
        Me.DelayHelpPanel.SuspendLayout()
        Me.HelpOnStartPanel.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.PanelStrategyAnalysis.SuspendLayout()
        Me.PanelHeaderGainLossRuns.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.PanelGainLossRuns.SuspendLayout()
        Me.SessionsPanel.SuspendLayout()
        CType(Me.SessionMaxGRunCntUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SessionMaxLRunCntUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SessionPGNumUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SessionLLNumUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HandsPerSessionUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SessionGraphPanel.SuspendLayout()
        CType(Me.SessionBalancesChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GraphUIPanel.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 5
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ToolTip1.InitialDelay = 2
        Me.ToolTip1.ReshowDelay = 1
        Me.ToolTip1.UseAnimation = False
        Me.ToolTip1.UseFading = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Violet
        Me.Button6.Enabled = False
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button6.Location = New System.Drawing.Point(141, 235)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(74, 30)
        Me.Button6.TabIndex = 319
        Me.Button6.TabStop = False
        Me.Button6.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.Button6, "Clear Results")
        Me.Button6.UseCompatibleTextRendering = True
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button9.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button9.Enabled = False
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button9.Location = New System.Drawing.Point(2, 235)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(74, 30)
        Me.Button9.TabIndex = 346
        Me.Button9.TabStop = False
        Me.Button9.Text = "Stop"
        Me.ToolTip1.SetToolTip(Me.Button9, " Stop Simulation (ESC)")
        Me.Button9.UseCompatibleTextRendering = True
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGreen
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(281, 235)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(74, 30)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "Start"
        Me.ToolTip1.SetToolTip(Me.Button1, "Run Simulation (ENTER)")
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Lavender
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Enabled = False
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(3, 118)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(104, 17)
        Me.Label6.TabIndex = 349
        Me.Label6.Text = "PRACTICE SPEED"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label6, "Adjust speed of Practice simulation")
        Me.Label6.UseCompatibleTextRendering = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton2.Location = New System.Drawing.Point(3, 63)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(66, 18)
        Me.RadioButton2.TabIndex = 352
        Me.RadioButton2.Text = "Practice"
        Me.ToolTip1.SetToolTip(Me.RadioButton2, "Show cards, bets, results and statistics" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for Dealt Hands and Sessions ")
        Me.RadioButton2.UseCompatibleTextRendering = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton1.Location = New System.Drawing.Point(3, 42)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(45, 18)
        Me.RadioButton1.TabIndex = 351
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Test"
        Me.ToolTip1.SetToolTip(Me.RadioButton1, "Show graphs, results and statistics" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for Dealt Hands and Sessions ")
        Me.RadioButton1.UseCompatibleTextRendering = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Lavender
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(3, 93)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(85, 17)
        Me.Label10.TabIndex = 348
        Me.Label10.Text = "TOTAL HANDS"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label10, "Enter Total number of Dealt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hands to run in the simulation")
        Me.Label10.UseCompatibleTextRendering = True
        '
        'ExportDataButton
        '
        Me.ExportDataButton.BackColor = System.Drawing.Color.Pink
        Me.ExportDataButton.Enabled = False
        Me.ExportDataButton.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.ExportDataButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExportDataButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ExportDataButton.Location = New System.Drawing.Point(368, 2)
        Me.ExportDataButton.Name = "ExportDataButton"
        Me.ExportDataButton.Size = New System.Drawing.Size(126, 30)
        Me.ExportDataButton.TabIndex = 3035
        Me.ExportDataButton.TabStop = False
        Me.ExportDataButton.Text = "Export Results"
        Me.ToolTip1.SetToolTip(Me.ExportDataButton, "Export Results data for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dealt Hands and Sessions")
        Me.ExportDataButton.UseVisualStyleBackColor = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Lavender
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(15, 32)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(103, 17)
        Me.Label61.TabIndex = 3365
        Me.Label61.Text = "MAXIMUM HANDS"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label61, "Enter Maximum number of Dealt Hands per Session." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If reached, a new" & _
                " Session is started, cards are shuffled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and Start Bet is wagered on next hand.")
        Me.Label61.UseCompatibleTextRendering = True
        '
        'HandBalancesGraphButton
        '
        Me.HandBalancesGraphButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.HandBalancesGraphButton.Enabled = False
        Me.HandBalancesGraphButton.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.HandBalancesGraphButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandBalancesGraphButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HandBalancesGraphButton.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandBalancesGraphButton.Location = New System.Drawing.Point(7, 82)
        Me.HandBalancesGraphButton.Name = "HandBalancesGraphButton"
        Me.HandBalancesGraphButton.Size = New System.Drawing.Size(250, 30)
        Me.HandBalancesGraphButton.TabIndex = 3038
        Me.HandBalancesGraphButton.TabStop = False
        Me.HandBalancesGraphButton.Text = "Graph - Balance / Dealt Hand"
        Me.HandBalancesGraphButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.HandBalancesGraphButton, "Show Graph of Balance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vs. Dealt Hand Number")
        Me.HandBalancesGraphButton.UseVisualStyleBackColor = False
        '
        'SessionBalancesGraphButton
        '
        Me.SessionBalancesGraphButton.BackColor = System.Drawing.Color.MistyRose
        Me.SessionBalancesGraphButton.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.SessionBalancesGraphButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SessionBalancesGraphButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SessionBalancesGraphButton.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionBalancesGraphButton.Location = New System.Drawing.Point(257, 82)
        Me.SessionBalancesGraphButton.Name = "SessionBalancesGraphButton"
        Me.SessionBalancesGraphButton.Size = New System.Drawing.Size(248, 25)
        Me.SessionBalancesGraphButton.TabIndex = 3040
        Me.SessionBalancesGraphButton.TabStop = False
        Me.SessionBalancesGraphButton.Text = "Graph - Balance / Session"
        Me.SessionBalancesGraphButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.SessionBalancesGraphButton, "Show Graph of Session" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Balance Vs. Session Number")
        Me.SessionBalancesGraphButton.UseVisualStyleBackColor = False
        '
        'GraphAfterRun
        '
        Me.GraphAfterRun.AutoSize = True
        Me.GraphAfterRun.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.GraphAfterRun.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GraphAfterRun.Location = New System.Drawing.Point(11, 9)
        Me.GraphAfterRun.Name = "GraphAfterRun"
        Me.GraphAfterRun.Size = New System.Drawing.Size(156, 18)
        Me.GraphAfterRun.TabIndex = 3370
        Me.GraphAfterRun.Text = "Plot After All Hands Run"
        Me.ToolTip1.SetToolTip(Me.GraphAfterRun, "Check to plot graphs after all hands are run." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( Provides faster simulation for" & _
                " long runs )")
        Me.GraphAfterRun.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Lavender
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(2, 140)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(84, 17)
        Me.Label35.TabIndex = 3362
        Me.Label35.Text = "STOP POINTS:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label35, "Check one or more points at" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "which to Pause the simulation")
        Me.Label35.UseCompatibleTextRendering = True
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Lavender
        Me.Label86.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(3, 77)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4)
        Me.Label86.Name = "Label86"
        Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label86.Size = New System.Drawing.Size(135, 17)
        Me.Label86.TabIndex = 3368
        Me.Label86.Text = "SESSION PROFIT GOAL"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label86, "Enter a target increase of Balance for each Session." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If reached, a new S" & _
                "ession is started, cards are shuffled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and Start Bet is wagered" & _
                " on next hand.")
        Me.Label86.UseCompatibleTextRendering = True
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Lavender
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(10, 123)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(121, 17)
        Me.Label95.TabIndex = 3369
        Me.Label95.Text = "SESSION LOSS LIMIT"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label95, "Enter a tolerable decrease of Balance for each Session." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If reached, a ne" & _
                "w Session is started, cards are shuffled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and Start Bet is wage" & _
                "red on next hand.")
        Me.Label95.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Lavender
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 186)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(50, 17)
        Me.Label13.TabIndex = 3373
        Me.Label13.Text = "LOSSES"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label13, "Enter number of consecutive Dealt Hand Losses" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that, when reached, will End S" & _
                "ession." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Not counting hands with Net Result = 0)")
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Lavender
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(88, 186)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(40, 17)
        Me.Label24.TabIndex = 3374
        Me.Label24.Text = "GAINS"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label24, "Enter number of consecutive Dealt Hand Gains" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that, when reached, will End Se" & _
                "ssion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Not counting hands with Net Result = 0)")
        Me.Label24.UseCompatibleTextRendering = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton3.Location = New System.Drawing.Point(3, 21)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(134, 18)
        Me.RadioButton3.TabIndex = 357
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Calculated on Result"
        Me.ToolTip1.SetToolTip(Me.RadioButton3, "Calculated Bets based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Net Result")
        Me.RadioButton3.UseCompatibleTextRendering = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton4.Location = New System.Drawing.Point(3, 42)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(139, 18)
        Me.RadioButton4.TabIndex = 358
        Me.RadioButton4.Text = "Preset for Short Runs"
        Me.ToolTip1.SetToolTip(Me.RadioButton4, "Preset Bets during Short Runs")
        Me.RadioButton4.UseCompatibleTextRendering = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton5.Location = New System.Drawing.Point(145, 21)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(143, 18)
        Me.RadioButton5.TabIndex = 3356
        Me.RadioButton5.Text = "Calculated on Balance"
        Me.ToolTip1.SetToolTip(Me.RadioButton5, "Calculated Bets based " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Session Balance")
        Me.RadioButton5.UseCompatibleTextRendering = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'BalanceDevStratRadioButton
        '
        Me.BalanceDevStratRadioButton.AutoSize = True
        Me.BalanceDevStratRadioButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BalanceDevStratRadioButton.Location = New System.Drawing.Point(145, 42)
        Me.BalanceDevStratRadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.BalanceDevStratRadioButton.Name = "BalanceDevStratRadioButton"
        Me.BalanceDevStratRadioButton.Size = New System.Drawing.Size(120, 18)
        Me.BalanceDevStratRadioButton.TabIndex = 3368
        Me.BalanceDevStratRadioButton.Text = "Preset on Balance"
        Me.ToolTip1.SetToolTip(Me.BalanceDevStratRadioButton, "Preset Bets based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Session Balance")
        Me.BalanceDevStratRadioButton.UseCompatibleTextRendering = True
        Me.BalanceDevStratRadioButton.UseVisualStyleBackColor = True
        '
        'GainLossRunStratRadioButton
        '
        Me.GainLossRunStratRadioButton.AutoSize = True
        Me.GainLossRunStratRadioButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GainLossRunStratRadioButton.Location = New System.Drawing.Point(3, 63)
        Me.GainLossRunStratRadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.GainLossRunStratRadioButton.Name = "GainLossRunStratRadioButton"
        Me.GainLossRunStratRadioButton.Size = New System.Drawing.Size(141, 18)
        Me.GainLossRunStratRadioButton.TabIndex = 3369
        Me.GainLossRunStratRadioButton.Text = "Flat Bets During Runs"
        Me.ToolTip1.SetToolTip(Me.GainLossRunStratRadioButton, "Preset Flat Bets during " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Loss and Gain Runs")
        Me.GainLossRunStratRadioButton.UseCompatibleTextRendering = True
        Me.GainLossRunStratRadioButton.UseVisualStyleBackColor = True
        '
        'LongRunPreSetBetStrategy
        '
        Me.LongRunPreSetBetStrategy.AutoSize = True
        Me.LongRunPreSetBetStrategy.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LongRunPreSetBetStrategy.Location = New System.Drawing.Point(145, 63)
        Me.LongRunPreSetBetStrategy.Margin = New System.Windows.Forms.Padding(2)
        Me.LongRunPreSetBetStrategy.Name = "LongRunPreSetBetStrategy"
        Me.LongRunPreSetBetStrategy.Size = New System.Drawing.Size(137, 18)
        Me.LongRunPreSetBetStrategy.TabIndex = 3370
        Me.LongRunPreSetBetStrategy.Text = "Preset for Long Runs"
        Me.ToolTip1.SetToolTip(Me.LongRunPreSetBetStrategy, "Preset Bets during Long Runs")
        Me.LongRunPreSetBetStrategy.UseCompatibleTextRendering = True
        Me.LongRunPreSetBetStrategy.UseVisualStyleBackColor = True
        '
        'SessionEndStopCheckBox
        '
        Me.SessionEndStopCheckBox.AutoSize = True
        Me.SessionEndStopCheckBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.SessionEndStopCheckBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SessionEndStopCheckBox.Location = New System.Drawing.Point(16, 197)
        Me.SessionEndStopCheckBox.Name = "SessionEndStopCheckBox"
        Me.SessionEndStopCheckBox.Size = New System.Drawing.Size(108, 18)
        Me.SessionEndStopCheckBox.TabIndex = 3363
        Me.SessionEndStopCheckBox.Text = "End of Session"
        Me.SessionEndStopCheckBox.UseVisualStyleBackColor = True
        '
        'StopAfterDealtHandCheckbox
        '
        Me.StopAfterDealtHandCheckbox.AutoSize = True
        Me.StopAfterDealtHandCheckbox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.StopAfterDealtHandCheckbox.Enabled = False
        Me.StopAfterDealtHandCheckbox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.StopAfterDealtHandCheckbox.Location = New System.Drawing.Point(105, 141)
        Me.StopAfterDealtHandCheckbox.Name = "StopAfterDealtHandCheckbox"
        Me.StopAfterDealtHandCheckbox.Size = New System.Drawing.Size(142, 18)
        Me.StopAfterDealtHandCheckbox.TabIndex = 3367
        Me.StopAfterDealtHandCheckbox.Text = "After Each Dealt Hand"
        Me.StopAfterDealtHandCheckbox.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(250, 38)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(222, 17)
        Me.Label25.TabIndex = 359
        Me.Label25.Text = "MINIMUM OR MAXIMUM BET WAGERED"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip3.SetToolTip(Me.Label25, "Message appears when either Minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Maximum Bet was wagered on last" & _
                " hand")
        Me.Label25.UseCompatibleTextRendering = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub

End Class
