Partial Class Form3
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    'Note: The following procedure is required for the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'Sweep
        '
        Me.Sweep.Checked = True
        Me.Sweep.Location = New System.Drawing.Point(20, 27)
        Me.Sweep.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Sweep.Name = "Sweep"
        Me.Sweep.Size = New System.Drawing.Size(62, 16)
        Me.Sweep.TabIndex = 5
        Me.Sweep.TabStop = True
        Me.Sweep.Text = "Sweep"
        Me.Sweep.UseVisualStyleBackColor = True
        '
        'HScrollBar1
        '
        Me.HScrollBar1.AllowDrop = True
        Me.HScrollBar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HScrollBar1.Location = New System.Drawing.Point(90, 68)
        Me.HScrollBar1.Maximum = 2000
        Me.HScrollBar1.Minimum = 200
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(214, 20)
        Me.HScrollBar1.TabIndex = 1
        Me.HScrollBar1.TabStop = True
        Me.HScrollBar1.Value = 1100
        '
        'Timer3
        '
        Me.Timer3.Interval = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox3.Controls.Add(Me.CheckBox169)
        Me.GroupBox3.Controls.Add(Me.CheckBox10)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(4, 448)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3.Size = New System.Drawing.Size(319, 83)
        Me.GroupBox3.TabIndex = 71
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Fail Safe Test"
        Me.GroupBox3.UseCompatibleTextRendering = True
        '
        'CheckBox169
        '
        Me.CheckBox169.AutoSize = True
        Me.CheckBox169.Location = New System.Drawing.Point(96, 55)
        Me.CheckBox169.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox169.Name = "CheckBox169"
        Me.CheckBox169.Size = New System.Drawing.Size(69, 16)
        Me.CheckBox169.TabIndex = 109
        Me.CheckBox169.Text = "FS_limp"
        Me.CheckBox169.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(11, 55)
        Me.CheckBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(62, 16)
        Me.CheckBox10.TabIndex = 108
        Me.CheckBox10.Text = "Setting"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("굴림", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.Location = New System.Drawing.Point(157, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(162, 37)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox2
        '
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Location = New System.Drawing.Point(11, 23)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(81, 22)
        Me.CheckBox2.TabIndex = 78
        Me.CheckBox2.Text = "FS-Position"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox8.Controls.Add(Me.Button15)
        Me.GroupBox8.Controls.Add(Me.ComboBox1)
        Me.GroupBox8.Controls.Add(Me.Fail_Sfae)
        Me.GroupBox8.Controls.Add(Me.Direction)
        Me.GroupBox8.Enabled = False
        Me.GroupBox8.Location = New System.Drawing.Point(328, 201)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox8.Size = New System.Drawing.Size(319, 66)
        Me.GroupBox8.TabIndex = 93
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Program"
        Me.GroupBox8.UseCompatibleTextRendering = True
        '
        'Button15
        '
        Me.Button15.AutoSize = True
        Me.Button15.Location = New System.Drawing.Point(245, 12)
        Me.Button15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(60, 23)
        Me.Button15.TabIndex = 114
        Me.Button15.Text = "ID Set"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254"})
        Me.ComboBox1.Location = New System.Drawing.Point(246, 39)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(59, 20)
        Me.ComboBox1.TabIndex = 114
        Me.ComboBox1.Text = "0"
        '
        'Fail_Sfae
        '
        Me.Fail_Sfae.Appearance = System.Windows.Forms.Appearance.Button
        Me.Fail_Sfae.Location = New System.Drawing.Point(23, 17)
        Me.Fail_Sfae.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Fail_Sfae.Name = "Fail_Sfae"
        Me.Fail_Sfae.Size = New System.Drawing.Size(85, 36)
        Me.Fail_Sfae.TabIndex = 74
        Me.Fail_Sfae.Text = "Fail_Safe"
        Me.Fail_Sfae.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Fail_Sfae.UseVisualStyleBackColor = True
        '
        'Direction
        '
        Me.Direction.Appearance = System.Windows.Forms.Appearance.Button
        Me.Direction.Checked = True
        Me.Direction.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Direction.Location = New System.Drawing.Point(142, 16)
        Me.Direction.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Direction.Name = "Direction"
        Me.Direction.Size = New System.Drawing.Size(67, 38)
        Me.Direction.TabIndex = 83
        Me.Direction.Tag = ""
        Me.Direction.Text = "CW"
        Me.Direction.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Direction.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox5.Controls.Add(Me.RadioButton11)
        Me.GroupBox5.Controls.Add(Me.RadioButton12)
        Me.GroupBox5.Controls.Add(Me.RadioButton13)
        Me.GroupBox5.Controls.Add(Me.RadioButton14)
        Me.GroupBox5.Controls.Add(Me.RadioButton15)
        Me.GroupBox5.Controls.Add(Me.RadioButton6)
        Me.GroupBox5.Controls.Add(Me.RadioButton7)
        Me.GroupBox5.Controls.Add(Me.RadioButton8)
        Me.GroupBox5.Controls.Add(Me.RadioButton9)
        Me.GroupBox5.Controls.Add(Me.RadioButton10)
        Me.GroupBox5.Enabled = False
        Me.GroupBox5.Location = New System.Drawing.Point(328, 267)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox5.Size = New System.Drawing.Size(319, 55)
        Me.GroupBox5.TabIndex = 94
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Speed"
        Me.GroupBox5.UseCompatibleTextRendering = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(13, 36)
        Me.RadioButton11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton11.TabIndex = 76
        Me.RadioButton11.Text = "60%"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(72, 36)
        Me.RadioButton12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton12.TabIndex = 80
        Me.RadioButton12.Text = "70%"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(134, 36)
        Me.RadioButton13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton13.TabIndex = 77
        Me.RadioButton13.Text = "80%"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(192, 36)
        Me.RadioButton14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton14.TabIndex = 79
        Me.RadioButton14.Text = "90%"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(251, 36)
        Me.RadioButton15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(51, 16)
        Me.RadioButton15.TabIndex = 78
        Me.RadioButton15.Text = "100%"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Location = New System.Drawing.Point(13, 14)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton6.TabIndex = 71
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "10%"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(72, 14)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton7.TabIndex = 75
        Me.RadioButton7.Text = "20%"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(134, 14)
        Me.RadioButton8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton8.TabIndex = 72
        Me.RadioButton8.Text = "30%"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(192, 14)
        Me.RadioButton9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton9.TabIndex = 74
        Me.RadioButton9.Text = "40%"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(251, 14)
        Me.RadioButton10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton10.TabIndex = 73
        Me.RadioButton10.Text = "50%"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox6.Controls.Add(Me.Button12)
        Me.GroupBox6.Controls.Add(Me.Button13)
        Me.GroupBox6.Controls.Add(Me.Button8)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Button7)
        Me.GroupBox6.Controls.Add(Me.Button6)
        Me.GroupBox6.Controls.Add(Me.Button9)
        Me.GroupBox6.Controls.Add(Me.Setting)
        Me.GroupBox6.Controls.Add(Me.EPA)
        Me.GroupBox6.Enabled = False
        Me.GroupBox6.Location = New System.Drawing.Point(328, 325)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox6.Size = New System.Drawing.Size(319, 129)
        Me.GroupBox6.TabIndex = 95
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "EPA"
        Me.GroupBox6.UseCompatibleTextRendering = True
        '
        'Button12
        '
        Me.Button12.AutoSize = True
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button12.Enabled = False
        Me.Button12.Location = New System.Drawing.Point(202, 0)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(83, 22)
        Me.Button12.TabIndex = 110
        Me.Button12.Tag = ""
        Me.Button12.Text = "EPA_Reset"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.Location = New System.Drawing.Point(245, 99)
        Me.Button13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(68, 22)
        Me.Button13.TabIndex = 116
        Me.Button13.Text = "CANCEL"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(171, 99)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(68, 22)
        Me.Button8.TabIndex = 115
        Me.Button8.Text = "OK"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("굴림", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(90, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 20)
        Me.Label7.TabIndex = 110
        Me.Label7.Text = "2600"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(20, 81)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 114
        Me.Label6.Text = "0"
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(259, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 113
        Me.Label5.Text = "5200"
        Me.Label5.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Location = New System.Drawing.Point(140, 81)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 110
        Me.Label17.Text = "2600"
        Me.Label17.Visible = False
        '
        'Button7
        '
        Me.Button7.AutoSize = True
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(253, 55)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(51, 22)
        Me.Button7.TabIndex = 112
        Me.Button7.Text = "RIGHT"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.AutoSize = True
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(14, 55)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(49, 22)
        Me.Button6.TabIndex = 111
        Me.Button6.Tag = ""
        Me.Button6.Text = "LEFT"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.AutoSize = True
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(127, 55)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(65, 22)
        Me.Button9.TabIndex = 108
        Me.Button9.Text = "CENTER"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Setting
        '
        Me.Setting.AutoSize = True
        Me.Setting.Location = New System.Drawing.Point(13, 102)
        Me.Setting.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Setting.Name = "Setting"
        Me.Setting.Size = New System.Drawing.Size(62, 16)
        Me.Setting.TabIndex = 107
        Me.Setting.Text = "Setting"
        Me.Setting.UseVisualStyleBackColor = True
        '
        'EPA
        '
        Me.EPA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EPA.Enabled = False
        Me.EPA.LargeChange = 50
        Me.EPA.Location = New System.Drawing.Point(32, 23)
        Me.EPA.Maximum = 6049
        Me.EPA.Name = "EPA"
        Me.EPA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EPA.Size = New System.Drawing.Size(255, 20)
        Me.EPA.TabIndex = 89
        Me.EPA.TabStop = True
        Me.EPA.Value = 3000
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(266, 381)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(73, 21)
        Me.TextBox3.TabIndex = 96
        Me.TextBox3.Text = "0"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox7.Controls.Add(Me.RadioButton24)
        Me.GroupBox7.Controls.Add(Me.RadioButton25)
        Me.GroupBox7.Controls.Add(Me.RadioButton26)
        Me.GroupBox7.Controls.Add(Me.RadioButton27)
        Me.GroupBox7.Controls.Add(Me.RadioButton28)
        Me.GroupBox7.Controls.Add(Me.RadioButton29)
        Me.GroupBox7.Controls.Add(Me.RadioButton30)
        Me.GroupBox7.Controls.Add(Me.RadioButton31)
        Me.GroupBox7.Controls.Add(Me.RadioButton32)
        Me.GroupBox7.Controls.Add(Me.RadioButton33)
        Me.GroupBox7.Enabled = False
        Me.GroupBox7.Location = New System.Drawing.Point(329, 457)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox7.Size = New System.Drawing.Size(319, 56)
        Me.GroupBox7.TabIndex = 97
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Dead Band Width(Resolution)"
        Me.GroupBox7.UseCompatibleTextRendering = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(18, 36)
        Me.RadioButton24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton24.TabIndex = 86
        Me.RadioButton24.Text = "6"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(80, 36)
        Me.RadioButton25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton25.TabIndex = 90
        Me.RadioButton25.Text = "7"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(143, 36)
        Me.RadioButton26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton26.TabIndex = 87
        Me.RadioButton26.Text = "8"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(203, 36)
        Me.RadioButton27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton27.TabIndex = 89
        Me.RadioButton27.Text = "9"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(263, 36)
        Me.RadioButton28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton28.TabIndex = 88
        Me.RadioButton28.Text = "10"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Checked = True
        Me.RadioButton29.Location = New System.Drawing.Point(18, 15)
        Me.RadioButton29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton29.TabIndex = 81
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "1"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(80, 15)
        Me.RadioButton30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton30.TabIndex = 85
        Me.RadioButton30.Text = "2"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(143, 15)
        Me.RadioButton31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton31.TabIndex = 82
        Me.RadioButton31.Text = "3"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(203, 15)
        Me.RadioButton32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton32.TabIndex = 84
        Me.RadioButton32.Text = "4"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(263, 15)
        Me.RadioButton33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton33.TabIndex = 83
        Me.RadioButton33.Text = "5"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'TrackBar3
        '
        Me.TrackBar3.AutoSize = False
        Me.TrackBar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar3.LargeChange = 1
        Me.TrackBar3.Location = New System.Drawing.Point(327, 468)
        Me.TrackBar3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrackBar3.Maximum = 11
        Me.TrackBar3.Minimum = 1
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(109, 37)
        Me.TrackBar3.TabIndex = 14
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar3.Value = 1
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label110)
        Me.Panel6.Location = New System.Drawing.Point(275, 531)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(139, 18)
        Me.Panel6.TabIndex = 140
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label110.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Crimson
        Me.Label110.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label110.Location = New System.Drawing.Point(139, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(0, 13)
        Me.Label110.TabIndex = 117
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label109.Location = New System.Drawing.Point(57, 26)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(19, 13)
        Me.Label109.TabIndex = 132
        Me.Label109.Text = "%"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(112, 533)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(103, 13)
        Me.Label36.TabIndex = 133
        Me.Label36.Text = "Sensitivity Ratio"
        '
        'TextBox84
        '
        Me.TextBox84.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox84.Location = New System.Drawing.Point(8, 19)
        Me.TextBox84.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(46, 21)
        Me.TextBox84.TabIndex = 131
        Me.TextBox84.Text = "0"
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar3.LargeChange = 205
        Me.HScrollBar3.Location = New System.Drawing.Point(78, 19)
        Me.HScrollBar3.Maximum = 4300
        Me.HScrollBar3.Minimum = 819
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(173, 20)
        Me.HScrollBar3.SmallChange = 41
        Me.HScrollBar3.TabIndex = 132
        Me.HScrollBar3.Value = 819
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Controls.Add(Me.RadioButton3)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(329, 607)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox4.Size = New System.Drawing.Size(319, 39)
        Me.GroupBox4.TabIndex = 98
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Soft Start "
        Me.GroupBox4.UseCompatibleTextRendering = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(13, 17)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton1.TabIndex = 71
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "20%"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(253, 16)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(51, 16)
        Me.RadioButton5.TabIndex = 75
        Me.RadioButton5.Text = "100%"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(76, 16)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton2.TabIndex = 72
        Me.RadioButton2.Text = "40%"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(202, 16)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton4.TabIndex = 74
        Me.RadioButton4.Text = "80%"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(140, 16)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton3.TabIndex = 73
        Me.RadioButton3.Text = "60%"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(111, 292)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(150, 21)
        Me.TextBox4.TabIndex = 99
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(111, 407)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(150, 21)
        Me.TextBox5.TabIndex = 100
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(111, 436)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(150, 21)
        Me.TextBox6.TabIndex = 101
        '
        'Button10
        '
        Me.Button10.Appearance = System.Windows.Forms.Appearance.Button
        Me.Button10.Location = New System.Drawing.Point(197, 14)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(99, 28)
        Me.Button10.TabIndex = 112
        Me.Button10.Tag = ""
        Me.Button10.Text = "Start Window"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(175, 47)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(99, 28)
        Me.Button11.TabIndex = 111
        Me.Button11.Text = "Program Reset"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'OPEN
        '
        Me.OPEN.Location = New System.Drawing.Point(175, 16)
        Me.OPEN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.OPEN.Name = "OPEN"
        Me.OPEN.Size = New System.Drawing.Size(99, 28)
        Me.OPEN.TabIndex = 109
        Me.OPEN.Text = "OPEN"
        Me.OPEN.UseVisualStyleBackColor = True
        '
        'SAVE
        '
        Me.SAVE.Location = New System.Drawing.Point(45, 16)
        Me.SAVE.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SAVE.Name = "SAVE"
        Me.SAVE.Size = New System.Drawing.Size(99, 28)
        Me.SAVE.TabIndex = 108
        Me.SAVE.Text = "SAVE"
        Me.SAVE.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(111, 346)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(194, 21)
        Me.DateTimePicker1.TabIndex = 113
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("굴림", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label13.Location = New System.Drawing.Point(384, 148)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 20)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "VALDANIA"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(326, 117)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 12)
        Me.Label14.TabIndex = 115
        Me.Label14.Text = "ID        :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(326, 153)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 12)
        Me.Label15.TabIndex = 116
        Me.Label15.Text = "MODEL:"
        '
        'Button16
        '
        Me.Button16.Enabled = False
        Me.Button16.Location = New System.Drawing.Point(45, 49)
        Me.Button16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(99, 26)
        Me.Button16.TabIndex = 117
        Me.Button16.Tag = ""
        Me.Button16.Text = "Refresh"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Red
        Me.Panel1.Location = New System.Drawing.Point(11, 19)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(43, 17)
        Me.Panel1.TabIndex = 118
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.connected)
        Me.GroupBox9.Controls.Add(Me.Button10)
        Me.GroupBox9.Controls.Add(Me.Connect)
        Me.GroupBox9.Controls.Add(Me.Panel1)
        Me.GroupBox9.Location = New System.Drawing.Point(4, 25)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox9.Size = New System.Drawing.Size(318, 77)
        Me.GroupBox9.TabIndex = 119
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Connection"
        '
        'connected
        '
        Me.connected.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.connected.ForeColor = System.Drawing.Color.Red
        Me.connected.Location = New System.Drawing.Point(10, 53)
        Me.connected.Name = "connected"
        Me.connected.Size = New System.Drawing.Size(302, 19)
        Me.connected.TabIndex = 140
        Me.connected.Text = "Servo is not connected"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.OPEN)
        Me.GroupBox10.Controls.Add(Me.SAVE)
        Me.GroupBox10.Controls.Add(Me.Button11)
        Me.GroupBox10.Controls.Add(Me.Button16)
        Me.GroupBox10.Enabled = False
        Me.GroupBox10.Location = New System.Drawing.Point(4, 109)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox10.Size = New System.Drawing.Size(318, 88)
        Me.GroupBox10.TabIndex = 120
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "File Open / Save"
        '
        'tap
        '
        Me.tap.Controls.Add(Me.TabPage1)
        Me.tap.Controls.Add(Me.TabPage2)
        Me.tap.Controls.Add(Me.TabPage3)
        Me.tap.Controls.Add(Me.TabPage4)
        Me.tap.Controls.Add(Me.TabPage5)
        Me.tap.Controls.Add(Me.TabPage8)
        Me.tap.Controls.Add(Me.TabPage7)
        Me.tap.Controls.Add(Me.TabPage6)
        Me.tap.Location = New System.Drawing.Point(677, 23)
        Me.tap.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tap.Name = "tap"
        Me.tap.SelectedIndex = 0
        Me.tap.Size = New System.Drawing.Size(675, 673)
        Me.tap.TabIndex = 121
        Me.tap.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.ComboBox4)
        Me.TabPage1.Controls.Add(Me.CheckBox12)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Button70)
        Me.TabPage1.Controls.Add(Me.RichTextBox6)
        Me.TabPage1.Controls.Add(Me.respons)
        Me.TabPage1.Controls.Add(Me.RichTextBox5)
        Me.TabPage1.Controls.Add(Me.RichTextBox4)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Button17)
        Me.TabPage1.Controls.Add(Me.ProgressBar5)
        Me.TabPage1.Controls.Add(Me.ProgressBar4)
        Me.TabPage1.Controls.Add(Me.ProgressBar3)
        Me.TabPage1.Controls.Add(Me.ProgressBar2)
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.Controls.Add(Me.Read2)
        Me.TabPage1.Controls.Add(Me.Read1)
        Me.TabPage1.Controls.Add(Me.CheckBox7)
        Me.TabPage1.Controls.Add(Me.CheckBox6)
        Me.TabPage1.Controls.Add(Me.TextBox13)
        Me.TabPage1.Controls.Add(Me.TextBox14)
        Me.TabPage1.Controls.Add(Me.TextBox15)
        Me.TabPage1.Controls.Add(Me.TextBox16)
        Me.TabPage1.Controls.Add(Me.TextBox17)
        Me.TabPage1.Controls.Add(Me.TextBox18)
        Me.TabPage1.Controls.Add(Me.CheckBox5)
        Me.TabPage1.Controls.Add(Me.CheckBox4)
        Me.TabPage1.Controls.Add(Me.CheckBox3)
        Me.TabPage1.Controls.Add(Me.CheckBox13)
        Me.TabPage1.Controls.Add(Me.CheckBox14)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
    End Sub

End Class
