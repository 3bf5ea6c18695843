Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        '
        'Arrow151
        '
        Me.Arrow151.TabIndex = 3189
        Me.Arrow151.Visible = False
        '
        'Arrow149
        '
        Me.Arrow149.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow149.Location = New System.Drawing.Point(892, 275)
        Me.Arrow149.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow149.Name = "Arrow149"
        Me.Arrow149.Size = New System.Drawing.Size(13, 13)
        Me.Arrow149.TabIndex = 3188
        Me.Arrow149.Visible = False
        '
        'Arrow139
        '
        Me.Arrow139.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow139.Location = New System.Drawing.Point(892, 227)
        Me.Arrow139.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow139.Name = "Arrow139"
        Me.Arrow139.Size = New System.Drawing.Size(13, 13)
        Me.Arrow139.TabIndex = 3187
        Me.Arrow139.Visible = False
        '
        'Arrow148
        '
        Me.Arrow148.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow148.Location = New System.Drawing.Point(806, 275)
        Me.Arrow148.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow148.Name = "Arrow148"
        Me.Arrow148.Size = New System.Drawing.Size(13, 13)
        Me.Arrow148.TabIndex = 3186
        Me.Arrow148.Visible = False
        '
        'Arrow147
        '
        Me.Arrow147.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow147.Location = New System.Drawing.Point(720, 275)
        Me.Arrow147.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow147.Name = "Arrow147"
        Me.Arrow147.Size = New System.Drawing.Size(13, 13)
        Me.Arrow147.TabIndex = 3185
        Me.Arrow147.Visible = False
        '
        'Arrow146
        '
        Me.Arrow146.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow146.Location = New System.Drawing.Point(634, 275)
        Me.Arrow146.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow146.Name = "Arrow146"
        Me.Arrow146.Size = New System.Drawing.Size(13, 13)
        Me.Arrow146.TabIndex = 3184
        Me.Arrow146.Visible = False
        '
        'Arrow145
        '
        Me.Arrow145.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow145.Location = New System.Drawing.Point(548, 275)
        Me.Arrow145.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow145.Name = "Arrow145"
        Me.Arrow145.Size = New System.Drawing.Size(13, 13)
        Me.Arrow145.TabIndex = 3183
        Me.Arrow145.Visible = False
        '
        'Arrow144
        '
        Me.Arrow144.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow144.Location = New System.Drawing.Point(462, 275)
        Me.Arrow144.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow144.Name = "Arrow144"
        Me.Arrow144.Size = New System.Drawing.Size(13, 13)
        Me.Arrow144.TabIndex = 3182
        Me.Arrow144.Visible = False
        '
        'Arrow143
        '
        Me.Arrow143.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow143.Location = New System.Drawing.Point(377, 275)
        Me.Arrow143.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow143.Name = "Arrow143"
        Me.Arrow143.Size = New System.Drawing.Size(13, 13)
        Me.Arrow143.TabIndex = 3181
        Me.Arrow143.Visible = False
        '
        'Arrow142
        '
        Me.Arrow142.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow142.Location = New System.Drawing.Point(291, 275)
        Me.Arrow142.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow142.Name = "Arrow142"
        Me.Arrow142.Size = New System.Drawing.Size(13, 13)
        Me.Arrow142.TabIndex = 3180
        Me.Arrow142.Visible = False
        '
        'Arrow141
        '
        Me.Arrow141.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow141.Location = New System.Drawing.Point(205, 275)
        Me.Arrow141.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow141.Name = "Arrow141"
        Me.Arrow141.Size = New System.Drawing.Size(13, 13)
        Me.Arrow141.TabIndex = 3179
        Me.Arrow141.Visible = False
        '
        'Arrow138
        '
        Me.Arrow138.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow138.Location = New System.Drawing.Point(806, 227)
        Me.Arrow138.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow138.Name = "Arrow138"
        Me.Arrow138.Size = New System.Drawing.Size(13, 13)
        Me.Arrow138.TabIndex = 3178
        Me.Arrow138.Visible = False
        '
        'Arrow137
        '
        Me.Arrow137.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow137.Location = New System.Drawing.Point(720, 227)
        Me.Arrow137.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow137.Name = "Arrow137"
        Me.Arrow137.Size = New System.Drawing.Size(13, 13)
        Me.Arrow137.TabIndex = 3177
        Me.Arrow137.Visible = False
        '
        'Arrow136
        '
        Me.Arrow136.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow136.Location = New System.Drawing.Point(634, 227)
        Me.Arrow136.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow136.Name = "Arrow136"
        Me.Arrow136.Size = New System.Drawing.Size(13, 13)
        Me.Arrow136.TabIndex = 3176
        Me.Arrow136.Visible = False
        '
        'Arrow135
        '
        Me.Arrow135.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow135.Location = New System.Drawing.Point(548, 227)
        Me.Arrow135.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow135.Name = "Arrow135"
        Me.Arrow135.Size = New System.Drawing.Size(13, 13)
        Me.Arrow135.TabIndex = 3175
        Me.Arrow135.Visible = False
        '
        'Arrow134
        '
        Me.Arrow134.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow134.Location = New System.Drawing.Point(462, 227)
        Me.Arrow134.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow134.Name = "Arrow134"
        Me.Arrow134.Size = New System.Drawing.Size(13, 13)
        Me.Arrow134.TabIndex = 3174
        Me.Arrow134.Visible = False
        '
        'Arrow133
        '
        Me.Arrow133.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow133.Location = New System.Drawing.Point(377, 227)
        Me.Arrow133.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow133.Name = "Arrow133"
        Me.Arrow133.Size = New System.Drawing.Size(13, 13)
        Me.Arrow133.TabIndex = 3173
        Me.Arrow133.Visible = False
        '
        'Arrow132
        '
        Me.Arrow132.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow132.Location = New System.Drawing.Point(291, 227)
        Me.Arrow132.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow132.Name = "Arrow132"
        Me.Arrow132.Size = New System.Drawing.Size(13, 13)
        Me.Arrow132.TabIndex = 3172
        Me.Arrow132.Visible = False
        '
        'Arrow131
        '
        Me.Arrow131.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow131.Location = New System.Drawing.Point(205, 227)
        Me.Arrow131.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow131.Name = "Arrow131"
        Me.Arrow131.Size = New System.Drawing.Size(13, 13)
        Me.Arrow131.TabIndex = 3171
        Me.Arrow131.Visible = False
        '
        'ArrowLossUp9
        '
        Me.ArrowLossUp9.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowLossUp9.Location = New System.Drawing.Point(925, 535)
        Me.ArrowLossUp9.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossUp9.Name = "ArrowLossUp9"
        Me.ArrowLossUp9.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossUp9.TabIndex = 3170
        Me.ArrowLossUp9.Visible = False
        '
        'ArrowUp199
        '
        Me.ArrowUp199.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp199.Location = New System.Drawing.Point(836, 535)
        Me.ArrowUp199.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp199.Name = "ArrowUp199"
        Me.ArrowUp199.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp199.TabIndex = 3169
        Me.ArrowUp199.Visible = False
        '
        'ArrowUp198
        '
        Me.ArrowUp198.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp198.Location = New System.Drawing.Point(750, 535)
        Me.ArrowUp198.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp198.Name = "ArrowUp198"
        Me.ArrowUp198.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp198.TabIndex = 3168
        Me.ArrowUp198.Visible = False
        '
        'ArrowUp197
        '
        Me.ArrowUp197.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp197.Location = New System.Drawing.Point(664, 535)
        Me.ArrowUp197.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp197.Name = "ArrowUp197"
        Me.ArrowUp197.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp197.TabIndex = 3167
        Me.ArrowUp197.Visible = False
        '
        'ArrowUp196
        '
        Me.ArrowUp196.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp196.Location = New System.Drawing.Point(578, 535)
        Me.ArrowUp196.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp196.Name = "ArrowUp196"
        Me.ArrowUp196.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp196.TabIndex = 3166
        Me.ArrowUp196.Visible = False
        '
        'ArrowUp195
        '
        Me.ArrowUp195.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp195.Location = New System.Drawing.Point(492, 535)
        Me.ArrowUp195.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp195.Name = "ArrowUp195"
        Me.ArrowUp195.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp195.TabIndex = 3165
        Me.ArrowUp195.Visible = False
        '
        'ArrowUp194
        '
        Me.ArrowUp194.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp194.Location = New System.Drawing.Point(406, 535)
        Me.ArrowUp194.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp194.Name = "ArrowUp194"
        Me.ArrowUp194.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp194.TabIndex = 3164
        Me.ArrowUp194.Visible = False
        '
        'ArrowUp193
        '
        Me.ArrowUp193.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp193.Location = New System.Drawing.Point(320, 535)
        Me.ArrowUp193.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp193.Name = "ArrowUp193"
        Me.ArrowUp193.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp193.TabIndex = 3163
        Me.ArrowUp193.Visible = False
        '
        'ArrowUp192
        '
        Me.ArrowUp192.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp192.Location = New System.Drawing.Point(234, 535)
        Me.ArrowUp192.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp192.Name = "ArrowUp192"
        Me.ArrowUp192.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp192.TabIndex = 3162
        Me.ArrowUp192.Visible = False
        '
        'ArrowLossUp8
        '
        Me.ArrowLossUp8.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowLossUp8.Location = New System.Drawing.Point(925, 487)
        Me.ArrowLossUp8.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossUp8.Name = "ArrowLossUp8"
        Me.ArrowLossUp8.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossUp8.TabIndex = 3161
        Me.ArrowLossUp8.Visible = False
        '
        'ArrowUp189
        '
        Me.ArrowUp189.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp189.Location = New System.Drawing.Point(836, 487)
        Me.ArrowUp189.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp189.Name = "ArrowUp189"
        Me.ArrowUp189.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp189.TabIndex = 3160
        Me.ArrowUp189.Visible = False
        '
        'ArrowUp188
        '
        Me.ArrowUp188.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp188.Location = New System.Drawing.Point(750, 487)
        Me.ArrowUp188.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp188.Name = "ArrowUp188"
        Me.ArrowUp188.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp188.TabIndex = 3159
        Me.ArrowUp188.Visible = False
        '
        'ArrowUp187
        '
        Me.ArrowUp187.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp187.Location = New System.Drawing.Point(664, 487)
        Me.ArrowUp187.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp187.Name = "ArrowUp187"
        Me.ArrowUp187.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp187.TabIndex = 3158
        Me.ArrowUp187.Visible = False
        '
        'ArrowUp186
        '
        Me.ArrowUp186.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp186.Location = New System.Drawing.Point(578, 487)
        Me.ArrowUp186.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp186.Name = "ArrowUp186"
        Me.ArrowUp186.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp186.TabIndex = 3157
        Me.ArrowUp186.Visible = False
        '
        'ArrowUp185
        '
        Me.ArrowUp185.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp185.Location = New System.Drawing.Point(492, 487)
        Me.ArrowUp185.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp185.Name = "ArrowUp185"
        Me.ArrowUp185.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp185.TabIndex = 3156
        Me.ArrowUp185.Visible = False
        '
        'ArrowUp184
        '
        Me.ArrowUp184.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp184.Location = New System.Drawing.Point(406, 487)
        Me.ArrowUp184.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp184.Name = "ArrowUp184"
        Me.ArrowUp184.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp184.TabIndex = 3155
        Me.ArrowUp184.Visible = False
        '
        'ArrowUp183
        '
        Me.ArrowUp183.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp183.Location = New System.Drawing.Point(320, 487)
        Me.ArrowUp183.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp183.Name = "ArrowUp183"
        Me.ArrowUp183.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp183.TabIndex = 3154
        Me.ArrowUp183.Visible = False
        '
        'ArrowUp182
        '
        Me.ArrowUp182.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp182.Location = New System.Drawing.Point(234, 487)
        Me.ArrowUp182.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp182.Name = "ArrowUp182"
        Me.ArrowUp182.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp182.TabIndex = 3153
        Me.ArrowUp182.Visible = False
        '
        'ArrowLossUp7
        '
        Me.ArrowLossUp7.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowLossUp7.Location = New System.Drawing.Point(925, 439)
        Me.ArrowLossUp7.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossUp7.Name = "ArrowLossUp7"
        Me.ArrowLossUp7.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossUp7.TabIndex = 3152
        Me.ArrowLossUp7.Visible = False
        '
        'ArrowUp179
        '
        Me.ArrowUp179.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp179.Location = New System.Drawing.Point(836, 439)
        Me.ArrowUp179.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp179.Name = "ArrowUp179"
        Me.ArrowUp179.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp179.TabIndex = 3151
        Me.ArrowUp179.Visible = False
        '
        'ArrowUp178
        '
        Me.ArrowUp178.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp178.Location = New System.Drawing.Point(750, 439)
        Me.ArrowUp178.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp178.Name = "ArrowUp178"
        Me.ArrowUp178.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp178.TabIndex = 3150
        Me.ArrowUp178.Visible = False
        '
        'ArrowUp177
        '
        Me.ArrowUp177.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp177.Location = New System.Drawing.Point(664, 439)
        Me.ArrowUp177.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp177.Name = "ArrowUp177"
        Me.ArrowUp177.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp177.TabIndex = 3149
        Me.ArrowUp177.Visible = False
        '
        'ArrowUp176
        '
        Me.ArrowUp176.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp176.Location = New System.Drawing.Point(578, 439)
        Me.ArrowUp176.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp176.Name = "ArrowUp176"
        Me.ArrowUp176.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp176.TabIndex = 3148
        Me.ArrowUp176.Visible = False
        '
        'ArrowUp175
        '
        Me.ArrowUp175.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp175.Location = New System.Drawing.Point(492, 439)
        Me.ArrowUp175.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp175.Name = "ArrowUp175"
        Me.ArrowUp175.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp175.TabIndex = 3147
        Me.ArrowUp175.Visible = False
        '
        'ArrowUp174
        '
        Me.ArrowUp174.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp174.Location = New System.Drawing.Point(406, 439)
        Me.ArrowUp174.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp174.Name = "ArrowUp174"
        Me.ArrowUp174.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp174.TabIndex = 3146
        Me.ArrowUp174.Visible = False
        '
        'ArrowUp173
        '
        Me.ArrowUp173.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp173.Location = New System.Drawing.Point(320, 439)
        Me.ArrowUp173.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp173.Name = "ArrowUp173"
        Me.ArrowUp173.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp173.TabIndex = 3145
        Me.ArrowUp173.Visible = False
        '
        'ArrowUp172
        '
        Me.ArrowUp172.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp172.Location = New System.Drawing.Point(234, 439)
        Me.ArrowUp172.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp172.Name = "ArrowUp172"
        Me.ArrowUp172.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp172.TabIndex = 3144
        Me.ArrowUp172.Visible = False
        '
        'ArrowLossUp6
        '
        Me.ArrowLossUp6.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowLossUp6.Location = New System.Drawing.Point(925, 391)
        Me.ArrowLossUp6.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossUp6.Name = "ArrowLossUp6"
        Me.ArrowLossUp6.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossUp6.TabIndex = 3143
        Me.ArrowLossUp6.Visible = False
        '
        'ArrowUp169
        '
        Me.ArrowUp169.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp169.Location = New System.Drawing.Point(836, 391)
        Me.ArrowUp169.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp169.Name = "ArrowUp169"
        Me.ArrowUp169.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp169.TabIndex = 3142
        Me.ArrowUp169.Visible = False
        '
        'ArrowUp168
        '
        Me.ArrowUp168.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp168.Location = New System.Drawing.Point(750, 391)
        Me.ArrowUp168.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp168.Name = "ArrowUp168"
        Me.ArrowUp168.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp168.TabIndex = 3141
        Me.ArrowUp168.Visible = False
        '
        'ArrowUp167
        '
        Me.ArrowUp167.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp167.Location = New System.Drawing.Point(664, 391)
        Me.ArrowUp167.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp167.Name = "ArrowUp167"
        Me.ArrowUp167.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp167.TabIndex = 3140
        Me.ArrowUp167.Visible = False
        '
        'ArrowUp166
        '
        Me.ArrowUp166.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp166.Location = New System.Drawing.Point(578, 391)
        Me.ArrowUp166.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp166.Name = "ArrowUp166"
        Me.ArrowUp166.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp166.TabIndex = 3139
        Me.ArrowUp166.Visible = False
        '
        'ArrowUp165
        '
        Me.ArrowUp165.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp165.Location = New System.Drawing.Point(492, 391)
        Me.ArrowUp165.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp165.Name = "ArrowUp165"
        Me.ArrowUp165.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp165.TabIndex = 3138
        Me.ArrowUp165.Visible = False
        '
        'ArrowUp164
        '
        Me.ArrowUp164.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp164.Location = New System.Drawing.Point(406, 391)
        Me.ArrowUp164.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp164.Name = "ArrowUp164"
        Me.ArrowUp164.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp164.TabIndex = 3137
        Me.ArrowUp164.Visible = False
        '
        'ArrowUp163
        '
        Me.ArrowUp163.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp163.Location = New System.Drawing.Point(320, 391)
        Me.ArrowUp163.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp163.Name = "ArrowUp163"
        Me.ArrowUp163.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp163.TabIndex = 3136
        Me.ArrowUp163.Visible = False
        '
        'ArrowUp162
        '
        Me.ArrowUp162.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp162.Location = New System.Drawing.Point(234, 391)
        Me.ArrowUp162.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp162.Name = "ArrowUp162"
        Me.ArrowUp162.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp162.TabIndex = 3135
        Me.ArrowUp162.Visible = False
        '
        'ArrowLossUp5
        '
        Me.ArrowLossUp5.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowLossUp5.Location = New System.Drawing.Point(925, 343)
        Me.ArrowLossUp5.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossUp5.Name = "ArrowLossUp5"
        Me.ArrowLossUp5.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossUp5.TabIndex = 3134
        Me.ArrowLossUp5.Visible = False
        '
        'ArrowUp159
        '
        Me.ArrowUp159.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp159.Location = New System.Drawing.Point(836, 343)
        Me.ArrowUp159.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp159.Name = "ArrowUp159"
        Me.ArrowUp159.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp159.TabIndex = 3133
        Me.ArrowUp159.Visible = False
        '
        'ArrowUp158
        '
        Me.ArrowUp158.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp158.Location = New System.Drawing.Point(750, 343)
        Me.ArrowUp158.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp158.Name = "ArrowUp158"
        Me.ArrowUp158.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp158.TabIndex = 3132
        Me.ArrowUp158.Visible = False
        '
        'ArrowUp157
        '
        Me.ArrowUp157.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp157.Location = New System.Drawing.Point(664, 343)
        Me.ArrowUp157.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp157.Name = "ArrowUp157"
        Me.ArrowUp157.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp157.TabIndex = 3131
        Me.ArrowUp157.Visible = False
        '
        'ArrowUp156
        '
        Me.ArrowUp156.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp156.Location = New System.Drawing.Point(578, 343)
        Me.ArrowUp156.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp156.Name = "ArrowUp156"
        Me.ArrowUp156.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp156.TabIndex = 3130
        Me.ArrowUp156.Visible = False
        '
        'ArrowUp155
        '
        Me.ArrowUp155.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp155.Location = New System.Drawing.Point(492, 343)
        Me.ArrowUp155.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp155.Name = "ArrowUp155"
        Me.ArrowUp155.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp155.TabIndex = 3129
        Me.ArrowUp155.Visible = False
        '
        'ArrowUp154
        '
        Me.ArrowUp154.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp154.Location = New System.Drawing.Point(406, 343)
        Me.ArrowUp154.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp154.Name = "ArrowUp154"
        Me.ArrowUp154.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp154.TabIndex = 3128
        Me.ArrowUp154.Visible = False
        '
        'ArrowUp153
        '
        Me.ArrowUp153.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp153.Location = New System.Drawing.Point(320, 343)
        Me.ArrowUp153.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp153.Name = "ArrowUp153"
        Me.ArrowUp153.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp153.TabIndex = 3127
        Me.ArrowUp153.Visible = False
        '
        'ArrowUp152
        '
        Me.ArrowUp152.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp152.Location = New System.Drawing.Point(234, 343)
        Me.ArrowUp152.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp152.Name = "ArrowUp152"
        Me.ArrowUp152.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp152.TabIndex = 3126
        Me.ArrowUp152.Visible = False
        '
        'ArrowLossUp4
        '
        Me.ArrowLossUp4.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowLossUp4.Location = New System.Drawing.Point(925, 295)
        Me.ArrowLossUp4.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossUp4.Name = "ArrowLossUp4"
        Me.ArrowLossUp4.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossUp4.TabIndex = 3125
        Me.ArrowLossUp4.Visible = False
        '
        'ArrowUp149
        '
        Me.ArrowUp149.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp149.Location = New System.Drawing.Point(836, 295)
        Me.ArrowUp149.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp149.Name = "ArrowUp149"
        Me.ArrowUp149.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp149.TabIndex = 3124
        Me.ArrowUp149.Visible = False
        '
        'ArrowUp148
        '
        Me.ArrowUp148.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp148.Location = New System.Drawing.Point(750, 295)
        Me.ArrowUp148.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp148.Name = "ArrowUp148"
        Me.ArrowUp148.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp148.TabIndex = 3123
        Me.ArrowUp148.Visible = False
        '
        'ArrowUp147
        '
        Me.ArrowUp147.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp147.Location = New System.Drawing.Point(664, 295)
        Me.ArrowUp147.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp147.Name = "ArrowUp147"
        Me.ArrowUp147.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp147.TabIndex = 3122
        Me.ArrowUp147.Visible = False
        '
        'ArrowUp146
        '
        Me.ArrowUp146.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp146.Location = New System.Drawing.Point(578, 295)
        Me.ArrowUp146.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp146.Name = "ArrowUp146"
        Me.ArrowUp146.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp146.TabIndex = 3121
        Me.ArrowUp146.Visible = False
        '
        'ArrowUp145
        '
        Me.ArrowUp145.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp145.Location = New System.Drawing.Point(492, 295)
        Me.ArrowUp145.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp145.Name = "ArrowUp145"
        Me.ArrowUp145.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp145.TabIndex = 3120
        Me.ArrowUp145.Visible = False
        '
        'ArrowUp144
        '
        Me.ArrowUp144.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp144.Location = New System.Drawing.Point(406, 295)
        Me.ArrowUp144.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp144.Name = "ArrowUp144"
        Me.ArrowUp144.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp144.TabIndex = 3119
        Me.ArrowUp144.Visible = False
        '
        'ArrowUp143
        '
        Me.ArrowUp143.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp143.Location = New System.Drawing.Point(320, 295)
        Me.ArrowUp143.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp143.Name = "ArrowUp143"
        Me.ArrowUp143.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp143.TabIndex = 3118
        Me.ArrowUp143.Visible = False
        '
        'ArrowUp142
        '
        Me.ArrowUp142.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp142.Location = New System.Drawing.Point(234, 295)
        Me.ArrowUp142.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp142.Name = "ArrowUp142"
        Me.ArrowUp142.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp142.TabIndex = 3117
        Me.ArrowUp142.Visible = False
        '
        'ArrowLossUp3
        '
        Me.ArrowLossUp3.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowLossUp3.Location = New System.Drawing.Point(925, 247)
        Me.ArrowLossUp3.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossUp3.Name = "ArrowLossUp3"
        Me.ArrowLossUp3.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossUp3.TabIndex = 3116
        Me.ArrowLossUp3.Visible = False
        '
        'ArrowUp139
        '
        Me.ArrowUp139.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp139.Location = New System.Drawing.Point(836, 247)
        Me.ArrowUp139.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp139.Name = "ArrowUp139"
        Me.ArrowUp139.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp139.TabIndex = 3115
        Me.ArrowUp139.Visible = False
        '
        'ArrowUp138
        '
        Me.ArrowUp138.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp138.Location = New System.Drawing.Point(750, 247)
        Me.ArrowUp138.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp138.Name = "ArrowUp138"
        Me.ArrowUp138.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp138.TabIndex = 3114
        Me.ArrowUp138.Visible = False
        '
        'ArrowUp137
        '
        Me.ArrowUp137.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp137.Location = New System.Drawing.Point(664, 247)
        Me.ArrowUp137.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp137.Name = "ArrowUp137"
        Me.ArrowUp137.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp137.TabIndex = 3113
        Me.ArrowUp137.Visible = False
        '
        'ArrowUp136
        '
        Me.ArrowUp136.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp136.Location = New System.Drawing.Point(578, 247)
        Me.ArrowUp136.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp136.Name = "ArrowUp136"
        Me.ArrowUp136.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp136.TabIndex = 3112
        Me.ArrowUp136.Visible = False
        '
        'ArrowUp135
        '
        Me.ArrowUp135.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp135.Location = New System.Drawing.Point(492, 247)
        Me.ArrowUp135.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp135.Name = "ArrowUp135"
        Me.ArrowUp135.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp135.TabIndex = 3111
        Me.ArrowUp135.Visible = False
        '
        'ArrowUp134
        '
        Me.ArrowUp134.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp134.Location = New System.Drawing.Point(406, 247)
        Me.ArrowUp134.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp134.Name = "ArrowUp134"
        Me.ArrowUp134.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp134.TabIndex = 3110
        Me.ArrowUp134.Visible = False
        '
        'ArrowUp133
        '
        Me.ArrowUp133.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp133.Location = New System.Drawing.Point(320, 247)
        Me.ArrowUp133.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp133.Name = "ArrowUp133"
        Me.ArrowUp133.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp133.TabIndex = 3109
        Me.ArrowUp133.Visible = False
        '
        'ArrowUp132
        '
        Me.ArrowUp132.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp132.Location = New System.Drawing.Point(234, 247)
        Me.ArrowUp132.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp132.Name = "ArrowUp132"
        Me.ArrowUp132.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp132.TabIndex = 3108
        Me.ArrowUp132.Visible = False
        '
        'Arrow109
        '
        Me.Arrow109.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow109.Location = New System.Drawing.Point(119, 515)
        Me.Arrow109.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow109.Name = "Arrow109"
        Me.Arrow109.Size = New System.Drawing.Size(13, 13)
        Me.Arrow109.TabIndex = 3037
        Me.Arrow109.Visible = False
        '
        'Arrow108
        '
        Me.Arrow108.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow108.Location = New System.Drawing.Point(119, 467)
        Me.Arrow108.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow108.Name = "Arrow108"
        Me.Arrow108.Size = New System.Drawing.Size(13, 13)
        Me.Arrow108.TabIndex = 3036
        Me.Arrow108.Visible = False
        '
        'Arrow107
        '
        Me.Arrow107.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow107.Location = New System.Drawing.Point(119, 419)
        Me.Arrow107.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow107.Name = "Arrow107"
        Me.Arrow107.Size = New System.Drawing.Size(13, 13)
        Me.Arrow107.TabIndex = 3035
        Me.Arrow107.Visible = False
        '
        'Arrow106
        '
        Me.Arrow106.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow106.Location = New System.Drawing.Point(119, 371)
        Me.Arrow106.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow106.Name = "Arrow106"
        Me.Arrow106.Size = New System.Drawing.Size(13, 13)
        Me.Arrow106.TabIndex = 3034
        Me.Arrow106.Visible = False
        '
        'Arrow105
        '
        Me.Arrow105.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow105.Location = New System.Drawing.Point(119, 323)
        Me.Arrow105.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow105.Name = "Arrow105"
        Me.Arrow105.Size = New System.Drawing.Size(13, 13)
        Me.Arrow105.TabIndex = 3009
        Me.Arrow105.Visible = False
        '
        'Arrow104
        '
        Me.Arrow104.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow104.Location = New System.Drawing.Point(119, 275)
        Me.Arrow104.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow104.Name = "Arrow104"
        Me.Arrow104.Size = New System.Drawing.Size(13, 13)
        Me.Arrow104.TabIndex = 3008
        Me.Arrow104.Visible = False
        '
        'Arrow103
        '
        Me.Arrow103.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow103.Location = New System.Drawing.Point(119, 227)
        Me.Arrow103.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow103.Name = "Arrow103"
        Me.Arrow103.Size = New System.Drawing.Size(13, 13)
        Me.Arrow103.TabIndex = 3007
        Me.Arrow103.Visible = False
        '
        'ArrowLossDown8
        '
        Me.ArrowLossDown8.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_Down2
        Me.ArrowLossDown8.Location = New System.Drawing.Point(65, 495)
        Me.ArrowLossDown8.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossDown8.Name = "ArrowLossDown8"
        Me.ArrowLossDown8.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossDown8.TabIndex = 3032
        Me.ArrowLossDown8.Visible = False
        '
        'ArrowLossDown7
        '
        Me.ArrowLossDown7.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_Down2
        Me.ArrowLossDown7.Location = New System.Drawing.Point(65, 447)
        Me.ArrowLossDown7.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossDown7.Name = "ArrowLossDown7"
        Me.ArrowLossDown7.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossDown7.TabIndex = 3031
        Me.ArrowLossDown7.Visible = False
        '
        'ArrowLossDown6
        '
        Me.ArrowLossDown6.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_Down2
        Me.ArrowLossDown6.Location = New System.Drawing.Point(65, 399)
        Me.ArrowLossDown6.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossDown6.Name = "ArrowLossDown6"
        Me.ArrowLossDown6.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossDown6.TabIndex = 3030
        Me.ArrowLossDown6.Visible = False
        '
        'ArrowLossDown5
        '
        Me.ArrowLossDown5.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_Down2
        Me.ArrowLossDown5.Location = New System.Drawing.Point(65, 351)
        Me.ArrowLossDown5.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossDown5.Name = "ArrowLossDown5"
        Me.ArrowLossDown5.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossDown5.TabIndex = 3029
        Me.ArrowLossDown5.Visible = False
        '
        'ArrowLossDown4
        '
        Me.ArrowLossDown4.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_Down2
        Me.ArrowLossDown4.Location = New System.Drawing.Point(65, 303)
        Me.ArrowLossDown4.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossDown4.Name = "ArrowLossDown4"
        Me.ArrowLossDown4.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossDown4.TabIndex = 3028
        Me.ArrowLossDown4.Visible = False
        '
        'ArrowLossDown3
        '
        Me.ArrowLossDown3.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_Down2
        Me.ArrowLossDown3.Location = New System.Drawing.Point(65, 255)
        Me.ArrowLossDown3.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossDown3.Name = "ArrowLossDown3"
        Me.ArrowLossDown3.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossDown3.TabIndex = 3027
        Me.ArrowLossDown3.Visible = False
        '
        'ArrowLossUp2
        '
        Me.ArrowLossUp2.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowLossUp2.Location = New System.Drawing.Point(925, 199)
        Me.ArrowLossUp2.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossUp2.Name = "ArrowLossUp2"
        Me.ArrowLossUp2.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossUp2.TabIndex = 3019
        Me.ArrowLossUp2.Visible = False
        '
        'Arrow129
        '
        Me.Arrow129.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow129.Location = New System.Drawing.Point(892, 179)
        Me.Arrow129.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow129.Name = "Arrow129"
        Me.Arrow129.Size = New System.Drawing.Size(13, 13)
        Me.Arrow129.TabIndex = 3018
        Me.Arrow129.Visible = False
        '
        'Arrow119
        '
        Me.Arrow119.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow119.Location = New System.Drawing.Point(892, 131)
        Me.Arrow119.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow119.Name = "Arrow119"
        Me.Arrow119.Size = New System.Drawing.Size(13, 13)
        Me.Arrow119.TabIndex = 3017
        Me.Arrow119.Visible = False
        '
        'ArrowLossDown2
        '
        Me.ArrowLossDown2.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_Down2
        Me.ArrowLossDown2.Location = New System.Drawing.Point(65, 207)
        Me.ArrowLossDown2.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowLossDown2.Name = "ArrowLossDown2"
        Me.ArrowLossDown2.Size = New System.Drawing.Size(13, 13)
        Me.ArrowLossDown2.TabIndex = 3016
        Me.ArrowLossDown2.Visible = False
        '
        'Arrow128
        '
        Me.Arrow128.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow128.Location = New System.Drawing.Point(806, 179)
        Me.Arrow128.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow128.Name = "Arrow128"
        Me.Arrow128.Size = New System.Drawing.Size(13, 13)
        Me.Arrow128.TabIndex = 3014
        Me.Arrow128.Visible = False
        '
        'Arrow127
        '
        Me.Arrow127.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow127.Location = New System.Drawing.Point(720, 179)
        Me.Arrow127.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow127.Name = "Arrow127"
        Me.Arrow127.Size = New System.Drawing.Size(13, 13)
        Me.Arrow127.TabIndex = 3013
        Me.Arrow127.Visible = False
        '
        'Arrow126
        '
        Me.Arrow126.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow126.Location = New System.Drawing.Point(634, 179)
        Me.Arrow126.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow126.Name = "Arrow126"
        Me.Arrow126.Size = New System.Drawing.Size(13, 13)
        Me.Arrow126.TabIndex = 3012
        Me.Arrow126.Visible = False
        '
        'Arrow125
        '
        Me.Arrow125.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow125.Location = New System.Drawing.Point(548, 179)
        Me.Arrow125.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow125.Name = "Arrow125"
        Me.Arrow125.Size = New System.Drawing.Size(13, 13)
        Me.Arrow125.TabIndex = 3011
        Me.Arrow125.Visible = False
        '
        'Arrow102
        '
        Me.Arrow102.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Black_R
        Me.Arrow102.Location = New System.Drawing.Point(119, 179)
        Me.Arrow102.Margin = New System.Windows.Forms.Padding(0)
        Me.Arrow102.Name = "Arrow102"
        Me.Arrow102.Size = New System.Drawing.Size(13, 13)
        Me.Arrow102.TabIndex = 3006
        Me.Arrow102.Visible = False
        '
        'ArrowUp129
        '
        Me.ArrowUp129.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp129.Location = New System.Drawing.Point(836, 199)
        Me.ArrowUp129.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp129.Name = "ArrowUp129"
        Me.ArrowUp129.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp129.TabIndex = 3005
        Me.ArrowUp129.Visible = False
        '
        'ArrowUp128
        '
        Me.ArrowUp128.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp128.Location = New System.Drawing.Point(750, 199)
        Me.ArrowUp128.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp128.Name = "ArrowUp128"
        Me.ArrowUp128.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp128.TabIndex = 3004
        Me.ArrowUp128.Visible = False
        '
        'ArrowUp127
        '
        Me.ArrowUp127.Image = Global.Blackjack_Analyst.My.Resources.Resources.Arrow_Small_Red_U
        Me.ArrowUp127.Location = New System.Drawing.Point(664, 199)
        Me.ArrowUp127.Margin = New System.Windows.Forms.Padding(0)
        Me.ArrowUp127.Name = "ArrowUp127"
        Me.ArrowUp127.Size = New System.Drawing.Size(13, 13)
        Me.ArrowUp127.TabIndex = 3003
        Me.ArrowUp127.Visible = False
    End Sub

End Class
