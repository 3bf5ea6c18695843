' Picks the next hand's bet in a betting simulation from values set on Form18, Form20 and Form21,
' and writes it into shared module state (BETHAND1, NextBetOnProgress, CurrentBetLevel,
' PresetPositionLR and the per-level run counters). Two selector routines move play to a numbered
' loss-run or gain-run level, and two more return to a numbered slot in the win or loss
' progression tables. Callers must set CaseSelectValue or GoBackToPosition before calling them.
' NextBetCalcForSessionBalanceProgress derives a bet from Progress, then applies a minimum bet,
' optional loss-limit and profit-goal caps, and optional whole-number rounding, in that order.
Partial Module Module2_Simulation_Code

#Region "Bet Progression Programized Pause Code"

    ''' <summary>
    ''' Maps CaseSelectValue 13 down to 1 onto loss-run levels 101 up to 113 (level = 114 - value).
    ''' It loads that level's bet from Form20.BetAtLossLevelA–M into BETHAND1 and restarts that
    ''' level's loss-run counter. For example, 10 selects level 104 with BetAtLossLevelD. A value
    ''' outside 1–13 matches no case and leaves the level, bet and counters untouched.
    ''' </summary>
    Sub CaseSelectGoToLossRunBetLevel()
        Select Case CaseSelectValue
            Case 13
                CurrentBetLevel = 101
                BETHAND1 = Form20.BetAtLossLevelA.Value
                ' Only the counter of the level being entered is zeroed; the other twelve loss-run
                ' counters keep their values.
                BetLevel101LossRunCount = 0
            Case 12
                CurrentBetLevel = 102
                BETHAND1 = Form20.BetAtLossLevelB.Value
                BetLevel102LossRunCount = 0
            Case 11
                CurrentBetLevel = 103
                BETHAND1 = Form20.BetAtLossLevelC.Value
                BetLevel103LossRunCount = 0
            Case 10
                CurrentBetLevel = 104
                BETHAND1 = Form20.BetAtLossLevelD.Value
                BetLevel104LossRunCount = 0
            Case 9
                CurrentBetLevel = 105
                BETHAND1 = Form20.BetAtLossLevelE.Value
                BetLevel105LossRunCount = 0
            Case 8
                CurrentBetLevel = 106
                BETHAND1 = Form20.BetAtLossLevelF.Value
                BetLevel106LossRunCount = 0
            Case 7
                CurrentBetLevel = 107
                BETHAND1 = Form20.BetAtLossLevelG.Value
                BetLevel107LossRunCount = 0
            Case 6
                CurrentBetLevel = 108
                BETHAND1 = Form20.BetAtLossLevelH.Value
                BetLevel108LossRunCount = 0
            Case 5
                CurrentBetLevel = 109
                BETHAND1 = Form20.BetAtLossLevelI.Value
                BetLevel109LossRunCount = 0
            Case 4
                CurrentBetLevel = 110
                BETHAND1 = Form20.BetAtLossLevelJ.Value
                BetLevel110LossRunCount = 0
            Case 3
                CurrentBetLevel = 111
                BETHAND1 = Form20.BetAtLossLevelK.Value
                BetLevel111LossRunCount = 0
            Case 2
                CurrentBetLevel = 112
                BETHAND1 = Form20.BetAtLossLevelL.Value
                BetLevel112LossRunCount = 0
            Case 1
                CurrentBetLevel = 113
                BETHAND1 = Form20.BetAtLossLevelM.Value
                BetLevel113LossRunCount = 0
        End Select

    End Sub

    ''' <summary>
    ''' Same mapping for gain runs: CaseSelectValue 13 down to 1 becomes level 201 up to 213 (level
    ''' = 214 - value), with the bet read from Form20.BetAtGainLevelA–M. For example, 3 selects
    ''' level 211 with BetAtGainLevelK. Out-of-range values change nothing.
    ''' </summary>
    Sub CaseSelectGoToGainRunBetLevel()
        Select Case CaseSelectValue
            Case 13
                CurrentBetLevel = 201
                BETHAND1 = Form20.BetAtGainLevelA.Value
                ' As in the loss version, only the entered level's gain-run counter is reset.
                BetLevel201GainRunCount = 0
            Case 12
                CurrentBetLevel = 202
                BETHAND1 = Form20.BetAtGainLevelB.Value
                BetLevel202GainRunCount = 0
            Case 11
                CurrentBetLevel = 203
                BETHAND1 = Form20.BetAtGainLevelC.Value
                BetLevel203GainRunCount = 0
            Case 10
                CurrentBetLevel = 204
                BETHAND1 = Form20.BetAtGainLevelD.Value
                BetLevel204GainRunCount = 0
            Case 9
                CurrentBetLevel = 205
                BETHAND1 = Form20.BetAtGainLevelE.Value
                BetLevel205GainRunCount = 0
            Case 8
                CurrentBetLevel = 206
                BETHAND1 = Form20.BetAtGainLevelF.Value
                BetLevel206GainRunCount = 0
            Case 7
                CurrentBetLevel = 207
                BETHAND1 = Form20.BetAtGainLevelG.Value
                BetLevel207GainRunCount = 0
            Case 6
                CurrentBetLevel = 208
                BETHAND1 = Form20.BetAtGainLevelH.Value
                BetLevel208GainRunCount = 0
            Case 5
                CurrentBetLevel = 209
                BETHAND1 = Form20.BetAtGainLevelI.Value
                BetLevel209GainRunCount = 0
            Case 4
                CurrentBetLevel = 210
                BETHAND1 = Form20.BetAtGainLevelJ.Value
                BetLevel210GainRunCount = 0
            Case 3
                CurrentBetLevel = 211
                BETHAND1 = Form20.BetAtGainLevelK.Value
                BetLevel211GainRunCount = 0
            Case 2
                CurrentBetLevel = 212
                BETHAND1 = Form20.BetAtGainLevelL.Value
                BetLevel212GainRunCount = 0
            Case 1
                CurrentBetLevel = 213
                BETHAND1 = Form20.BetAtGainLevelM.Value
                BetLevel213GainRunCount = 0
        End Select
    End Sub

#End Region '-----Bet Progression Programmed Pause Code-----

#Region "Money Management Bet Progression Sequence Rule"

    ''' <summary>
    ''' Calculate next bet based on bet progression sequences
    ''' </summary>
    Sub NextBetCalcForSessionBalanceProgress()
        'Calculate next bet based on profit/loss progression

        If WLAmountNet = 0 Then
            ' With no net win/loss amount, the bet already in BETHAND1 is carried over, and none
            ' of the minimum, cap or rounding rules below are applied.
            NextBetOnProgress = BETHAND1
        ElseIf Progress = 0 Then
            ' A Progress of exactly zero restarts at the initial bet BETINITL, also skipping every
            ' later rule.
            NextBetOnProgress = BETINITL
        Else
            If Progress > 0 Then
                ' Above zero the bet scales with the gain. For example, Progress 10, GainMult 0.5,
                ' GainAddSubtFactor 1 and GainBetIncrement 2 give 0.5*10 + 1*2 = 7. Math.Round to
                ' two places uses the default round-half-to-even.
                NextBetOnProgress = Math.Round(GainMult * Math.Abs(Progress) + (GainAddSubtFactor * GainBetIncrement), 2)
            ElseIf Progress < 0 Then
                ' Below zero the absolute deficit is used. Progress -20 with DeficitMult 0.25,
                ' DeficitAddSubtFactor -1 and DeficitBetIncrement 1 gives 5 - 1 = 4, so a negative
                ' factor turns the add-on into a subtraction.
                NextBetOnProgress = Math.Round(DeficitMult * Math.Abs(Progress) + (DeficitAddSubtFactor * DeficitBetIncrement), 2)
            End If

            ' Only a bet strictly above MINBET goes on to the limit/goal caps and the rounding
            ' options; the two branches below return early.
            If NextBetOnProgress > MINBET Then
                'Money Management Rule - Total Win Amount
            ElseIf NextBetOnProgress = MINBET Then
                ' A bet exactly at the minimum is kept and returned before the caps and rounding.
                Exit Sub
            ElseIf NextBetOnProgress < MINBET Then
                ' A bet under the minimum becomes MINBET when RadioButton1 is checked, otherwise
                ' BETINITL, and the method returns without capping or rounding that value.
                If Form18.RadioButton1.Checked = True Then
                    NextBetOnProgress = MINBET
                Else
                    NextBetOnProgress = BETINITL
                End If
                Exit Sub
            End If

            'Money Management Rule - Total Win Amount = SBL - Starting Balance Amount
            If WLAmountNet < 0 Then
                ' CheckBox1 turns on the loss-limit cap and CheckBox2 the profit-goal cap; with
                ' neither checked the computed bet passes through unchanged.
                If Form18.CheckBox1.Checked = False And Form18.CheckBox2.Checked = False Then
                    'Money Management Rule - Do not both check Limit/Goal

                ElseIf Form18.CheckBox1.Checked = True And Form18.CheckBox2.Checked = False Then
                    'Money Management Rule - Loss Limit Amount
                    If Progress - NextBetOnProgress < (0 - LOSSLIMITINCR) Then
                        ' Shrinks the bet so a loss lands exactly on the limit. With Progress -30,
                        ' LOSSLIMITINCR 50 and a bet of 25, a loss would reach -55, so the bet
                        ' becomes -30 + 50 = 20.
                        NextBetOnProgress = Progress + LOSSLIMITINCR
                    End If
                ElseIf Form18.CheckBox1.Checked = False And Form18.CheckBox2.Checked = True Then
                    'Money Management Rule - Profit Goal Amount 
                    If Progress + NextBetOnProgress > INCRGOAL Then '---The increment goal has been exceeded
                        ' Shrinks the bet so a win lands exactly on the goal. With Progress 40,
                        ' INCRGOAL 50 and a bet of 15, a win would reach 55, so the bet becomes
                        ' 10.
                        NextBetOnProgress = INCRGOAL - Progress
                    End If
                ElseIf Form18.CheckBox1.Checked = True And Form18.CheckBox2.Checked = True Then
                    ' With both caps on, the room to each boundary is measured and the nearer one
                    ' caps the bet; a tie uses the loss-limit distance, which is then the same
                    ' amount.
                    BETHANDtoLossLimit = (Progress + LOSSLIMITINCR)
                    BETHANDtoProfitGoal = (INCRGOAL - Progress)
                    If BETHANDtoLossLimit <= BETHANDtoProfitGoal Then
                        If BETHANDtoLossLimit < NextBetOnProgress Then
                            NextBetOnProgress = BETHANDtoLossLimit
                        End If
                    Else 'BETHANDtoProfitGoal < BETHANDtoLossLimit
                        ' For example, Progress 10, LOSSLIMITINCR 50 and INCRGOAL 25 give 60 to
                        ' the limit and 15 to the goal, so a bet of 20 is cut to 15.
                        If BETHANDtoProfitGoal < NextBetOnProgress Then
                            NextBetOnProgress = BETHANDtoProfitGoal
                        End If
                    End If
                End If
            Else 'WL Amount is positive
                ' This branch repeats the same four checkbox cases as the negative-balance branch,
                ' so the caps act identically whatever the sign of WLAmountNet.
                If Form18.CheckBox1.Checked = False And Form18.CheckBox2.Checked = False Then
                    'Money Management Rule - Do not both check Limit/Goal

                ElseIf Form18.CheckBox1.Checked = True And Form18.CheckBox2.Checked = False Then
                    'Money Management Rule - Loss Limit Amount
                    If Progress - NextBetOnProgress < (0 - LOSSLIMITINCR) Then
                        NextBetOnProgress = Progress + LOSSLIMITINCR
                    End If
                ElseIf Form18.CheckBox1.Checked = False And Form18.CheckBox2.Checked = True Then
                    'Money Management Rule - Profit Goal Amount 
                    If Progress + NextBetOnProgress > INCRGOAL Then '---The increment goal has been exceeded
                        NextBetOnProgress = INCRGOAL - Progress
                    End If
                ElseIf Form18.CheckBox1.Checked = True And Form18.CheckBox2.Checked = True Then
                    BETHANDtoLossLimit = (Progress + LOSSLIMITINCR)
                    BETHANDtoProfitGoal = (INCRGOAL - Progress)
                    If BETHANDtoLossLimit <= BETHANDtoProfitGoal Then
                        If BETHANDtoLossLimit < NextBetOnProgress Then
                            NextBetOnProgress = BETHANDtoLossLimit
                        End If
                    Else 'BETHANDtoProfitGoal < BETHANDtoLossLimit
                        If BETHANDtoProfitGoal < NextBetOnProgress Then
                            NextBetOnProgress = BETHANDtoProfitGoal
                        End If
                    End If
                End If

            End If

            'Money Management Rule - Keep bets whole number?
            If Form18.CheckBox3.Checked = True Then 'round bets up
                ' Rounding up: any fractional part lifts the bet to the next whole number, so 7.25
                ' becomes 8 while 7.00 stays 7. CheckBox3 wins when both rounding boxes are
                ' checked.
                If NextBetOnProgress - Math.Truncate(NextBetOnProgress) > 0 Then
                    NextBetOnProgress = Math.Truncate(NextBetOnProgress) + 1
                End If
                ' A bet at or below MINBET after rounding is set to MINBET. Capped bets are
                ' compared with the minimum again only here and in the round-down branch.
                If NextBetOnProgress <= MINBET Then
                    NextBetOnProgress = MINBET
                End If
            ElseIf Form18.CheckBox4.Checked = True Then 'If the checkbox3 is not checked and checkbox4 IS checked then round bets down
                ' Rounding down drops the fraction, so 7.75 becomes 7; Math.Truncate cuts toward
                ' zero.
                NextBetOnProgress = Math.Truncate(NextBetOnProgress)
                If NextBetOnProgress <= MINBET Then
                    NextBetOnProgress = MINBET
                End If
            End If
        End If

    End Sub
#End Region

#Region "Go Back To Bet Progression Level after Win or Loss Run"

    ''' <summary>
    ''' Restores a bet from the Form21 loss progression tables. GoBackToPosition 201–212 reads
    ''' LossProgAbet01–12 and 213–222 reads LossProgBbet01–10, and PresetPositionLR records the same
    ''' number. Values outside 201–222 change neither BETHAND1 nor PresetPositionLR. These positions
    ''' use the 2xx range, while CaseSelectGoToLossRunBetLevel numbers loss levels 1xx.
    ''' </summary>
    Sub LossRunLevelGoBackPosition()

        Select Case GoBackToPosition
            Case 201
                BETHAND1 = Form21.LossProgAbet01.Value
                PresetPositionLR = 201
            Case 202
                BETHAND1 = Form21.LossProgAbet02.Value
                PresetPositionLR = 202
            Case 203
                BETHAND1 = Form21.LossProgAbet03.Value
                PresetPositionLR = 203
            Case 204
                BETHAND1 = Form21.LossProgAbet04.Value
                PresetPositionLR = 204
            Case 205
                BETHAND1 = Form21.LossProgAbet05.Value
                PresetPositionLR = 205
            Case 206
                BETHAND1 = Form21.LossProgAbet06.Value
                PresetPositionLR = 206
            Case 207
                BETHAND1 = Form21.LossProgAbet07.Value
                PresetPositionLR = 207
            Case 208
                BETHAND1 = Form21.LossProgAbet08.Value
                PresetPositionLR = 208
            Case 209
                BETHAND1 = Form21.LossProgAbet09.Value
                PresetPositionLR = 209
            Case 210
                BETHAND1 = Form21.LossProgAbet10.Value
                PresetPositionLR = 210
            Case 211
                BETHAND1 = Form21.LossProgAbet11.Value
                PresetPositionLR = 211
            Case 212
                BETHAND1 = Form21.LossProgAbet12.Value
                PresetPositionLR = 212
                'Next Bet Sequence is "B"
            Case 213
                ' Table B continues the numbering: position minus 212 is the B slot, so 213 reads
                ' LossProgBbet01 and 215 reads LossProgBbet03.
                BETHAND1 = Form21.LossProgBbet01.Value
                PresetPositionLR = 213
            Case 214
                BETHAND1 = Form21.LossProgBbet02.Value
                PresetPositionLR = 214
            Case 215
                BETHAND1 = Form21.LossProgBbet03.Value
                PresetPositionLR = 215
            Case 216
                BETHAND1 = Form21.LossProgBbet04.Value
                PresetPositionLR = 216
            Case 217
                BETHAND1 = Form21.LossProgBbet05.Value
                PresetPositionLR = 217
            Case 218
                BETHAND1 = Form21.LossProgBbet06.Value
                PresetPositionLR = 218
            Case 219
                BETHAND1 = Form21.LossProgBbet07.Value
                PresetPositionLR = 219
            Case 220
                BETHAND1 = Form21.LossProgBbet08.Value
                PresetPositionLR = 220
            Case 221
                BETHAND1 = Form21.LossProgBbet09.Value
                PresetPositionLR = 221
            Case 222
                BETHAND1 = Form21.LossProgBbet10.Value
                PresetPositionLR = 222
        End Select

    End Sub

    ''' <summary>
    ''' Gain-side counterpart: GoBackToPosition 101–112 reads Form21.WinProgAbet01–12 and 113–122
    ''' reads WinProgBbet01–10, copying the position into PresetPositionLR. Any other value leaves
    ''' the bet and position untouched.
    ''' </summary>
    Sub GainRunLevelGoBackPosition()

        Select Case GoBackToPosition
            'Next Bet Sequence is "A"
            Case 101
                BETHAND1 = Form21.WinProgAbet01.Value
                PresetPositionLR = 101
            Case 102
                BETHAND1 = Form21.WinProgAbet02.Value
                PresetPositionLR = 102
            Case 103
                BETHAND1 = Form21.WinProgAbet03.Value
                PresetPositionLR = 103
            Case 104
                BETHAND1 = Form21.WinProgAbet04.Value
                PresetPositionLR = 104
            Case 105
                BETHAND1 = Form21.WinProgAbet05.Value
                PresetPositionLR = 105
            Case 106
                BETHAND1 = Form21.WinProgAbet06.Value
                PresetPositionLR = 106
            Case 107
                BETHAND1 = Form21.WinProgAbet07.Value
                PresetPositionLR = 107
            Case 108
                BETHAND1 = Form21.WinProgAbet08.Value
                PresetPositionLR = 108
            Case 109
                BETHAND1 = Form21.WinProgAbet09.Value
                PresetPositionLR = 109
            Case 110
                BETHAND1 = Form21.WinProgAbet10.Value
                PresetPositionLR = 110
            Case 111
                BETHAND1 = Form21.WinProgAbet11.Value
                PresetPositionLR = 111
            Case 112
                BETHAND1 = Form21.WinProgAbet12.Value
                PresetPositionLR = 112

                'Next Bet Sequence is "B"
            Case 113
                ' Position minus 112 gives the B slot, so 113 is WinProgBbet01 and 118 is
                ' WinProgBbet06.
                BETHAND1 = Form21.WinProgBbet01.Value
                PresetPositionLR = 113
            Case 114
                BETHAND1 = Form21.WinProgBbet02.Value
                PresetPositionLR = 114
            Case 115
                BETHAND1 = Form21.WinProgBbet03.Value
                PresetPositionLR = 115
            Case 116
                BETHAND1 = Form21.WinProgBbet04.Value
                PresetPositionLR = 116
            Case 117
                BETHAND1 = Form21.WinProgBbet05.Value
                PresetPositionLR = 117
            Case 118
                BETHAND1 = Form21.WinProgBbet06.Value
                PresetPositionLR = 118
            Case 119
                BETHAND1 = Form21.WinProgBbet07.Value
                PresetPositionLR = 119
            Case 120
                BETHAND1 = Form21.WinProgBbet08.Value
                PresetPositionLR = 120
            Case 121
                BETHAND1 = Form21.WinProgBbet09.Value
                PresetPositionLR = 121
            Case 122
                BETHAND1 = Form21.WinProgBbet10.Value
                PresetPositionLR = 122
        End Select

    End Sub

#End Region
End Module
