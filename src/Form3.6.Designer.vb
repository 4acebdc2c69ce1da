Partial Class Form3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Button47
        '
        Me.Button47.Text = "Chage"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(245, 368)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(46, 21)
        Me.TextBox69.TabIndex = 189
        Me.TextBox69.Text = "0"
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Checked = True
        Me.CheckBox75.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox75.Location = New System.Drawing.Point(67, 370)
        Me.CheckBox75.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(123, 16)
        Me.CheckBox75.TabIndex = 188
        Me.CheckBox75.Text = "Pos. PWM 2400  :"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(13, 341)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(9, 12)
        Me.Label92.TabIndex = 187
        Me.Label92.Text = "."
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(354, 335)
        Me.Button46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(60, 23)
        Me.Button46.TabIndex = 186
        Me.Button46.Text = "Chage"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(245, 337)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(46, 21)
        Me.TextBox68.TabIndex = 185
        Me.TextBox68.Text = "0"
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Checked = True
        Me.CheckBox74.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox74.Location = New System.Drawing.Point(67, 340)
        Me.CheckBox74.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(126, 16)
        Me.CheckBox74.TabIndex = 184
        Me.CheckBox74.Text = "Temper. 50 Deg  :"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(13, 319)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(9, 12)
        Me.Label91.TabIndex = 183
        Me.Label91.Text = "."
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(354, 311)
        Me.Button45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(60, 23)
        Me.Button45.TabIndex = 182
        Me.Button45.Text = "Chage"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(245, 314)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(46, 21)
        Me.TextBox67.TabIndex = 181
        Me.TextBox67.Text = "0"
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Checked = True
        Me.CheckBox73.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox73.Location = New System.Drawing.Point(67, 316)
        Me.CheckBox73.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(126, 16)
        Me.CheckBox73.TabIndex = 180
        Me.CheckBox73.Text = "Temper. 25 Deg  :"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(13, 281)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(9, 12)
        Me.Label90.TabIndex = 179
        Me.Label90.Text = "."
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(354, 275)
        Me.Button44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(60, 23)
        Me.Button44.TabIndex = 178
        Me.Button44.Text = "Chage"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(245, 277)
        Me.TextBox66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(46, 21)
        Me.TextBox66.TabIndex = 177
        Me.TextBox66.Text = "0"
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Checked = True
        Me.CheckBox72.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox72.Location = New System.Drawing.Point(67, 280)
        Me.CheckBox72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(118, 16)
        Me.CheckBox72.TabIndex = 176
        Me.CheckBox72.Text = "ADC Sampling  :"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(13, 259)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(9, 12)
        Me.Label89.TabIndex = 175
        Me.Label89.Text = "."
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(354, 251)
        Me.Button43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(60, 23)
        Me.Button43.TabIndex = 174
        Me.Button43.Text = "Chage"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(245, 254)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(46, 21)
        Me.TextBox65.TabIndex = 173
        Me.TextBox65.Text = "0"
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Checked = True
        Me.CheckBox71.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox71.Location = New System.Drawing.Point(67, 256)
        Me.CheckBox71.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(136, 16)
        Me.CheckBox71.TabIndex = 172
        Me.CheckBox71.Text = "Hermite Sampling  :"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(13, 235)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(9, 12)
        Me.Label88.TabIndex = 171
        Me.Label88.Text = "."
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(354, 229)
        Me.Button42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(60, 23)
        Me.Button42.TabIndex = 170
        Me.Button42.Text = "Chage"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(245, 232)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(46, 21)
        Me.TextBox64.TabIndex = 169
        Me.TextBox64.Text = "0"
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Checked = True
        Me.CheckBox70.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox70.Location = New System.Drawing.Point(67, 233)
        Me.CheckBox70.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(138, 16)
        Me.CheckBox70.TabIndex = 168
        Me.CheckBox70.Text = "Velocity Sampling  :"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(13, 212)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(9, 12)
        Me.Label87.TabIndex = 167
        Me.Label87.Text = "."
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(354, 206)
        Me.Button41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(60, 23)
        Me.Button41.TabIndex = 166
        Me.Button41.Text = "Chage"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(245, 208)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(46, 21)
        Me.TextBox63.TabIndex = 165
        Me.TextBox63.Text = "0"
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Checked = True
        Me.CheckBox69.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox69.Location = New System.Drawing.Point(67, 211)
        Me.CheckBox69.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(142, 16)
        Me.CheckBox69.TabIndex = 164
        Me.CheckBox69.Text = "PID Pos. Sampling  :"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(13, 187)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(9, 12)
        Me.Label86.TabIndex = 163
        Me.Label86.Text = "."
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(354, 181)
        Me.Button40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(60, 23)
        Me.Button40.TabIndex = 162
        Me.Button40.Text = "Chage"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(245, 183)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(46, 21)
        Me.TextBox62.TabIndex = 161
        Me.TextBox62.Text = "0"
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Checked = True
        Me.CheckBox68.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox68.Location = New System.Drawing.Point(67, 184)
        Me.CheckBox68.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(148, 16)
        Me.CheckBox68.TabIndex = 160
        Me.CheckBox68.Text = "Temper. Lock Time  :"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(13, 165)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(9, 12)
        Me.Label85.TabIndex = 159
        Me.Label85.Text = "."
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(354, 158)
        Me.Button39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(60, 23)
        Me.Button39.TabIndex = 158
        Me.Button39.Text = "Chage"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(245, 160)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(46, 21)
        Me.TextBox61.TabIndex = 157
        Me.TextBox61.Text = "0"
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Checked = True
        Me.CheckBox67.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox67.Location = New System.Drawing.Point(67, 162)
        Me.CheckBox67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(142, 16)
        Me.CheckBox67.TabIndex = 156
        Me.CheckBox67.Text = "Temper. Lock limit  :"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(13, 141)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(9, 12)
        Me.Label84.TabIndex = 155
        Me.Label84.Text = "."
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(354, 135)
        Me.Button38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(60, 23)
        Me.Button38.TabIndex = 154
        Me.Button38.Text = "Chage"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(245, 136)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(46, 21)
        Me.TextBox60.TabIndex = 153
        Me.TextBox60.Text = "0"
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Checked = True
        Me.CheckBox66.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox66.Location = New System.Drawing.Point(67, 139)
        Me.CheckBox66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(140, 16)
        Me.CheckBox66.TabIndex = 152
        Me.CheckBox66.Text = "Torque Lock Time  :"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(13, 118)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(9, 12)
        Me.Label83.TabIndex = 151
        Me.Label83.Text = "."
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(354, 112)
        Me.Button53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(60, 23)
        Me.Button53.TabIndex = 150
        Me.Button53.Text = "Chage"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(245, 114)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(46, 21)
        Me.TextBox59.TabIndex = 149
        Me.TextBox59.Text = "0"
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Checked = True
        Me.CheckBox65.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox65.Location = New System.Drawing.Point(67, 117)
        Me.CheckBox65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(165, 16)
        Me.CheckBox65.TabIndex = 148
        Me.CheckBox65.Text = "Pos. Lock Torque ratio  :"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(13, 96)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(9, 12)
        Me.Label82.TabIndex = 147
        Me.Label82.Text = "."
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(354, 88)
        Me.Button59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(60, 23)
        Me.Button59.TabIndex = 146
        Me.Button59.Text = "Chage"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(245, 91)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(46, 21)
        Me.TextBox58.TabIndex = 145
        Me.TextBox58.Text = "0"
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Checked = True
        Me.CheckBox64.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox64.Location = New System.Drawing.Point(67, 93)
        Me.CheckBox64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(126, 16)
        Me.CheckBox64.TabIndex = 144
        Me.CheckBox64.Text = "Pos. Lock Time  :"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(13, 72)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(9, 12)
        Me.Label81.TabIndex = 143
        Me.Label81.Text = "."
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(354, 66)
        Me.Button60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(60, 23)
        Me.Button60.TabIndex = 142
        Me.Button60.Text = "Chage"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(245, 69)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(46, 21)
        Me.TextBox57.TabIndex = 141
        Me.TextBox57.Text = "0"
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Checked = True
        Me.CheckBox63.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox63.Location = New System.Drawing.Point(67, 70)
        Me.CheckBox63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(116, 16)
        Me.CheckBox63.TabIndex = 140
        Me.CheckBox63.Text = "Pos. Lock limit :"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(13, 49)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(9, 12)
        Me.Label80.TabIndex = 139
        Me.Label80.Text = "."
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(354, 43)
        Me.Button62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(60, 23)
        Me.Button62.TabIndex = 138
        Me.Button62.Text = "Chage"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(245, 45)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(46, 21)
        Me.TextBox56.TabIndex = 137
        Me.TextBox56.Text = "0"
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Checked = True
        Me.CheckBox62.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox62.Location = New System.Drawing.Point(67, 48)
        Me.CheckBox62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(68, 16)
        Me.CheckBox62.TabIndex = 136
        Me.CheckBox62.Text = "Pos. 0 :"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(13, 26)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(9, 12)
        Me.Label99.TabIndex = 135
        Me.Label99.Text = "."
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(354, 21)
        Me.Button63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(60, 23)
        Me.Button63.TabIndex = 134
        Me.Button63.Text = "Chage"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(245, 21)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(46, 21)
        Me.TextBox55.TabIndex = 133
        Me.TextBox55.Text = "0"
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Checked = True
        Me.CheckBox61.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox61.Location = New System.Drawing.Point(67, 24)
        Me.CheckBox61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(86, 16)
        Me.CheckBox61.TabIndex = 132
        Me.CheckBox61.Text = "Pos. 4095 :"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(13, 3)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(9, 12)
        Me.Label101.TabIndex = 131
        Me.Label101.Text = "."
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(354, -3)
        Me.Button64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(60, 23)
        Me.Button64.TabIndex = 130
        Me.Button64.Text = "Chage"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(245, 0)
        Me.TextBox81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(46, 21)
        Me.TextBox81.TabIndex = 129
        Me.TextBox81.Text = "0"
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Checked = True
        Me.CheckBox60.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox60.Location = New System.Drawing.Point(67, 1)
        Me.CheckBox60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(164, 16)
        Me.CheckBox60.TabIndex = 128
        Me.CheckBox60.Text = "Pos. Min/Max margine :"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Red
        Me.Label102.Location = New System.Drawing.Point(13, 595)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(217, 15)
        Me.Label102.TabIndex = 212
        Me.Label102.Text = "__________________________________________"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.TextBox108)
        Me.TabPage8.Controls.Add(Me.Button96)
        Me.TabPage8.Controls.Add(Me.Label125)
        Me.TabPage8.Controls.Add(Me.Button92)
        Me.TabPage8.Controls.Add(Me.TextBox106)
        Me.TabPage8.Controls.Add(Me.CheckBox167)
        Me.TabPage8.Controls.Add(Me.Label126)
        Me.TabPage8.Controls.Add(Me.Button93)
        Me.TabPage8.Controls.Add(Me.TextBox107)
        Me.TabPage8.Controls.Add(Me.CheckBox168)
        Me.TabPage8.Controls.Add(Me.Panel6)
        Me.TabPage8.Controls.Add(Me.Label124)
        Me.TabPage8.Controls.Add(Me.Label36)
        Me.TabPage8.Controls.Add(Me.Button91)
        Me.TabPage8.Controls.Add(Me.TextBox105)
        Me.TabPage8.Controls.Add(Me.CheckBox166)
        Me.TabPage8.Controls.Add(Me.Label123)
        Me.TabPage8.Controls.Add(Me.Button90)
        Me.TabPage8.Controls.Add(Me.TextBox104)
        Me.TabPage8.Controls.Add(Me.CheckBox165)
        Me.TabPage8.Controls.Add(Me.Label122)
        Me.TabPage8.Controls.Add(Me.Button89)
        Me.TabPage8.Controls.Add(Me.TextBox103)
        Me.TabPage8.Controls.Add(Me.CheckBox164)
        Me.TabPage8.Controls.Add(Me.Label121)
        Me.TabPage8.Controls.Add(Me.Button88)
        Me.TabPage8.Controls.Add(Me.TextBox102)
        Me.TabPage8.Controls.Add(Me.CheckBox163)
        Me.TabPage8.Controls.Add(Me.Label120)
        Me.TabPage8.Controls.Add(Me.Button87)
        Me.TabPage8.Controls.Add(Me.TextBox101)
        Me.TabPage8.Controls.Add(Me.CheckBox162)
        Me.TabPage8.Controls.Add(Me.Button86)
        Me.TabPage8.Controls.Add(Me.CheckBox161)
        Me.TabPage8.Controls.Add(Me.Label119)
        Me.TabPage8.Controls.Add(Me.Label112)
        Me.TabPage8.Controls.Add(Me.Button79)
        Me.TabPage8.Controls.Add(Me.TextBox87)
        Me.TabPage8.Controls.Add(Me.CheckBox154)
        Me.TabPage8.Controls.Add(Me.Label113)
        Me.TabPage8.Controls.Add(Me.Button80)
        Me.TabPage8.Controls.Add(Me.TextBox88)
        Me.TabPage8.Controls.Add(Me.CheckBox155)
        Me.TabPage8.Controls.Add(Me.Label114)
        Me.TabPage8.Controls.Add(Me.Button81)
        Me.TabPage8.Controls.Add(Me.TextBox89)
        Me.TabPage8.Controls.Add(Me.CheckBox156)
        Me.TabPage8.Controls.Add(Me.Label115)
        Me.TabPage8.Controls.Add(Me.Button82)
        Me.TabPage8.Controls.Add(Me.TextBox90)
        Me.TabPage8.Controls.Add(Me.CheckBox157)
        Me.TabPage8.Controls.Add(Me.Label116)
        Me.TabPage8.Controls.Add(Me.Button83)
        Me.TabPage8.Controls.Add(Me.TextBox91)
        Me.TabPage8.Controls.Add(Me.CheckBox158)
        Me.TabPage8.Controls.Add(Me.Label117)
        Me.TabPage8.Controls.Add(Me.Button84)
        Me.TabPage8.Controls.Add(Me.TextBox92)
        Me.TabPage8.Controls.Add(Me.CheckBox159)
        Me.TabPage8.Controls.Add(Me.Label118)
        Me.TabPage8.Controls.Add(Me.Button85)
        Me.TabPage8.Controls.Add(Me.TextBox96)
        Me.TabPage8.Controls.Add(Me.CheckBox160)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(667, 647)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Vabration"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(469, 406)
        Me.TextBox108.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(46, 21)
        Me.TextBox108.TabIndex = 247
        Me.TextBox108.Text = "0"
        '
        'Button96
        '
        Me.Button96.AutoSize = True
        Me.Button96.Location = New System.Drawing.Point(469, 432)
        Me.Button96.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(57, 23)
        Me.Button96.TabIndex = 246
        Me.Button96.Text = "set"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(34, 464)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(9, 12)
        Me.Label125.TabIndex = 245
        Me.Label125.Text = "."
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(375, 458)
        Me.Button92.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(60, 23)
        Me.Button92.TabIndex = 244
        Me.Button92.Text = "Chage"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(281, 460)
        Me.TextBox106.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(46, 21)
        Me.TextBox106.TabIndex = 243
        Me.TextBox106.Text = "0"
        '
        'CheckBox167
        '
        Me.CheckBox167.AutoSize = True
        Me.CheckBox167.Checked = True
        Me.CheckBox167.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox167.Location = New System.Drawing.Point(88, 462)
        Me.CheckBox167.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.Size = New System.Drawing.Size(62, 16)
        Me.CheckBox167.TabIndex = 242
        Me.CheckBox167.Text = "D-gain"
        Me.CheckBox167.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(34, 437)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(9, 12)
        Me.Label126.TabIndex = 241
        Me.Label126.Text = "."
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(375, 431)
        Me.Button93.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(60, 23)
        Me.Button93.TabIndex = 240
        Me.Button93.Text = "Chage"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(281, 433)
        Me.TextBox107.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(46, 21)
        Me.TextBox107.TabIndex = 239
        Me.TextBox107.Text = "0"
        '
        'CheckBox168
        '
        Me.CheckBox168.AutoSize = True
        Me.CheckBox168.Checked = True
        Me.CheckBox168.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox168.Location = New System.Drawing.Point(88, 435)
        Me.CheckBox168.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox168.Name = "CheckBox168"
        Me.CheckBox168.Size = New System.Drawing.Size(62, 16)
        Me.CheckBox168.TabIndex = 238
        Me.CheckBox168.Text = "P-gain"
        Me.CheckBox168.UseVisualStyleBackColor = True
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(42, 310)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(9, 12)
        Me.Label124.TabIndex = 237
        Me.Label124.Text = "."
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(383, 304)
        Me.Button91.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(60, 23)
        Me.Button91.TabIndex = 236
        Me.Button91.Text = "Chage"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(289, 306)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(46, 21)
        Me.TextBox105.TabIndex = 235
        Me.TextBox105.Text = "0"
        '
        'CheckBox166
        '
        Me.CheckBox166.AutoSize = True
        Me.CheckBox166.Checked = True
        Me.CheckBox166.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox166.Location = New System.Drawing.Point(96, 308)
        Me.CheckBox166.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox166.Name = "CheckBox166"
        Me.CheckBox166.Size = New System.Drawing.Size(143, 16)
        Me.CheckBox166.TabIndex = 234
        Me.CheckBox166.Text = "Vib PWM In Good No"
        Me.CheckBox166.UseVisualStyleBackColor = True
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(42, 283)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(9, 12)
        Me.Label123.TabIndex = 233
        Me.Label123.Text = "."
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(383, 277)
        Me.Button90.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(60, 23)
        Me.Button90.TabIndex = 232
        Me.Button90.Text = "Chage"
        Me.Button90.UseVisualStyleBackColor = True
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(289, 279)
        Me.TextBox104.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(46, 21)
        Me.TextBox104.TabIndex = 231
        Me.TextBox104.Text = "0"
        '
        'CheckBox165
        '
        Me.CheckBox165.AutoSize = True
        Me.CheckBox165.Checked = True
        Me.CheckBox165.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox165.Location = New System.Drawing.Point(96, 281)
        Me.CheckBox165.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.Size = New System.Drawing.Size(154, 16)
        Me.CheckBox165.TabIndex = 230
        Me.CheckBox165.Text = "Vib PWM In Deadband:"
        Me.CheckBox165.UseVisualStyleBackColor = True
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(42, 254)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(9, 12)
        Me.Label122.TabIndex = 229
        Me.Label122.Text = "."
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(383, 248)
        Me.Button89.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(60, 23)
        Me.Button89.TabIndex = 228
        Me.Button89.Text = "Chage"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(289, 250)
        Me.TextBox103.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(46, 21)
        Me.TextBox103.TabIndex = 227
        Me.TextBox103.Text = "0"
        '
        'CheckBox164
        '
        Me.CheckBox164.AutoSize = True
        Me.CheckBox164.Checked = True
        Me.CheckBox164.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox164.Location = New System.Drawing.Point(96, 252)
        Me.CheckBox164.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.Size = New System.Drawing.Size(166, 16)
        Me.CheckBox164.TabIndex = 226
        Me.CheckBox164.Text = "Vabration Check Max No"
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(42, 128)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(9, 12)
        Me.Label121.TabIndex = 225
        Me.Label121.Text = "."
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(383, 122)
        Me.Button88.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(60, 23)
        Me.Button88.TabIndex = 224
        Me.Button88.Text = "Chage"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(289, 122)
        Me.TextBox102.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(46, 21)
        Me.TextBox102.TabIndex = 223
        Me.TextBox102.Text = "0"
        '
        'CheckBox163
        '
        Me.CheckBox163.AutoSize = True
        Me.CheckBox163.Checked = True
        Me.CheckBox163.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox163.Location = New System.Drawing.Point(96, 126)
        Me.CheckBox163.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.Size = New System.Drawing.Size(109, 16)
        Me.CheckBox163.TabIndex = 222
        Me.CheckBox163.Text = "Vip D Gain Min"
        Me.CheckBox163.UseVisualStyleBackColor = True
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(42, 103)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(9, 12)
        Me.Label120.TabIndex = 221
        Me.Label120.Text = "."
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(383, 97)
        Me.Button87.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(60, 23)
        Me.Button87.TabIndex = 220
        Me.Button87.Text = "Chage"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(289, 97)
        Me.TextBox101.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(46, 21)
        Me.TextBox101.TabIndex = 219
        Me.TextBox101.Text = "0"
        '
        'CheckBox162
        '
        Me.CheckBox162.AutoSize = True
        Me.CheckBox162.Checked = True
        Me.CheckBox162.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox162.Location = New System.Drawing.Point(96, 101)
        Me.CheckBox162.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.Size = New System.Drawing.Size(140, 16)
        Me.CheckBox162.TabIndex = 218
        Me.CheckBox162.Text = "Vip Speed check No"
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.AutoSize = True
        Me.Button86.Location = New System.Drawing.Point(94, 391)
        Me.Button86.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(57, 23)
        Me.Button86.TabIndex = 217
        Me.Button86.Text = "Read"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'CheckBox161
        '
        Me.CheckBox161.AutoSize = True
        Me.CheckBox161.Checked = True
        Me.CheckBox161.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox161.Location = New System.Drawing.Point(95, 361)
        Me.CheckBox161.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.Size = New System.Drawing.Size(77, 16)
        Me.CheckBox161.TabIndex = 216
        Me.CheckBox161.Text = "Select All"
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Red
        Me.Label119.Location = New System.Drawing.Point(41, 341)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(217, 15)
        Me.Label119.TabIndex = 215
        Me.Label119.Text = "__________________________________________"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(42, 77)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(9, 12)
        Me.Label112.TabIndex = 183
        Me.Label112.Text = "."
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(383, 71)
        Me.Button79.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(60, 23)
        Me.Button79.TabIndex = 182
        Me.Button79.Text = "Chage"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(289, 71)
        Me.TextBox87.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(46, 21)
        Me.TextBox87.TabIndex = 181
        Me.TextBox87.Text = "0"
        '
        'CheckBox154
        '
        Me.CheckBox154.AutoSize = True
        Me.CheckBox154.Checked = True
        Me.CheckBox154.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox154.Location = New System.Drawing.Point(96, 75)
        Me.CheckBox154.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox154.Name = "CheckBox154"
        Me.CheckBox154.Size = New System.Drawing.Size(136, 16)
        Me.CheckBox154.TabIndex = 180
        Me.CheckBox154.Text = "Vip Good Check No"
        Me.CheckBox154.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(42, 54)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(9, 12)
        Me.Label113.TabIndex = 179
        Me.Label113.Text = "."
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(383, 48)
        Me.Button80.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(60, 23)
        Me.Button80.TabIndex = 178
        Me.Button80.Text = "Chage"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(289, 49)
        Me.TextBox88.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(46, 21)
        Me.TextBox88.TabIndex = 177
        Me.TextBox88.Text = "0"
        '
        'CheckBox155
        '
        Me.CheckBox155.AutoSize = True
        Me.CheckBox155.Checked = True
        Me.CheckBox155.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox155.Location = New System.Drawing.Point(96, 53)
        Me.CheckBox155.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.Size = New System.Drawing.Size(148, 16)
        Me.CheckBox155.TabIndex = 176
        Me.CheckBox155.Text = "Vib Min/Max Margine"
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(42, 32)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(9, 12)
        Me.Label114.TabIndex = 175
        Me.Label114.Text = "."
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(383, 24)
        Me.Button81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(60, 23)
        Me.Button81.TabIndex = 174
        Me.Button81.Text = "Chage"
        Me.Button81.UseVisualStyleBackColor = True
    End Sub

End Class
