Partial Module Module2_Simulation_Code

    ''' <summary>
    ''' Module fields are shared by the whole program and start at zero. They keep their values from
    ''' one simulation run to the next until something assigns them again.
    ''' </summary>
    Public PresetPositionLR As Integer

    Public CaseSelectValue As Integer
    Public GoBackToPosition As Integer

    ''' <summary>
    ''' Loss levels 101 to 113 pair with gain levels 201 to 213 by their last two digits. Adding a
    ''' bet level means declaring a new field in both lists.
    ''' </summary>
    Public BetLevel101LossRunCount As Integer 'used to keep track of repeat losses
    Public BetLevel102LossRunCount As Integer 'used to keep track of repeat losses
    Public BetLevel103LossRunCount As Integer 'used to keep track of repeat losses
    Public BetLevel104LossRunCount As Integer 'used to keep track of repeat losses
    Public BetLevel105LossRunCount As Integer 'used to keep track of repeat losses
    Public BetLevel106LossRunCount As Integer 'used to keep track of repeat losses
    Public BetLevel107LossRunCount As Integer 'used to keep track of repeat losses
    Public BetLevel108LossRunCount As Integer 'used to keep track of repeat losses
    Public BetLevel109LossRunCount As Integer 'used to keep track of repeat losses
    Public BetLevel110LossRunCount As Integer 'used to keep track of repeat losses
    Public BetLevel111LossRunCount As Integer 'used to keep track of repeat losses
    Public BetLevel112LossRunCount As Integer 'used to keep track of repeat losses
    Public BetLevel113LossRunCount As Integer 'used to keep track of repeat losses

    ''' <summary>
    ''' These start at zero, and each one covers a single bet level.
    ''' </summary>
    Public BetLevel201GainRunCount As Integer 'used to keep track of repeat gains
    Public BetLevel202GainRunCount As Integer 'used to keep track of repeat gains
    Public BetLevel203GainRunCount As Integer 'used to keep track of repeat gains
    Public BetLevel204GainRunCount As Integer 'used to keep track of repeat gains
    Public BetLevel205GainRunCount As Integer 'used to keep track of repeat gains
    Public BetLevel206GainRunCount As Integer 'used to keep track of repeat gains
    Public BetLevel207GainRunCount As Integer 'used to keep track of repeat gains
    Public BetLevel208GainRunCount As Integer 'used to keep track of repeat gains
    Public BetLevel209GainRunCount As Integer 'used to keep track of repeat gains
    Public BetLevel210GainRunCount As Integer 'used to keep track of repeat gains
    Public BetLevel211GainRunCount As Integer 'used to keep track of repeat gains
    Public BetLevel212GainRunCount As Integer 'used to keep track of repeat gains
    Public BetLevel213GainRunCount As Integer 'used to keep track of repeat gains

    ''' <summary>
    ''' Bet strategy selection and the preset bet strategy page settings.
    ''' </summary>
    Public BetStrategyToUse As String
    Public BetStrategyUsing As String
    Public PrimaryProgression As String
    Public AfterWinLoss As String
    Public PreSetStrategyBank As Double

    ''' <summary>
    ''' Money amounts of the simulation and the current bet level.
    ''' </summary>
    Public BALANCE As Double
    Public BETHAND1 As Double
    Public BETINITL As Double
    Public MINBET As Double
    Public WLAmountNet As Double
    Public Progress As Double
    Public NextBetOnProgress As Double
    Public CurrentBetLevel As Integer

    ''' <summary>
    ''' Money management sequence: the next bet comes from Progress with these factors, then is
    ''' capped by the loss limit and the goal.
    ''' </summary>
    Public GainMult As Double
    Public GainAddSubtFactor As Double
    Public GainBetIncrement As Double
    Public DeficitMult As Double
    Public DeficitAddSubtFactor As Double
    Public DeficitBetIncrement As Double

    Public INCRGOAL As Double
    Public LOSSLIMITINCR As Double
    Public BETHANDtoLossLimit As Double
    Public BETHANDtoProfitGoal As Double

End Module
