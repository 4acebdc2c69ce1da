Partial Class Form3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(289, 26)
        Me.TextBox89.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(46, 21)
        Me.TextBox89.TabIndex = 173
        Me.TextBox89.Text = "0"
        '
        'CheckBox156
        '
        Me.CheckBox156.AutoSize = True
        Me.CheckBox156.Checked = True
        Me.CheckBox156.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox156.Location = New System.Drawing.Point(96, 29)
        Me.CheckBox156.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.Size = New System.Drawing.Size(168, 16)
        Me.CheckBox156.TabIndex = 172
        Me.CheckBox156.Text = "Vib sign Ghange Margine"
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(42, 227)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(9, 12)
        Me.Label115.TabIndex = 171
        Me.Label115.Text = "."
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(383, 221)
        Me.Button82.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(60, 23)
        Me.Button82.TabIndex = 170
        Me.Button82.Text = "Chage"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(289, 223)
        Me.TextBox90.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(46, 21)
        Me.TextBox90.TabIndex = 169
        Me.TextBox90.Text = "0"
        '
        'CheckBox157
        '
        Me.CheckBox157.AutoSize = True
        Me.CheckBox157.Checked = True
        Me.CheckBox157.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox157.Location = New System.Drawing.Point(96, 225)
        Me.CheckBox157.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.Size = New System.Drawing.Size(188, 16)
        Me.CheckBox157.TabIndex = 168
        Me.CheckBox157.Text = "Vabration Deadband P Gain :"
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(42, 204)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(9, 12)
        Me.Label116.TabIndex = 167
        Me.Label116.Text = "."
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(383, 198)
        Me.Button83.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(60, 23)
        Me.Button83.TabIndex = 166
        Me.Button83.Text = "Chage"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(289, 199)
        Me.TextBox91.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(46, 21)
        Me.TextBox91.TabIndex = 165
        Me.TextBox91.Text = "0"
        '
        'CheckBox158
        '
        Me.CheckBox158.AutoSize = True
        Me.CheckBox158.Checked = True
        Me.CheckBox158.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox158.Location = New System.Drawing.Point(96, 203)
        Me.CheckBox158.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.Size = New System.Drawing.Size(182, 16)
        Me.CheckBox158.TabIndex = 164
        Me.CheckBox158.Text = "Vabration Deadband Delay :"
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(42, 181)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(9, 12)
        Me.Label117.TabIndex = 163
        Me.Label117.Text = "."
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(383, 176)
        Me.Button84.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(60, 23)
        Me.Button84.TabIndex = 162
        Me.Button84.Text = "Chage"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(289, 175)
        Me.TextBox92.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(46, 21)
        Me.TextBox92.TabIndex = 161
        Me.TextBox92.Text = "0"
        '
        'CheckBox159
        '
        Me.CheckBox159.AutoSize = True
        Me.CheckBox159.Checked = True
        Me.CheckBox159.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox159.Location = New System.Drawing.Point(96, 179)
        Me.CheckBox159.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox159.Name = "CheckBox159"
        Me.CheckBox159.Size = New System.Drawing.Size(175, 16)
        Me.CheckBox159.TabIndex = 160
        Me.CheckBox159.Text = "Vabration Deadband Max :"
        Me.CheckBox159.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(42, 158)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(9, 12)
        Me.Label118.TabIndex = 159
        Me.Label118.Text = "."
        '
        'Button85
        '
        Me.Button85.Location = New System.Drawing.Point(383, 152)
        Me.Button85.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(60, 23)
        Me.Button85.TabIndex = 158
        Me.Button85.Text = "Chage"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(289, 154)
        Me.TextBox96.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(46, 21)
        Me.TextBox96.TabIndex = 157
        Me.TextBox96.Text = "0"
        '
        'CheckBox160
        '
        Me.CheckBox160.AutoSize = True
        Me.CheckBox160.Checked = True
        Me.CheckBox160.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox160.Location = New System.Drawing.Point(96, 156)
        Me.CheckBox160.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox160.Name = "CheckBox160"
        Me.CheckBox160.Size = New System.Drawing.Size(171, 16)
        Me.CheckBox160.TabIndex = 156
        Me.CheckBox160.Text = "Vabration Deadband Min :"
        Me.CheckBox160.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.ComboBox5)
        Me.TabPage7.Controls.Add(Me.TextBox86)
        Me.TabPage7.Controls.Add(Me.RichTextBox7)
        Me.TabPage7.Controls.Add(Me.ssd)
        Me.TabPage7.Controls.Add(Me.ffd)
        Me.TabPage7.Controls.Add(Me.spet2)
        Me.TabPage7.Controls.Add(Me.spet1)
        Me.TabPage7.Controls.Add(Me.ok10)
        Me.TabPage7.Controls.Add(Me.ProgressBar100)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage7.Size = New System.Drawing.Size(667, 647)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "F/W UPLOAD"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50"})
        Me.ComboBox5.Location = New System.Drawing.Point(361, 80)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(46, 20)
        Me.ComboBox5.TabIndex = 171
        Me.ComboBox5.Text = "2"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(222, 354)
        Me.TextBox86.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(293, 21)
        Me.TextBox86.TabIndex = 170
        '
        'RichTextBox7
        '
        Me.RichTextBox7.Location = New System.Drawing.Point(6, 349)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.RichTextBox7.Size = New System.Drawing.Size(210, 270)
        Me.RichTextBox7.TabIndex = 169
        Me.RichTextBox7.Text = ""
        '
        'ssd
        '
        Me.ssd.Location = New System.Drawing.Point(196, 213)
        Me.ssd.Name = "ssd"
        Me.ssd.Size = New System.Drawing.Size(407, 12)
        Me.ssd.TabIndex = 166
        Me.ssd.Text = "....."
        '
        'ffd
        '
        Me.ffd.Location = New System.Drawing.Point(6, 148)
        Me.ffd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ffd.Name = "ffd"
        Me.ffd.Size = New System.Drawing.Size(379, 21)
        Me.ffd.TabIndex = 165
        '
        'spet2
        '
        Me.spet2.Location = New System.Drawing.Point(6, 213)
        Me.spet2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.spet2.Name = "spet2"
        Me.spet2.Size = New System.Drawing.Size(183, 55)
        Me.spet2.TabIndex = 164
        Me.spet2.Text = "step2. Firmware Upgrade"
        Me.spet2.UseVisualStyleBackColor = True
        '
        'spet1
        '
        Me.spet1.Location = New System.Drawing.Point(6, 88)
        Me.spet1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.spet1.Name = "spet1"
        Me.spet1.Size = New System.Drawing.Size(183, 53)
        Me.spet1.TabIndex = 163
        Me.spet1.Text = "step1. Firmware Select"
        Me.spet1.UseVisualStyleBackColor = True
        '
        'ok10
        '
        Me.ok10.AutoSize = True
        Me.ok10.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ok10.ForeColor = System.Drawing.Color.Red
        Me.ok10.Location = New System.Drawing.Point(147, 316)
        Me.ok10.Name = "ok10"
        Me.ok10.Size = New System.Drawing.Size(43, 24)
        Me.ok10.TabIndex = 161
        Me.ok10.Text = "OK"
        '
        'ProgressBar100
        '
        Me.ProgressBar100.Location = New System.Drawing.Point(6, 275)
        Me.ProgressBar100.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ProgressBar100.Maximum = 130
        Me.ProgressBar100.Name = "ProgressBar100"
        Me.ProgressBar100.Size = New System.Drawing.Size(440, 23)
        Me.ProgressBar100.TabIndex = 162
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.RichTextBox8)
        Me.TabPage6.Controls.Add(Me.TextBox12)
        Me.TabPage6.Controls.Add(Me.RichTextBox3)
        Me.TabPage6.Controls.Add(Me.TextBox100)
        Me.TabPage6.Controls.Add(Me.TextBox99)
        Me.TabPage6.Controls.Add(Me.TextBox10)
        Me.TabPage6.Controls.Add(Me.TextBox98)
        Me.TabPage6.Controls.Add(Me.TextBox97)
        Me.TabPage6.Controls.Add(Me.TextBox95)
        Me.TabPage6.Controls.Add(Me.TextBox94)
        Me.TabPage6.Controls.Add(Me.TextBox93)
        Me.TabPage6.Controls.Add(Me.TrackBar3)
        Me.TabPage6.Controls.Add(Me.RichTextBox2)
        Me.TabPage6.Controls.Add(Me.RichTextBox1)
        Me.TabPage6.Controls.Add(Me.TextBox7)
        Me.TabPage6.Controls.Add(Me.TextBox4)
        Me.TabPage6.Controls.Add(Me.Reset_text)
        Me.TabPage6.Controls.Add(Me.CheckBox1)
        Me.TabPage6.Controls.Add(Me.TextBox1)
        Me.TabPage6.Controls.Add(Me.Return_Packet)
        Me.TabPage6.Controls.Add(Me.TextBox2)
        Me.TabPage6.Controls.Add(Me.DateTimePicker1)
        Me.TabPage6.Controls.Add(Me.TextBox3)
        Me.TabPage6.Controls.Add(Me.TextBox5)
        Me.TabPage6.Controls.Add(Me.TextBox6)
        Me.TabPage6.Controls.Add(Me.Read_Packet)
        Me.TabPage6.Controls.Add(Me.Write_Packet)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage6.Size = New System.Drawing.Size(667, 647)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'RichTextBox8
        '
        Me.RichTextBox8.Location = New System.Drawing.Point(512, 64)
        Me.RichTextBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(101, 96)
        Me.RichTextBox8.TabIndex = 176
        Me.RichTextBox8.Text = ""
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(127, 25)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(46, 21)
        Me.TextBox12.TabIndex = 134
        Me.TextBox12.Text = "0"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(379, 268)
        Me.RichTextBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(38, 28)
        Me.RichTextBox3.TabIndex = 175
        Me.RichTextBox3.Text = ""
        Me.RichTextBox3.Visible = False
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(127, 196)
        Me.TextBox100.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(66, 21)
        Me.TextBox100.TabIndex = 174
        Me.TextBox100.Text = "0"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(57, 196)
        Me.TextBox99.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(66, 21)
        Me.TextBox99.TabIndex = 173
        Me.TextBox99.Text = "0"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(61, 25)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(46, 21)
        Me.TextBox10.TabIndex = 133
        Me.TextBox10.Text = "0"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(57, 169)
        Me.TextBox98.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(66, 21)
        Me.TextBox98.TabIndex = 172
        Me.TextBox98.Text = "0"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(57, 142)
        Me.TextBox97.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(66, 21)
        Me.TextBox97.TabIndex = 171
        Me.TextBox97.Text = "0"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(57, 64)
        Me.TextBox95.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(66, 21)
        Me.TextBox95.TabIndex = 170
        Me.TextBox95.Text = "0"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(57, 91)
        Me.TextBox94.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(124, 21)
        Me.TextBox94.TabIndex = 169
        Me.TextBox94.Text = "0"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(57, 117)
        Me.TextBox93.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(287, 21)
        Me.TextBox93.TabIndex = 168
        Me.TextBox93.Text = "0"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(377, 165)
        Me.RichTextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(101, 96)
        Me.RichTextBox2.TabIndex = 130
        Me.RichTextBox2.Text = ""
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(377, 64)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(101, 96)
        Me.RichTextBox1.TabIndex = 126
        Me.RichTextBox1.Text = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(57, 586)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(306, 21)
        Me.TextBox7.TabIndex = 128
        Me.TextBox7.Text = "v"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Controls.Add(Me.CheckBox112)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.CheckBox98)
        Me.Panel3.Controls.Add(Me.CheckBox99)
        Me.Panel3.Controls.Add(Me.CheckBox100)
        Me.Panel3.Controls.Add(Me.CheckBox101)
        Me.Panel3.Controls.Add(Me.CheckBox102)
        Me.Panel3.Controls.Add(Me.CheckBox103)
        Me.Panel3.Controls.Add(Me.CheckBox104)
        Me.Panel3.Controls.Add(Me.CheckBox105)
        Me.Panel3.Controls.Add(Me.CheckBox106)
        Me.Panel3.Controls.Add(Me.CheckBox107)
        Me.Panel3.Controls.Add(Me.CheckBox108)
        Me.Panel3.Controls.Add(Me.CheckBox109)
        Me.Panel3.Controls.Add(Me.CheckBox110)
        Me.Panel3.Controls.Add(Me.CheckBox111)
        Me.Panel3.Controls.Add(Me.CheckBox113)
        Me.Panel3.Location = New System.Drawing.Point(1367, 60)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(340, 184)
        Me.Panel3.TabIndex = 123
        Me.Panel3.Visible = False
        '
        'CheckBox112
        '
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.Location = New System.Drawing.Point(20, 4)
        Me.CheckBox112.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.Size = New System.Drawing.Size(101, 16)
        Me.CheckBox112.TabIndex = 25
        Me.CheckBox112.Text = "15:Boot Loder"
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(146, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(11, 168)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CheckBox98
        '
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.BackColor = System.Drawing.Color.Silver
        Me.CheckBox98.Enabled = False
        Me.CheckBox98.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CheckBox98.Location = New System.Drawing.Point(20, 49)
        Me.CheckBox98.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox98.TabIndex = 27
        Me.CheckBox98.Text = "13:Reserved"
        Me.CheckBox98.UseVisualStyleBackColor = False
        '
        'CheckBox99
        '
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Location = New System.Drawing.Point(188, 158)
        Me.CheckBox99.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(66, 16)
        Me.CheckBox99.TabIndex = 40
        Me.CheckBox99.Text = "0:Reset"
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox100.Enabled = False
        Me.CheckBox100.Location = New System.Drawing.Point(20, 70)
        Me.CheckBox100.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox100.TabIndex = 28
        Me.CheckBox100.Text = "12:Reserved"
        Me.CheckBox100.UseMnemonic = False
        Me.CheckBox100.UseVisualStyleBackColor = False
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Enabled = False
        Me.CheckBox101.Location = New System.Drawing.Point(188, 70)
        Me.CheckBox101.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox101.TabIndex = 36
        Me.CheckBox101.Text = "4:Reserved"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(188, 136)
        Me.CheckBox102.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(105, 16)
        Me.CheckBox102.TabIndex = 39
        Me.CheckBox102.Text = "1:Power down"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Location = New System.Drawing.Point(188, 92)
        Me.CheckBox103.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(107, 16)
        Me.CheckBox103.TabIndex = 37
        Me.CheckBox103.Text = "3:Wide Voltage"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Enabled = False
        Me.CheckBox104.Location = New System.Drawing.Point(20, 26)
        Me.CheckBox104.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox104.TabIndex = 26
        Me.CheckBox104.Text = "14:Reserved"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Enabled = False
        Me.CheckBox105.Location = New System.Drawing.Point(20, 158)
        Me.CheckBox105.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox105.TabIndex = 32
        Me.CheckBox105.Text = "8:Reserved"
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox106
        '
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Enabled = False
        Me.CheckBox106.Location = New System.Drawing.Point(20, 92)
        Me.CheckBox106.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox106.TabIndex = 29
        Me.CheckBox106.Text = "11:Reserved"
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox107
        '
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Enabled = False
        Me.CheckBox107.Location = New System.Drawing.Point(188, 4)
        Me.CheckBox107.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox107.TabIndex = 33
        Me.CheckBox107.Text = "7:Reserved"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'CheckBox108
        '
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Enabled = False
        Me.CheckBox108.Location = New System.Drawing.Point(188, 26)
        Me.CheckBox108.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox108.TabIndex = 34
        Me.CheckBox108.Text = "6:Reserved"
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Enabled = False
        Me.CheckBox109.Location = New System.Drawing.Point(20, 136)
        Me.CheckBox109.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox109.TabIndex = 31
        Me.CheckBox109.Text = "9:Reserved"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Enabled = False
        Me.CheckBox110.Location = New System.Drawing.Point(20, 115)
        Me.CheckBox110.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox110.TabIndex = 30
        Me.CheckBox110.Text = "10:Reserved"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox111
        '
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Enabled = False
        Me.CheckBox111.Location = New System.Drawing.Point(188, 47)
        Me.CheckBox111.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox111.TabIndex = 35
        Me.CheckBox111.Text = "5:Reserved"
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.Enabled = False
        Me.CheckBox113.Location = New System.Drawing.Point(188, 115)
        Me.CheckBox113.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox113.TabIndex = 38
        Me.CheckBox113.Text = "2:Reserved"
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Controls.Add(Me.Label104)
        Me.Panel5.Controls.Add(Me.CheckBox130)
        Me.Panel5.Controls.Add(Me.CheckBox131)
        Me.Panel5.Controls.Add(Me.CheckBox132)
        Me.Panel5.Controls.Add(Me.CheckBox133)
        Me.Panel5.Controls.Add(Me.CheckBox134)
        Me.Panel5.Controls.Add(Me.CheckBox135)
        Me.Panel5.Controls.Add(Me.CheckBox136)
        Me.Panel5.Controls.Add(Me.CheckBox137)
        Me.Panel5.Controls.Add(Me.CheckBox138)
        Me.Panel5.Controls.Add(Me.CheckBox139)
        Me.Panel5.Controls.Add(Me.CheckBox140)
        Me.Panel5.Controls.Add(Me.CheckBox141)
        Me.Panel5.Controls.Add(Me.CheckBox142)
        Me.Panel5.Controls.Add(Me.CheckBox143)
        Me.Panel5.Controls.Add(Me.CheckBox144)
        Me.Panel5.Controls.Add(Me.CheckBox145)
        Me.Panel5.Location = New System.Drawing.Point(1359, 355)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(358, 184)
        Me.Panel5.TabIndex = 125
        Me.Panel5.Visible = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.ForeColor = System.Drawing.Color.Red
        Me.Label104.Location = New System.Drawing.Point(146, 7)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(11, 168)
        Me.Label104.TabIndex = 24
        Me.Label104.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CheckBox130
        '
        Me.CheckBox130.AutoSize = True
        Me.CheckBox130.BackColor = System.Drawing.Color.Silver
        Me.CheckBox130.Enabled = False
        Me.CheckBox130.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CheckBox130.Location = New System.Drawing.Point(20, 49)
        Me.CheckBox130.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox130.Name = "CheckBox130"
        Me.CheckBox130.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox130.TabIndex = 27
        Me.CheckBox130.Text = "13:Reserved"
        Me.CheckBox130.UseVisualStyleBackColor = False
        '
        'CheckBox131
        '
        Me.CheckBox131.AutoSize = True
        Me.CheckBox131.Location = New System.Drawing.Point(188, 158)
        Me.CheckBox131.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.Size = New System.Drawing.Size(140, 16)
        Me.CheckBox131.TabIndex = 40
        Me.CheckBox131.Text = "0:Acceleration mode"
        Me.CheckBox131.UseVisualStyleBackColor = True
        '
        'CheckBox132
        '
        Me.CheckBox132.AutoSize = True
        Me.CheckBox132.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox132.Enabled = False
        Me.CheckBox132.Location = New System.Drawing.Point(20, 70)
        Me.CheckBox132.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox132.TabIndex = 28
        Me.CheckBox132.Text = "12:Reserved"
        Me.CheckBox132.UseMnemonic = False
        Me.CheckBox132.UseVisualStyleBackColor = False
        '
        'CheckBox133
        '
        Me.CheckBox133.AutoSize = True
        Me.CheckBox133.Enabled = False
        Me.CheckBox133.Location = New System.Drawing.Point(188, 70)
        Me.CheckBox133.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox133.TabIndex = 36
        Me.CheckBox133.Text = "4:Reserved"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'CheckBox134
        '
        Me.CheckBox134.AutoSize = True
        Me.CheckBox134.Location = New System.Drawing.Point(188, 136)
        Me.CheckBox134.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.Size = New System.Drawing.Size(158, 16)
        Me.CheckBox134.TabIndex = 39
        Me.CheckBox134.Text = "1:Velocity / Time Mode"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.Enabled = False
        Me.CheckBox135.Location = New System.Drawing.Point(188, 92)
        Me.CheckBox135.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox135.TabIndex = 37
        Me.CheckBox135.Text = "3:Reserved"
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckBox136
        '
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.Enabled = False
        Me.CheckBox136.Location = New System.Drawing.Point(20, 26)
        Me.CheckBox136.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox136.TabIndex = 26
        Me.CheckBox136.Text = "14:Reserved"
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'CheckBox137
        '
        Me.CheckBox137.AutoSize = True
        Me.CheckBox137.Enabled = False
        Me.CheckBox137.Location = New System.Drawing.Point(20, 158)
        Me.CheckBox137.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox137.TabIndex = 32
        Me.CheckBox137.Text = "8:Reserved"
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'CheckBox138
        '
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.Enabled = False
        Me.CheckBox138.Location = New System.Drawing.Point(20, 92)
        Me.CheckBox138.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox138.TabIndex = 29
        Me.CheckBox138.Text = "11:Reserved"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox139
        '
        Me.CheckBox139.AutoSize = True
        Me.CheckBox139.Enabled = False
        Me.CheckBox139.Location = New System.Drawing.Point(188, 4)
        Me.CheckBox139.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox139.TabIndex = 33
        Me.CheckBox139.Text = "7:Reserved"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'CheckBox140
        '
        Me.CheckBox140.AutoSize = True
        Me.CheckBox140.Enabled = False
        Me.CheckBox140.Location = New System.Drawing.Point(188, 26)
        Me.CheckBox140.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox140.TabIndex = 34
        Me.CheckBox140.Text = "6:Reserved"
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        Me.CheckBox141.AutoSize = True
        Me.CheckBox141.Enabled = False
        Me.CheckBox141.Location = New System.Drawing.Point(20, 136)
        Me.CheckBox141.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox141.TabIndex = 31
        Me.CheckBox141.Text = "9:Reserved"
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckBox142
        '
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.Enabled = False
        Me.CheckBox142.Location = New System.Drawing.Point(20, 115)
        Me.CheckBox142.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox142.TabIndex = 30
        Me.CheckBox142.Text = "10:Reserved"
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.Enabled = False
        Me.CheckBox143.Location = New System.Drawing.Point(188, 47)
        Me.CheckBox143.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox143.TabIndex = 35
        Me.CheckBox143.Text = "5:Reserved"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        Me.CheckBox144.AutoSize = True
        Me.CheckBox144.Enabled = False
        Me.CheckBox144.Location = New System.Drawing.Point(20, 4)
        Me.CheckBox144.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox144.TabIndex = 25
        Me.CheckBox144.Text = "15:Reserved"
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.Enabled = False
        Me.CheckBox145.Location = New System.Drawing.Point(188, 115)
        Me.CheckBox145.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox145.TabIndex = 38
        Me.CheckBox145.Text = "2:Reserved"
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Controls.Add(Me.Label103)
        Me.Panel4.Controls.Add(Me.CheckBox114)
        Me.Panel4.Controls.Add(Me.CheckBox129)
        Me.Panel4.Controls.Add(Me.CheckBox115)
        Me.Panel4.Controls.Add(Me.CheckBox128)
        Me.Panel4.Controls.Add(Me.CheckBox116)
        Me.Panel4.Controls.Add(Me.CheckBox127)
        Me.Panel4.Controls.Add(Me.CheckBox117)
        Me.Panel4.Controls.Add(Me.CheckBox126)
        Me.Panel4.Controls.Add(Me.CheckBox118)
        Me.Panel4.Controls.Add(Me.CheckBox125)
        Me.Panel4.Controls.Add(Me.CheckBox119)
        Me.Panel4.Controls.Add(Me.CheckBox124)
        Me.Panel4.Controls.Add(Me.CheckBox120)
        Me.Panel4.Controls.Add(Me.CheckBox123)
        Me.Panel4.Controls.Add(Me.CheckBox121)
        Me.Panel4.Controls.Add(Me.CheckBox122)
        Me.Panel4.Location = New System.Drawing.Point(1367, 311)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(353, 199)
        Me.Panel4.TabIndex = 124
        Me.Panel4.Visible = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.ForeColor = System.Drawing.Color.Red
        Me.Label103.Location = New System.Drawing.Point(157, 11)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(11, 168)
        Me.Label103.TabIndex = 24
        Me.Label103.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CheckBox114
        '
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.BackColor = System.Drawing.Color.Silver
        Me.CheckBox114.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CheckBox114.Location = New System.Drawing.Point(13, 57)
        Me.CheckBox114.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.Size = New System.Drawing.Size(141, 16)
        Me.CheckBox114.TabIndex = 27
        Me.CheckBox114.Text = "13:Voltage Max Over"
        Me.CheckBox114.UseVisualStyleBackColor = False
        '
        'CheckBox129
        '
        Me.CheckBox129.AutoSize = True
        Me.CheckBox129.Location = New System.Drawing.Point(181, 124)
        Me.CheckBox129.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox129.Name = "CheckBox129"
        Me.CheckBox129.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox129.TabIndex = 38
        Me.CheckBox129.Text = "2:Signal Interval Error"
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'CheckBox115
        '
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.Location = New System.Drawing.Point(181, 167)
        Me.CheckBox115.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.Size = New System.Drawing.Size(151, 16)
        Me.CheckBox115.TabIndex = 40
        Me.CheckBox115.Text = "0:Signal Address Error"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox128
        '
        Me.CheckBox128.AutoSize = True
        Me.CheckBox128.Enabled = False
        Me.CheckBox128.Location = New System.Drawing.Point(13, 13)
        Me.CheckBox128.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.Size = New System.Drawing.Size(93, 16)
        Me.CheckBox128.TabIndex = 25
        Me.CheckBox128.Text = "15:Reserved"
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'CheckBox116
        '
        Me.CheckBox116.AutoSize = True
        Me.CheckBox116.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox116.Location = New System.Drawing.Point(13, 79)
        Me.CheckBox116.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.Size = New System.Drawing.Size(137, 16)
        Me.CheckBox116.TabIndex = 28
        Me.CheckBox116.Text = "12:Voltage Min Over"
        Me.CheckBox116.UseMnemonic = False
        Me.CheckBox116.UseVisualStyleBackColor = False
        '
        'CheckBox127
        '
        Me.CheckBox127.AutoSize = True
        Me.CheckBox127.Location = New System.Drawing.Point(181, 57)
        Me.CheckBox127.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.Size = New System.Drawing.Size(133, 16)
        Me.CheckBox127.TabIndex = 35
        Me.CheckBox127.Text = "5:Signal Send Error"
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'CheckBox117
        '
        Me.CheckBox117.AutoSize = True
        Me.CheckBox117.Location = New System.Drawing.Point(181, 79)
        Me.CheckBox117.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.Size = New System.Drawing.Size(143, 16)
        Me.CheckBox117.TabIndex = 36
        Me.CheckBox117.Text = "4:Signal Format Error"
        Me.CheckBox117.UseVisualStyleBackColor = True
        '
        'CheckBox126
        '
        Me.CheckBox126.AutoSize = True
        Me.CheckBox126.Location = New System.Drawing.Point(13, 124)
        Me.CheckBox126.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.Size = New System.Drawing.Size(135, 16)
        Me.CheckBox126.TabIndex = 30
        Me.CheckBox126.Text = "10:Temperatur Over"
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'CheckBox118
        '
        Me.CheckBox118.AutoSize = True
        Me.CheckBox118.Location = New System.Drawing.Point(181, 145)
        Me.CheckBox118.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.Size = New System.Drawing.Size(165, 16)
        Me.CheckBox118.TabIndex = 39
        Me.CheckBox118.Text = "1:Signal Checkcum Error"
        Me.CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        Me.CheckBox125.AutoSize = True
        Me.CheckBox125.Location = New System.Drawing.Point(13, 145)
        Me.CheckBox125.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.Size = New System.Drawing.Size(138, 16)
        Me.CheckBox125.TabIndex = 31
        Me.CheckBox125.Text = "9:Position Max Over"
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        Me.CheckBox119.AutoSize = True
        Me.CheckBox119.Location = New System.Drawing.Point(181, 101)
        Me.CheckBox119.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.Size = New System.Drawing.Size(131, 16)
        Me.CheckBox119.TabIndex = 37
        Me.CheckBox119.Text = "3:Signal Limit Error"
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'CheckBox124
        '
        Me.CheckBox124.AutoSize = True
        Me.CheckBox124.Enabled = False
        Me.CheckBox124.Location = New System.Drawing.Point(181, 35)
        Me.CheckBox124.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.Size = New System.Drawing.Size(87, 16)
        Me.CheckBox124.TabIndex = 34
        Me.CheckBox124.Text = "6:Reserved"
        Me.CheckBox124.UseVisualStyleBackColor = True
        '
        'CheckBox120
        '
        Me.CheckBox120.AutoSize = True
        Me.CheckBox120.Enabled = False
    End Sub

End Class
