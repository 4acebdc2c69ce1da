Partial Class Form3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.TabPage4.Controls.Add(Me.Label66)
        Me.TabPage4.Controls.Add(Me.Button31)
        Me.TabPage4.Controls.Add(Me.TextBox44)
        Me.TabPage4.Controls.Add(Me.CheckBox48)
        Me.TabPage4.Controls.Add(Me.Label71)
        Me.TabPage4.Controls.Add(Me.HScrollBar20)
        Me.TabPage4.Controls.Add(Me.TextBox43)
        Me.TabPage4.Controls.Add(Me.CheckBox47)
        Me.TabPage4.Controls.Add(Me.Label72)
        Me.TabPage4.Controls.Add(Me.TrackBar6)
        Me.TabPage4.Controls.Add(Me.TextBox42)
        Me.TabPage4.Controls.Add(Me.CheckBox46)
        Me.TabPage4.Controls.Add(Me.Label73)
        Me.TabPage4.Controls.Add(Me.Button32)
        Me.TabPage4.Controls.Add(Me.TextBox49)
        Me.TabPage4.Controls.Add(Me.CheckBox53)
        Me.TabPage4.Controls.Add(Me.Label74)
        Me.TabPage4.Controls.Add(Me.Button33)
        Me.TabPage4.Controls.Add(Me.TextBox50)
        Me.TabPage4.Controls.Add(Me.CheckBox54)
        Me.TabPage4.Controls.Add(Me.Label75)
        Me.TabPage4.Controls.Add(Me.Button34)
        Me.TabPage4.Controls.Add(Me.TextBox51)
        Me.TabPage4.Controls.Add(Me.CheckBox55)
        Me.TabPage4.Controls.Add(Me.Label76)
        Me.TabPage4.Controls.Add(Me.Button35)
        Me.TabPage4.Controls.Add(Me.TextBox52)
        Me.TabPage4.Controls.Add(Me.CheckBox56)
        Me.TabPage4.Controls.Add(Me.Label77)
        Me.TabPage4.Controls.Add(Me.Button36)
        Me.TabPage4.Controls.Add(Me.TextBox53)
        Me.TabPage4.Controls.Add(Me.CheckBox57)
        Me.TabPage4.Controls.Add(Me.Label78)
        Me.TabPage4.Controls.Add(Me.Button37)
        Me.TabPage4.Controls.Add(Me.TextBox54)
        Me.TabPage4.Controls.Add(Me.CheckBox58)
        Me.TabPage4.Controls.Add(Me.Label79)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(667, 647)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Internal 1"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Read6
        '
        Me.Read6.AutoSize = True
        Me.Read6.Location = New System.Drawing.Point(64, 521)
        Me.Read6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Read6.Name = "Read6"
        Me.Read6.Size = New System.Drawing.Size(57, 23)
        Me.Read6.TabIndex = 158
        Me.Read6.Text = "Read"
        Me.Read6.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Checked = True
        Me.CheckBox59.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox59.Location = New System.Drawing.Point(64, 488)
        Me.CheckBox59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(77, 16)
        Me.CheckBox59.TabIndex = 157
        Me.CheckBox59.Text = "Select All"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(11, 448)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(9, 12)
        Me.Label70.TabIndex = 155
        Me.Label70.Text = "."
        '
        'HScrollBar19
        '
        Me.HScrollBar19.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar19.Location = New System.Drawing.Point(293, 443)
        Me.HScrollBar19.Maximum = 4104
        Me.HScrollBar19.Name = "HScrollBar19"
        Me.HScrollBar19.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar19.TabIndex = 154
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(244, 443)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(46, 21)
        Me.TextBox48.TabIndex = 153
        Me.TextBox48.Text = "0"
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Checked = True
        Me.CheckBox52.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox52.Location = New System.Drawing.Point(64, 448)
        Me.CheckBox52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(142, 16)
        Me.CheckBox52.TabIndex = 152
        Me.CheckBox52.Text = "PID Pos. Deadband :"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(11, 419)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(9, 12)
        Me.Label69.TabIndex = 151
        Me.Label69.Text = "."
        '
        'HScrollBar18
        '
        Me.HScrollBar18.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar18.Location = New System.Drawing.Point(293, 417)
        Me.HScrollBar18.Maximum = 4104
        Me.HScrollBar18.Name = "HScrollBar18"
        Me.HScrollBar18.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar18.TabIndex = 150
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(244, 417)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(46, 21)
        Me.TextBox47.TabIndex = 149
        Me.TextBox47.Text = "0"
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Checked = True
        Me.CheckBox51.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox51.Location = New System.Drawing.Point(64, 419)
        Me.CheckBox51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(114, 16)
        Me.CheckBox51.TabIndex = 148
        Me.CheckBox51.Text = "PID Pos.I Gain :"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(11, 393)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(9, 12)
        Me.Label68.TabIndex = 147
        Me.Label68.Text = "."
        '
        'HScrollBar17
        '
        Me.HScrollBar17.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar17.Location = New System.Drawing.Point(293, 391)
        Me.HScrollBar17.Maximum = 65535
        Me.HScrollBar17.Name = "HScrollBar17"
        Me.HScrollBar17.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar17.TabIndex = 146
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(244, 391)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(46, 21)
        Me.TextBox46.TabIndex = 145
        Me.TextBox46.Text = "0"
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Checked = True
        Me.CheckBox50.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox50.Location = New System.Drawing.Point(64, 393)
        Me.CheckBox50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(119, 16)
        Me.CheckBox50.TabIndex = 144
        Me.CheckBox50.Text = "PID Pos.D Gain :"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(11, 367)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(9, 12)
        Me.Label67.TabIndex = 143
        Me.Label67.Text = "."
        '
        'HScrollBar16
        '
        Me.HScrollBar16.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar16.Location = New System.Drawing.Point(293, 364)
        Me.HScrollBar16.Maximum = 36767
        Me.HScrollBar16.Name = "HScrollBar16"
        Me.HScrollBar16.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar16.TabIndex = 142
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(244, 364)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(46, 21)
        Me.TextBox45.TabIndex = 141
        Me.TextBox45.Text = "0"
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Checked = True
        Me.CheckBox49.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox49.Location = New System.Drawing.Point(64, 367)
        Me.CheckBox49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(119, 16)
        Me.CheckBox49.TabIndex = 140
        Me.CheckBox49.Text = "PID Pos.P Gain :"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(11, 307)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(9, 12)
        Me.Label66.TabIndex = 139
        Me.Label66.Text = "."
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(351, 301)
        Me.Button31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(60, 23)
        Me.Button31.TabIndex = 138
        Me.Button31.Text = "Chage"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(244, 304)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(46, 21)
        Me.TextBox44.TabIndex = 137
        Me.TextBox44.Text = "0"
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Checked = True
        Me.CheckBox48.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox48.Location = New System.Drawing.Point(64, 305)
        Me.CheckBox48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(125, 16)
        Me.CheckBox48.TabIndex = 136
        Me.CheckBox48.Text = "Motor Deadtime  :"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(11, 280)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(9, 12)
        Me.Label71.TabIndex = 135
        Me.Label71.Text = "."
        '
        'HScrollBar20
        '
        Me.HScrollBar20.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar20.Location = New System.Drawing.Point(293, 275)
        Me.HScrollBar20.Maximum = 8192
        Me.HScrollBar20.Name = "HScrollBar20"
        Me.HScrollBar20.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar20.TabIndex = 134
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(244, 275)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(46, 21)
        Me.TextBox43.TabIndex = 133
        Me.TextBox43.Text = "0"
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Checked = True
        Me.CheckBox47.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox47.Location = New System.Drawing.Point(64, 280)
        Me.CheckBox47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(137, 16)
        Me.CheckBox47.TabIndex = 132
        Me.CheckBox47.Text = "Motor PWM Period :"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(11, 251)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(9, 12)
        Me.Label72.TabIndex = 131
        Me.Label72.Text = "."
        '
        'TrackBar6
        '
        Me.TrackBar6.AutoSize = False
        Me.TrackBar6.LargeChange = 1
        Me.TrackBar6.Location = New System.Drawing.Point(300, 241)
        Me.TrackBar6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrackBar6.Maximum = 1
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar6.Size = New System.Drawing.Size(188, 26)
        Me.TrackBar6.TabIndex = 130
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(244, 244)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(46, 21)
        Me.TextBox42.TabIndex = 129
        Me.TextBox42.Text = "0"
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Checked = True
        Me.CheckBox46.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox46.Location = New System.Drawing.Point(64, 247)
        Me.CheckBox46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(147, 16)
        Me.CheckBox46.TabIndex = 128
        Me.CheckBox46.Text = "Motor Turn Direction :"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(11, 185)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(9, 12)
        Me.Label73.TabIndex = 127
        Me.Label73.Text = "."
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(351, 179)
        Me.Button32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(60, 23)
        Me.Button32.TabIndex = 126
        Me.Button32.Text = "Chage"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(244, 181)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(46, 21)
        Me.TextBox49.TabIndex = 125
        Me.TextBox49.Text = "0"
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Checked = True
        Me.CheckBox53.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox53.Location = New System.Drawing.Point(64, 184)
        Me.CheckBox53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(170, 16)
        Me.CheckBox53.TabIndex = 124
        Me.CheckBox53.Text = "PWM Normal Hold Limit  :"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(11, 158)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(9, 12)
        Me.Label74.TabIndex = 123
        Me.Label74.Text = "."
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(351, 152)
        Me.Button33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(60, 23)
        Me.Button33.TabIndex = 122
        Me.Button33.Text = "Chage"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(244, 154)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(46, 21)
        Me.TextBox50.TabIndex = 121
        Me.TextBox50.Text = "0"
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Checked = True
        Me.CheckBox54.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox54.Location = New System.Drawing.Point(64, 155)
        Me.CheckBox54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(160, 16)
        Me.CheckBox54.TabIndex = 120
        Me.CheckBox54.Text = "PWM Normal ACK Min :"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(11, 131)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(9, 12)
        Me.Label75.TabIndex = 119
        Me.Label75.Text = "."
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(351, 125)
        Me.Button34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(60, 23)
        Me.Button34.TabIndex = 118
        Me.Button34.Text = "Chage"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(244, 127)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(46, 21)
        Me.TextBox51.TabIndex = 117
        Me.TextBox51.Text = "0"
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Checked = True
        Me.CheckBox55.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox55.Location = New System.Drawing.Point(64, 129)
        Me.CheckBox55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(156, 16)
        Me.CheckBox55.TabIndex = 116
        Me.CheckBox55.Text = "PWM Ext. Delay Time :"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(11, 104)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(9, 12)
        Me.Label76.TabIndex = 115
        Me.Label76.Text = "."
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(351, 98)
        Me.Button35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(60, 23)
        Me.Button35.TabIndex = 114
        Me.Button35.Text = "Chage"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(244, 100)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(46, 21)
        Me.TextBox52.TabIndex = 113
        Me.TextBox52.Text = "0"
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Checked = True
        Me.CheckBox56.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox56.Location = New System.Drawing.Point(64, 103)
        Me.CheckBox56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(175, 16)
        Me.CheckBox56.TabIndex = 112
        Me.CheckBox56.Text = "Simple Return Limit Time :"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(11, 77)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(9, 12)
        Me.Label77.TabIndex = 111
        Me.Label77.Text = "."
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(351, 71)
        Me.Button36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(60, 23)
        Me.Button36.TabIndex = 110
        Me.Button36.Text = "Chage"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(244, 73)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(46, 21)
        Me.TextBox53.TabIndex = 109
        Me.TextBox53.Text = "0"
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Checked = True
        Me.CheckBox57.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox57.Location = New System.Drawing.Point(64, 76)
        Me.CheckBox57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(121, 16)
        Me.CheckBox57.TabIndex = 108
        Me.CheckBox57.Text = "RX Byte Interval :"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(11, 50)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(9, 12)
        Me.Label78.TabIndex = 107
        Me.Label78.Text = "."
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(351, 44)
        Me.Button37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(60, 23)
        Me.Button37.TabIndex = 106
        Me.Button37.Text = "Chage"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(244, 46)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(46, 21)
        Me.TextBox54.TabIndex = 105
        Me.TextBox54.Text = "0"
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Checked = True
        Me.CheckBox58.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox58.Location = New System.Drawing.Point(64, 47)
        Me.CheckBox58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(136, 16)
        Me.CheckBox58.TabIndex = 104
        Me.CheckBox58.Text = "Firmware Upgrade :"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Red
        Me.Label79.Location = New System.Drawing.Point(10, 460)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(217, 15)
        Me.Label79.TabIndex = 156
        Me.Label79.Text = "__________________________________________"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.Controls.Add(Me.Button95)
        Me.TabPage5.Controls.Add(Me.Label111)
        Me.TabPage5.Controls.Add(Me.Button78)
        Me.TabPage5.Controls.Add(Me.TextBox85)
        Me.TabPage5.Controls.Add(Me.CheckBox153)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.Button69)
        Me.TabPage5.Controls.Add(Me.TextBox9)
        Me.TabPage5.Controls.Add(Me.CheckBox11)
        Me.TabPage5.Controls.Add(Me.Label108)
        Me.TabPage5.Controls.Add(Me.Button58)
        Me.TabPage5.Controls.Add(Me.TextBox80)
        Me.TabPage5.Controls.Add(Me.CheckBox151)
        Me.TabPage5.Controls.Add(Me.Label107)
        Me.TabPage5.Controls.Add(Me.Button57)
        Me.TabPage5.Controls.Add(Me.TextBox79)
        Me.TabPage5.Controls.Add(Me.CheckBox150)
        Me.TabPage5.Controls.Add(Me.Read7)
        Me.TabPage5.Controls.Add(Me.CheckBox81)
        Me.TabPage5.Controls.Add(Me.Label98)
        Me.TabPage5.Controls.Add(Me.Button52)
        Me.TabPage5.Controls.Add(Me.TextBox74)
        Me.TabPage5.Controls.Add(Me.CheckBox80)
        Me.TabPage5.Controls.Add(Me.Label97)
        Me.TabPage5.Controls.Add(Me.Button51)
        Me.TabPage5.Controls.Add(Me.TextBox73)
        Me.TabPage5.Controls.Add(Me.CheckBox79)
        Me.TabPage5.Controls.Add(Me.Label96)
        Me.TabPage5.Controls.Add(Me.Button50)
        Me.TabPage5.Controls.Add(Me.TextBox72)
        Me.TabPage5.Controls.Add(Me.CheckBox78)
        Me.TabPage5.Controls.Add(Me.Label95)
        Me.TabPage5.Controls.Add(Me.Button49)
        Me.TabPage5.Controls.Add(Me.TextBox71)
        Me.TabPage5.Controls.Add(Me.CheckBox77)
        Me.TabPage5.Controls.Add(Me.Label94)
        Me.TabPage5.Controls.Add(Me.Button48)
        Me.TabPage5.Controls.Add(Me.TextBox70)
        Me.TabPage5.Controls.Add(Me.CheckBox76)
        Me.TabPage5.Controls.Add(Me.Label93)
        Me.TabPage5.Controls.Add(Me.Button47)
        Me.TabPage5.Controls.Add(Me.TextBox69)
        Me.TabPage5.Controls.Add(Me.CheckBox75)
        Me.TabPage5.Controls.Add(Me.Label92)
        Me.TabPage5.Controls.Add(Me.Button46)
        Me.TabPage5.Controls.Add(Me.TextBox68)
        Me.TabPage5.Controls.Add(Me.CheckBox74)
        Me.TabPage5.Controls.Add(Me.Label91)
        Me.TabPage5.Controls.Add(Me.Button45)
        Me.TabPage5.Controls.Add(Me.TextBox67)
        Me.TabPage5.Controls.Add(Me.CheckBox73)
        Me.TabPage5.Controls.Add(Me.Label90)
        Me.TabPage5.Controls.Add(Me.Button44)
        Me.TabPage5.Controls.Add(Me.TextBox66)
        Me.TabPage5.Controls.Add(Me.CheckBox72)
        Me.TabPage5.Controls.Add(Me.Label89)
        Me.TabPage5.Controls.Add(Me.Button43)
        Me.TabPage5.Controls.Add(Me.TextBox65)
        Me.TabPage5.Controls.Add(Me.CheckBox71)
        Me.TabPage5.Controls.Add(Me.Label88)
        Me.TabPage5.Controls.Add(Me.Button42)
        Me.TabPage5.Controls.Add(Me.TextBox64)
        Me.TabPage5.Controls.Add(Me.CheckBox70)
        Me.TabPage5.Controls.Add(Me.Label87)
        Me.TabPage5.Controls.Add(Me.Button41)
        Me.TabPage5.Controls.Add(Me.TextBox63)
        Me.TabPage5.Controls.Add(Me.CheckBox69)
        Me.TabPage5.Controls.Add(Me.Label86)
        Me.TabPage5.Controls.Add(Me.Button40)
        Me.TabPage5.Controls.Add(Me.TextBox62)
        Me.TabPage5.Controls.Add(Me.CheckBox68)
        Me.TabPage5.Controls.Add(Me.Label85)
        Me.TabPage5.Controls.Add(Me.Button39)
        Me.TabPage5.Controls.Add(Me.TextBox61)
        Me.TabPage5.Controls.Add(Me.CheckBox67)
        Me.TabPage5.Controls.Add(Me.Label84)
        Me.TabPage5.Controls.Add(Me.Button38)
        Me.TabPage5.Controls.Add(Me.TextBox60)
        Me.TabPage5.Controls.Add(Me.CheckBox66)
        Me.TabPage5.Controls.Add(Me.Label83)
        Me.TabPage5.Controls.Add(Me.Button53)
        Me.TabPage5.Controls.Add(Me.TextBox59)
        Me.TabPage5.Controls.Add(Me.CheckBox65)
        Me.TabPage5.Controls.Add(Me.Label82)
        Me.TabPage5.Controls.Add(Me.Button59)
        Me.TabPage5.Controls.Add(Me.TextBox58)
        Me.TabPage5.Controls.Add(Me.CheckBox64)
        Me.TabPage5.Controls.Add(Me.Label81)
        Me.TabPage5.Controls.Add(Me.Button60)
        Me.TabPage5.Controls.Add(Me.TextBox57)
        Me.TabPage5.Controls.Add(Me.CheckBox63)
        Me.TabPage5.Controls.Add(Me.Label80)
        Me.TabPage5.Controls.Add(Me.Button62)
        Me.TabPage5.Controls.Add(Me.TextBox56)
        Me.TabPage5.Controls.Add(Me.CheckBox62)
        Me.TabPage5.Controls.Add(Me.Label99)
        Me.TabPage5.Controls.Add(Me.Button63)
        Me.TabPage5.Controls.Add(Me.TextBox55)
        Me.TabPage5.Controls.Add(Me.CheckBox61)
        Me.TabPage5.Controls.Add(Me.Label101)
        Me.TabPage5.Controls.Add(Me.Button64)
        Me.TabPage5.Controls.Add(Me.TextBox81)
        Me.TabPage5.Controls.Add(Me.CheckBox60)
        Me.TabPage5.Controls.Add(Me.Label102)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(667, 647)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Internal 2"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(429, 414)
        Me.Button95.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(60, 23)
        Me.Button95.TabIndex = 231
        Me.Button95.Text = "Chage"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(13, 464)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(9, 12)
        Me.Label111.TabIndex = 230
        Me.Label111.Text = "."
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(354, 460)
        Me.Button78.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(60, 23)
        Me.Button78.TabIndex = 229
        Me.Button78.Text = "Chage"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(245, 460)
        Me.TextBox85.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(46, 21)
        Me.TextBox85.TabIndex = 228
        Me.TextBox85.Text = "0"
        '
        'CheckBox153
        '
        Me.CheckBox153.AutoSize = True
        Me.CheckBox153.Checked = True
        Me.CheckBox153.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox153.Location = New System.Drawing.Point(67, 462)
        Me.CheckBox153.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox153.TabIndex = 227
        Me.CheckBox153.Text = "I_comp_max  :"
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(13, 443)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(9, 12)
        Me.Label31.TabIndex = 226
        Me.Label31.Text = "."
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(354, 439)
        Me.Button69.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(60, 23)
        Me.Button69.TabIndex = 225
        Me.Button69.Text = "Chage"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(245, 440)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(46, 21)
        Me.TextBox9.TabIndex = 224
        Me.TextBox9.Text = "0"
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Location = New System.Drawing.Point(67, 442)
        Me.CheckBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(181, 16)
        Me.CheckBox11.TabIndex = 223
        Me.CheckBox11.Text = "PWM_IN_SIGNAL_RANGE  :"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(13, 580)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(9, 12)
        Me.Label108.TabIndex = 222
        Me.Label108.Text = "."
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(354, 580)
        Me.Button58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(60, 23)
        Me.Button58.TabIndex = 221
        Me.Button58.Text = "Chage"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(245, 577)
        Me.TextBox80.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(46, 21)
        Me.TextBox80.TabIndex = 220
        Me.TextBox80.Text = "0"
        '
        'CheckBox151
        '
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.Checked = True
        Me.CheckBox151.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox151.Location = New System.Drawing.Point(67, 579)
        Me.CheckBox151.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.Size = New System.Drawing.Size(85, 16)
        Me.CheckBox151.TabIndex = 219
        Me.CheckBox151.Text = "Motor PSC"
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(13, 419)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(9, 12)
        Me.Label107.TabIndex = 218
        Me.Label107.Text = "."
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(354, 415)
        Me.Button57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(60, 23)
        Me.Button57.TabIndex = 217
        Me.Button57.Text = "Chage"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(245, 416)
        Me.TextBox79.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(46, 21)
        Me.TextBox79.TabIndex = 216
        Me.TextBox79.Text = "0"
        '
        'CheckBox150
        '
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.Checked = True
        Me.CheckBox150.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox150.Location = New System.Drawing.Point(67, 418)
        Me.CheckBox150.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.Size = New System.Drawing.Size(123, 16)
        Me.CheckBox150.TabIndex = 215
        Me.CheckBox150.Text = "Pos. PWM 1500  :"
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'Read7
        '
        Me.Read7.AutoSize = True
        Me.Read7.Location = New System.Drawing.Point(167, 615)
        Me.Read7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Read7.Name = "Read7"
        Me.Read7.Size = New System.Drawing.Size(57, 23)
        Me.Read7.TabIndex = 214
        Me.Read7.Text = "Read"
        Me.Read7.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Checked = True
        Me.CheckBox81.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox81.Location = New System.Drawing.Point(67, 615)
        Me.CheckBox81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(77, 16)
        Me.CheckBox81.TabIndex = 213
        Me.CheckBox81.Text = "Select All"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(13, 556)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(9, 12)
        Me.Label98.TabIndex = 211
        Me.Label98.Text = "."
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(354, 554)
        Me.Button52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(60, 23)
        Me.Button52.TabIndex = 210
        Me.Button52.Text = "Chage"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(245, 552)
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(46, 21)
        Me.TextBox74.TabIndex = 209
        Me.TextBox74.Text = "0"
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Checked = True
        Me.CheckBox80.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox80.Location = New System.Drawing.Point(67, 554)
        Me.CheckBox80.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(169, 16)
        Me.CheckBox80.TabIndex = 208
        Me.CheckBox80.Text = "Motor. Deadband Offset  :"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(13, 532)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(9, 12)
        Me.Label97.TabIndex = 207
        Me.Label97.Text = "."
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(354, 532)
        Me.Button51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(60, 23)
        Me.Button51.TabIndex = 206
        Me.Button51.Text = "Chage"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(245, 529)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(46, 21)
        Me.TextBox73.TabIndex = 205
        Me.TextBox73.Text = "0"
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Checked = True
        Me.CheckBox79.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox79.Location = New System.Drawing.Point(67, 531)
        Me.CheckBox79.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(157, 16)
        Me.CheckBox79.TabIndex = 204
        Me.CheckBox79.Text = "PID Pos. Para P Gain  :"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(13, 510)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(9, 12)
        Me.Label96.TabIndex = 203
        Me.Label96.Text = "."
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(354, 508)
        Me.Button50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(60, 23)
        Me.Button50.TabIndex = 202
        Me.Button50.Text = "Chage"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(245, 506)
        Me.TextBox72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(46, 21)
        Me.TextBox72.TabIndex = 201
        Me.TextBox72.Text = "0"
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Checked = True
        Me.CheckBox78.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox78.Location = New System.Drawing.Point(67, 508)
        Me.CheckBox78.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(162, 16)
        Me.CheckBox78.TabIndex = 200
        Me.CheckBox78.Text = "Pos. Oversampling Bit  :"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(13, 487)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(9, 12)
        Me.Label95.TabIndex = 199
        Me.Label95.Text = "."
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(354, 485)
        Me.Button49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(60, 23)
        Me.Button49.TabIndex = 198
        Me.Button49.Text = "Chage"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(245, 483)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(46, 21)
        Me.TextBox71.TabIndex = 197
        Me.TextBox71.Text = "0"
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Checked = True
        Me.CheckBox77.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox77.Location = New System.Drawing.Point(67, 484)
        Me.CheckBox77.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(119, 16)
        Me.CheckBox77.TabIndex = 196
        Me.CheckBox77.Text = "Pos. Virtual Bit  :"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(13, 395)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(9, 12)
        Me.Label94.TabIndex = 195
        Me.Label94.Text = "."
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(354, 389)
        Me.Button48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(60, 23)
        Me.Button48.TabIndex = 194
        Me.Button48.Text = "Chage"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(245, 391)
        Me.TextBox70.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(46, 21)
        Me.TextBox70.TabIndex = 193
        Me.TextBox70.Text = "0"
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Checked = True
        Me.CheckBox76.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox76.Location = New System.Drawing.Point(67, 393)
        Me.CheckBox76.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(117, 16)
        Me.CheckBox76.TabIndex = 192
        Me.CheckBox76.Text = "Pos. PWM 600  :"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(13, 371)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(9, 12)
        Me.Label93.TabIndex = 191
        Me.Label93.Text = "."
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(354, 367)
        Me.Button47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(60, 23)
        Me.Button47.TabIndex = 190
    End Sub
End Class
