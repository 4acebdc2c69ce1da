Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Manual = New System.Windows.Forms.HScrollBar
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.connected = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Connect = New System.Windows.Forms.CheckBox
        Me.kp_min = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Factory_Para = New System.Windows.Forms.RadioButton
        Me.User_Para = New System.Windows.Forms.RadioButton
        Me.stell_limit_Button = New System.Windows.Forms.Button
        Me.stell_limit = New System.Windows.Forms.TextBox
        Me.smax_button = New System.Windows.Forms.Button
        Me.sref_button = New System.Windows.Forms.Button
        Me.smin_button = New System.Windows.Forms.Button
        Me.imax_button = New System.Windows.Forms.Button
        Me.imin_button = New System.Windows.Forms.Button
        Me.ioffset_button = New System.Windows.Forms.Button
        Me.stretch_button = New System.Windows.Forms.Button
        Me.high_reg_button = New System.Windows.Forms.Button
        Me.diss_limit_button = New System.Windows.Forms.Button
        Me.type_button = New System.Windows.Forms.Button
        Me.status_button = New System.Windows.Forms.Button
        Me.ms_time_button = New System.Windows.Forms.Button
        Me.fpos_button = New System.Windows.Forms.Button
        Me.fs_time_button = New System.Windows.Forms.Button
        Me.aneg_button = New System.Windows.Forms.Button
        Me.apos_button = New System.Windows.Forms.Button
        Me.asccnt_button = New System.Windows.Forms.Button
        Me.kv_button = New System.Windows.Forms.Button
        Me.kdj_button = New System.Windows.Forms.Button
        Me.kd_button = New System.Windows.Forms.Button
        Me.kpj_button = New System.Windows.Forms.Button
        Me.kp_max_button = New System.Windows.Forms.Button
        Me.kp_min_button = New System.Windows.Forms.Button
        Me.stretch = New System.Windows.Forms.TextBox
        Me.high_reg = New System.Windows.Forms.TextBox
        Me.diss_limit = New System.Windows.Forms.TextBox
        Me.type = New System.Windows.Forms.TextBox
        Me.status = New System.Windows.Forms.TextBox
        Me.ms_time = New System.Windows.Forms.TextBox
        Me.fpos = New System.Windows.Forms.TextBox
        Me.fs_time = New System.Windows.Forms.TextBox
        Me.aneg = New System.Windows.Forms.TextBox
        Me.apos = New System.Windows.Forms.TextBox
        Me.smax = New System.Windows.Forms.TextBox
        Me.sref = New System.Windows.Forms.TextBox
        Me.smin = New System.Windows.Forms.TextBox
        Me.imax = New System.Windows.Forms.TextBox
        Me.imin = New System.Windows.Forms.TextBox
        Me.ioffset = New System.Windows.Forms.TextBox
        Me.asccnt = New System.Windows.Forms.TextBox
        Me.kv = New System.Windows.Forms.TextBox
        Me.kdj = New System.Windows.Forms.TextBox
        Me.kd = New System.Windows.Forms.TextBox
        Me.kpj = New System.Windows.Forms.TextBox
        Me.kp_max = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Verdion_value = New System.Windows.Forms.Label
        Me.Verdion = New System.Windows.Forms.Label
        Me.Model_name = New System.Windows.Forms.Label
        Me.Model = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Manual2 = New System.Windows.Forms.HScrollBar
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.START = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Step1 = New System.Windows.Forms.RadioButton
        Me.Sweep = New System.Windows.Forms.RadioButton
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.High_re = New System.Windows.Forms.CheckBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Direction = New System.Windows.Forms.CheckBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Fail_Sfae = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Setting = New System.Windows.Forms.CheckBox
        Me.EPA = New System.Windows.Forms.HScrollBar
        Me.Label17 = New System.Windows.Forms.Label
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.OPEN = New System.Windows.Forms.Button
        Me.SAVE = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.StartConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StartWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HSB9XXXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HS57ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(43, 394)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 21)
        Me.TextBox1.TabIndex = 60
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(181, 333)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(68, 20)
        Me.Button8.TabIndex = 116
        Me.Button8.Text = "OK"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(43, 519)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(319, 21)
        Me.TextBox2.TabIndex = 117
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(151, 394)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 21)
        Me.TextBox3.TabIndex = 118
        Me.TextBox3.Text = "0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(287, 376)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 20)
        Me.Button1.TabIndex = 119
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(287, 402)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 20)
        Me.Button2.TabIndex = 120
        Me.Button2.Text = "OK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Manual
        '
        Me.Manual.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Manual.LargeChange = 50
        Me.Manual.Location = New System.Drawing.Point(170, 13)
        Me.Manual.Maximum = 8400
        Me.Manual.Minimum = 3600
        Me.Manual.Name = "Manual"
        Me.Manual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Manual.Size = New System.Drawing.Size(255, 20)
        Me.Manual.TabIndex = 121
        Me.Manual.TabStop = True
        Me.Manual.UseWaitCursor = True
        Me.Manual.Value = 6000
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.connected)
        Me.GroupBox9.Controls.Add(Me.Button10)
        Me.GroupBox9.Controls.Add(Me.Panel1)
        Me.GroupBox9.Controls.Add(Me.Connect)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 30)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(318, 77)
        Me.GroupBox9.TabIndex = 122
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Connection"
        '
        'connected
        '
        Me.connected.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.connected.ForeColor = System.Drawing.Color.Red
        Me.connected.Location = New System.Drawing.Point(6, 58)
        Me.connected.Name = "connected"
        Me.connected.Size = New System.Drawing.Size(306, 16)
        Me.connected.TabIndex = 139
        Me.connected.Text = "Please re-connect the servos."
        '
        'Button10
        '
        Me.Button10.Appearance = System.Windows.Forms.Appearance.Button
        Me.Button10.Location = New System.Drawing.Point(194, 16)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(99, 28)
        Me.Button10.TabIndex = 112
        Me.Button10.Tag = ""
        Me.Button10.Text = "Start Window"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Red
        Me.Panel1.Location = New System.Drawing.Point(9, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(55, 18)
        Me.Panel1.TabIndex = 138
        '
        'Connect
        '
        Me.Connect.Appearance = System.Windows.Forms.Appearance.Button
        Me.Connect.Checked = True
        Me.Connect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Connect.Enabled = False
        Me.Connect.Location = New System.Drawing.Point(81, 16)
        Me.Connect.Name = "Connect"
        Me.Connect.Size = New System.Drawing.Size(99, 28)
        Me.Connect.TabIndex = 58
        Me.Connect.Text = "Connect"
        Me.Connect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Connect.UseVisualStyleBackColor = True
        '
        'kp_min
        '
        Me.kp_min.Location = New System.Drawing.Point(112, 60)
        Me.kp_min.Name = "kp_min"
        Me.kp_min.Size = New System.Drawing.Size(100, 21)
        Me.kp_min.TabIndex = 123
        Me.kp_min.UseWaitCursor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button19)
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Factory_Para)
        Me.GroupBox1.Controls.Add(Me.User_Para)
        Me.GroupBox1.Controls.Add(Me.stell_limit_Button)
        Me.GroupBox1.Controls.Add(Me.stell_limit)
        Me.GroupBox1.Controls.Add(Me.smax_button)
        Me.GroupBox1.Controls.Add(Me.sref_button)
        Me.GroupBox1.Controls.Add(Me.smin_button)
        Me.GroupBox1.Controls.Add(Me.imax_button)
        Me.GroupBox1.Controls.Add(Me.imin_button)
        Me.GroupBox1.Controls.Add(Me.ioffset_button)
        Me.GroupBox1.Controls.Add(Me.stretch_button)
        Me.GroupBox1.Controls.Add(Me.high_reg_button)
        Me.GroupBox1.Controls.Add(Me.diss_limit_button)
        Me.GroupBox1.Controls.Add(Me.type_button)
        Me.GroupBox1.Controls.Add(Me.status_button)
        Me.GroupBox1.Controls.Add(Me.ms_time_button)
        Me.GroupBox1.Controls.Add(Me.fpos_button)
        Me.GroupBox1.Controls.Add(Me.fs_time_button)
        Me.GroupBox1.Controls.Add(Me.aneg_button)
        Me.GroupBox1.Controls.Add(Me.apos_button)
        Me.GroupBox1.Controls.Add(Me.asccnt_button)
        Me.GroupBox1.Controls.Add(Me.kv_button)
        Me.GroupBox1.Controls.Add(Me.kdj_button)
        Me.GroupBox1.Controls.Add(Me.kd_button)
        Me.GroupBox1.Controls.Add(Me.kpj_button)
        Me.GroupBox1.Controls.Add(Me.kp_max_button)
        Me.GroupBox1.Controls.Add(Me.kp_min_button)
        Me.GroupBox1.Controls.Add(Me.stretch)
        Me.GroupBox1.Controls.Add(Me.high_reg)
        Me.GroupBox1.Controls.Add(Me.diss_limit)
        Me.GroupBox1.Controls.Add(Me.type)
        Me.GroupBox1.Controls.Add(Me.status)
        Me.GroupBox1.Controls.Add(Me.ms_time)
        Me.GroupBox1.Controls.Add(Me.fpos)
        Me.GroupBox1.Controls.Add(Me.fs_time)
        Me.GroupBox1.Controls.Add(Me.aneg)
        Me.GroupBox1.Controls.Add(Me.apos)
        Me.GroupBox1.Controls.Add(Me.smax)
        Me.GroupBox1.Controls.Add(Me.sref)
        Me.GroupBox1.Controls.Add(Me.smin)
        Me.GroupBox1.Controls.Add(Me.imax)
        Me.GroupBox1.Controls.Add(Me.imin)
        Me.GroupBox1.Controls.Add(Me.ioffset)
        Me.GroupBox1.Controls.Add(Me.asccnt)
        Me.GroupBox1.Controls.Add(Me.kv)
        Me.GroupBox1.Controls.Add(Me.kdj)
        Me.GroupBox1.Controls.Add(Me.kd)
        Me.GroupBox1.Controls.Add(Me.kpj)
        Me.GroupBox1.Controls.Add(Me.kp_max)
        Me.GroupBox1.Controls.Add(Me.kp_min)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(461, 431)
        Me.GroupBox1.TabIndex = 124
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox1.UseWaitCursor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(367, 358)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(68, 45)
        Me.Button19.TabIndex = 177
        Me.Button19.Text = "Write All" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Paras"
        Me.Button19.UseVisualStyleBackColor = True
        Me.Button19.UseWaitCursor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(261, 358)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(88, 45)
        Me.Button18.TabIndex = 137
        Me.Button18.Text = "Read Factory" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parameter"
        Me.Button18.UseVisualStyleBackColor = True
        Me.Button18.UseWaitCursor = True
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button17.Location = New System.Drawing.Point(332, 27)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(103, 20)
        Me.Button17.TabIndex = 176
        Me.Button17.Text = "Read Again"
        Me.Button17.UseVisualStyleBackColor = False
        Me.Button17.UseWaitCursor = True
        '
        'Factory_Para
        '
        Me.Factory_Para.AutoSize = True
        Me.Factory_Para.Location = New System.Drawing.Point(156, 29)
        Me.Factory_Para.Name = "Factory_Para"
        Me.Factory_Para.Size = New System.Drawing.Size(95, 16)
        Me.Factory_Para.TabIndex = 175
        Me.Factory_Para.Text = "Factory Para"
        Me.Factory_Para.UseVisualStyleBackColor = True
        Me.Factory_Para.UseWaitCursor = True
        '
        'User_Para
        '
        Me.User_Para.AutoSize = True
        Me.User_Para.Checked = True
        Me.User_Para.Location = New System.Drawing.Point(38, 29)
        Me.User_Para.Name = "User_Para"
        Me.User_Para.Size = New System.Drawing.Size(79, 16)
        Me.User_Para.TabIndex = 174
        Me.User_Para.TabStop = True
        Me.User_Para.Text = "User Para"
        Me.User_Para.UseVisualStyleBackColor = True
        Me.User_Para.UseWaitCursor = True
        '
        'stell_limit_Button
        '
        Me.stell_limit_Button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stell_limit_Button.Location = New System.Drawing.Point(261, 275)
        Me.stell_limit_Button.Name = "stell_limit_Button"
        Me.stell_limit_Button.Size = New System.Drawing.Size(68, 20)
        Me.stell_limit_Button.TabIndex = 173
        Me.stell_limit_Button.Text = "stell_limit"
        Me.stell_limit_Button.UseVisualStyleBackColor = False
        Me.stell_limit_Button.UseWaitCursor = True
        '
        'stell_limit
        '
        Me.stell_limit.Location = New System.Drawing.Point(335, 274)
        Me.stell_limit.Name = "stell_limit"
        Me.stell_limit.Size = New System.Drawing.Size(100, 21)
        Me.stell_limit.TabIndex = 172
        Me.stell_limit.UseWaitCursor = True
        '
        'smax_button
        '
        Me.smax_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.smax_button.Location = New System.Drawing.Point(38, 383)
        Me.smax_button.Name = "smax_button"
        Me.smax_button.Size = New System.Drawing.Size(68, 20)
        Me.smax_button.TabIndex = 171
        Me.smax_button.Text = "smax"
        Me.smax_button.UseVisualStyleBackColor = False
        Me.smax_button.UseWaitCursor = True
        '
        'sref_button
        '
        Me.sref_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sref_button.Location = New System.Drawing.Point(38, 356)
        Me.sref_button.Name = "sref_button"
        Me.sref_button.Size = New System.Drawing.Size(68, 20)
        Me.sref_button.TabIndex = 170
        Me.sref_button.Text = "sref"
        Me.sref_button.UseVisualStyleBackColor = False
        Me.sref_button.UseWaitCursor = True
        '
        'smin_button
        '
        Me.smin_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.smin_button.Location = New System.Drawing.Point(38, 331)
        Me.smin_button.Name = "smin_button"
        Me.smin_button.Size = New System.Drawing.Size(68, 20)
        Me.smin_button.TabIndex = 169
        Me.smin_button.Text = "smin"
        Me.smin_button.UseVisualStyleBackColor = False
        Me.smin_button.UseWaitCursor = True
        '
        'imax_button
        '
        Me.imax_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.imax_button.Location = New System.Drawing.Point(38, 304)
        Me.imax_button.Name = "imax_button"
        Me.imax_button.Size = New System.Drawing.Size(68, 20)
        Me.imax_button.TabIndex = 168
        Me.imax_button.Text = "imax"
        Me.imax_button.UseVisualStyleBackColor = False
        Me.imax_button.UseWaitCursor = True
        '
        'imin_button
        '
        Me.imin_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.imin_button.Location = New System.Drawing.Point(38, 277)
        Me.imin_button.Name = "imin_button"
        Me.imin_button.Size = New System.Drawing.Size(68, 20)
        Me.imin_button.TabIndex = 167
        Me.imin_button.Text = "imin"
        Me.imin_button.UseVisualStyleBackColor = False
        Me.imin_button.UseWaitCursor = True
        '
        'ioffset_button
        '
        Me.ioffset_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ioffset_button.Location = New System.Drawing.Point(38, 250)
        Me.ioffset_button.Name = "ioffset_button"
        Me.ioffset_button.Size = New System.Drawing.Size(68, 20)
        Me.ioffset_button.TabIndex = 166
        Me.ioffset_button.Text = "ioffset"
        Me.ioffset_button.UseVisualStyleBackColor = False
        Me.ioffset_button.UseWaitCursor = True
        '
        'stretch_button
        '
        Me.stretch_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stretch_button.Location = New System.Drawing.Point(261, 329)
        Me.stretch_button.Name = "stretch_button"
        Me.stretch_button.Size = New System.Drawing.Size(68, 20)
        Me.stretch_button.TabIndex = 161
        Me.stretch_button.Text = "stretch"
        Me.stretch_button.UseVisualStyleBackColor = False
        Me.stretch_button.UseWaitCursor = True
        '
        'high_reg_button
        '
        Me.high_reg_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.high_reg_button.Location = New System.Drawing.Point(261, 302)
        Me.high_reg_button.Name = "high_reg_button"
        Me.high_reg_button.Size = New System.Drawing.Size(68, 20)
        Me.high_reg_button.TabIndex = 160
        Me.high_reg_button.Text = "high_reg"
        Me.high_reg_button.UseVisualStyleBackColor = False
        Me.high_reg_button.UseWaitCursor = True
        '
        'diss_limit_button
        '
        Me.diss_limit_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.diss_limit_button.Location = New System.Drawing.Point(261, 250)
        Me.diss_limit_button.Name = "diss_limit_button"
        Me.diss_limit_button.Size = New System.Drawing.Size(68, 20)
        Me.diss_limit_button.TabIndex = 159
        Me.diss_limit_button.Text = "diss_limit"
        Me.diss_limit_button.UseVisualStyleBackColor = False
        Me.diss_limit_button.UseWaitCursor = True
        '
        'type_button
        '
        Me.type_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.type_button.Location = New System.Drawing.Point(261, 223)
        Me.type_button.Name = "type_button"
        Me.type_button.Size = New System.Drawing.Size(68, 20)
        Me.type_button.TabIndex = 158
        Me.type_button.Text = "type"
        Me.type_button.UseVisualStyleBackColor = False
        Me.type_button.UseWaitCursor = True
        '
        'status_button
        '
        Me.status_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.status_button.Location = New System.Drawing.Point(261, 196)
        Me.status_button.Name = "status_button"
        Me.status_button.Size = New System.Drawing.Size(68, 20)
        Me.status_button.TabIndex = 157
        Me.status_button.Text = "status"
        Me.status_button.UseVisualStyleBackColor = False
        Me.status_button.UseWaitCursor = True
        '
        'ms_time_button
        '
        Me.ms_time_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ms_time_button.Location = New System.Drawing.Point(261, 169)
        Me.ms_time_button.Name = "ms_time_button"
        Me.ms_time_button.Size = New System.Drawing.Size(68, 20)
        Me.ms_time_button.TabIndex = 156
        Me.ms_time_button.Text = "ms_time"
        Me.ms_time_button.UseVisualStyleBackColor = False
        Me.ms_time_button.UseWaitCursor = True
        '
        'fpos_button
        '
        Me.fpos_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fpos_button.Location = New System.Drawing.Point(261, 142)
        Me.fpos_button.Name = "fpos_button"
        Me.fpos_button.Size = New System.Drawing.Size(68, 20)
        Me.fpos_button.TabIndex = 155
        Me.fpos_button.Text = "fpos"
        Me.fpos_button.UseVisualStyleBackColor = False
        Me.fpos_button.UseWaitCursor = True
        '
        'fs_time_button
        '
        Me.fs_time_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fs_time_button.Location = New System.Drawing.Point(261, 115)
        Me.fs_time_button.Name = "fs_time_button"
        Me.fs_time_button.Size = New System.Drawing.Size(68, 20)
        Me.fs_time_button.TabIndex = 154
        Me.fs_time_button.Text = "fs_time"
        Me.fs_time_button.UseVisualStyleBackColor = False
        Me.fs_time_button.UseWaitCursor = True
        '
        'aneg_button
        '
        Me.aneg_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aneg_button.Location = New System.Drawing.Point(261, 88)
        Me.aneg_button.Name = "aneg_button"
        Me.aneg_button.Size = New System.Drawing.Size(68, 20)
        Me.aneg_button.TabIndex = 153
        Me.aneg_button.Text = "aneg"
        Me.aneg_button.UseVisualStyleBackColor = False
        Me.aneg_button.UseWaitCursor = True
        '
        'apos_button
        '
        Me.apos_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.apos_button.Location = New System.Drawing.Point(261, 61)
        Me.apos_button.Name = "apos_button"
        Me.apos_button.Size = New System.Drawing.Size(68, 20)
        Me.apos_button.TabIndex = 152
        Me.apos_button.Text = "apos"
        Me.apos_button.UseVisualStyleBackColor = False
        Me.apos_button.UseWaitCursor = True
        '
        'asccnt_button
        '
        Me.asccnt_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.asccnt_button.Location = New System.Drawing.Point(38, 222)
        Me.asccnt_button.Name = "asccnt_button"
        Me.asccnt_button.Size = New System.Drawing.Size(68, 20)
        Me.asccnt_button.TabIndex = 151
        Me.asccnt_button.Text = "asccnt"
        Me.asccnt_button.UseVisualStyleBackColor = False
        Me.asccnt_button.UseWaitCursor = True
        '
        'kv_button
        '
        Me.kv_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kv_button.Location = New System.Drawing.Point(38, 195)
        Me.kv_button.Name = "kv_button"
        Me.kv_button.Size = New System.Drawing.Size(68, 20)
        Me.kv_button.TabIndex = 150
        Me.kv_button.Text = "kv"
        Me.kv_button.UseVisualStyleBackColor = False
        Me.kv_button.UseWaitCursor = True
        '
        'kdj_button
        '
        Me.kdj_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kdj_button.Location = New System.Drawing.Point(38, 168)
        Me.kdj_button.Name = "kdj_button"
        Me.kdj_button.Size = New System.Drawing.Size(68, 20)
        Me.kdj_button.TabIndex = 149
        Me.kdj_button.Text = "kdj"
        Me.kdj_button.UseVisualStyleBackColor = False
        Me.kdj_button.UseWaitCursor = True
        '
        'kd_button
        '
        Me.kd_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kd_button.Location = New System.Drawing.Point(38, 141)
        Me.kd_button.Name = "kd_button"
        Me.kd_button.Size = New System.Drawing.Size(68, 20)
        Me.kd_button.TabIndex = 148
        Me.kd_button.Text = "kd"
        Me.kd_button.UseVisualStyleBackColor = False
        Me.kd_button.UseWaitCursor = True
        '
        'kpj_button
        '
        Me.kpj_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kpj_button.Location = New System.Drawing.Point(38, 114)
        Me.kpj_button.Name = "kpj_button"
        Me.kpj_button.Size = New System.Drawing.Size(68, 20)
        Me.kpj_button.TabIndex = 147
        Me.kpj_button.Text = "kpj"
        Me.kpj_button.UseVisualStyleBackColor = False
        Me.kpj_button.UseWaitCursor = True
        '
        'kp_max_button
        '
        Me.kp_max_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kp_max_button.Location = New System.Drawing.Point(38, 87)
        Me.kp_max_button.Name = "kp_max_button"
        Me.kp_max_button.Size = New System.Drawing.Size(68, 20)
        Me.kp_max_button.TabIndex = 146
        Me.kp_max_button.Text = "kp_max"
        Me.kp_max_button.UseVisualStyleBackColor = False
        Me.kp_max_button.UseWaitCursor = True
        '
        'kp_min_button
        '
        Me.kp_min_button.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kp_min_button.Location = New System.Drawing.Point(38, 60)
        Me.kp_min_button.Name = "kp_min_button"
        Me.kp_min_button.Size = New System.Drawing.Size(68, 20)
        Me.kp_min_button.TabIndex = 125
        Me.kp_min_button.Text = "kp_min"
        Me.kp_min_button.UseVisualStyleBackColor = False
        Me.kp_min_button.UseWaitCursor = True
        '
        'stretch
        '
        Me.stretch.Location = New System.Drawing.Point(335, 328)
        Me.stretch.Name = "stretch"
        Me.stretch.Size = New System.Drawing.Size(100, 21)
        Me.stretch.TabIndex = 145
        Me.stretch.UseWaitCursor = True
        '
        'high_reg
        '
        Me.high_reg.Location = New System.Drawing.Point(335, 301)
        Me.high_reg.Name = "high_reg"
        Me.high_reg.Size = New System.Drawing.Size(100, 21)
        Me.high_reg.TabIndex = 144
        Me.high_reg.UseWaitCursor = True
        '
        'diss_limit
        '
        Me.diss_limit.Location = New System.Drawing.Point(335, 249)
        Me.diss_limit.Name = "diss_limit"
        Me.diss_limit.Size = New System.Drawing.Size(100, 21)
        Me.diss_limit.TabIndex = 143
        Me.diss_limit.UseWaitCursor = True
        '
        'type
        '
        Me.type.Location = New System.Drawing.Point(335, 222)
        Me.type.Name = "type"
        Me.type.Size = New System.Drawing.Size(100, 21)
        Me.type.TabIndex = 142
        Me.type.UseWaitCursor = True
        '
        'status
        '
        Me.status.Location = New System.Drawing.Point(335, 195)
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(100, 21)
        Me.status.TabIndex = 141
        Me.status.Text = "0"
        Me.status.UseWaitCursor = True
        '
        'ms_time
        '
        Me.ms_time.Location = New System.Drawing.Point(335, 168)
        Me.ms_time.Name = "ms_time"
        Me.ms_time.Size = New System.Drawing.Size(100, 21)
        Me.ms_time.TabIndex = 140
        Me.ms_time.UseWaitCursor = True
        '
        'fpos
        '
        Me.fpos.Location = New System.Drawing.Point(335, 141)
        Me.fpos.Name = "fpos"
        Me.fpos.Size = New System.Drawing.Size(100, 21)
        Me.fpos.TabIndex = 139
        Me.fpos.UseWaitCursor = True
        '
        'fs_time
        '
        Me.fs_time.Location = New System.Drawing.Point(335, 114)
        Me.fs_time.Name = "fs_time"
        Me.fs_time.Size = New System.Drawing.Size(100, 21)
        Me.fs_time.TabIndex = 138
        Me.fs_time.UseWaitCursor = True
        '
        'aneg
        '
        Me.aneg.Location = New System.Drawing.Point(335, 87)
        Me.aneg.Name = "aneg"
        Me.aneg.Size = New System.Drawing.Size(100, 21)
        Me.aneg.TabIndex = 137
        Me.aneg.UseWaitCursor = True
        '
        'apos
        '
        Me.apos.Location = New System.Drawing.Point(335, 60)
        Me.apos.Name = "apos"
        Me.apos.Size = New System.Drawing.Size(100, 21)
        Me.apos.TabIndex = 136
        Me.apos.UseWaitCursor = True
        '
        'smax
        '
        Me.smax.Location = New System.Drawing.Point(112, 384)
        Me.smax.Name = "smax"
        Me.smax.Size = New System.Drawing.Size(100, 21)
        Me.smax.TabIndex = 135
        Me.smax.UseWaitCursor = True
        '
        'sref
        '
        Me.sref.Location = New System.Drawing.Point(112, 357)
        Me.sref.Name = "sref"
        Me.sref.Size = New System.Drawing.Size(100, 21)
        Me.sref.TabIndex = 134
        Me.sref.UseWaitCursor = True
        '
        'smin
        '
        Me.smin.Location = New System.Drawing.Point(112, 330)
        Me.smin.Name = "smin"
        Me.smin.Size = New System.Drawing.Size(100, 21)
        Me.smin.TabIndex = 133
        Me.smin.UseWaitCursor = True
        '
        'imax
        '
        Me.imax.Location = New System.Drawing.Point(112, 303)
        Me.imax.Name = "imax"
        Me.imax.Size = New System.Drawing.Size(100, 21)
        Me.imax.TabIndex = 132
        Me.imax.UseWaitCursor = True
        '
        'imin
        '
        Me.imin.Location = New System.Drawing.Point(112, 276)
        Me.imin.Name = "imin"
        Me.imin.Size = New System.Drawing.Size(100, 21)
        Me.imin.TabIndex = 131
        Me.imin.UseWaitCursor = True
        '
        'ioffset
        '
        Me.ioffset.Location = New System.Drawing.Point(112, 249)
        Me.ioffset.Name = "ioffset"
        Me.ioffset.Size = New System.Drawing.Size(100, 21)
        Me.ioffset.TabIndex = 130
        Me.ioffset.UseWaitCursor = True
        '
        'asccnt
        '
        Me.asccnt.Location = New System.Drawing.Point(112, 222)
        Me.asccnt.Name = "asccnt"
        Me.asccnt.Size = New System.Drawing.Size(100, 21)
        Me.asccnt.TabIndex = 129
        Me.asccnt.UseWaitCursor = True
        '
        'kv
        '
        Me.kv.Location = New System.Drawing.Point(112, 195)
        Me.kv.Name = "kv"
        Me.kv.Size = New System.Drawing.Size(100, 21)
        Me.kv.TabIndex = 128
        Me.kv.UseWaitCursor = True
        '
        'kdj
        '
        Me.kdj.Location = New System.Drawing.Point(112, 168)
        Me.kdj.Name = "kdj"
        Me.kdj.Size = New System.Drawing.Size(100, 21)
        Me.kdj.TabIndex = 127
        Me.kdj.UseWaitCursor = True
        '
        'kd
        '
        Me.kd.Location = New System.Drawing.Point(112, 141)
        Me.kd.Name = "kd"
        Me.kd.Size = New System.Drawing.Size(100, 21)
        Me.kd.TabIndex = 126
        Me.kd.UseWaitCursor = True
        '
        'kpj
        '
        Me.kpj.Location = New System.Drawing.Point(112, 114)
        Me.kpj.Name = "kpj"
        Me.kpj.Size = New System.Drawing.Size(100, 21)
        Me.kpj.TabIndex = 125
        Me.kpj.UseWaitCursor = True
        '
        'kp_max
        '
        Me.kp_max.Location = New System.Drawing.Point(112, 87)
        Me.kp_max.Name = "kp_max"
        Me.kp_max.Size = New System.Drawing.Size(100, 21)
        Me.kp_max.TabIndex = 124
        Me.kp_max.UseWaitCursor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Verdion_value)
        Me.GroupBox2.Controls.Add(Me.Verdion)
        Me.GroupBox2.Controls.Add(Me.Model_name)
        Me.GroupBox2.Controls.Add(Me.Model)
        Me.GroupBox2.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.GroupBox2.Location = New System.Drawing.Point(30, 36)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(461, 53)
        Me.GroupBox2.TabIndex = 125
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        Me.GroupBox2.UseWaitCursor = True
        '
        'Verdion_value
        '
        Me.Verdion_value.AutoSize = True
        Me.Verdion_value.Location = New System.Drawing.Point(309, 29)
        Me.Verdion_value.Name = "Verdion_value"
        Me.Verdion_value.Size = New System.Drawing.Size(11, 12)
        Me.Verdion_value.TabIndex = 3
        Me.Verdion_value.Text = "-"
        Me.Verdion_value.UseWaitCursor = True
        '
        'Verdion
        '
        Me.Verdion.AutoSize = True
        Me.Verdion.Location = New System.Drawing.Point(243, 29)
        Me.Verdion.Name = "Verdion"
        Me.Verdion.Size = New System.Drawing.Size(60, 12)
        Me.Verdion.TabIndex = 2
        Me.Verdion.Text = "Verdion : "
        Me.Verdion.UseWaitCursor = True
        '
        'Model_name
        '
        Me.Model_name.AutoSize = True
        Me.Model_name.Location = New System.Drawing.Point(112, 29)
        Me.Model_name.Name = "Model_name"
        Me.Model_name.Size = New System.Drawing.Size(11, 12)
        Me.Model_name.TabIndex = 1
        Me.Model_name.Text = "-"
        Me.Model_name.UseWaitCursor = True
        '
        'Model
        '
        Me.Model.AutoSize = True
        Me.Model.Location = New System.Drawing.Point(20, 29)
        Me.Model.Name = "Model"
        Me.Model.Size = New System.Drawing.Size(86, 12)
        Me.Model.TabIndex = 0
        Me.Model.Text = "Model Name :"
        Me.Model.UseWaitCursor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox3.Controls.Add(Me.Manual2)
        Me.GroupBox3.Controls.Add(Me.TrackBar2)
        Me.GroupBox3.Controls.Add(Me.TrackBar1)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(12, 133)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(319, 157)
        Me.GroupBox3.TabIndex = 126
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Manual"
        Me.GroupBox3.UseCompatibleTextRendering = True
        '
        'Manual2
        '
        Me.Manual2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Manual2.LargeChange = 50
        Me.Manual2.Location = New System.Drawing.Point(32, 78)
        Me.Manual2.Maximum = 2149
        Me.Manual2.Minimum = 900
        Me.Manual2.Name = "Manual2"
        Me.Manual2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Manual2.Size = New System.Drawing.Size(255, 20)
        Me.Manual2.TabIndex = 122
        Me.Manual2.TabStop = True
        Me.Manual2.Value = 1500
        '
        'TrackBar2
        '
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(157, 47)
        Me.TrackBar2.Maximum = 8400
        Me.TrackBar2.Minimum = 6000
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(129, 45)
        Me.TrackBar2.TabIndex = 13
        Me.TrackBar2.Value = 8400
        '
        'TrackBar1
        '
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(30, 47)
        Me.TrackBar1.Maximum = 6000
        Me.TrackBar1.Minimum = 3600
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(132, 45)
        Me.TrackBar1.TabIndex = 12
        Me.TrackBar1.Value = 3600
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("굴림", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(89, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 37)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "1500"
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.Location = New System.Drawing.Point(81, 106)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(44, 22)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "1200"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.Location = New System.Drawing.Point(192, 106)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(44, 22)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "1800"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.Location = New System.Drawing.Point(251, 106)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(44, 22)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "2100"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.AutoSize = True
        Me.Button6.Location = New System.Drawing.Point(135, 106)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(44, 22)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "1500"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.AutoSize = True
        Me.Button7.Location = New System.Drawing.Point(22, 106)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(44, 22)
        Me.Button7.TabIndex = 2
        Me.Button7.Tag = ""
        Me.Button7.Text = "900"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(11, 14)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(569, 28)
        Me.CheckBox1.TabIndex = 140
        Me.CheckBox1.Text = " NOTICE: Some HS-5XXX series servos may not operate properly when using the test " & _
            "function. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " If your servo exhibits this check this box□ and run the test again. " & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox4.Controls.Add(Me.START)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Step1)
        Me.GroupBox4.Controls.Add(Me.Sweep)
        Me.GroupBox4.Controls.Add(Me.HScrollBar1)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(12, 293)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(319, 131)
        Me.GroupBox4.TabIndex = 127
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Auto"
        Me.GroupBox4.UseCompatibleTextRendering = True
        '
        'START
        '
        Me.START.Appearance = System.Windows.Forms.Appearance.Button
        Me.START.Location = New System.Drawing.Point(6, 89)
        Me.START.Name = "START"
        Me.START.Size = New System.Drawing.Size(67, 20)
        Me.START.TabIndex = 73
        Me.START.Text = "START"
        Me.START.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.START.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(274, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 12)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Slow"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(87, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Fast"
        '
        'Step1
        '
        Me.Step1.AutoSize = True
        Me.Step1.Location = New System.Drawing.Point(106, 29)
        Me.Step1.Name = "Step1"
        Me.Step1.Size = New System.Drawing.Size(48, 16)
        Me.Step1.TabIndex = 6
        Me.Step1.Text = "Step"
        Me.Step1.UseVisualStyleBackColor = True
        '
        'Sweep
        '
        Me.Sweep.AutoSize = True
        Me.Sweep.Checked = True
        Me.Sweep.Location = New System.Drawing.Point(19, 29)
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
        Me.HScrollBar1.Location = New System.Drawing.Point(89, 89)
        Me.HScrollBar1.Maximum = 2000
        Me.HScrollBar1.Minimum = 1
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(214, 20)
        Me.HScrollBar1.TabIndex = 1
        Me.HScrollBar1.TabStop = True
        Me.HScrollBar1.Value = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 50
        '
        'Timer3
        '
        Me.Timer3.Interval = 50
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox5.Controls.Add(Me.TextBox7)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.CheckBox2)
        Me.GroupBox5.Enabled = False
        Me.GroupBox5.Location = New System.Drawing.Point(12, 438)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(319, 92)
        Me.GroupBox5.TabIndex = 128
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Fail Safe Test"
        Me.GroupBox5.UseCompatibleTextRendering = True
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(9, 68)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(298, 21)
        Me.TextBox7.TabIndex = 138
        Me.TextBox7.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("굴림", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.Location = New System.Drawing.Point(149, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 37)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox2
        '
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(19, 38)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(55, 22)
        Me.CheckBox2.TabIndex = 78
        Me.CheckBox2.Text = "START"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(43, 421)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 21)
        Me.TextBox4.TabIndex = 129
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(43, 448)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 21)
        Me.TextBox5.TabIndex = 130
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(11, 113)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(319, 10)
        Me.ProgressBar6.Step = 1
        Me.ProgressBar6.TabIndex = 131
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        Me.Timer4.Interval = 2
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox6.Controls.Add(Me.RadioButton1)
        Me.GroupBox6.Controls.Add(Me.RadioButton5)
        Me.GroupBox6.Controls.Add(Me.RadioButton2)
        Me.GroupBox6.Controls.Add(Me.RadioButton4)
        Me.GroupBox6.Controls.Add(Me.RadioButton3)
        Me.GroupBox6.Enabled = False
        Me.GroupBox6.Location = New System.Drawing.Point(336, 438)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(338, 40)
        Me.GroupBox6.TabIndex = 132
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Dead Band Width(Resolution)"
        Me.GroupBox6.UseCompatibleTextRendering = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(16, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton1.TabIndex = 71
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(258, 18)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton5.TabIndex = 75
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "5"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(80, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton2.TabIndex = 72
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(206, 18)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton4.TabIndex = 74
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(149, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton3.TabIndex = 73
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "3"
        Me.RadioButton3.UseVisualStyleBackColor = True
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
        Me.GroupBox11.Location = New System.Drawing.Point(337, 484)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(338, 46)
        Me.GroupBox11.TabIndex = 133
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Overload Protection"
        Me.GroupBox11.UseCompatibleTextRendering = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(14, 19)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(38, 16)
        Me.RadioButton21.TabIndex = 76
        Me.RadioButton21.Text = "Off"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(62, 19)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton16.TabIndex = 71
        Me.RadioButton16.Text = "10%"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(282, 19)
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
        Me.RadioButton18.Location = New System.Drawing.Point(117, 19)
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
        Me.RadioButton19.Location = New System.Drawing.Point(227, 19)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton19.TabIndex = 74
        Me.RadioButton19.Text = "40%"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(172, 19)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton20.TabIndex = 73
        Me.RadioButton20.Text = "30%"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox8.Controls.Add(Me.GroupBox14)
        Me.GroupBox8.Controls.Add(Me.GroupBox13)
        Me.GroupBox8.Controls.Add(Me.GroupBox12)
        Me.GroupBox8.Enabled = False
        Me.GroupBox8.Location = New System.Drawing.Point(337, 133)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(337, 81)
        Me.GroupBox8.TabIndex = 134
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Program"
        Me.GroupBox8.UseCompatibleTextRendering = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.High_re)
        Me.GroupBox14.Location = New System.Drawing.Point(232, 20)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(95, 55)
        Me.GroupBox14.TabIndex = 139
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Resolution"
        '
        'High_re
        '
        Me.High_re.Appearance = System.Windows.Forms.Appearance.Button
        Me.High_re.Location = New System.Drawing.Point(14, 17)
        Me.High_re.Name = "High_re"
        Me.High_re.Size = New System.Drawing.Size(70, 31)
        Me.High_re.TabIndex = 84
        Me.High_re.Text = "High"
        Me.High_re.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.High_re.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Direction)
        Me.GroupBox13.Location = New System.Drawing.Point(124, 20)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(80, 55)
        Me.GroupBox13.TabIndex = 138
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Direction"
        '
        'Direction
        '
        Me.Direction.Appearance = System.Windows.Forms.Appearance.Button
        Me.Direction.Checked = True
        Me.Direction.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Direction.Location = New System.Drawing.Point(4, 17)
        Me.Direction.Name = "Direction"
        Me.Direction.Size = New System.Drawing.Size(71, 31)
        Me.Direction.TabIndex = 83
        Me.Direction.Tag = ""
        Me.Direction.Text = "CW"
        Me.Direction.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Direction.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Fail_Sfae)
        Me.GroupBox12.Location = New System.Drawing.Point(14, 20)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(80, 55)
        Me.GroupBox12.TabIndex = 137
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Fail_Safe"
        '
        'Fail_Sfae
        '
        Me.Fail_Sfae.Appearance = System.Windows.Forms.Appearance.Button
        Me.Fail_Sfae.Location = New System.Drawing.Point(5, 17)
        Me.Fail_Sfae.Name = "Fail_Sfae"
        Me.Fail_Sfae.Size = New System.Drawing.Size(70, 31)
        Me.Fail_Sfae.TabIndex = 74
        Me.Fail_Sfae.Text = "OFF"
        Me.Fail_Sfae.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Fail_Sfae.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox7.Controls.Add(Me.RadioButton11)
        Me.GroupBox7.Controls.Add(Me.RadioButton12)
        Me.GroupBox7.Controls.Add(Me.RadioButton13)
        Me.GroupBox7.Controls.Add(Me.RadioButton14)
        Me.GroupBox7.Controls.Add(Me.RadioButton15)
        Me.GroupBox7.Controls.Add(Me.RadioButton6)
        Me.GroupBox7.Controls.Add(Me.RadioButton7)
        Me.GroupBox7.Controls.Add(Me.RadioButton8)
        Me.GroupBox7.Controls.Add(Me.RadioButton9)
        Me.GroupBox7.Controls.Add(Me.RadioButton10)
        Me.GroupBox7.Enabled = False
        Me.GroupBox7.Location = New System.Drawing.Point(336, 220)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(338, 70)
        Me.GroupBox7.TabIndex = 135
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Speed"
        Me.GroupBox7.UseCompatibleTextRendering = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(12, 45)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton11.TabIndex = 76
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "60%"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(71, 45)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton12.TabIndex = 80
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "70%"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(134, 45)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton13.TabIndex = 77
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "80%"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(195, 45)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton14.TabIndex = 79
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "90%"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(256, 45)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(51, 16)
        Me.RadioButton15.TabIndex = 78
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "100%"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(12, 22)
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
        Me.RadioButton7.Location = New System.Drawing.Point(71, 22)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton7.TabIndex = 75
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "20%"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(134, 22)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton8.TabIndex = 72
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "30%"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(195, 22)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton9.TabIndex = 74
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "40%"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(256, 22)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton10.TabIndex = 73
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "50%"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox10.Controls.Add(Me.Label11)
        Me.GroupBox10.Controls.Add(Me.Button11)
        Me.GroupBox10.Controls.Add(Me.Button13)
        Me.GroupBox10.Controls.Add(Me.Button9)
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.Label6)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.Button12)
        Me.GroupBox10.Controls.Add(Me.Button14)
        Me.GroupBox10.Controls.Add(Me.Button16)
        Me.GroupBox10.Controls.Add(Me.Setting)
        Me.GroupBox10.Controls.Add(Me.EPA)
        Me.GroupBox10.Enabled = False
        Me.GroupBox10.Location = New System.Drawing.Point(336, 293)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(338, 131)
        Me.GroupBox10.TabIndex = 136
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "EPA"
        Me.GroupBox10.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Location = New System.Drawing.Point(156, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 13)
        Me.Label11.TabIndex = 118
        Me.Label11.Text = "C"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Visible = False
        '
        'Button11
        '
        Me.Button11.AutoSize = True
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button11.Enabled = False
        Me.Button11.Location = New System.Drawing.Point(224, 55)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(82, 22)
        Me.Button11.TabIndex = 117
        Me.Button11.Text = "FS_position"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.Location = New System.Drawing.Point(251, 102)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(68, 22)
        Me.Button13.TabIndex = 116
        Me.Button13.Text = "CANCEL"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(177, 102)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(68, 22)
        Me.Button9.TabIndex = 115
        Me.Button9.Text = "OK"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("굴림", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(95, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 20)
        Me.Label7.TabIndex = 110
        Me.Label7.Text = "3000"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(34, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 114
        Me.Label6.Text = "L"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(278, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 13)
        Me.Label5.TabIndex = 113
        Me.Label5.Text = "R"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.Visible = False
        '
        'Button12
        '
        Me.Button12.AutoSize = True
        Me.Button12.Enabled = False
        Me.Button12.Location = New System.Drawing.Point(113, 55)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(103, 22)
        Me.Button12.TabIndex = 111
        Me.Button12.Text = "LEFT or RIGHT"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.AutoSize = True
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button14.Enabled = False
        Me.Button14.Location = New System.Drawing.Point(207, 3)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(83, 22)
        Me.Button14.TabIndex = 110
        Me.Button14.Text = "EPA_Reset"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.AutoSize = True
        Me.Button16.Enabled = False
        Me.Button16.Location = New System.Drawing.Point(38, 55)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(65, 22)
        Me.Button16.TabIndex = 108
        Me.Button16.Text = "CENTER"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Setting
        '
        Me.Setting.AutoSize = True
        Me.Setting.Location = New System.Drawing.Point(18, 106)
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
        Me.EPA.Location = New System.Drawing.Point(38, 28)
        Me.EPA.Maximum = 8010
        Me.EPA.Minimum = 3990
        Me.EPA.Name = "EPA"
        Me.EPA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EPA.Size = New System.Drawing.Size(255, 20)
        Me.EPA.TabIndex = 89
        Me.EPA.TabStop = True
        Me.EPA.Value = 6000
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Location = New System.Drawing.Point(551, 288)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 110
        Me.Label17.Text = "3000"
        Me.Label17.UseWaitCursor = True
        Me.Label17.Visible = False
        '
        'Timer5
        '
        Me.Timer5.Interval = 10
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl1.Location = New System.Drawing.Point(694, 46)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(834, 608)
        Me.TabControl1.TabIndex = 137
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox17)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Manual)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(826, 582)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.UseWaitCursor = True
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(497, 45)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 21)
        Me.TextBox17.TabIndex = 178
        Me.TextBox17.UseWaitCursor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("굴림", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Location = New System.Drawing.Point(254, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 37)
        Me.Label8.TabIndex = 123
        Me.Label8.Text = "1500"
        Me.Label8.UseWaitCursor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Controls.Add(Me.TextBox15)
        Me.TabPage2.Controls.Add(Me.TextBox14)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Controls.Add(Me.TextBox12)
        Me.TabPage2.Controls.Add(Me.TextBox11)
        Me.TabPage2.Controls.Add(Me.TextBox9)
        Me.TabPage2.Controls.Add(Me.RichTextBox3)
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.TextBox10)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.TextBox8)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(826, 582)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(173, 95)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 21)
        Me.TextBox16.TabIndex = 140
        Me.TextBox16.UseWaitCursor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label10)
        Me.GroupBox16.Controls.Add(Me.Label9)
        Me.GroupBox16.Controls.Add(Me.CheckBox1)
        Me.GroupBox16.Enabled = False
        Me.GroupBox16.Location = New System.Drawing.Point(326, 75)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(663, 98)
        Me.GroupBox16.TabIndex = 142
        Me.GroupBox16.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(10, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(646, 12)
        Me.Label10.TabIndex = 143
        Me.Label10.Text = "CAUTION: If your servo operates properly during the testing procedure DO NOT chec" & _
            "k this box.  "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(10, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(484, 24)
        Me.Label9.TabIndex = 141
        Me.Label9.Text = "Warning : If you clear the check box, affects the servo operation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do not change if" & _
            " there is no problem in the operation angle of the servo."
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(61, 95)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 21)
        Me.TextBox15.TabIndex = 139
        Me.TextBox15.UseWaitCursor = True
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(149, 212)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 21)
        Me.TextBox14.TabIndex = 179
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(262, 448)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 21)
        Me.TextBox13.TabIndex = 178
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(64, 173)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 21)
        Me.TextBox12.TabIndex = 143
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(61, 146)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 21)
        Me.TextBox11.TabIndex = 142
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(151, 448)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 21)
        Me.TextBox9.TabIndex = 177
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(249, 277)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(37, 28)
        Me.RichTextBox3.TabIndex = 176
        Me.RichTextBox3.Text = ""
        Me.RichTextBox3.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(149, 421)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 21)
        Me.TextBox6.TabIndex = 138
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(171, 146)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 21)
        Me.TextBox10.TabIndex = 140
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(170, 175)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 21)
        Me.TextBox8.TabIndex = 139
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.OPEN)
        Me.GroupBox15.Controls.Add(Me.SAVE)
        Me.GroupBox15.Controls.Add(Me.Button15)
        Me.GroupBox15.Controls.Add(Me.Button20)
        Me.GroupBox15.Enabled = False
        Me.GroupBox15.Location = New System.Drawing.Point(337, 30)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(337, 88)
        Me.GroupBox15.TabIndex = 121
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "File Open / Save"
        '
        'OPEN
        '
        Me.OPEN.AutoSize = True
        Me.OPEN.Location = New System.Drawing.Point(188, 18)
        Me.OPEN.Name = "OPEN"
        Me.OPEN.Size = New System.Drawing.Size(99, 28)
        Me.OPEN.TabIndex = 109
        Me.OPEN.Text = "OPEN"
        Me.OPEN.UseVisualStyleBackColor = True
        '
        'SAVE
        '
        Me.SAVE.AutoSize = True
        Me.SAVE.Location = New System.Drawing.Point(58, 18)
        Me.SAVE.Name = "SAVE"
        Me.SAVE.Size = New System.Drawing.Size(99, 28)
        Me.SAVE.TabIndex = 108
        Me.SAVE.Text = "SAVE"
        Me.SAVE.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.AutoSize = True
        Me.Button15.Location = New System.Drawing.Point(188, 51)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(99, 28)
        Me.Button15.TabIndex = 111
        Me.Button15.Text = "Program Reset"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.AutoSize = True
        Me.Button20.Location = New System.Drawing.Point(58, 52)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(99, 26)
        Me.Button20.TabIndex = 117
        Me.Button20.Text = "Refresh"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer6
        '
        Me.Timer6.Enabled = True
        Me.Timer6.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Interval = 5
        '
        'Timer7
        '
        Me.Timer7.Interval = 10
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartConfigToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1674, 24)
        Me.MenuStrip1.TabIndex = 138
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1674, 704)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.ProgressBar6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox9)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Valdania HS-5/7 User interface_Ver 3.5.1"
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
