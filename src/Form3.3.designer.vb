Partial Class Form3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TabPage1
        '
        Me.TabPage1.Size = New System.Drawing.Size(667, 647)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Action & Stauus"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254"})
        Me.ComboBox4.Location = New System.Drawing.Point(362, 197)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(68, 20)
        Me.ComboBox4.TabIndex = 133
        Me.ComboBox4.Text = "0"
        '
        'CheckBox12
        '
        Me.CheckBox12.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox12.Location = New System.Drawing.Point(342, 224)
        Me.CheckBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(67, 22)
        Me.CheckBox12.TabIndex = 74
        Me.CheckBox12.Text = "START"
        Me.CheckBox12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("굴림", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label34.Location = New System.Drawing.Point(340, 256)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(127, 20)
        Me.Label34.TabIndex = 132
        Me.Label34.Text = "Temperature"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("굴림", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label33.Location = New System.Drawing.Point(203, 256)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(75, 20)
        Me.Label33.TabIndex = 131
        Me.Label33.Text = "Torque"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("굴림", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label32.Location = New System.Drawing.Point(48, 259)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(91, 20)
        Me.Label32.TabIndex = 127
        Me.Label32.Text = "Position "
        '
        'Button70
        '
        Me.Button70.AutoSize = True
        Me.Button70.Location = New System.Drawing.Point(421, 224)
        Me.Button70.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(67, 22)
        Me.Button70.TabIndex = 130
        Me.Button70.Text = "Reset"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'RichTextBox6
        '
        Me.RichTextBox6.Location = New System.Drawing.Point(335, 284)
        Me.RichTextBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBox6.Size = New System.Drawing.Size(134, 318)
        Me.RichTextBox6.TabIndex = 129
        Me.RichTextBox6.Text = ""
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Location = New System.Drawing.Point(174, 286)
        Me.RichTextBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBox5.Size = New System.Drawing.Size(134, 318)
        Me.RichTextBox5.TabIndex = 128
        Me.RichTextBox5.Text = ""
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Location = New System.Drawing.Point(21, 287)
        Me.RichTextBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBox4.Size = New System.Drawing.Size(131, 318)
        Me.RichTextBox4.TabIndex = 127
        Me.RichTextBox4.Text = ""
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 163)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(9, 12)
        Me.Label28.TabIndex = 66
        Me.Label28.Text = "."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 136)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(9, 12)
        Me.Label27.TabIndex = 65
        Me.Label27.Text = "."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 109)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(9, 12)
        Me.Label26.TabIndex = 64
        Me.Label26.Text = "."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 82)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(9, 12)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 55)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(9, 12)
        Me.Label24.TabIndex = 62
        Me.Label24.Text = "."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(9, 12)
        Me.Label23.TabIndex = 61
        Me.Label23.Text = "."
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(281, 23)
        Me.Button17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(64, 23)
        Me.Button17.TabIndex = 30
        Me.Button17.Text = "View"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Location = New System.Drawing.Point(281, 160)
        Me.ProgressBar5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ProgressBar5.Maximum = 65535
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(188, 19)
        Me.ProgressBar5.TabIndex = 29
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(281, 136)
        Me.ProgressBar4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ProgressBar4.Maximum = 2000
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(188, 19)
        Me.ProgressBar4.TabIndex = 28
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(281, 106)
        Me.ProgressBar3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ProgressBar3.Maximum = 65535
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(188, 19)
        Me.ProgressBar3.TabIndex = 27
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(281, 82)
        Me.ProgressBar2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ProgressBar2.Maximum = 65535
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(188, 19)
        Me.ProgressBar2.Step = 1
        Me.ProgressBar2.TabIndex = 26
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(281, 55)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ProgressBar1.MarqueeAnimationSpeed = 0
        Me.ProgressBar1.Maximum = 17000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(188, 19)
        Me.ProgressBar1.TabIndex = 25
        '
        'Read2
        '
        Me.Read2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Read2.AutoSize = True
        Me.Read2.Location = New System.Drawing.Point(153, 225)
        Me.Read2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Read2.Name = "Read2"
        Me.Read2.Size = New System.Drawing.Size(105, 22)
        Me.Read2.TabIndex = 24
        Me.Read2.Text = "Continous Read"
        Me.Read2.UseVisualStyleBackColor = True
        '
        'Read1
        '
        Me.Read1.AutoSize = True
        Me.Read1.Location = New System.Drawing.Point(57, 224)
        Me.Read1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Read1.Name = "Read1"
        Me.Read1.Size = New System.Drawing.Size(57, 23)
        Me.Read1.TabIndex = 22
        Me.Read1.Text = "Read"
        Me.Read1.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Location = New System.Drawing.Point(57, 201)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(77, 16)
        Me.CheckBox7.TabIndex = 21
        Me.CheckBox7.Text = "Select All"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(57, 163)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(104, 16)
        Me.CheckBox6.TabIndex = 19
        Me.CheckBox6.Text = "Temperature :"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(223, 160)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(46, 21)
        Me.TextBox13.TabIndex = 18
        Me.TextBox13.Text = "0"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(223, 133)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(46, 21)
        Me.TextBox14.TabIndex = 17
        Me.TextBox14.Text = "0"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(223, 106)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(46, 21)
        Me.TextBox15.TabIndex = 16
        Me.TextBox15.Text = "0"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(223, 79)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(46, 21)
        Me.TextBox16.TabIndex = 15
        Me.TextBox16.Text = "0"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(223, 52)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(46, 21)
        Me.TextBox17.TabIndex = 14
        Me.TextBox17.Text = "0"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(223, 25)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(46, 21)
        Me.TextBox18.TabIndex = 13
        Me.TextBox18.Text = "0"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(57, 136)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(74, 16)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "Voltege :"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(57, 107)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "Torque :"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(57, 81)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(77, 16)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Velocity :"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Location = New System.Drawing.Point(57, 55)
        Me.CheckBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(77, 16)
        Me.CheckBox13.TabIndex = 1
        Me.CheckBox13.Text = "Position :"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Location = New System.Drawing.Point(57, 28)
        Me.CheckBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(95, 16)
        Me.CheckBox14.TabIndex = 0
        Me.CheckBox14.Text = "Status Flag :"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(3, 172)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(217, 15)
        Me.Label37.TabIndex = 20
        Me.Label37.Text = "__________________________________________"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.TextBox83)
        Me.TabPage2.Controls.Add(Me.HScrollBar2)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.CheckBox152)
        Me.TabPage2.Controls.Add(Me.Button68)
        Me.TabPage2.Controls.Add(Me.Button67)
        Me.TabPage2.Controls.Add(Me.CheckBox9)
        Me.TabPage2.Controls.Add(Me.Button66)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Button65)
        Me.TabPage2.Controls.Add(Me.TextBox8)
        Me.TabPage2.Controls.Add(Me.CheckBox8)
        Me.TabPage2.Controls.Add(Me.Button14)
        Me.TabPage2.Controls.Add(Me.Label100)
        Me.TabPage2.Controls.Add(Me.Button54)
        Me.TabPage2.Controls.Add(Me.TextBox76)
        Me.TabPage2.Controls.Add(Me.CheckBox147)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.TextBox75)
        Me.TabPage2.Controls.Add(Me.CheckBox146)
        Me.TabPage2.Controls.Add(Me.TrackBar5)
        Me.TabPage2.Controls.Add(Me.CheckBox15)
        Me.TabPage2.Controls.Add(Me.CheckBox16)
        Me.TabPage2.Controls.Add(Me.CheckBox17)
        Me.TabPage2.Controls.Add(Me.CheckBox18)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.Label56)
        Me.TabPage2.Controls.Add(Me.Label57)
        Me.TabPage2.Controls.Add(Me.Label58)
        Me.TabPage2.Controls.Add(Me.Read4)
        Me.TabPage2.Controls.Add(Me.Button18)
        Me.TabPage2.Controls.Add(Me.Button19)
        Me.TabPage2.Controls.Add(Me.Button20)
        Me.TabPage2.Controls.Add(Me.Button21)
        Me.TabPage2.Controls.Add(Me.HScrollBar14)
        Me.TabPage2.Controls.Add(Me.HScrollBar13)
        Me.TabPage2.Controls.Add(Me.HScrollBar12)
        Me.TabPage2.Controls.Add(Me.HScrollBar11)
        Me.TabPage2.Controls.Add(Me.HScrollBar10)
        Me.TabPage2.Controls.Add(Me.HScrollBar9)
        Me.TabPage2.Controls.Add(Me.HScrollBar8)
        Me.TabPage2.Controls.Add(Me.HScrollBar7)
        Me.TabPage2.Controls.Add(Me.HScrollBar15)
        Me.TabPage2.Controls.Add(Me.CheckBox33)
        Me.TabPage2.Controls.Add(Me.TextBox30)
        Me.TabPage2.Controls.Add(Me.CheckBox32)
        Me.TabPage2.Controls.Add(Me.TextBox29)
        Me.TabPage2.Controls.Add(Me.CheckBox31)
        Me.TabPage2.Controls.Add(Me.TextBox28)
        Me.TabPage2.Controls.Add(Me.CheckBox30)
        Me.TabPage2.Controls.Add(Me.TextBox27)
        Me.TabPage2.Controls.Add(Me.CheckBox29)
        Me.TabPage2.Controls.Add(Me.TextBox26)
        Me.TabPage2.Controls.Add(Me.CheckBox28)
        Me.TabPage2.Controls.Add(Me.TextBox25)
        Me.TabPage2.Controls.Add(Me.CheckBox27)
        Me.TabPage2.Controls.Add(Me.TextBox24)
        Me.TabPage2.Controls.Add(Me.CheckBox26)
        Me.TabPage2.Controls.Add(Me.TextBox23)
        Me.TabPage2.Controls.Add(Me.CheckBox25)
        Me.TabPage2.Controls.Add(Me.TextBox22)
        Me.TabPage2.Controls.Add(Me.CheckBox24)
        Me.TabPage2.Controls.Add(Me.TextBox21)
        Me.TabPage2.Controls.Add(Me.CheckBox23)
        Me.TabPage2.Controls.Add(Me.TextBox20)
        Me.TabPage2.Controls.Add(Me.CheckBox22)
        Me.TabPage2.Controls.Add(Me.TextBox19)
        Me.TabPage2.Controls.Add(Me.CheckBox21)
        Me.TabPage2.Controls.Add(Me.TextBox31)
        Me.TabPage2.Controls.Add(Me.CheckBox20)
        Me.TabPage2.Controls.Add(Me.TextBox32)
        Me.TabPage2.Controls.Add(Me.CheckBox19)
        Me.TabPage2.Controls.Add(Me.TextBox33)
        Me.TabPage2.Controls.Add(Me.CheckBox34)
        Me.TabPage2.Controls.Add(Me.Button22)
        Me.TabPage2.Controls.Add(Me.Button23)
        Me.TabPage2.Controls.Add(Me.TextBox34)
        Me.TabPage2.Controls.Add(Me.TextBox35)
        Me.TabPage2.Controls.Add(Me.TextBox36)
        Me.TabPage2.Controls.Add(Me.Button24)
        Me.TabPage2.Controls.Add(Me.Button25)
        Me.TabPage2.Controls.Add(Me.ComboBox2)
        Me.TabPage2.Controls.Add(Me.ComboBox3)
        Me.TabPage2.Controls.Add(Me.CheckBox35)
        Me.TabPage2.Controls.Add(Me.CheckBox36)
        Me.TabPage2.Controls.Add(Me.CheckBox37)
        Me.TabPage2.Controls.Add(Me.CheckBox38)
        Me.TabPage2.Controls.Add(Me.CheckBox39)
        Me.TabPage2.Controls.Add(Me.Button61)
        Me.TabPage2.Controls.Add(Me.Label59)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage2.Size = New System.Drawing.Size(667, 647)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Configuration"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(222, 518)
        Me.TextBox83.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(46, 21)
        Me.TextBox83.TabIndex = 129
        Me.TextBox83.Text = "0"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar2.Location = New System.Drawing.Point(294, 518)
        Me.HScrollBar2.Maximum = 4104
        Me.HScrollBar2.Minimum = 819
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(208, 20)
        Me.HScrollBar2.TabIndex = 130
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(5, 518)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(9, 12)
        Me.Label35.TabIndex = 131
        Me.Label35.Text = "."
        '
        'CheckBox152
        '
        Me.CheckBox152.AutoSize = True
        Me.CheckBox152.Checked = True
        Me.CheckBox152.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox152.Location = New System.Drawing.Point(52, 516)
        Me.CheckBox152.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.Size = New System.Drawing.Size(112, 16)
        Me.CheckBox152.TabIndex = 128
        Me.CheckBox152.Text = "Position slope :"
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(357, 544)
        Me.Button68.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(60, 23)
        Me.Button68.TabIndex = 127
        Me.Button68.Text = "Default"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(433, 93)
        Me.Button67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(87, 23)
        Me.Button67.TabIndex = 126
        Me.Button67.Text = "Power down"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox9.Location = New System.Drawing.Point(433, 6)
        Me.CheckBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(87, 22)
        Me.CheckBox9.TabIndex = 122
        Me.CheckBox9.Text = "Power down"
        Me.CheckBox9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(433, 162)
        Me.Button66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(87, 34)
        Me.Button66.TabIndex = 121
        Me.Button66.Text = "Wide volts " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "off"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(5, 492)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(9, 12)
        Me.Label19.TabIndex = 120
        Me.Label19.Text = "."
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(348, 490)
        Me.Button65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(60, 23)
        Me.Button65.TabIndex = 119
        Me.Button65.Text = "Chage"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(222, 489)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(46, 21)
        Me.TextBox8.TabIndex = 118
        Me.TextBox8.Text = "0"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(52, 492)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(145, 16)
        Me.CheckBox8.TabIndex = 117
        Me.CheckBox8.Text = "Power Down time(s):"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(433, 126)
        Me.Button14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(87, 34)
        Me.Button14.TabIndex = 116
        Me.Button14.Text = "Wide volts " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(5, 468)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(9, 12)
        Me.Label100.TabIndex = 114
        Me.Label100.Text = "."
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(348, 465)
        Me.Button54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(60, 23)
        Me.Button54.TabIndex = 113
        Me.Button54.Text = "Chage"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(222, 465)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(46, 21)
        Me.TextBox76.TabIndex = 112
        Me.TextBox76.Text = "0"
        '
        'CheckBox147
        '
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.Checked = True
        Me.CheckBox147.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox147.Location = New System.Drawing.Point(52, 466)
        Me.CheckBox147.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(122, 16)
        Me.CheckBox147.TabIndex = 111
        Me.CheckBox147.Text = "Soft Start Speed :"
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(5, 442)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(9, 12)
        Me.Label38.TabIndex = 110
        Me.Label38.Text = "."
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(222, 439)
        Me.TextBox75.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(46, 21)
        Me.TextBox75.TabIndex = 109
        Me.TextBox75.Text = "0"
        '
        'CheckBox146
        '
        Me.CheckBox146.AutoSize = True
        Me.CheckBox146.Checked = True
        Me.CheckBox146.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox146.Location = New System.Drawing.Point(52, 441)
        Me.CheckBox146.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.Size = New System.Drawing.Size(85, 16)
        Me.CheckBox146.TabIndex = 108
        Me.CheckBox146.Text = "CCW/CW :"
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'TrackBar5
        '
        Me.TrackBar5.Location = New System.Drawing.Point(287, 436)
        Me.TrackBar5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrackBar5.Maximum = 1
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.Size = New System.Drawing.Size(182, 45)
        Me.TrackBar5.TabIndex = 107
        '
        'CheckBox15
        '
        Me.CheckBox15.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox15.Location = New System.Drawing.Point(287, 186)
        Me.CheckBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(60, 22)
        Me.CheckBox15.TabIndex = 106
        Me.CheckBox15.Text = "Open"
        Me.CheckBox15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox16.Location = New System.Drawing.Point(287, 162)
        Me.CheckBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(60, 22)
        Me.CheckBox16.TabIndex = 105
        Me.CheckBox16.Text = "Open"
        Me.CheckBox16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox17.Location = New System.Drawing.Point(287, 138)
        Me.CheckBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(60, 22)
        Me.CheckBox17.TabIndex = 104
        Me.CheckBox17.Text = "Open"
        Me.CheckBox17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox18.Location = New System.Drawing.Point(287, 56)
        Me.CheckBox18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(60, 22)
        Me.CheckBox18.TabIndex = 103
        Me.CheckBox18.Text = "Open"
        Me.CheckBox18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(5, 600)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(9, 12)
        Me.Label52.TabIndex = 102
        Me.Label52.Text = "."
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(5, 576)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(9, 12)
        Me.Label51.TabIndex = 101
        Me.Label51.Text = "."
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(5, 552)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(9, 12)
        Me.Label50.TabIndex = 100
        Me.Label50.Text = "."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(5, 417)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(9, 12)
        Me.Label49.TabIndex = 99
        Me.Label49.Text = "."
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(5, 391)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(9, 12)
        Me.Label48.TabIndex = 98
        Me.Label48.Text = "."
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(5, 366)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(9, 12)
        Me.Label47.TabIndex = 97
        Me.Label47.Text = "."
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(5, 340)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(9, 12)
        Me.Label46.TabIndex = 96
        Me.Label46.Text = "."
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(5, 316)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(9, 12)
        Me.Label45.TabIndex = 95
        Me.Label45.Text = "."
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(5, 291)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(9, 12)
        Me.Label44.TabIndex = 94
        Me.Label44.Text = "."
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(5, 266)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(9, 12)
        Me.Label43.TabIndex = 93
        Me.Label43.Text = "."
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(5, 241)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(9, 12)
        Me.Label42.TabIndex = 92
        Me.Label42.Text = "."
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(5, 216)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(9, 12)
        Me.Label41.TabIndex = 91
        Me.Label41.Text = "."
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(5, 192)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(9, 12)
        Me.Label40.TabIndex = 90
        Me.Label40.Text = "."
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(5, 166)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(9, 12)
        Me.Label39.TabIndex = 89
        Me.Label39.Text = "."
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(5, 141)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(9, 12)
        Me.Label53.TabIndex = 88
        Me.Label53.Text = "."
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(5, 113)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(9, 12)
        Me.Label54.TabIndex = 87
        Me.Label54.Text = "."
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(5, 86)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(9, 12)
        Me.Label55.TabIndex = 86
        Me.Label55.Text = "."
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(5, 59)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(9, 12)
        Me.Label56.TabIndex = 85
        Me.Label56.Text = "."
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(5, 32)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(9, 12)
        Me.Label57.TabIndex = 84
        Me.Label57.Text = "."
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(5, 6)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(9, 12)
        Me.Label58.TabIndex = 83
        Me.Label58.Text = "."
        '
        'Read4
        '
        Me.Read4.AutoSize = True
        Me.Read4.Location = New System.Drawing.Point(144, 624)
        Me.Read4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Read4.Name = "Read4"
        Me.Read4.Size = New System.Drawing.Size(57, 23)
        Me.Read4.TabIndex = 81
        Me.Read4.Text = "Read"
        Me.Read4.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(287, 595)
        Me.Button18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(60, 23)
        Me.Button18.TabIndex = 80
        Me.Button18.Text = "Lock"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(366, 570)
        Me.Button19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(95, 23)
        Me.Button19.TabIndex = 79
        Me.Button19.Text = "Ssve Product"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(287, 570)
        Me.Button20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(60, 23)
        Me.Button20.TabIndex = 78
        Me.Button20.Text = "Save"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(287, 544)
        Me.Button21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(60, 23)
        Me.Button21.TabIndex = 77
        Me.Button21.Text = "Default"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'HScrollBar14
        '
        Me.HScrollBar14.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar14.Location = New System.Drawing.Point(282, 411)
        Me.HScrollBar14.Maximum = 4104
        Me.HScrollBar14.Name = "HScrollBar14"
        Me.HScrollBar14.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar14.TabIndex = 76
        '
        'HScrollBar13
        '
        Me.HScrollBar13.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar13.Location = New System.Drawing.Point(282, 388)
        Me.HScrollBar13.Maximum = 4104
        Me.HScrollBar13.Name = "HScrollBar13"
        Me.HScrollBar13.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar13.TabIndex = 75
        '
        'HScrollBar12
        '
        Me.HScrollBar12.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar12.Location = New System.Drawing.Point(282, 364)
        Me.HScrollBar12.Maximum = 4104
        Me.HScrollBar12.Name = "HScrollBar12"
        Me.HScrollBar12.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar12.TabIndex = 74
        '
        'HScrollBar11
        '
        Me.HScrollBar11.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar11.Location = New System.Drawing.Point(282, 340)
        Me.HScrollBar11.Maximum = 8192
        Me.HScrollBar11.Name = "HScrollBar11"
        Me.HScrollBar11.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar11.TabIndex = 73
        '
        'HScrollBar10
        '
        Me.HScrollBar10.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar10.Location = New System.Drawing.Point(282, 315)
        Me.HScrollBar10.Maximum = 4104
        Me.HScrollBar10.Name = "HScrollBar10"
        Me.HScrollBar10.Size = New System.Drawing.Size(188, 20)
        Me.HScrollBar10.TabIndex = 72
        '
        'HScrollBar9
        '
        Me.HScrollBar9.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScrollBar9.Location = New System.Drawing.Point(282, 288)
        Me.HScrollBar9.Maximum = 4104
        Me.HScrollBar9.Name = "HScrollBar9"
    End Sub

End Class
