Partial Class Form3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.HScrollBar9.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar9.TabIndex = 71
        '
        'HScrollBar8
        '
        Me.HScrollBar8.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar8.Location = New System.Drawing.Point(282, 261)
        Me.HScrollBar8.Maximum = 16383
        Me.HScrollBar8.Name = "HScrollBar8"
        Me.HScrollBar8.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar8.TabIndex = 70
        '
        'HScrollBar7
        '
        Me.HScrollBar7.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar7.Location = New System.Drawing.Point(282, 238)
        Me.HScrollBar7.Maximum = 4104
        Me.HScrollBar7.Name = "HScrollBar7"
        Me.HScrollBar7.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar7.TabIndex = 69
        '
        'HScrollBar15
        '
        Me.HScrollBar15.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar15.Location = New System.Drawing.Point(282, 211)
        Me.HScrollBar15.Maximum = 4104
        Me.HScrollBar15.Name = "HScrollBar15"
        Me.HScrollBar15.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar15.TabIndex = 68
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Checked = True
        Me.CheckBox33.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox33.Location = New System.Drawing.Point(52, 628)
        Me.CheckBox33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(77, 16)
        Me.CheckBox33.TabIndex = 67
        Me.CheckBox33.Text = "Select All"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(222, 595)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(46, 21)
        Me.TextBox30.TabIndex = 65
        Me.TextBox30.Text = "0"
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Checked = True
        Me.CheckBox32.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox32.Location = New System.Drawing.Point(52, 597)
        Me.CheckBox32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(59, 16)
        Me.CheckBox32.TabIndex = 64
        Me.CheckBox32.Text = "Lock :"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(222, 571)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(46, 21)
        Me.TextBox29.TabIndex = 63
        Me.TextBox29.Text = "0"
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Checked = True
        Me.CheckBox31.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox31.Location = New System.Drawing.Point(52, 573)
        Me.CheckBox31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox31.TabIndex = 62
        Me.CheckBox31.Text = "Save :"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(222, 547)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(46, 21)
        Me.TextBox28.TabIndex = 61
        Me.TextBox28.Text = "0"
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Checked = True
        Me.CheckBox30.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox30.Location = New System.Drawing.Point(52, 549)
        Me.CheckBox30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(70, 16)
        Me.CheckBox30.TabIndex = 60
        Me.CheckBox30.Text = "Default :"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(222, 412)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(46, 21)
        Me.TextBox27.TabIndex = 59
        Me.TextBox27.Text = "0"
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Checked = True
        Me.CheckBox29.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox29.Location = New System.Drawing.Point(52, 415)
        Me.CheckBox29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(133, 16)
        Me.CheckBox29.TabIndex = 58
        Me.CheckBox29.Text = "Temperature Max :"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(222, 388)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(46, 21)
        Me.TextBox26.TabIndex = 56
        Me.TextBox26.Text = "0"
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Checked = True
        Me.CheckBox28.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox28.Location = New System.Drawing.Point(52, 390)
        Me.CheckBox28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(99, 16)
        Me.CheckBox28.TabIndex = 55
        Me.CheckBox28.Text = "Voltage Min :"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(222, 363)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(46, 21)
        Me.TextBox25.TabIndex = 53
        Me.TextBox25.Text = "0"
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Checked = True
        Me.CheckBox27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox27.Location = New System.Drawing.Point(52, 364)
        Me.CheckBox27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(103, 16)
        Me.CheckBox27.TabIndex = 52
        Me.CheckBox27.Text = "Voltage max :"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(222, 338)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(46, 21)
        Me.TextBox24.TabIndex = 50
        Me.TextBox24.Text = "0"
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Checked = True
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.Location = New System.Drawing.Point(52, 340)
        Me.CheckBox26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(101, 16)
        Me.CheckBox26.TabIndex = 49
        Me.CheckBox26.Text = "Torque max :"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(222, 313)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(46, 21)
        Me.TextBox23.TabIndex = 47
        Me.TextBox23.Text = "0"
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Checked = True
        Me.CheckBox25.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox25.Location = New System.Drawing.Point(52, 315)
        Me.CheckBox25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(106, 16)
        Me.CheckBox25.TabIndex = 46
        Me.CheckBox25.Text = "Velocity max :"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(222, 288)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(46, 21)
        Me.TextBox22.TabIndex = 44
        Me.TextBox22.Text = "0"
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Checked = True
        Me.CheckBox24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox24.Location = New System.Drawing.Point(52, 290)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox24.TabIndex = 43
        Me.CheckBox24.Text = "Position Min :"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(222, 264)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(46, 21)
        Me.TextBox21.TabIndex = 41
        Me.TextBox21.Text = "0"
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.Location = New System.Drawing.Point(52, 265)
        Me.CheckBox23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(106, 16)
        Me.CheckBox23.TabIndex = 40
        Me.CheckBox23.Text = "Position Max :"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(222, 238)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(46, 21)
        Me.TextBox20.TabIndex = 38
        Me.TextBox20.Text = "1"
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Checked = True
        Me.CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox22.Location = New System.Drawing.Point(52, 240)
        Me.CheckBox22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(94, 16)
        Me.CheckBox22.TabIndex = 37
        Me.CheckBox22.Text = "Dead Band :"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(222, 213)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(46, 21)
        Me.TextBox19.TabIndex = 35
        Me.TextBox19.Text = "0"
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Checked = True
        Me.CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox21.Location = New System.Drawing.Point(52, 216)
        Me.CheckBox21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(130, 16)
        Me.CheckBox21.TabIndex = 34
        Me.CheckBox21.Text = "Position Fail Safe :"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(222, 189)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(46, 21)
        Me.TextBox31.TabIndex = 32
        Me.TextBox31.Text = "0"
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Checked = True
        Me.CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox20.Location = New System.Drawing.Point(52, 190)
        Me.CheckBox20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(103, 16)
        Me.CheckBox20.TabIndex = 31
        Me.CheckBox20.Text = "Action mode :"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(222, 163)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(46, 21)
        Me.TextBox32.TabIndex = 29
        Me.TextBox32.Text = "0"
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Checked = True
        Me.CheckBox19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox19.Location = New System.Drawing.Point(52, 165)
        Me.CheckBox19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(134, 16)
        Me.CheckBox19.TabIndex = 28
        Me.CheckBox19.Text = "Emergency Stop   :"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(222, 138)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(46, 21)
        Me.TextBox33.TabIndex = 26
        Me.TextBox33.Text = "0"
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Checked = True
        Me.CheckBox34.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox34.Location = New System.Drawing.Point(52, 141)
        Me.CheckBox34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox34.TabIndex = 25
        Me.CheckBox34.Text = "Power Config :"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(348, 110)
        Me.Button22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(60, 23)
        Me.Button22.TabIndex = 24
        Me.Button22.Text = "Chage"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(348, 83)
        Me.Button23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(60, 23)
        Me.Button23.TabIndex = 23
        Me.Button23.Text = "Chage"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(222, 110)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(46, 21)
        Me.TextBox34.TabIndex = 21
        Me.TextBox34.Text = "0"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(222, 83)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(46, 21)
        Me.TextBox35.TabIndex = 20
        Me.TextBox35.Text = "0"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(222, 56)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(46, 21)
        Me.TextBox36.TabIndex = 19
        Me.TextBox36.Text = "0"
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(348, 28)
        Me.Button24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(60, 23)
        Me.Button24.TabIndex = 13
        Me.Button24.Text = "Chage"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(348, 2)
        Me.Button25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(60, 23)
        Me.Button25.TabIndex = 12
        Me.Button25.Text = "Chage"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"9600", "14400", "19200", "38400", "57600", "115200", "229800", "459700", "930200"})
        Me.ComboBox2.Location = New System.Drawing.Point(222, 30)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox2.TabIndex = 11
        Me.ComboBox2.Text = "115200"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.ComboBox3.Location = New System.Drawing.Point(222, 4)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox3.TabIndex = 10
        Me.ComboBox3.Text = "0"
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Checked = True
        Me.CheckBox35.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox35.Location = New System.Drawing.Point(52, 6)
        Me.CheckBox35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(35, 16)
        Me.CheckBox35.TabIndex = 9
        Me.CheckBox35.Text = "ID"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Checked = True
        Me.CheckBox36.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox36.Location = New System.Drawing.Point(52, 32)
        Me.CheckBox36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(90, 16)
        Me.CheckBox36.TabIndex = 8
        Me.CheckBox36.Text = "Baud Rate :"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Checked = True
        Me.CheckBox37.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox37.Location = New System.Drawing.Point(52, 58)
        Me.CheckBox37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(103, 16)
        Me.CheckBox37.TabIndex = 7
        Me.CheckBox37.Text = "Siganl Mode :"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Checked = True
        Me.CheckBox38.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox38.Location = New System.Drawing.Point(52, 85)
        Me.CheckBox38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(147, 16)
        Me.CheckBox38.TabIndex = 6
        Me.CheckBox38.Text = "Simple Return Delay :"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Checked = True
        Me.CheckBox39.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox39.Location = New System.Drawing.Point(52, 112)
        Me.CheckBox39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(149, 16)
        Me.CheckBox39.TabIndex = 5
        Me.CheckBox39.Text = "Normal Return Delay :"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(357, 136)
        Me.Button61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(60, 23)
        Me.Button61.TabIndex = 115
        Me.Button61.Text = "S_reset"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Red
        Me.Label59.Location = New System.Drawing.Point(5, 603)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(217, 15)
        Me.Label59.TabIndex = 66
        Me.Label59.Text = "__________________________________________"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.TextBox113)
        Me.TabPage3.Controls.Add(Me.TextBox112)
        Me.TabPage3.Controls.Add(Me.TextBox110)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Button99)
        Me.TabPage3.Controls.Add(Me.TextBox111)
        Me.TabPage3.Controls.Add(Me.CheckBox171)
        Me.TabPage3.Controls.Add(Me.TextBox11)
        Me.TabPage3.Controls.Add(Me.Label106)
        Me.TabPage3.Controls.Add(Me.Button56)
        Me.TabPage3.Controls.Add(Me.TextBox78)
        Me.TabPage3.Controls.Add(Me.CheckBox149)
        Me.TabPage3.Controls.Add(Me.Label105)
        Me.TabPage3.Controls.Add(Me.Button55)
        Me.TabPage3.Controls.Add(Me.TextBox77)
        Me.TabPage3.Controls.Add(Me.CheckBox148)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Read5)
        Me.TabPage3.Controls.Add(Me.CheckBox40)
        Me.TabPage3.Controls.Add(Me.Button26)
        Me.TabPage3.Controls.Add(Me.TextBox37)
        Me.TabPage3.Controls.Add(Me.CheckBox41)
        Me.TabPage3.Controls.Add(Me.Button27)
        Me.TabPage3.Controls.Add(Me.TextBox38)
        Me.TabPage3.Controls.Add(Me.CheckBox42)
        Me.TabPage3.Controls.Add(Me.Button28)
        Me.TabPage3.Controls.Add(Me.TextBox39)
        Me.TabPage3.Controls.Add(Me.CheckBox43)
        Me.TabPage3.Controls.Add(Me.Button29)
        Me.TabPage3.Controls.Add(Me.TextBox40)
        Me.TabPage3.Controls.Add(Me.CheckBox44)
        Me.TabPage3.Controls.Add(Me.Button30)
        Me.TabPage3.Controls.Add(Me.TextBox41)
        Me.TabPage3.Controls.Add(Me.CheckBox45)
        Me.TabPage3.Controls.Add(Me.Label65)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(667, 647)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = " Product Information"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(284, 70)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(46, 21)
        Me.TextBox113.TabIndex = 174
        Me.TextBox113.Text = "0"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(284, 43)
        Me.TextBox112.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(46, 21)
        Me.TextBox112.TabIndex = 173
        Me.TextBox112.Text = "0"
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(245, 525)
        Me.TextBox110.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(46, 21)
        Me.TextBox110.TabIndex = 172
        Me.TextBox110.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 529)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(9, 12)
        Me.Label10.TabIndex = 170
        Me.Label10.Text = "."
        '
        'Button99
        '
        Me.Button99.Location = New System.Drawing.Point(360, 523)
        Me.Button99.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(60, 23)
        Me.Button99.TabIndex = 169
        Me.Button99.Text = "Chage"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(193, 525)
        Me.TextBox111.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(46, 21)
        Me.TextBox111.TabIndex = 168
        Me.TextBox111.Text = "0"
        '
        'CheckBox171
        '
        Me.CheckBox171.AutoSize = True
        Me.CheckBox171.Checked = True
        Me.CheckBox171.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox171.Location = New System.Drawing.Point(64, 527)
        Me.CheckBox171.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox171.Name = "CheckBox171"
        Me.CheckBox171.Size = New System.Drawing.Size(67, 16)
        Me.CheckBox171.TabIndex = 167
        Me.CheckBox171.Text = "Type1 :"
        Me.CheckBox171.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.Location = New System.Drawing.Point(63, 454)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(101, 21)
        Me.TextBox11.TabIndex = 166
        Me.TextBox11.Text = "0"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(7, 242)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(9, 12)
        Me.Label106.TabIndex = 115
        Me.Label106.Text = "."
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(358, 236)
        Me.Button56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(60, 23)
        Me.Button56.TabIndex = 114
        Me.Button56.Text = "Chage"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(230, 238)
        Me.TextBox78.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(46, 21)
        Me.TextBox78.TabIndex = 113
        Me.TextBox78.Text = "0"
        '
        'CheckBox149
        '
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Checked = True
        Me.CheckBox149.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox149.Location = New System.Drawing.Point(62, 239)
        Me.CheckBox149.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.Size = New System.Drawing.Size(116, 16)
        Me.CheckBox149.TabIndex = 112
        Me.CheckBox149.Text = "Serial No Main :"
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(7, 215)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(9, 12)
        Me.Label105.TabIndex = 111
        Me.Label105.Text = "."
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(358, 209)
        Me.Button55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(60, 23)
        Me.Button55.TabIndex = 110
        Me.Button55.Text = "Chage"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(230, 211)
        Me.TextBox77.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(46, 21)
        Me.TextBox77.TabIndex = 109
        Me.TextBox77.Text = "0"
        '
        'CheckBox148
        '
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.Checked = True
        Me.CheckBox148.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox148.Location = New System.Drawing.Point(62, 213)
        Me.CheckBox148.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.Size = New System.Drawing.Size(110, 16)
        Me.CheckBox148.TabIndex = 108
        Me.CheckBox148.Text = "Serial No Sub :"
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(8, 155)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(9, 12)
        Me.Label60.TabIndex = 107
        Me.Label60.Text = "."
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(8, 128)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(9, 12)
        Me.Label61.TabIndex = 106
        Me.Label61.Text = "."
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(8, 101)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(9, 12)
        Me.Label62.TabIndex = 105
        Me.Label62.Text = "."
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(8, 74)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(9, 12)
        Me.Label63.TabIndex = 104
        Me.Label63.Text = "."
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(8, 47)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(9, 12)
        Me.Label64.TabIndex = 103
        Me.Label64.Text = "."
        '
        'Read5
        '
        Me.Read5.AutoSize = True
        Me.Read5.Location = New System.Drawing.Point(63, 321)
        Me.Read5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Read5.Name = "Read5"
        Me.Read5.Size = New System.Drawing.Size(57, 23)
        Me.Read5.TabIndex = 83
        Me.Read5.Text = "Read"
        Me.Read5.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Checked = True
        Me.CheckBox40.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox40.Location = New System.Drawing.Point(63, 287)
        Me.CheckBox40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(77, 16)
        Me.CheckBox40.TabIndex = 82
        Me.CheckBox40.Text = "Select All"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(358, 149)
        Me.Button26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(60, 23)
        Me.Button26.TabIndex = 38
        Me.Button26.Text = "Chage"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(232, 151)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(46, 21)
        Me.TextBox37.TabIndex = 37
        Me.TextBox37.Text = "0"
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Checked = True
        Me.CheckBox41.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox41.Location = New System.Drawing.Point(63, 153)
        Me.CheckBox41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox41.TabIndex = 36
        Me.CheckBox41.Text = "IC Serial No Main :"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(358, 122)
        Me.Button27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(60, 23)
        Me.Button27.TabIndex = 35
        Me.Button27.Text = "Chage"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(232, 124)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(46, 21)
        Me.TextBox38.TabIndex = 34
        Me.TextBox38.Text = "0"
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Checked = True
        Me.CheckBox42.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox42.Location = New System.Drawing.Point(63, 127)
        Me.CheckBox42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(126, 16)
        Me.CheckBox42.TabIndex = 33
        Me.CheckBox42.Text = "IC Serial No Sub :"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(358, 95)
        Me.Button28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(60, 23)
        Me.Button28.TabIndex = 32
        Me.Button28.Text = "Chage"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(232, 97)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(46, 21)
        Me.TextBox39.TabIndex = 31
        Me.TextBox39.Text = "0"
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Checked = True
        Me.CheckBox43.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox43.Location = New System.Drawing.Point(63, 100)
        Me.CheckBox43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox43.TabIndex = 30
        Me.CheckBox43.Text = "Firmware Version :"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(358, 68)
        Me.Button29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(60, 23)
        Me.Button29.TabIndex = 29
        Me.Button29.Text = "Chage"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(232, 70)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(46, 21)
        Me.TextBox40.TabIndex = 28
        Me.TextBox40.Text = "0"
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Checked = True
        Me.CheckBox44.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox44.Location = New System.Drawing.Point(63, 71)
        Me.CheckBox44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(122, 16)
        Me.CheckBox44.TabIndex = 27
        Me.CheckBox44.Text = "Product Version :"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(358, 41)
        Me.Button30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(60, 23)
        Me.Button30.TabIndex = 26
        Me.Button30.Text = "Chage"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(232, 43)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(46, 21)
        Me.TextBox41.TabIndex = 25
        Me.TextBox41.Text = "0"
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Checked = True
        Me.CheckBox45.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox45.Location = New System.Drawing.Point(63, 45)
        Me.CheckBox45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(95, 16)
        Me.CheckBox45.TabIndex = 24
        Me.CheckBox45.Text = "Product No :"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Red
        Me.Label65.Location = New System.Drawing.Point(8, 260)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(217, 15)
        Me.Label65.TabIndex = 67
        Me.Label65.Text = "__________________________________________"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.Controls.Add(Me.Read6)
        Me.TabPage4.Controls.Add(Me.CheckBox59)
        Me.TabPage4.Controls.Add(Me.Label70)
        Me.TabPage4.Controls.Add(Me.HScrollBar19)
        Me.TabPage4.Controls.Add(Me.TextBox48)
        Me.TabPage4.Controls.Add(Me.CheckBox52)
        Me.TabPage4.Controls.Add(Me.Label69)
        Me.TabPage4.Controls.Add(Me.HScrollBar18)
        Me.TabPage4.Controls.Add(Me.TextBox47)
        Me.TabPage4.Controls.Add(Me.CheckBox51)
        Me.TabPage4.Controls.Add(Me.Label68)
        Me.TabPage4.Controls.Add(Me.HScrollBar17)
        Me.TabPage4.Controls.Add(Me.TextBox46)
        Me.TabPage4.Controls.Add(Me.CheckBox50)
        Me.TabPage4.Controls.Add(Me.Label67)
        Me.TabPage4.Controls.Add(Me.HScrollBar16)
        Me.TabPage4.Controls.Add(Me.TextBox45)
        Me.TabPage4.Controls.Add(Me.CheckBox49)
    End Sub
End Class
