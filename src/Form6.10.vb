Imports System.Media
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math

Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart26()
        '
        'ArrowUp126
        '
        Me.ArrowUp126.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp126.Location = New System.Drawing.Point(578, 199)
        Me.ArrowUp126.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp126.Name = "ArrowUp126"
        Me.ArrowUp126.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp126.TabIndex = 3002
        Me.ArrowUp126.Visible = False
        '
        'ArrowUp125
        '
        Me.ArrowUp125.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp125.Location = New System.Drawing.Point(492, 199)
        Me.ArrowUp125.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp125.Name = "ArrowUp125"
        Me.ArrowUp125.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp125.TabIndex = 3001
        Me.ArrowUp125.Visible = False
        '
        'ArrowUp124
        '
        Me.ArrowUp124.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp124.Location = New System.Drawing.Point(406, 199)
        Me.ArrowUp124.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp124.Name = "ArrowUp124"
        Me.ArrowUp124.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp124.TabIndex = 3000
        Me.ArrowUp124.Visible = False
        '
        'ArrowUp123
        '
        Me.ArrowUp123.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp123.Location = New System.Drawing.Point(320, 199)
        Me.ArrowUp123.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp123.Name = "ArrowUp123"
        Me.ArrowUp123.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp123.TabIndex = 2999
        Me.ArrowUp123.Visible = False
        '
        'ArrowLossUp1
        '
        Me.ArrowLossUp1.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowLossUp1.Location = New System.Drawing.Point(925, 151)
        Me.ArrowLossUp1.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossUp1.Name = "ArrowLossUp1"
        Me.ArrowLossUp1.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossUp1.TabIndex = 2996
        Me.ArrowLossUp1.Visible = False
        '
        'ArrowUp119
        '
        Me.ArrowUp119.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp119.Location = New System.Drawing.Point(836, 151)
        Me.ArrowUp119.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp119.Name = "ArrowUp119"
        Me.ArrowUp119.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp119.TabIndex = 2985
        Me.ArrowUp119.Visible = False
        '
        'ArrowUp118
        '
        Me.ArrowUp118.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp118.Location = New System.Drawing.Point(750, 151)
        Me.ArrowUp118.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp118.Name = "ArrowUp118"
        Me.ArrowUp118.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp118.TabIndex = 2984
        Me.ArrowUp118.Visible = False
        '
        'ArrowUp117
        '
        Me.ArrowUp117.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp117.Location = New System.Drawing.Point(664, 151)
        Me.ArrowUp117.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp117.Name = "ArrowUp117"
        Me.ArrowUp117.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp117.TabIndex = 2983
        Me.ArrowUp117.Visible = False
        '
        'ArrowUp116
        '
        Me.ArrowUp116.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp116.Location = New System.Drawing.Point(578, 151)
        Me.ArrowUp116.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp116.Name = "ArrowUp116"
        Me.ArrowUp116.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp116.TabIndex = 2982
        Me.ArrowUp116.Visible = False
        '
        'ArrowUp115
        '
        Me.ArrowUp115.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp115.Location = New System.Drawing.Point(492, 151)
        Me.ArrowUp115.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp115.Name = "ArrowUp115"
        Me.ArrowUp115.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp115.TabIndex = 2981
        Me.ArrowUp115.Visible = False
        '
        'ArrowUp114
        '
        Me.ArrowUp114.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp114.Location = New System.Drawing.Point(406, 151)
        Me.ArrowUp114.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp114.Name = "ArrowUp114"
        Me.ArrowUp114.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp114.TabIndex = 2980
        Me.ArrowUp114.Visible = False
        '
        'ArrowUp113
        '
        Me.ArrowUp113.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp113.Location = New System.Drawing.Point(320, 151)
        Me.ArrowUp113.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp113.Name = "ArrowUp113"
        Me.ArrowUp113.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp113.TabIndex = 2979
        Me.ArrowUp113.Visible = False
        '
        'ArrowUp112
        '
        Me.ArrowUp112.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp112.Location = New System.Drawing.Point(234, 151)
        Me.ArrowUp112.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp112.Name = "ArrowUp112"
        Me.ArrowUp112.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp112.TabIndex = 2978
        Me.ArrowUp112.Visible = False
        '
        'ArrowLossDown1
        '
        Me.ArrowLossDown1.Image = My.Resources.Resources.Arrow_Small_Red_Down2
        Me.ArrowLossDown1.Location = New System.Drawing.Point(65, 159)
        Me.ArrowLossDown1.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossDown1.Name = "ArrowLossDown1"
        Me.ArrowLossDown1.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossDown1.TabIndex = 2976
        '
        'Arrow118
        '
        Me.Arrow118.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow118.Location = New System.Drawing.Point(806, 131)
        Me.Arrow118.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow118.Name = "Arrow118"
        Me.Arrow118.Size = New System.Drawing.Size(13, 13)
        Me.Arrow118.TabIndex = 2975
        Me.Arrow118.Visible = False
        '
        'Arrow117
        '
        Me.Arrow117.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow117.Location = New System.Drawing.Point(720, 131)
        Me.Arrow117.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow117.Name = "Arrow117"
        Me.Arrow117.Size = New System.Drawing.Size(13, 13)
        Me.Arrow117.TabIndex = 2974
        Me.Arrow117.Visible = False
        '
        'Arrow116
        '
        Me.Arrow116.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow116.Location = New System.Drawing.Point(634, 131)
        Me.Arrow116.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow116.Name = "Arrow116"
        Me.Arrow116.Size = New System.Drawing.Size(13, 13)
        Me.Arrow116.TabIndex = 2973
        Me.Arrow116.Visible = False
        '
        'Arrow115
        '
        Me.Arrow115.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow115.Location = New System.Drawing.Point(548, 131)
        Me.Arrow115.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow115.Name = "Arrow115"
        Me.Arrow115.Size = New System.Drawing.Size(13, 13)
        Me.Arrow115.TabIndex = 2972
        Me.Arrow115.Visible = False
        '
        'Arrow114
        '
        Me.Arrow114.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow114.Location = New System.Drawing.Point(462, 131)
        Me.Arrow114.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow114.Name = "Arrow114"
        Me.Arrow114.Size = New System.Drawing.Size(13, 13)
        Me.Arrow114.TabIndex = 2971
        Me.Arrow114.Visible = False
        '
        'Arrow113
        '
        Me.Arrow113.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow113.Location = New System.Drawing.Point(377, 131)
        Me.Arrow113.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow113.Name = "Arrow113"
        Me.Arrow113.Size = New System.Drawing.Size(13, 13)
        Me.Arrow113.TabIndex = 2970
        Me.Arrow113.Visible = False
        '
        'Arrow112
        '
        Me.Arrow112.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow112.Location = New System.Drawing.Point(291, 131)
        Me.Arrow112.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow112.Name = "Arrow112"
        Me.Arrow112.Size = New System.Drawing.Size(13, 13)
        Me.Arrow112.TabIndex = 2969
        Me.Arrow112.Visible = False
        '
        'Arrow111
        '
        Me.Arrow111.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow111.Location = New System.Drawing.Point(205, 131)
        Me.Arrow111.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow111.Name = "Arrow111"
        Me.Arrow111.Size = New System.Drawing.Size(13, 13)
        Me.Arrow111.TabIndex = 2968
        Me.Arrow111.Visible = False
        '
        'Arrow101
        '
        Me.Arrow101.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow101.Location = New System.Drawing.Point(119, 131)
        Me.Arrow101.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow101.Name = "Arrow101"
        Me.Arrow101.Size = New System.Drawing.Size(13, 13)
        Me.Arrow101.TabIndex = 2932
        '
        'Arrow121
        '
        Me.Arrow121.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow121.Location = New System.Drawing.Point(205, 179)
        Me.Arrow121.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow121.Name = "Arrow121"
        Me.Arrow121.Size = New System.Drawing.Size(13, 13)
        Me.Arrow121.TabIndex = 3007
        Me.Arrow121.Visible = False
        '
        'ArrowUp122
        '
        Me.ArrowUp122.Image = My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp122.Location = New System.Drawing.Point(234, 199)
        Me.ArrowUp122.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp122.Name = "ArrowUp122"
        Me.ArrowUp122.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp122.TabIndex = 2998
        Me.ArrowUp122.Visible = False
        '
        'Label1
        '
        Me.Label1.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Label1.Location = New System.Drawing.Point(739, 91)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 3234
        '
        'Label2
        '
        Me.Label2.Image = My.Resources.Resources.Arrow_Small_Red_R
        Me.Label2.Location = New System.Drawing.Point(665, 91)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 3235
        '
        'Arrow124
        '
        Me.Arrow124.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow124.Location = New System.Drawing.Point(462, 179)
        Me.Arrow124.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow124.Name = "Arrow124"
        Me.Arrow124.Size = New System.Drawing.Size(13, 13)
        Me.Arrow124.TabIndex = 3010
        Me.Arrow124.Visible = False
        '
        'Arrow123
        '
        Me.Arrow123.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow123.Location = New System.Drawing.Point(377, 179)
        Me.Arrow123.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow123.Name = "Arrow123"
        Me.Arrow123.Size = New System.Drawing.Size(13, 13)
        Me.Arrow123.TabIndex = 3009
        Me.Arrow123.Visible = False
        '
        'Arrow122
        '
        Me.Arrow122.Image = My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow122.Location = New System.Drawing.Point(291, 179)
        Me.Arrow122.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow122.Name = "Arrow122"
        Me.Arrow122.Size = New System.Drawing.Size(13, 13)
        Me.Arrow122.TabIndex = 3008
        Me.Arrow122.Visible = False
        '
        'Question1
        '
        Me.Question1.BackColor = System.Drawing.Color.Transparent
        Me.Question1.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.Question1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Question1.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.Question1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Question1.Location = New System.Drawing.Point(371, 4)
        Me.Question1.Name = "Question1"
        Me.Question1.Size = New System.Drawing.Size(20, 20)
        Me.Question1.TabIndex = 3243
        Me.Question1.TabStop = False
        Me.Question1.UseVisualStyleBackColor = False
        '
        'Question2
        '
        Me.Question2.BackColor = System.Drawing.Color.Transparent
        Me.Question2.BackgroundImage = My.Resources.Resources.QuestionMarkCircle2CropLav
        Me.Question2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Question2.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.Question2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Question2.Location = New System.Drawing.Point(762, 87)
        Me.Question2.Name = "Question2"
        Me.Question2.Size = New System.Drawing.Size(20, 20)
        Me.Question2.TabIndex = 3244
        Me.Question2.TabStop = False
        Me.Question2.UseVisualStyleBackColor = False
        '
        'LineLoss9
        '
        Me.LineLoss9.BackColor = System.Drawing.Color.Red
        Me.LineLoss9.Location = New System.Drawing.Point(71, 554)
        Me.LineLoss9.Name = "LineLoss9"
        Me.LineLoss9.Size = New System.Drawing.Size(862, 2)
        Me.LineLoss9.TabIndex = 3245
        '
        'LineLoss8
        '
        Me.LineLoss8.BackColor = System.Drawing.Color.Red
        Me.LineLoss8.Location = New System.Drawing.Point(155, 503)
        Me.LineLoss8.Name = "LineLoss8"
        Me.LineLoss8.Size = New System.Drawing.Size(777, 2)
        Me.LineLoss8.TabIndex = 3246
        '
        'LineLoss7
        '
        Me.LineLoss7.BackColor = System.Drawing.Color.Red
        Me.LineLoss7.Location = New System.Drawing.Point(155, 455)
        Me.LineLoss7.Name = "LineLoss7"
        Me.LineLoss7.Size = New System.Drawing.Size(777, 2)
        Me.LineLoss7.TabIndex = 3247
        '
        'LineLoss6
        '
        Me.LineLoss6.BackColor = System.Drawing.Color.Red
        Me.LineLoss6.Location = New System.Drawing.Point(155, 407)
        Me.LineLoss6.Name = "LineLoss6"
        Me.LineLoss6.Size = New System.Drawing.Size(777, 2)
        Me.LineLoss6.TabIndex = 3248
        '
        'LineLoss5
        '
        Me.LineLoss5.BackColor = System.Drawing.Color.Red
        Me.LineLoss5.Location = New System.Drawing.Point(155, 359)
        Me.LineLoss5.Name = "LineLoss5"
        Me.LineLoss5.Size = New System.Drawing.Size(777, 2)
        Me.LineLoss5.TabIndex = 3249
        '
        'LineLoss4
        '
        Me.LineLoss4.BackColor = System.Drawing.Color.Red
        Me.LineLoss4.Location = New System.Drawing.Point(155, 311)
        Me.LineLoss4.Name = "LineLoss4"
        Me.LineLoss4.Size = New System.Drawing.Size(777, 2)
        Me.LineLoss4.TabIndex = 3250
        '
        'LineLoss3
        '
        Me.LineLoss3.BackColor = System.Drawing.Color.Red
        Me.LineLoss3.Location = New System.Drawing.Point(155, 263)
        Me.LineLoss3.Name = "LineLoss3"
        Me.LineLoss3.Size = New System.Drawing.Size(777, 2)
        Me.LineLoss3.TabIndex = 3251
        '
        'LineLoss2
        '
        Me.LineLoss2.BackColor = System.Drawing.Color.Red
        Me.LineLoss2.Location = New System.Drawing.Point(155, 215)
        Me.LineLoss2.Name = "LineLoss2"
        Me.LineLoss2.Size = New System.Drawing.Size(777, 2)
        Me.LineLoss2.TabIndex = 3252
        '
        'LineLoss1
        '
        Me.LineLoss1.BackColor = System.Drawing.Color.Red
        Me.LineLoss1.Location = New System.Drawing.Point(155, 167)
        Me.LineLoss1.Name = "LineLoss1"
        Me.LineLoss1.Size = New System.Drawing.Size(777, 2)
        Me.LineLoss1.TabIndex = 3253
        '
        'Line191
        '
        Me.Line191.BackColor = System.Drawing.Color.Red
        Me.Line191.Location = New System.Drawing.Point(154, 535)
        Me.Line191.Name = "Line191"
        Me.Line191.Size = New System.Drawing.Size(2, 20)
        Me.Line191.TabIndex = 3254
        '
        'Line192
        '
        Me.Line192.BackColor = System.Drawing.Color.Red
        Me.Line192.Location = New System.Drawing.Point(240, 535)
        Me.Line192.Name = "Line192"
        Me.Line192.Size = New System.Drawing.Size(2, 20)
        Me.Line192.TabIndex = 3255
        '
        'Line194
        '
        Me.Line194.BackColor = System.Drawing.Color.Red
        Me.Line194.Location = New System.Drawing.Point(412, 535)
        Me.Line194.Name = "Line194"
        Me.Line194.Size = New System.Drawing.Size(2, 20)
        Me.Line194.TabIndex = 3257
        '
        'Line193
        '
        Me.Line193.BackColor = System.Drawing.Color.Red
        Me.Line193.Location = New System.Drawing.Point(326, 535)
        Me.Line193.Name = "Line193"
        Me.Line193.Size = New System.Drawing.Size(2, 20)
        Me.Line193.TabIndex = 3256
        '
        'Line198
        '
        Me.Line198.BackColor = System.Drawing.Color.Red
        Me.Line198.Location = New System.Drawing.Point(756, 535)
        Me.Line198.Name = "Line198"
        Me.Line198.Size = New System.Drawing.Size(2, 20)
        Me.Line198.TabIndex = 3261
        '
        'Line197
        '
        Me.Line197.BackColor = System.Drawing.Color.Red
        Me.Line197.Location = New System.Drawing.Point(670, 535)
        Me.Line197.Name = "Line197"
        Me.Line197.Size = New System.Drawing.Size(2, 20)
        Me.Line197.TabIndex = 3260
        '
        'Line196
        '
        Me.Line196.BackColor = System.Drawing.Color.Red
        Me.Line196.Location = New System.Drawing.Point(584, 535)
        Me.Line196.Name = "Line196"
        Me.Line196.Size = New System.Drawing.Size(2, 20)
        Me.Line196.TabIndex = 3259
        '
        'Line195
        '
        Me.Line195.BackColor = System.Drawing.Color.Red
        Me.Line195.Location = New System.Drawing.Point(498, 535)
        Me.Line195.Name = "Line195"
        Me.Line195.Size = New System.Drawing.Size(2, 20)
        Me.Line195.TabIndex = 3258
        '
        'LineUpToStart9
        '
        Me.LineUpToStart9.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart9.Location = New System.Drawing.Point(931, 535)
        Me.LineUpToStart9.Name = "LineUpToStart9"
        Me.LineUpToStart9.Size = New System.Drawing.Size(2, 20)
        Me.LineUpToStart9.TabIndex = 3263
        '
        'Line199
        '
        Me.Line199.BackColor = System.Drawing.Color.Red
        Me.Line199.Location = New System.Drawing.Point(842, 535)
        Me.Line199.Name = "Line199"
        Me.Line199.Size = New System.Drawing.Size(2, 20)
        Me.Line199.TabIndex = 3262
        '
        'LineLossDown9
        '
        Me.LineLossDown9.BackColor = System.Drawing.Color.Red
        Me.LineLossDown9.Location = New System.Drawing.Point(71, 535)
        Me.LineLossDown9.Name = "LineLossDown9"
        Me.LineLossDown9.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown9.TabIndex = 3264
        '
        'LineLossDown8
        '
        Me.LineLossDown8.BackColor = System.Drawing.Color.Red
        Me.LineLossDown8.Location = New System.Drawing.Point(71, 486)
        Me.LineLossDown8.Name = "LineLossDown8"
        Me.LineLossDown8.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown8.TabIndex = 3275
        '
        'LineUpToStart8
        '
        Me.LineUpToStart8.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart8.Location = New System.Drawing.Point(931, 486)
        Me.LineUpToStart8.Name = "LineUpToStart8"
        Me.LineUpToStart8.Size = New System.Drawing.Size(2, 19)
        Me.LineUpToStart8.TabIndex = 3274
        '
        'Line189
        '
        Me.Line189.BackColor = System.Drawing.Color.Red
        Me.Line189.Location = New System.Drawing.Point(842, 486)
        Me.Line189.Name = "Line189"
        Me.Line189.Size = New System.Drawing.Size(2, 19)
        Me.Line189.TabIndex = 3273
        '
        'Line188
        '
        Me.Line188.BackColor = System.Drawing.Color.Red
        Me.Line188.Location = New System.Drawing.Point(756, 486)
        Me.Line188.Name = "Line188"
        Me.Line188.Size = New System.Drawing.Size(2, 19)
        Me.Line188.TabIndex = 3272
        '
        'Line187
        '
        Me.Line187.BackColor = System.Drawing.Color.Red
        Me.Line187.Location = New System.Drawing.Point(670, 486)
        Me.Line187.Name = "Line187"
        Me.Line187.Size = New System.Drawing.Size(2, 19)
        Me.Line187.TabIndex = 3271
        '
        'Line186
        '
        Me.Line186.BackColor = System.Drawing.Color.Red
        Me.Line186.Location = New System.Drawing.Point(584, 486)
        Me.Line186.Name = "Line186"
        Me.Line186.Size = New System.Drawing.Size(2, 19)
        Me.Line186.TabIndex = 3270
        '
        'Line185
        '
        Me.Line185.BackColor = System.Drawing.Color.Red
        Me.Line185.Location = New System.Drawing.Point(498, 486)
        Me.Line185.Name = "Line185"
        Me.Line185.Size = New System.Drawing.Size(2, 19)
        Me.Line185.TabIndex = 3269
        '
        'Line184
        '
        Me.Line184.BackColor = System.Drawing.Color.Red
        Me.Line184.Location = New System.Drawing.Point(412, 486)
        Me.Line184.Name = "Line184"
        Me.Line184.Size = New System.Drawing.Size(2, 19)
        Me.Line184.TabIndex = 3268
        '
        'Line183
        '
        Me.Line183.BackColor = System.Drawing.Color.Red
        Me.Line183.Location = New System.Drawing.Point(326, 486)
        Me.Line183.Name = "Line183"
        Me.Line183.Size = New System.Drawing.Size(2, 19)
        Me.Line183.TabIndex = 3267
        '
        'Line182
        '
        Me.Line182.BackColor = System.Drawing.Color.Red
        Me.Line182.Location = New System.Drawing.Point(240, 486)
        Me.Line182.Name = "Line182"
        Me.Line182.Size = New System.Drawing.Size(2, 19)
        Me.Line182.TabIndex = 3266
        '
        'Line181
        '
        Me.Line181.BackColor = System.Drawing.Color.Red
        Me.Line181.Location = New System.Drawing.Point(154, 486)
        Me.Line181.Name = "Line181"
        Me.Line181.Size = New System.Drawing.Size(2, 19)
        Me.Line181.TabIndex = 3265
        '
        'LineLossDown7
        '
        Me.LineLossDown7.BackColor = System.Drawing.Color.Red
        Me.LineLossDown7.Location = New System.Drawing.Point(71, 438)
        Me.LineLossDown7.Name = "LineLossDown7"
        Me.LineLossDown7.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown7.TabIndex = 3286
        '
        'LineUpToStart7
        '
        Me.LineUpToStart7.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart7.Location = New System.Drawing.Point(931, 438)
        Me.LineUpToStart7.Name = "LineUpToStart7"
        Me.LineUpToStart7.Size = New System.Drawing.Size(2, 19)
        Me.LineUpToStart7.TabIndex = 3285
        '
        'Line179
        '
        Me.Line179.BackColor = System.Drawing.Color.Red
        Me.Line179.Location = New System.Drawing.Point(842, 438)
        Me.Line179.Name = "Line179"
        Me.Line179.Size = New System.Drawing.Size(2, 19)
        Me.Line179.TabIndex = 3284
        '
        'Line178
        '
        Me.Line178.BackColor = System.Drawing.Color.Red
        Me.Line178.Location = New System.Drawing.Point(756, 438)
        Me.Line178.Name = "Line178"
        Me.Line178.Size = New System.Drawing.Size(2, 19)
        Me.Line178.TabIndex = 3283
        '
        'Line177
        '
        Me.Line177.BackColor = System.Drawing.Color.Red
        Me.Line177.Location = New System.Drawing.Point(670, 438)
        Me.Line177.Name = "Line177"
        Me.Line177.Size = New System.Drawing.Size(2, 19)
        Me.Line177.TabIndex = 3282
        '
        'Line176
        '
        Me.Line176.BackColor = System.Drawing.Color.Red
        Me.Line176.Location = New System.Drawing.Point(584, 438)
        Me.Line176.Name = "Line176"
        Me.Line176.Size = New System.Drawing.Size(2, 19)
        Me.Line176.TabIndex = 3281
        '
        'Line175
        '
        Me.Line175.BackColor = System.Drawing.Color.Red
        Me.Line175.Location = New System.Drawing.Point(498, 438)
        Me.Line175.Name = "Line175"
        Me.Line175.Size = New System.Drawing.Size(2, 19)
        Me.Line175.TabIndex = 3280
        '
        'Line174
        '
        Me.Line174.BackColor = System.Drawing.Color.Red
        Me.Line174.Location = New System.Drawing.Point(412, 438)
        Me.Line174.Name = "Line174"
        Me.Line174.Size = New System.Drawing.Size(2, 19)
        Me.Line174.TabIndex = 3279
        '
        'Line173
        '
        Me.Line173.BackColor = System.Drawing.Color.Red
        Me.Line173.Location = New System.Drawing.Point(326, 438)
        Me.Line173.Name = "Line173"
        Me.Line173.Size = New System.Drawing.Size(2, 19)
        Me.Line173.TabIndex = 3278
        '
        'Line172
        '
        Me.Line172.BackColor = System.Drawing.Color.Red
        Me.Line172.Location = New System.Drawing.Point(240, 438)
        Me.Line172.Name = "Line172"
        Me.Line172.Size = New System.Drawing.Size(2, 19)
        Me.Line172.TabIndex = 3277
        '
        'Line171
        '
        Me.Line171.BackColor = System.Drawing.Color.Red
        Me.Line171.Location = New System.Drawing.Point(154, 438)
        Me.Line171.Name = "Line171"
        Me.Line171.Size = New System.Drawing.Size(2, 19)
        Me.Line171.TabIndex = 3276
        '
        'LineLossDown6
        '
        Me.LineLossDown6.BackColor = System.Drawing.Color.Red
        Me.LineLossDown6.Location = New System.Drawing.Point(71, 390)
        Me.LineLossDown6.Name = "LineLossDown6"
        Me.LineLossDown6.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown6.TabIndex = 3297
        '
        'LineUpToStart6
        '
        Me.LineUpToStart6.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart6.Location = New System.Drawing.Point(931, 390)
        Me.LineUpToStart6.Name = "LineUpToStart6"
        Me.LineUpToStart6.Size = New System.Drawing.Size(2, 19)
        Me.LineUpToStart6.TabIndex = 3296
        '
        'Line169
        '
        Me.Line169.BackColor = System.Drawing.Color.Red
        Me.Line169.Location = New System.Drawing.Point(842, 390)
        Me.Line169.Name = "Line169"
        Me.Line169.Size = New System.Drawing.Size(2, 19)
        Me.Line169.TabIndex = 3295
        '
        'Line168
        '
        Me.Line168.BackColor = System.Drawing.Color.Red
        Me.Line168.Location = New System.Drawing.Point(756, 390)
        Me.Line168.Name = "Line168"
        Me.Line168.Size = New System.Drawing.Size(2, 19)
        Me.Line168.TabIndex = 3294
        '
        'Line167
        '
        Me.Line167.BackColor = System.Drawing.Color.Red
        Me.Line167.Location = New System.Drawing.Point(670, 390)
        Me.Line167.Name = "Line167"
        Me.Line167.Size = New System.Drawing.Size(2, 19)
        Me.Line167.TabIndex = 3293
        '
        'Line166
        '
        Me.Line166.BackColor = System.Drawing.Color.Red
        Me.Line166.Location = New System.Drawing.Point(584, 390)
        Me.Line166.Name = "Line166"
        Me.Line166.Size = New System.Drawing.Size(2, 19)
        Me.Line166.TabIndex = 3292
        '
        'Line165
        '
        Me.Line165.BackColor = System.Drawing.Color.Red
        Me.Line165.Location = New System.Drawing.Point(498, 390)
        Me.Line165.Name = "Line165"
        Me.Line165.Size = New System.Drawing.Size(2, 19)
        Me.Line165.TabIndex = 3291
        '
        'Line164
        '
        Me.Line164.BackColor = System.Drawing.Color.Red
        Me.Line164.Location = New System.Drawing.Point(412, 390)
        Me.Line164.Name = "Line164"
        Me.Line164.Size = New System.Drawing.Size(2, 19)
        Me.Line164.TabIndex = 3290
        '
        'Line163
        '
        Me.Line163.BackColor = System.Drawing.Color.Red
        Me.Line163.Location = New System.Drawing.Point(326, 390)
        Me.Line163.Name = "Line163"
        Me.Line163.Size = New System.Drawing.Size(2, 19)
        Me.Line163.TabIndex = 3289
        '
        'Line162
        '
        Me.Line162.BackColor = System.Drawing.Color.Red
        Me.Line162.Location = New System.Drawing.Point(240, 390)
        Me.Line162.Name = "Line162"
        Me.Line162.Size = New System.Drawing.Size(2, 19)
        Me.Line162.TabIndex = 3288
        '
        'Line161
        '
        Me.Line161.BackColor = System.Drawing.Color.Red
        Me.Line161.Location = New System.Drawing.Point(154, 390)
        Me.Line161.Name = "Line161"
        Me.Line161.Size = New System.Drawing.Size(2, 19)
        Me.Line161.TabIndex = 3287
        '
        'LineLossDown5
        '
        Me.LineLossDown5.BackColor = System.Drawing.Color.Red
        Me.LineLossDown5.Location = New System.Drawing.Point(71, 342)
        Me.LineLossDown5.Name = "LineLossDown5"
        Me.LineLossDown5.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown5.TabIndex = 3308
        '
        'LineUpToStart5
        '
        Me.LineUpToStart5.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart5.Location = New System.Drawing.Point(931, 342)
        Me.LineUpToStart5.Name = "LineUpToStart5"
        Me.LineUpToStart5.Size = New System.Drawing.Size(2, 19)
        Me.LineUpToStart5.TabIndex = 3307
        '
        'Line159
        '
        Me.Line159.BackColor = System.Drawing.Color.Red
        Me.Line159.Location = New System.Drawing.Point(842, 342)
        Me.Line159.Name = "Line159"
        Me.Line159.Size = New System.Drawing.Size(2, 19)
        Me.Line159.TabIndex = 3306
        '
        'Line158
        '
        Me.Line158.BackColor = System.Drawing.Color.Red
        Me.Line158.Location = New System.Drawing.Point(756, 342)
        Me.Line158.Name = "Line158"
        Me.Line158.Size = New System.Drawing.Size(2, 19)
        Me.Line158.TabIndex = 3305
        '
        'Line157
        '
        Me.Line157.BackColor = System.Drawing.Color.Red
        Me.Line157.Location = New System.Drawing.Point(670, 342)
        Me.Line157.Name = "Line157"
        Me.Line157.Size = New System.Drawing.Size(2, 19)
        Me.Line157.TabIndex = 3304
        '
        'Line156
        '
        Me.Line156.BackColor = System.Drawing.Color.Red
        Me.Line156.Location = New System.Drawing.Point(584, 342)
        Me.Line156.Name = "Line156"
        Me.Line156.Size = New System.Drawing.Size(2, 19)
        Me.Line156.TabIndex = 3303
        '
        'Line155
        '
        Me.Line155.BackColor = System.Drawing.Color.Red
        Me.Line155.Location = New System.Drawing.Point(498, 342)
        Me.Line155.Name = "Line155"
        Me.Line155.Size = New System.Drawing.Size(2, 19)
        Me.Line155.TabIndex = 3302
        '
        'Line154
        '
        Me.Line154.BackColor = System.Drawing.Color.Red
        Me.Line154.Location = New System.Drawing.Point(412, 342)
        Me.Line154.Name = "Line154"
        Me.Line154.Size = New System.Drawing.Size(2, 19)
        Me.Line154.TabIndex = 3301
        '
        'Line153
        '
        Me.Line153.BackColor = System.Drawing.Color.Red
        Me.Line153.Location = New System.Drawing.Point(326, 342)
        Me.Line153.Name = "Line153"
        Me.Line153.Size = New System.Drawing.Size(2, 19)
        Me.Line153.TabIndex = 3300
        '
        'Line152
        '
        Me.Line152.BackColor = System.Drawing.Color.Red
        Me.Line152.Location = New System.Drawing.Point(240, 342)
        Me.Line152.Name = "Line152"
        Me.Line152.Size = New System.Drawing.Size(2, 19)
        Me.Line152.TabIndex = 3299
        '
        'Line151
        '
        Me.Line151.BackColor = System.Drawing.Color.Red
        Me.Line151.Location = New System.Drawing.Point(154, 342)
        Me.Line151.Name = "Line151"
        Me.Line151.Size = New System.Drawing.Size(2, 19)
        Me.Line151.TabIndex = 3298
        '
        'LineLossDown4
        '
        Me.LineLossDown4.BackColor = System.Drawing.Color.Red
        Me.LineLossDown4.Location = New System.Drawing.Point(71, 294)
        Me.LineLossDown4.Name = "LineLossDown4"
        Me.LineLossDown4.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown4.TabIndex = 3319
        '
        'LineUpToStart4
        '
        Me.LineUpToStart4.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart4.Location = New System.Drawing.Point(931, 294)
        Me.LineUpToStart4.Name = "LineUpToStart4"
        Me.LineUpToStart4.Size = New System.Drawing.Size(2, 19)
        Me.LineUpToStart4.TabIndex = 3318
        '
        'Line149
        '
        Me.Line149.BackColor = System.Drawing.Color.Red
        Me.Line149.Location = New System.Drawing.Point(842, 294)
        Me.Line149.Name = "Line149"
        Me.Line149.Size = New System.Drawing.Size(2, 19)
        Me.Line149.TabIndex = 3317
        '
        'Line148
        '
        Me.Line148.BackColor = System.Drawing.Color.Red
        Me.Line148.Location = New System.Drawing.Point(756, 294)
        Me.Line148.Name = "Line148"
        Me.Line148.Size = New System.Drawing.Size(2, 19)
        Me.Line148.TabIndex = 3316
        '
        'Line147
        '
        Me.Line147.BackColor = System.Drawing.Color.Red
        Me.Line147.Location = New System.Drawing.Point(670, 294)
        Me.Line147.Name = "Line147"
        Me.Line147.Size = New System.Drawing.Size(2, 19)
        Me.Line147.TabIndex = 3315
        '
        'Line146
        '
        Me.Line146.BackColor = System.Drawing.Color.Red
        Me.Line146.Location = New System.Drawing.Point(584, 294)
        Me.Line146.Name = "Line146"
        Me.Line146.Size = New System.Drawing.Size(2, 19)
        Me.Line146.TabIndex = 3314
        '
        'Line145
        '
        Me.Line145.BackColor = System.Drawing.Color.Red
        Me.Line145.Location = New System.Drawing.Point(498, 294)
        Me.Line145.Name = "Line145"
        Me.Line145.Size = New System.Drawing.Size(2, 19)
        Me.Line145.TabIndex = 3313
        '
        'Line144
        '
        Me.Line144.BackColor = System.Drawing.Color.Red
        Me.Line144.Location = New System.Drawing.Point(412, 294)
        Me.Line144.Name = "Line144"
        Me.Line144.Size = New System.Drawing.Size(2, 19)
        Me.Line144.TabIndex = 3312
        '
        'Line143
        '
        Me.Line143.BackColor = System.Drawing.Color.Red
        Me.Line143.Location = New System.Drawing.Point(326, 294)
        Me.Line143.Name = "Line143"
        Me.Line143.Size = New System.Drawing.Size(2, 19)
        Me.Line143.TabIndex = 3311
        '
        'Line142
        '
        Me.Line142.BackColor = System.Drawing.Color.Red
        Me.Line142.Location = New System.Drawing.Point(240, 294)
        Me.Line142.Name = "Line142"
        Me.Line142.Size = New System.Drawing.Size(2, 19)
        Me.Line142.TabIndex = 3310
        '
        'Line141
        '
        Me.Line141.BackColor = System.Drawing.Color.Red
        Me.Line141.Location = New System.Drawing.Point(154, 294)
        Me.Line141.Name = "Line141"
        Me.Line141.Size = New System.Drawing.Size(2, 19)
        Me.Line141.TabIndex = 3309
        '
        'LineLossDown1
        '
        Me.LineLossDown1.BackColor = System.Drawing.Color.Red
        Me.LineLossDown1.Location = New System.Drawing.Point(71, 150)
        Me.LineLossDown1.Name = "LineLossDown1"
        Me.LineLossDown1.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown1.TabIndex = 3330
        '
        'LineUpToStart1
        '
        Me.LineUpToStart1.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart1.Location = New System.Drawing.Point(931, 150)
        Me.LineUpToStart1.Name = "LineUpToStart1"
        Me.LineUpToStart1.Size = New System.Drawing.Size(2, 19)
        Me.LineUpToStart1.TabIndex = 3329
        '
        'Line119
        '
        Me.Line119.BackColor = System.Drawing.Color.Red
        Me.Line119.Location = New System.Drawing.Point(842, 150)
        Me.Line119.Name = "Line119"
        Me.Line119.Size = New System.Drawing.Size(2, 19)
        Me.Line119.TabIndex = 3328
        '
        'Line118
        '
        Me.Line118.BackColor = System.Drawing.Color.Red
        Me.Line118.Location = New System.Drawing.Point(756, 150)
        Me.Line118.Name = "Line118"
        Me.Line118.Size = New System.Drawing.Size(2, 19)
        Me.Line118.TabIndex = 3327
        '
        'Line117
        '
        Me.Line117.BackColor = System.Drawing.Color.Red
        Me.Line117.Location = New System.Drawing.Point(670, 150)
        Me.Line117.Name = "Line117"
        Me.Line117.Size = New System.Drawing.Size(2, 19)
        Me.Line117.TabIndex = 3326
        '
        'Line116
        '
        Me.Line116.BackColor = System.Drawing.Color.Red
        Me.Line116.Location = New System.Drawing.Point(584, 150)
        Me.Line116.Name = "Line116"
        Me.Line116.Size = New System.Drawing.Size(2, 19)
        Me.Line116.TabIndex = 3325
        '
        'Line115
        '
        Me.Line115.BackColor = System.Drawing.Color.Red
        Me.Line115.Location = New System.Drawing.Point(498, 150)
        Me.Line115.Name = "Line115"
        Me.Line115.Size = New System.Drawing.Size(2, 19)
        Me.Line115.TabIndex = 3324
        '
        'Line114
        '
        Me.Line114.BackColor = System.Drawing.Color.Red
        Me.Line114.Location = New System.Drawing.Point(412, 150)
        Me.Line114.Name = "Line114"
        Me.Line114.Size = New System.Drawing.Size(2, 19)
        Me.Line114.TabIndex = 3323
        '
        'Line113
        '
        Me.Line113.BackColor = System.Drawing.Color.Red
        Me.Line113.Location = New System.Drawing.Point(326, 150)
        Me.Line113.Name = "Line113"
        Me.Line113.Size = New System.Drawing.Size(2, 19)
        Me.Line113.TabIndex = 3322
        '
        'Line112
        '
        Me.Line112.BackColor = System.Drawing.Color.Red
        Me.Line112.Location = New System.Drawing.Point(240, 150)
        Me.Line112.Name = "Line112"
        Me.Line112.Size = New System.Drawing.Size(2, 19)
        Me.Line112.TabIndex = 3321
        '
        'Line111
        '
        Me.Line111.BackColor = System.Drawing.Color.Red
        Me.Line111.Location = New System.Drawing.Point(154, 150)
        Me.Line111.Name = "Line111"
        Me.Line111.Size = New System.Drawing.Size(2, 19)
        Me.Line111.TabIndex = 3320
        '
        'LineLossDown2
        '
        Me.LineLossDown2.BackColor = System.Drawing.Color.Red
        Me.LineLossDown2.Location = New System.Drawing.Point(71, 198)
        Me.LineLossDown2.Name = "LineLossDown2"
        Me.LineLossDown2.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown2.TabIndex = 3341
        '
        'LineUpToStart2
        '
        Me.LineUpToStart2.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart2.Location = New System.Drawing.Point(931, 198)
        Me.LineUpToStart2.Name = "LineUpToStart2"
        Me.LineUpToStart2.Size = New System.Drawing.Size(2, 19)
        Me.LineUpToStart2.TabIndex = 3340
        '
        'Line129
        '
        Me.Line129.BackColor = System.Drawing.Color.Red
        Me.Line129.Location = New System.Drawing.Point(842, 198)
        Me.Line129.Name = "Line129"
        Me.Line129.Size = New System.Drawing.Size(2, 19)
        Me.Line129.TabIndex = 3339
        '
        'Line128
        '
        Me.Line128.BackColor = System.Drawing.Color.Red
        Me.Line128.Location = New System.Drawing.Point(756, 198)
        Me.Line128.Name = "Line128"
        Me.Line128.Size = New System.Drawing.Size(2, 19)
        Me.Line128.TabIndex = 3338
        '
        'Line127
        '
        Me.Line127.BackColor = System.Drawing.Color.Red
        Me.Line127.Location = New System.Drawing.Point(670, 198)
        Me.Line127.Name = "Line127"
        Me.Line127.Size = New System.Drawing.Size(2, 19)
        Me.Line127.TabIndex = 3337
        '
        'Line126
        '
        Me.Line126.BackColor = System.Drawing.Color.Red
        Me.Line126.Location = New System.Drawing.Point(584, 198)
        Me.Line126.Name = "Line126"
        Me.Line126.Size = New System.Drawing.Size(2, 19)
        Me.Line126.TabIndex = 3336
        '
        'Line125
        '
        Me.Line125.BackColor = System.Drawing.Color.Red
        Me.Line125.Location = New System.Drawing.Point(498, 198)
        Me.Line125.Name = "Line125"
        Me.Line125.Size = New System.Drawing.Size(2, 19)
        Me.Line125.TabIndex = 3335
        '
        'Line124
        '
        Me.Line124.BackColor = System.Drawing.Color.Red
        Me.Line124.Location = New System.Drawing.Point(412, 198)
        Me.Line124.Name = "Line124"
        Me.Line124.Size = New System.Drawing.Size(2, 19)
        Me.Line124.TabIndex = 3334
        '
        'Line123
        '
        Me.Line123.BackColor = System.Drawing.Color.Red
        Me.Line123.Location = New System.Drawing.Point(326, 198)
        Me.Line123.Name = "Line123"
        Me.Line123.Size = New System.Drawing.Size(2, 19)
        Me.Line123.TabIndex = 3333
        '
        'Line122
        '
        Me.Line122.BackColor = System.Drawing.Color.Red
        Me.Line122.Location = New System.Drawing.Point(240, 198)
        Me.Line122.Name = "Line122"
        Me.Line122.Size = New System.Drawing.Size(2, 19)
        Me.Line122.TabIndex = 3332
        '
        'Line121
        '
        Me.Line121.BackColor = System.Drawing.Color.Red
        Me.Line121.Location = New System.Drawing.Point(154, 198)
        Me.Line121.Name = "Line121"
        Me.Line121.Size = New System.Drawing.Size(2, 19)
        Me.Line121.TabIndex = 3331
        '
        'LineLossDown3
        '
        Me.LineLossDown3.BackColor = System.Drawing.Color.Red
        Me.LineLossDown3.Location = New System.Drawing.Point(71, 246)
        Me.LineLossDown3.Name = "LineLossDown3"
        Me.LineLossDown3.Size = New System.Drawing.Size(2, 20)
        Me.LineLossDown3.TabIndex = 3352
        '
        'LineUpToStart3
        '
        Me.LineUpToStart3.BackColor = System.Drawing.Color.Red
        Me.LineUpToStart3.Location = New System.Drawing.Point(931, 246)
        Me.LineUpToStart3.Name = "LineUpToStart3"
        Me.LineUpToStart3.Size = New System.Drawing.Size(2, 19)
        Me.LineUpToStart3.TabIndex = 3351
        '
        'Line139
        '
        Me.Line139.BackColor = System.Drawing.Color.Red
        Me.Line139.Location = New System.Drawing.Point(842, 246)
        Me.Line139.Name = "Line139"
        Me.Line139.Size = New System.Drawing.Size(2, 19)
        Me.Line139.TabIndex = 3350
        '
        'Line138
        '
        Me.Line138.BackColor = System.Drawing.Color.Red
        Me.Line138.Location = New System.Drawing.Point(756, 246)
        Me.Line138.Name = "Line138"
        Me.Line138.Size = New System.Drawing.Size(2, 19)
        Me.Line138.TabIndex = 3349
        '
        'Line137
        '
        Me.Line137.BackColor = System.Drawing.Color.Red
        Me.Line137.Location = New System.Drawing.Point(670, 246)
        Me.Line137.Name = "Line137"
        Me.Line137.Size = New System.Drawing.Size(2, 19)
        Me.Line137.TabIndex = 3348
        '
        'Line136
        '
        Me.Line136.BackColor = System.Drawing.Color.Red
        Me.Line136.Location = New System.Drawing.Point(584, 246)
        Me.Line136.Name = "Line136"
        Me.Line136.Size = New System.Drawing.Size(2, 19)
        Me.Line136.TabIndex = 3347
        '
        'Line135
        '
        Me.Line135.BackColor = System.Drawing.Color.Red
        Me.Line135.Location = New System.Drawing.Point(498, 246)
        Me.Line135.Name = "Line135"
        Me.Line135.Size = New System.Drawing.Size(2, 19)
        Me.Line135.TabIndex = 3346
        '
        'Line134
        '
        Me.Line134.BackColor = System.Drawing.Color.Red
        Me.Line134.Location = New System.Drawing.Point(412, 246)
        Me.Line134.Name = "Line134"
        Me.Line134.Size = New System.Drawing.Size(2, 19)
        Me.Line134.TabIndex = 3345
        '
        'Line133
        '
        Me.Line133.BackColor = System.Drawing.Color.Red
        Me.Line133.Location = New System.Drawing.Point(326, 246)
        Me.Line133.Name = "Line133"
        Me.Line133.Size = New System.Drawing.Size(2, 19)
        Me.Line133.TabIndex = 3344
        '
        'Line132
        '
        Me.Line132.BackColor = System.Drawing.Color.Red
        Me.Line132.Location = New System.Drawing.Point(240, 246)
        Me.Line132.Name = "Line132"
        Me.Line132.Size = New System.Drawing.Size(2, 19)
        Me.Line132.TabIndex = 3343
        '
        'Line131
        '
        Me.Line131.BackColor = System.Drawing.Color.Red
        Me.Line131.Location = New System.Drawing.Point(154, 246)
        Me.Line131.Name = "Line131"
        Me.Line131.Size = New System.Drawing.Size(2, 19)
        Me.Line131.TabIndex = 3342
        '
        'HelpTip1
        '
        Me.HelpTip1.AutoSize = True
        Me.HelpTip1.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTip1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTip1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTip1.Location = New System.Drawing.Point(400, 8)
        Me.HelpTip1.Name = "HelpTip1"
        Me.HelpTip1.Size = New System.Drawing.Size(31, 15)
        Me.HelpTip1.TabIndex = 3353
        Me.HelpTip1.Text = "Help"
        Me.HelpTip1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTip1.Visible = False
        '
        'HelpTip2
        '
        Me.HelpTip2.AutoSize = True
        Me.HelpTip2.BackColor = System.Drawing.SystemColors.Info
        Me.HelpTip2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HelpTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HelpTip2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpTip2.Location = New System.Drawing.Point(788, 96)
        Me.HelpTip2.Name = "HelpTip2"
        Me.HelpTip2.Size = New System.Drawing.Size(31, 15)
        Me.HelpTip2.TabIndex = 3354
        Me.HelpTip2.Text = "Help"
        Me.HelpTip2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpTip2.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Lavender
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(54, 26)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(122, 18)
        Me.RadioButton1.TabIndex = 3300
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Revert to Start Bet"
        Me.ToolTip1.SetToolTip(Me.RadioButton1, "Revert to Start Bet when" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Secondary Run is interupted")
        Me.RadioButton1.UseCompatibleTextRendering = True
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Lavender
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(186, 26)
    End Sub
End Class
