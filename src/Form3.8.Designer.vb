Partial Class Form3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.CheckBox120.Location = New System.Drawing.Point(13, 35)
        Me.CheckBox120.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox120.TabIndex = 26
        Me.CheckBox120.Text = "14:Reserved"
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        Me.CheckBox123.AutoSize = True
        Me.CheckBox123.Enabled = False
        Me.CheckBox123.Location = New System.Drawing.Point(181, 13)
        Me.CheckBox123.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox123.TabIndex = 33
        Me.CheckBox123.Text = "7:Reserved"
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        Me.CheckBox121.AutoSize = True
        Me.CheckBox121.Location = New System.Drawing.Point(13, 167)
        Me.CheckBox121.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.Size = New System.Drawing.Size(134, 16)
        Me.CheckBox121.TabIndex = 32
        Me.CheckBox121.Text = "8:Position Min Over"
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'CheckBox122
        '
        Me.CheckBox122.AutoSize = True
        Me.CheckBox122.Location = New System.Drawing.Point(13, 101)
        Me.CheckBox122.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.Size = New System.Drawing.Size(110, 16)
        Me.CheckBox122.TabIndex = 29
        Me.CheckBox122.Text = "11:Toraue Over"
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.CheckBox82)
        Me.Panel2.Controls.Add(Me.CheckBox83)
        Me.Panel2.Controls.Add(Me.CheckBox84)
        Me.Panel2.Controls.Add(Me.CheckBox85)
        Me.Panel2.Controls.Add(Me.CheckBox86)
        Me.Panel2.Controls.Add(Me.CheckBox87)
        Me.Panel2.Controls.Add(Me.CheckBox88)
        Me.Panel2.Controls.Add(Me.CheckBox89)
        Me.Panel2.Controls.Add(Me.CheckBox90)
        Me.Panel2.Controls.Add(Me.CheckBox91)
        Me.Panel2.Controls.Add(Me.CheckBox92)
        Me.Panel2.Controls.Add(Me.CheckBox93)
        Me.Panel2.Controls.Add(Me.CheckBox94)
        Me.Panel2.Controls.Add(Me.CheckBox95)
        Me.Panel2.Controls.Add(Me.CheckBox96)
        Me.Panel2.Controls.Add(Me.CheckBox97)
        Me.Panel2.Location = New System.Drawing.Point(1370, 191)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(340, 184)
        Me.Panel2.TabIndex = 116
        Me.Panel2.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(146, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(11, 168)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.BackColor = System.Drawing.Color.Silver
        Me.CheckBox82.Enabled = False
        Me.CheckBox82.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CheckBox82.Location = New System.Drawing.Point(20, 49)
        Me.CheckBox82.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox82.TabIndex = 27
        Me.CheckBox82.Text = "13:Reserved"
        Me.CheckBox82.UseVisualStyleBackColor = False
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(188, 158)
        Me.CheckBox83.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(134, 16)
        Me.CheckBox83.TabIndex = 40
        Me.CheckBox83.Text = "0:Connection Mode"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox84.Enabled = False
        Me.CheckBox84.Location = New System.Drawing.Point(20, 70)
        Me.CheckBox84.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox84.TabIndex = 28
        Me.CheckBox84.Text = "12:Reserved"
        Me.CheckBox84.UseMnemonic = False
        Me.CheckBox84.UseVisualStyleBackColor = False
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Enabled = False
        Me.CheckBox85.Location = New System.Drawing.Point(188, 70)
        Me.CheckBox85.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox85.TabIndex = 36
        Me.CheckBox85.Text = "4:Reserved"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(188, 136)
        Me.CheckBox86.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(99, 16)
        Me.CheckBox86.TabIndex = 39
        Me.CheckBox86.Text = "1:PWM Mode"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Enabled = False
        Me.CheckBox87.Location = New System.Drawing.Point(188, 92)
        Me.CheckBox87.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox87.TabIndex = 37
        Me.CheckBox87.Text = "3:Reserved"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Enabled = False
        Me.CheckBox88.Location = New System.Drawing.Point(20, 26)
        Me.CheckBox88.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox88.TabIndex = 26
        Me.CheckBox88.Text = "14:Reserved"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Enabled = False
        Me.CheckBox89.Location = New System.Drawing.Point(20, 158)
        Me.CheckBox89.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox89.TabIndex = 32
        Me.CheckBox89.Text = "8:Reserved"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Enabled = False
        Me.CheckBox90.Location = New System.Drawing.Point(20, 92)
        Me.CheckBox90.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox90.TabIndex = 29
        Me.CheckBox90.Text = "11:Reserved"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Enabled = False
        Me.CheckBox91.Location = New System.Drawing.Point(188, 4)
        Me.CheckBox91.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox91.TabIndex = 33
        Me.CheckBox91.Text = "7:Reserved"
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.Enabled = False
        Me.CheckBox92.Location = New System.Drawing.Point(188, 26)
        Me.CheckBox92.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox92.TabIndex = 34
        Me.CheckBox92.Text = "6:Reserved"
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Enabled = False
        Me.CheckBox93.Location = New System.Drawing.Point(20, 136)
        Me.CheckBox93.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox93.TabIndex = 31
        Me.CheckBox93.Text = "9:Reserved"
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Enabled = False
        Me.CheckBox94.Location = New System.Drawing.Point(20, 115)
        Me.CheckBox94.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox94.TabIndex = 30
        Me.CheckBox94.Text = "10:Reserved"
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Enabled = False
        Me.CheckBox95.Location = New System.Drawing.Point(188, 47)
        Me.CheckBox95.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox95.TabIndex = 35
        Me.CheckBox95.Text = "5:Reserved"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Enabled = False
        Me.CheckBox96.Location = New System.Drawing.Point(20, 4)
        Me.CheckBox96.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox96.TabIndex = 25
        Me.CheckBox96.Text = "15:Reserved"
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Enabled = False
        Me.CheckBox97.Location = New System.Drawing.Point(188, 115)
        Me.CheckBox97.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox97.TabIndex = 38
        Me.CheckBox97.Text = "2:Reserved"
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(463, 154)
        Me.TextBox82.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(183, 21)
        Me.TextBox82.TabIndex = 122
        Me.TextBox82.Visible = False
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        Me.Timer4.Interval = 1
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(328, 185)
        Me.ProgressBar6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(319, 10)
        Me.ProgressBar6.Step = 1
        Me.ProgressBar6.TabIndex = 113
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox11.Controls.Add(Me.RadioButton21)
        Me.GroupBox11.Controls.Add(Me.RadioButton16)
        Me.GroupBox11.Controls.Add(Me.RadioButton17)
        Me.GroupBox11.Controls.Add(Me.RadioButton18)
        Me.GroupBox11.Controls.Add(Me.RadioButton19)
        Me.GroupBox11.Controls.Add(Me.RadioButton20)
        Me.GroupBox11.Enabled = False
        Me.GroupBox11.Location = New System.Drawing.Point(4, 536)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox11.Size = New System.Drawing.Size(319, 65)
        Me.GroupBox11.TabIndex = 99
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Overload Protection"
        Me.GroupBox11.UseCompatibleTextRendering = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(9, 31)
        Me.RadioButton21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(38, 16)
        Me.RadioButton21.TabIndex = 76
        Me.RadioButton21.Text = "Off"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(54, 31)
        Me.RadioButton16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton16.TabIndex = 71
        Me.RadioButton16.Text = "10%"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(265, 31)
        Me.RadioButton17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton17.TabIndex = 75
        Me.RadioButton17.Text = "50%"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Checked = True
        Me.RadioButton18.Location = New System.Drawing.Point(106, 31)
        Me.RadioButton18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton18.TabIndex = 72
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "20%"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(211, 31)
        Me.RadioButton19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton19.TabIndex = 74
        Me.RadioButton19.Text = "40%"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(159, 31)
        Me.RadioButton20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton20.TabIndex = 73
        Me.RadioButton20.Text = "30%"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 50
        '
        'Timer6
        '
        Me.Timer6.Enabled = True
        Me.Timer6.Interval = 1
        '
        'Timer13
        '
        Me.Timer13.Interval = 1000
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog1"
        '
        'StartConfigToolStripMenuItem
        '
        Me.StartConfigToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartWindowToolStripMenuItem, Me.DToolStripMenuItem, Me.HSB9XXXToolStripMenuItem, Me.HS57ToolStripMenuItem})
        Me.StartConfigToolStripMenuItem.Name = "StartConfigToolStripMenuItem"
        Me.StartConfigToolStripMenuItem.Size = New System.Drawing.Size(130, 20)
        Me.StartConfigToolStripMenuItem.Text = "Start window setting"
        '
        'StartWindowToolStripMenuItem
        '
        Me.StartWindowToolStripMenuItem.Checked = True
        Me.StartWindowToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StartWindowToolStripMenuItem.Name = "StartWindowToolStripMenuItem"
        Me.StartWindowToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.StartWindowToolStripMenuItem.Text = "Start window"
        '
        'DToolStripMenuItem
        '
        Me.DToolStripMenuItem.Name = "DToolStripMenuItem"
        Me.DToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.DToolStripMenuItem.Text = "D-SERIES"
        '
        'HSB9XXXToolStripMenuItem
        '
        Me.HSB9XXXToolStripMenuItem.Name = "HSB9XXXToolStripMenuItem"
        Me.HSB9XXXToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.HSB9XXXToolStripMenuItem.Text = "HSB-9XXX"
        '
        'HS57ToolStripMenuItem
        '
        Me.HS57ToolStripMenuItem.Name = "HS57ToolStripMenuItem"
        Me.HS57ToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.HS57ToolStripMenuItem.Text = "HS-5/7"
        '
        'Timer8
        '
        Me.Timer8.Interval = 1
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox12.Controls.Add(Me.RadioButton22)
        Me.GroupBox12.Controls.Add(Me.RadioButton23)
        Me.GroupBox12.Enabled = False
        Me.GroupBox12.Location = New System.Drawing.Point(4, 607)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox12.Size = New System.Drawing.Size(319, 39)
        Me.GroupBox12.TabIndex = 100
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Smart Sense On/Off"
        Me.GroupBox12.UseCompatibleTextRendering = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(133, 19)
        Me.RadioButton22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(38, 16)
        Me.RadioButton22.TabIndex = 78
        Me.RadioButton22.Text = "Off"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(18, 19)
        Me.RadioButton23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(39, 16)
        Me.RadioButton23.TabIndex = 77
        Me.RadioButton23.Text = "On"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox13.Controls.Add(Me.Button94)
        Me.GroupBox13.Controls.Add(Me.Button77)
        Me.GroupBox13.Controls.Add(Me.Button71)
        Me.GroupBox13.Controls.Add(Me.Button72)
        Me.GroupBox13.Controls.Add(Me.Button73)
        Me.GroupBox13.Controls.Add(Me.Button74)
        Me.GroupBox13.Controls.Add(Me.Button75)
        Me.GroupBox13.Controls.Add(Me.Button76)
        Me.GroupBox13.Controls.Add(Me.HScrollBar3)
        Me.GroupBox13.Controls.Add(Me.Label109)
        Me.GroupBox13.Controls.Add(Me.TextBox84)
        Me.GroupBox13.Enabled = False
        Me.GroupBox13.Location = New System.Drawing.Point(329, 515)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox13.Size = New System.Drawing.Size(319, 88)
        Me.GroupBox13.TabIndex = 140
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Sensitivity Ratio"
        Me.GroupBox13.UseCompatibleTextRendering = True
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(261, 17)
        Me.Button94.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(50, 23)
        Me.Button94.TabIndex = 141
        Me.Button94.Text = "Apply"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Font = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button77.Image = My.Resources.Resources.yourt_M
        Me.Button77.Location = New System.Drawing.Point(229, 45)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(37, 38)
        Me.Button77.TabIndex = 132
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.AccessibleDescription = ""
        Me.Button71.AccessibleName = ""
        Me.Button71.FlatAppearance.BorderSize = 10
        Me.Button71.Font = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button71.Image = My.Resources.Resources.ACRO_M1
        Me.Button71.Location = New System.Drawing.Point(9, 45)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(37, 38)
        Me.Button71.TabIndex = 127
        Me.Button71.Tag = ""
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Font = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button72.Image = My.Resources.Resources.GLID_M
        Me.Button72.Location = New System.Drawing.Point(52, 45)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(37, 38)
        Me.Button72.TabIndex = 128
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Font = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button73.Image = My.Resources.Resources.Helli_M
        Me.Button73.Location = New System.Drawing.Point(96, 45)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(37, 38)
        Me.Button73.TabIndex = 129
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Font = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button74.Image = My.Resources.Resources.Off_car_M
        Me.Button74.Location = New System.Drawing.Point(140, 45)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(37, 38)
        Me.Button74.TabIndex = 130
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Font = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button75.Image = My.Resources.Resources.On_car_M
        Me.Button75.Location = New System.Drawing.Point(184, 45)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(37, 38)
        Me.Button75.TabIndex = 131
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Font = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button76.Image = My.Resources.Resources.BOAT_M
        Me.Button76.Location = New System.Drawing.Point(272, 45)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(37, 38)
        Me.Button76.TabIndex = 133
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("굴림", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Location = New System.Drawing.Point(328, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 8)
        Me.Label8.TabIndex = 141
        Me.Label8.Text = "http://www.servo-vendor.example"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(328, 31)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(125, 47)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 102
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.D945
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(461, 28)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(185, 149)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 103
        Me.PictureBox2.TabStop = False
        '
        'StartConfigToolStripMenuItem_d
        '
        Me.StartConfigToolStripMenuItem_d.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartWindowToolStripMenuItem_d, Me.DToolStripMenuItem_d, Me.HSB9XXXToolStripMenuItem_d, Me.HS57ToolStripMenuItem_d})
        Me.StartConfigToolStripMenuItem_d.Name = "StartConfigToolStripMenuItem_d"
        Me.StartConfigToolStripMenuItem_d.Size = New System.Drawing.Size(130, 20)
        Me.StartConfigToolStripMenuItem_d.Text = "Start window setting"
        '
        'StartWindowToolStripMenuItem_d
        '
        Me.StartWindowToolStripMenuItem_d.Checked = True
        Me.StartWindowToolStripMenuItem_d.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StartWindowToolStripMenuItem_d.Name = "StartWindowToolStripMenuItem_d"
        Me.StartWindowToolStripMenuItem_d.Size = New System.Drawing.Size(145, 22)
        Me.StartWindowToolStripMenuItem_d.Text = "Start window"
        '
        'DToolStripMenuItem_d
        '
        Me.DToolStripMenuItem_d.Name = "DToolStripMenuItem_d"
        Me.DToolStripMenuItem_d.Size = New System.Drawing.Size(145, 22)
        Me.DToolStripMenuItem_d.Text = "D-SERIES"
        '
        'HSB9XXXToolStripMenuItem_d
        '
        Me.HSB9XXXToolStripMenuItem_d.Name = "HSB9XXXToolStripMenuItem_d"
        Me.HSB9XXXToolStripMenuItem_d.Size = New System.Drawing.Size(145, 22)
        Me.HSB9XXXToolStripMenuItem_d.Text = "HSB-9XXX"
        '
        'HS57ToolStripMenuItem_d
        '
        Me.HS57ToolStripMenuItem_d.Name = "HS57ToolStripMenuItem_d"
        Me.HS57ToolStripMenuItem_d.Size = New System.Drawing.Size(145, 22)
        Me.HS57ToolStripMenuItem_d.Text = "HS-5/7"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartConfigToolStripMenuItem_d})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1358, 24)
        Me.MenuStrip1.TabIndex = 143
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Parameter_export_bt
        '
        Me.Parameter_export_bt.Location = New System.Drawing.Point(542, 38)
        Me.Parameter_export_bt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Parameter_export_bt.Name = "Parameter_export_bt"
        Me.Parameter_export_bt.Size = New System.Drawing.Size(99, 44)
        Me.Parameter_export_bt.TabIndex = 118
        Me.Parameter_export_bt.Text = "Parameter export1"
        Me.Parameter_export_bt.UseVisualStyleBackColor = True
        Me.Parameter_export_bt.Visible = False
        '
        'Button97
        '
        Me.Button97.Location = New System.Drawing.Point(542, 86)
        Me.Button97.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(99, 41)
        Me.Button97.TabIndex = 144
        Me.Button97.Text = "Parameter export2"
        Me.Button97.UseVisualStyleBackColor = True
        Me.Button97.Visible = False
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.FileName = "OpenFileDialog1"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1358, 707)
        Me.Controls.Add(Me.Button97)
        Me.Controls.Add(Me.Parameter_export_bt)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.ProgressBar6)
        Me.Controls.Add(Me.TextBox82)
        Me.Controls.Add(Me.tap)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Servo_ID)
        Me.Controls.Add(Me.PictureBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "Valdania D-Series User interface_Ver 2.9.0"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.tap.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
