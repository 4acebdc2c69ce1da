Partial Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWin5xxx7xxx))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Manual = New System.Windows.Forms.HScrollBar()
        Me.group_Connection = New System.Windows.Forms.GroupBox()
        Me.lbl_connect_info = New System.Windows.Forms.Label()
        Me.btn_start_window = New System.Windows.Forms.CheckBox()
        Me.panel_interface_connection = New System.Windows.Forms.Panel()
        Me.btn_Connect = New System.Windows.Forms.CheckBox()
        Me.kp_min = New System.Windows.Forms.TextBox()
        Me.group_Param = New System.Windows.Forms.GroupBox()
        Me.btn_write_all_param = New System.Windows.Forms.Button()
        Me.btn_read_factory_param = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Factory_Para = New System.Windows.Forms.RadioButton()
        Me.User_Para = New System.Windows.Forms.RadioButton()
        Me.stell_limit_Button = New System.Windows.Forms.Button()
        Me.stell_limit = New System.Windows.Forms.TextBox()
        Me.smax_button = New System.Windows.Forms.Button()
        Me.sref_button = New System.Windows.Forms.Button()
        Me.smin_button = New System.Windows.Forms.Button()
        Me.imax_button = New System.Windows.Forms.Button()
        Me.imin_button = New System.Windows.Forms.Button()
        Me.ioffset_button = New System.Windows.Forms.Button()
        Me.stretch_button = New System.Windows.Forms.Button()
        Me.high_reg_button = New System.Windows.Forms.Button()
        Me.diss_limit_button = New System.Windows.Forms.Button()
        Me.type_button = New System.Windows.Forms.Button()
        Me.status_button = New System.Windows.Forms.Button()
        Me.ms_time_button = New System.Windows.Forms.Button()
        Me.fpos_button = New System.Windows.Forms.Button()
        Me.fs_time_button = New System.Windows.Forms.Button()
        Me.aneg_button = New System.Windows.Forms.Button()
        Me.apos_button = New System.Windows.Forms.Button()
        Me.asccnt_button = New System.Windows.Forms.Button()
        Me.kv_button = New System.Windows.Forms.Button()
        Me.kdj_button = New System.Windows.Forms.Button()
        Me.kd_button = New System.Windows.Forms.Button()
        Me.kpj_button = New System.Windows.Forms.Button()
        Me.kp_max_button = New System.Windows.Forms.Button()
        Me.kp_min_button = New System.Windows.Forms.Button()
        Me.stretch = New System.Windows.Forms.TextBox()
        Me.high_reg = New System.Windows.Forms.TextBox()
        Me.diss_limit = New System.Windows.Forms.TextBox()
        Me.type = New System.Windows.Forms.TextBox()
        Me.status = New System.Windows.Forms.TextBox()
        Me.ms_time = New System.Windows.Forms.TextBox()
        Me.fpos = New System.Windows.Forms.TextBox()
        Me.fs_time = New System.Windows.Forms.TextBox()
        Me.aneg = New System.Windows.Forms.TextBox()
        Me.apos = New System.Windows.Forms.TextBox()
        Me.smax = New System.Windows.Forms.TextBox()
        Me.sref = New System.Windows.Forms.TextBox()
        Me.smin = New System.Windows.Forms.TextBox()
        Me.imax = New System.Windows.Forms.TextBox()
        Me.imin = New System.Windows.Forms.TextBox()
        Me.ioffset = New System.Windows.Forms.TextBox()
        Me.asccnt = New System.Windows.Forms.TextBox()
        Me.kv = New System.Windows.Forms.TextBox()
        Me.kdj = New System.Windows.Forms.TextBox()
        Me.kd = New System.Windows.Forms.TextBox()
        Me.kpj = New System.Windows.Forms.TextBox()
        Me.kp_max = New System.Windows.Forms.TextBox()
        Me.group_Product_Info = New System.Windows.Forms.GroupBox()
        Me.Verdion_value = New System.Windows.Forms.Label()
        Me.Verdion = New System.Windows.Forms.Label()
        Me.Model_name = New System.Windows.Forms.Label()
        Me.Model = New System.Windows.Forms.Label()
        Me.group_Manual = New System.Windows.Forms.GroupBox()
        Me.Manual2 = New System.Windows.Forms.HScrollBar()
        Me.trackbar_manual_right = New System.Windows.Forms.TrackBar()
        Me.trackbar_manual_left = New System.Windows.Forms.TrackBar()
        Me.lbl_manual_pos = New System.Windows.Forms.Label()
        Me.btn_pos_1200 = New System.Windows.Forms.Button()
        Me.btn_pos_1800 = New System.Windows.Forms.Button()
        Me.btn_pos_2100 = New System.Windows.Forms.Button()
        Me.btn_pos_1500 = New System.Windows.Forms.Button()
        Me.btn_pos_900 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.group_Auto = New System.Windows.Forms.GroupBox()
        Me.btn_auto_START = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rb_auto_step = New System.Windows.Forms.RadioButton()
        Me.rb_auto_sweep = New System.Windows.Forms.RadioButton()
        Me.HScrollBar_auto = New System.Windows.Forms.HScrollBar()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.group_FailSafe = New System.Windows.Forms.GroupBox()
        Me.text_failsafe_info = New System.Windows.Forms.TextBox()
        Me.lbl_failsafe_test_value = New System.Windows.Forms.Label()
        Me.chk_failsafe_test = New System.Windows.Forms.CheckBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.prog_percent = New System.Windows.Forms.ProgressBar()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.group_Deadband = New System.Windows.Forms.GroupBox()
        Me.btn_set_deadband = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbl_deadband_value = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.hs_deadband = New System.Windows.Forms.HScrollBar()
        Me.group_OLP = New System.Windows.Forms.GroupBox()
        Me.rb_OLP_off = New System.Windows.Forms.RadioButton()
        Me.rb_OLP_10 = New System.Windows.Forms.RadioButton()
        Me.rb_OLP_50 = New System.Windows.Forms.RadioButton()
        Me.rb_OLP_20 = New System.Windows.Forms.RadioButton()
        Me.rb_OLP_40 = New System.Windows.Forms.RadioButton()
        Me.rb_OLP_30 = New System.Windows.Forms.RadioButton()
        Me.group_Program = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.High_re = New System.Windows.Forms.CheckBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Direction = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Fail_Sfae = New System.Windows.Forms.CheckBox()
        Me.group_Speed = New System.Windows.Forms.GroupBox()
        Me.rb_speed_60 = New System.Windows.Forms.RadioButton()
        Me.rb_speed_70 = New System.Windows.Forms.RadioButton()
        Me.rb_speed_80 = New System.Windows.Forms.RadioButton()
        Me.rb_speed_90 = New System.Windows.Forms.RadioButton()
        Me.rb_speed_100 = New System.Windows.Forms.RadioButton()
        Me.rb_speed_10 = New System.Windows.Forms.RadioButton()
        Me.rb_speed_20 = New System.Windows.Forms.RadioButton()
        Me.rb_speed_30 = New System.Windows.Forms.RadioButton()
        Me.rb_speed_40 = New System.Windows.Forms.RadioButton()
        Me.rb_speed_50 = New System.Windows.Forms.RadioButton()
        Me.group_EPA = New System.Windows.Forms.GroupBox()
        Me.lbl_EPA_Center = New System.Windows.Forms.Label()
        Me.btn_EPA_FS_Position = New System.Windows.Forms.Button()
        Me.btn_EPA_Cancel = New System.Windows.Forms.Button()
        Me.btn_EPA_OK = New System.Windows.Forms.Button()
        Me.lbl_EPA_Value = New System.Windows.Forms.Label()
        Me.lbl_EPA_Left = New System.Windows.Forms.Label()
        Me.lbl_EPA_Right = New System.Windows.Forms.Label()
        Me.btn_EPA_left_or_right = New System.Windows.Forms.Button()
        Me.btn_epa_reset = New System.Windows.Forms.Button()
        Me.btn_EPA_Center = New System.Windows.Forms.Button()
        Me.chk_EPA_Setting = New System.Windows.Forms.CheckBox()
        Me.HScrollBar_EPA = New System.Windows.Forms.HScrollBar()
        Me.lbl_temp_value_on_param_grouop = New System.Windows.Forms.Label()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.group_OpenSave = New System.Windows.Forms.GroupBox()
        Me.btn_OPEN = New System.Windows.Forms.Button()
        Me.btn_SAVE = New System.Windows.Forms.Button()
        Me.btn_program_reset = New System.Windows.Forms.Button()
        Me.btn_Refresh = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_WriteParams = New System.Windows.Forms.Timer(Me.components)
        Me.StartConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HSB9XXXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HS57ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.serialport = New System.IO.Ports.SerialPort(Me.components)
        Me.group_Connection.SuspendLayout()
        Me.group_Param.SuspendLayout()
        Me.group_Product_Info.SuspendLayout()
        Me.group_Manual.SuspendLayout()
        CType(Me.trackbar_manual_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackbar_manual_left, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_Auto.SuspendLayout()
        Me.group_FailSafe.SuspendLayout()
        Me.group_Deadband.SuspendLayout()
        Me.group_OLP.SuspendLayout()
        Me.group_Program.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.group_Speed.SuspendLayout()
        Me.group_EPA.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.group_OpenSave.SuspendLayout()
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
        'group_Connection
        '
        Me.group_Connection.Controls.Add(Me.lbl_connect_info)
        Me.group_Connection.Controls.Add(Me.btn_start_window)
        Me.group_Connection.Controls.Add(Me.panel_interface_connection)
        Me.group_Connection.Controls.Add(Me.btn_Connect)
        Me.group_Connection.Location = New System.Drawing.Point(12, 30)
        Me.group_Connection.Name = "group_Connection"
        Me.group_Connection.Size = New System.Drawing.Size(318, 77)
        Me.group_Connection.TabIndex = 122
        Me.group_Connection.TabStop = False
        Me.group_Connection.Text = "Connection"
        '
        'lbl_connect_info
        '
        Me.lbl_connect_info.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbl_connect_info.ForeColor = System.Drawing.Color.Red
        Me.lbl_connect_info.Location = New System.Drawing.Point(6, 58)
        Me.lbl_connect_info.Name = "lbl_connect_info"
        Me.lbl_connect_info.Size = New System.Drawing.Size(306, 16)
        Me.lbl_connect_info.TabIndex = 139
        Me.lbl_connect_info.Text = "Please re-connect the servo."
        '
        'btn_start_window
        '
        Me.btn_start_window.Appearance = System.Windows.Forms.Appearance.Button
        Me.btn_start_window.Location = New System.Drawing.Point(194, 16)
        Me.btn_start_window.Name = "btn_start_window"
        Me.btn_start_window.Size = New System.Drawing.Size(99, 28)
        Me.btn_start_window.TabIndex = 112
        Me.btn_start_window.Tag = ""
        Me.btn_start_window.Text = "Start Window"
        Me.btn_start_window.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_start_window.UseVisualStyleBackColor = True
        '
        'panel_interface_connection
        '
        Me.panel_interface_connection.BackColor = System.Drawing.Color.Red
        Me.panel_interface_connection.Location = New System.Drawing.Point(9, 21)
        Me.panel_interface_connection.Name = "panel_interface_connection"
        Me.panel_interface_connection.Size = New System.Drawing.Size(55, 18)
        Me.panel_interface_connection.TabIndex = 138
        '
        'btn_Connect
        '
        Me.btn_Connect.Appearance = System.Windows.Forms.Appearance.Button
        Me.btn_Connect.Checked = True
        Me.btn_Connect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btn_Connect.Enabled = False
        Me.btn_Connect.Location = New System.Drawing.Point(81, 16)
        Me.btn_Connect.Name = "btn_Connect"
        Me.btn_Connect.Size = New System.Drawing.Size(99, 28)
        Me.btn_Connect.TabIndex = 58
        Me.btn_Connect.Text = "Connect"
        Me.btn_Connect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Connect.UseVisualStyleBackColor = True
        '
        'kp_min
        '
        Me.kp_min.Location = New System.Drawing.Point(112, 60)
        Me.kp_min.Name = "kp_min"
        Me.kp_min.Size = New System.Drawing.Size(100, 21)
        Me.kp_min.TabIndex = 123
        Me.kp_min.UseWaitCursor = True
        '
        'group_Param
        '
        Me.group_Param.Controls.Add(Me.btn_write_all_param)
        Me.group_Param.Controls.Add(Me.btn_read_factory_param)
        Me.group_Param.Controls.Add(Me.Button17)
        Me.group_Param.Controls.Add(Me.Factory_Para)
        Me.group_Param.Controls.Add(Me.User_Para)
        Me.group_Param.Controls.Add(Me.stell_limit_Button)
        Me.group_Param.Controls.Add(Me.stell_limit)
        Me.group_Param.Controls.Add(Me.smax_button)
        Me.group_Param.Controls.Add(Me.sref_button)
        Me.group_Param.Controls.Add(Me.smin_button)
        Me.group_Param.Controls.Add(Me.imax_button)
        Me.group_Param.Controls.Add(Me.imin_button)
        Me.group_Param.Controls.Add(Me.ioffset_button)
        Me.group_Param.Controls.Add(Me.stretch_button)
        Me.group_Param.Controls.Add(Me.high_reg_button)
        Me.group_Param.Controls.Add(Me.diss_limit_button)
        Me.group_Param.Controls.Add(Me.type_button)
        Me.group_Param.Controls.Add(Me.status_button)
        Me.group_Param.Controls.Add(Me.ms_time_button)
        Me.group_Param.Controls.Add(Me.fpos_button)
        Me.group_Param.Controls.Add(Me.fs_time_button)
        Me.group_Param.Controls.Add(Me.aneg_button)
        Me.group_Param.Controls.Add(Me.apos_button)
        Me.group_Param.Controls.Add(Me.asccnt_button)
        Me.group_Param.Controls.Add(Me.kv_button)
        Me.group_Param.Controls.Add(Me.kdj_button)
        Me.group_Param.Controls.Add(Me.kd_button)
        Me.group_Param.Controls.Add(Me.kpj_button)
        Me.group_Param.Controls.Add(Me.kp_max_button)
        Me.group_Param.Controls.Add(Me.kp_min_button)
        Me.group_Param.Controls.Add(Me.stretch)
        Me.group_Param.Controls.Add(Me.high_reg)
        Me.group_Param.Controls.Add(Me.diss_limit)
        Me.group_Param.Controls.Add(Me.type)
        Me.group_Param.Controls.Add(Me.status)
        Me.group_Param.Controls.Add(Me.ms_time)
        Me.group_Param.Controls.Add(Me.fpos)
        Me.group_Param.Controls.Add(Me.fs_time)
        Me.group_Param.Controls.Add(Me.aneg)
        Me.group_Param.Controls.Add(Me.apos)
        Me.group_Param.Controls.Add(Me.smax)
        Me.group_Param.Controls.Add(Me.sref)
        Me.group_Param.Controls.Add(Me.smin)
        Me.group_Param.Controls.Add(Me.imax)
        Me.group_Param.Controls.Add(Me.imin)
        Me.group_Param.Controls.Add(Me.ioffset)
        Me.group_Param.Controls.Add(Me.asccnt)
        Me.group_Param.Controls.Add(Me.kv)
        Me.group_Param.Controls.Add(Me.kdj)
        Me.group_Param.Controls.Add(Me.kd)
        Me.group_Param.Controls.Add(Me.kpj)
        Me.group_Param.Controls.Add(Me.kp_max)
        Me.group_Param.Controls.Add(Me.kp_min)
        Me.group_Param.Location = New System.Drawing.Point(30, 104)
        Me.group_Param.Name = "group_Param"
        Me.group_Param.Size = New System.Drawing.Size(461, 431)
        Me.group_Param.TabIndex = 124
        Me.group_Param.TabStop = False
        Me.group_Param.Text = "Param"
        Me.group_Param.UseWaitCursor = True
        '
        'btn_write_all_param
        '
        Me.btn_write_all_param.Location = New System.Drawing.Point(367, 358)
        Me.btn_write_all_param.Name = "btn_write_all_param"
        Me.btn_write_all_param.Size = New System.Drawing.Size(68, 45)
        Me.btn_write_all_param.TabIndex = 177
        Me.btn_write_all_param.Text = "Write All" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Paras"
        Me.btn_write_all_param.UseVisualStyleBackColor = True
        Me.btn_write_all_param.UseWaitCursor = True
        '
        'btn_read_factory_param
        '
        Me.btn_read_factory_param.Location = New System.Drawing.Point(261, 358)
        Me.btn_read_factory_param.Name = "btn_read_factory_param"
        Me.btn_read_factory_param.Size = New System.Drawing.Size(88, 45)
        Me.btn_read_factory_param.TabIndex = 137
        Me.btn_read_factory_param.Text = "Read Factory" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parameter"
        Me.btn_read_factory_param.UseVisualStyleBackColor = True
        Me.btn_read_factory_param.UseWaitCursor = True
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
        'group_Product_Info
        '
        Me.group_Product_Info.Controls.Add(Me.Verdion_value)
        Me.group_Product_Info.Controls.Add(Me.Verdion)
        Me.group_Product_Info.Controls.Add(Me.Model_name)
        Me.group_Product_Info.Controls.Add(Me.Model)
        Me.group_Product_Info.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.group_Product_Info.Location = New System.Drawing.Point(30, 36)
        Me.group_Product_Info.Name = "group_Product_Info"
        Me.group_Product_Info.Size = New System.Drawing.Size(461, 53)
        Me.group_Product_Info.TabIndex = 125
        Me.group_Product_Info.TabStop = False
        Me.group_Product_Info.Text = "Product Info"
        Me.group_Product_Info.UseWaitCursor = True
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
        'group_Manual
        '
        Me.group_Manual.BackColor = System.Drawing.SystemColors.ControlLight
        Me.group_Manual.Controls.Add(Me.Manual2)
        Me.group_Manual.Controls.Add(Me.trackbar_manual_right)
        Me.group_Manual.Controls.Add(Me.trackbar_manual_left)
        Me.group_Manual.Controls.Add(Me.lbl_manual_pos)
        Me.group_Manual.Controls.Add(Me.btn_pos_1200)
        Me.group_Manual.Controls.Add(Me.btn_pos_1800)
        Me.group_Manual.Controls.Add(Me.btn_pos_2100)
        Me.group_Manual.Controls.Add(Me.btn_pos_1500)
        Me.group_Manual.Controls.Add(Me.btn_pos_900)
        Me.group_Manual.Enabled = False
        Me.group_Manual.Location = New System.Drawing.Point(12, 133)
        Me.group_Manual.Name = "group_Manual"
        Me.group_Manual.Size = New System.Drawing.Size(319, 157)
        Me.group_Manual.TabIndex = 126
        Me.group_Manual.TabStop = False
        Me.group_Manual.Text = "Manual"
        Me.group_Manual.UseCompatibleTextRendering = True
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
        'trackbar_manual_right
        '
        Me.trackbar_manual_right.LargeChange = 1
        Me.trackbar_manual_right.Location = New System.Drawing.Point(157, 47)
        Me.trackbar_manual_right.Maximum = 8400
        Me.trackbar_manual_right.Minimum = 6000
        Me.trackbar_manual_right.Name = "trackbar_manual_right"
        Me.trackbar_manual_right.Size = New System.Drawing.Size(129, 45)
        Me.trackbar_manual_right.TabIndex = 13
        Me.trackbar_manual_right.Value = 8400
        '
        'trackbar_manual_left
        '
        Me.trackbar_manual_left.LargeChange = 1
        Me.trackbar_manual_left.Location = New System.Drawing.Point(30, 47)
        Me.trackbar_manual_left.Maximum = 6000
        Me.trackbar_manual_left.Minimum = 3600
        Me.trackbar_manual_left.Name = "trackbar_manual_left"
        Me.trackbar_manual_left.Size = New System.Drawing.Size(132, 45)
        Me.trackbar_manual_left.TabIndex = 12
        Me.trackbar_manual_left.Value = 3600
        '
        'lbl_manual_pos
        '
        Me.lbl_manual_pos.AutoSize = True
        Me.lbl_manual_pos.Font = New System.Drawing.Font("굴림", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbl_manual_pos.ForeColor = System.Drawing.Color.MediumBlue
        Me.lbl_manual_pos.Location = New System.Drawing.Point(89, 11)
        Me.lbl_manual_pos.Name = "lbl_manual_pos"
        Me.lbl_manual_pos.Size = New System.Drawing.Size(105, 37)
        Me.lbl_manual_pos.TabIndex = 11
        Me.lbl_manual_pos.Text = "1500"
        '
        'btn_pos_1200
        '
        Me.btn_pos_1200.AutoSize = True
        Me.btn_pos_1200.Location = New System.Drawing.Point(81, 106)
        Me.btn_pos_1200.Name = "btn_pos_1200"
        Me.btn_pos_1200.Size = New System.Drawing.Size(44, 22)
        Me.btn_pos_1200.TabIndex = 6
        Me.btn_pos_1200.Text = "1200"
        Me.btn_pos_1200.UseVisualStyleBackColor = True
        '
        'btn_pos_1800
        '
        Me.btn_pos_1800.AutoSize = True
        Me.btn_pos_1800.Location = New System.Drawing.Point(192, 106)
        Me.btn_pos_1800.Name = "btn_pos_1800"
        Me.btn_pos_1800.Size = New System.Drawing.Size(44, 22)
        Me.btn_pos_1800.TabIndex = 5
        Me.btn_pos_1800.Text = "1800"
        Me.btn_pos_1800.UseVisualStyleBackColor = True
        '
        'btn_pos_2100
        '
        Me.btn_pos_2100.AutoSize = True
        Me.btn_pos_2100.Location = New System.Drawing.Point(251, 106)
        Me.btn_pos_2100.Name = "btn_pos_2100"
        Me.btn_pos_2100.Size = New System.Drawing.Size(44, 22)
        Me.btn_pos_2100.TabIndex = 4
        Me.btn_pos_2100.Text = "2100"
        Me.btn_pos_2100.UseVisualStyleBackColor = True
        '
        'btn_pos_1500
        '
        Me.btn_pos_1500.AutoSize = True
        Me.btn_pos_1500.Location = New System.Drawing.Point(135, 106)
        Me.btn_pos_1500.Name = "btn_pos_1500"
        Me.btn_pos_1500.Size = New System.Drawing.Size(44, 22)
        Me.btn_pos_1500.TabIndex = 3
        Me.btn_pos_1500.Text = "1500"
        Me.btn_pos_1500.UseVisualStyleBackColor = True
        '
        'btn_pos_900
        '
        Me.btn_pos_900.AutoSize = True
        Me.btn_pos_900.Location = New System.Drawing.Point(22, 106)
        Me.btn_pos_900.Name = "btn_pos_900"
        Me.btn_pos_900.Size = New System.Drawing.Size(44, 22)
        Me.btn_pos_900.TabIndex = 2
        Me.btn_pos_900.Tag = ""
        Me.btn_pos_900.Text = "900"
        Me.btn_pos_900.UseVisualStyleBackColor = True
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
        Me.CheckBox1.Text = " NOTICE: Some HS-5XXX series servos may not operate properly when using the test f" &
    "unction. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " If your servo exhibits this check this box□ and run the test again. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'group_Auto
        '
        Me.group_Auto.BackColor = System.Drawing.SystemColors.ControlLight
        Me.group_Auto.Controls.Add(Me.btn_auto_START)
        Me.group_Auto.Controls.Add(Me.Label2)
        Me.group_Auto.Controls.Add(Me.Label1)
        Me.group_Auto.Controls.Add(Me.rb_auto_step)
        Me.group_Auto.Controls.Add(Me.rb_auto_sweep)
        Me.group_Auto.Controls.Add(Me.HScrollBar_auto)
        Me.group_Auto.Enabled = False
        Me.group_Auto.Location = New System.Drawing.Point(12, 293)
        Me.group_Auto.Name = "group_Auto"
        Me.group_Auto.Size = New System.Drawing.Size(319, 131)
        Me.group_Auto.TabIndex = 127
        Me.group_Auto.TabStop = False
        Me.group_Auto.Text = "Auto"
        Me.group_Auto.UseCompatibleTextRendering = True
        '
        'btn_auto_START
        '
        Me.btn_auto_START.Appearance = System.Windows.Forms.Appearance.Button
        Me.btn_auto_START.Location = New System.Drawing.Point(6, 89)
        Me.btn_auto_START.Name = "btn_auto_START"
        Me.btn_auto_START.Size = New System.Drawing.Size(67, 20)
        Me.btn_auto_START.TabIndex = 73
        Me.btn_auto_START.Text = "START"
        Me.btn_auto_START.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_auto_START.UseVisualStyleBackColor = True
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
        'rb_auto_step
        '
        Me.rb_auto_step.AutoSize = True
        Me.rb_auto_step.Location = New System.Drawing.Point(106, 29)
        Me.rb_auto_step.Name = "rb_auto_step"
        Me.rb_auto_step.Size = New System.Drawing.Size(48, 16)
        Me.rb_auto_step.TabIndex = 6
        Me.rb_auto_step.Text = "Step"
        Me.rb_auto_step.UseVisualStyleBackColor = True
        '
        'rb_auto_sweep
        '
        Me.rb_auto_sweep.AutoSize = True
        Me.rb_auto_sweep.Checked = True
        Me.rb_auto_sweep.Location = New System.Drawing.Point(19, 29)
        Me.rb_auto_sweep.Name = "rb_auto_sweep"
        Me.rb_auto_sweep.Size = New System.Drawing.Size(62, 16)
        Me.rb_auto_sweep.TabIndex = 5
        Me.rb_auto_sweep.TabStop = True
        Me.rb_auto_sweep.Text = "Sweep"
        Me.rb_auto_sweep.UseVisualStyleBackColor = True
        '
        'HScrollBar_auto
        '
        Me.HScrollBar_auto.AllowDrop = True
        Me.HScrollBar_auto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HScrollBar_auto.Location = New System.Drawing.Point(89, 89)
        Me.HScrollBar_auto.Maximum = 2000
        Me.HScrollBar_auto.Minimum = 1
        Me.HScrollBar_auto.Name = "HScrollBar_auto"
        Me.HScrollBar_auto.Size = New System.Drawing.Size(214, 20)
        Me.HScrollBar_auto.TabIndex = 1
        Me.HScrollBar_auto.TabStop = True
        Me.HScrollBar_auto.Value = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 50
        '
        'Timer3
        '
        Me.Timer3.Interval = 50
        '
        'group_FailSafe
        '
        Me.group_FailSafe.BackColor = System.Drawing.SystemColors.ControlLight
        Me.group_FailSafe.Controls.Add(Me.text_failsafe_info)
        Me.group_FailSafe.Controls.Add(Me.lbl_failsafe_test_value)
        Me.group_FailSafe.Controls.Add(Me.chk_failsafe_test)
        Me.group_FailSafe.Enabled = False
        Me.group_FailSafe.Location = New System.Drawing.Point(12, 438)
        Me.group_FailSafe.Name = "group_FailSafe"
        Me.group_FailSafe.Size = New System.Drawing.Size(319, 92)
        Me.group_FailSafe.TabIndex = 128
        Me.group_FailSafe.TabStop = False
        Me.group_FailSafe.Text = "Fail Safe Test"
        Me.group_FailSafe.UseCompatibleTextRendering = True
        '
        'text_failsafe_info
        '
        Me.text_failsafe_info.Location = New System.Drawing.Point(9, 68)
        Me.text_failsafe_info.Name = "text_failsafe_info"
        Me.text_failsafe_info.Size = New System.Drawing.Size(298, 21)
        Me.text_failsafe_info.TabIndex = 138
        Me.text_failsafe_info.Visible = False
        '
        'lbl_failsafe_test_value
        '
        Me.lbl_failsafe_test_value.AutoSize = True
        Me.lbl_failsafe_test_value.Font = New System.Drawing.Font("굴림", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbl_failsafe_test_value.Location = New System.Drawing.Point(149, 30)
        Me.lbl_failsafe_test_value.Name = "lbl_failsafe_test_value"
        Me.lbl_failsafe_test_value.Size = New System.Drawing.Size(38, 37)
        Me.lbl_failsafe_test_value.TabIndex = 10
        Me.lbl_failsafe_test_value.Text = "0"
        Me.lbl_failsafe_test_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chk_failsafe_test
        '
        Me.chk_failsafe_test.Appearance = System.Windows.Forms.Appearance.Button
        Me.chk_failsafe_test.AutoSize = True
        Me.chk_failsafe_test.Location = New System.Drawing.Point(19, 38)
        Me.chk_failsafe_test.Name = "chk_failsafe_test"
        Me.chk_failsafe_test.Size = New System.Drawing.Size(55, 22)
        Me.chk_failsafe_test.TabIndex = 78
        Me.chk_failsafe_test.Text = "START"
        Me.chk_failsafe_test.UseVisualStyleBackColor = True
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
        'prog_percent
        '
        Me.prog_percent.Location = New System.Drawing.Point(11, 113)
        Me.prog_percent.Name = "prog_percent"
        Me.prog_percent.Size = New System.Drawing.Size(319, 10)
        Me.prog_percent.Step = 1
        Me.prog_percent.TabIndex = 131
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        Me.Timer4.Interval = 2
        '
        'group_Deadband
        '
        Me.group_Deadband.BackColor = System.Drawing.SystemColors.ControlLight
        Me.group_Deadband.Controls.Add(Me.btn_set_deadband)
        Me.group_Deadband.Controls.Add(Me.Label13)
        Me.group_Deadband.Controls.Add(Me.lbl_deadband_value)
        Me.group_Deadband.Controls.Add(Me.Label12)
        Me.group_Deadband.Controls.Add(Me.hs_deadband)
        Me.group_Deadband.Enabled = False
        Me.group_Deadband.Location = New System.Drawing.Point(336, 438)
        Me.group_Deadband.Name = "group_Deadband"
        Me.group_Deadband.Size = New System.Drawing.Size(338, 40)
        Me.group_Deadband.TabIndex = 132
        Me.group_Deadband.TabStop = False
        Me.group_Deadband.Text = "Dead Band Width(Resolution)"
        Me.group_Deadband.UseCompatibleTextRendering = True
        '
        'btn_set_deadband
        '
        Me.btn_set_deadband.AutoSize = True
        Me.btn_set_deadband.Location = New System.Drawing.Point(284, 10)
        Me.btn_set_deadband.Name = "btn_set_deadband"
        Me.btn_set_deadband.Size = New System.Drawing.Size(44, 22)
        Me.btn_set_deadband.TabIndex = 123
        Me.btn_set_deadband.Text = "SET"
        Me.btn_set_deadband.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(222, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 12)
        Me.Label13.TabIndex = 141
        Me.Label13.Text = "16"
        '
        'lbl_deadband_value
        '
        Me.lbl_deadband_value.AutoSize = True
        Me.lbl_deadband_value.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbl_deadband_value.ForeColor = System.Drawing.Color.Red
        Me.lbl_deadband_value.Location = New System.Drawing.Point(254, 11)
        Me.lbl_deadband_value.Name = "lbl_deadband_value"
        Me.lbl_deadband_value.Size = New System.Drawing.Size(29, 19)
        Me.lbl_deadband_value.TabIndex = 140
        Me.lbl_deadband_value.Text = "16"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(11, 12)
        Me.Label12.TabIndex = 74
        Me.Label12.Text = "1"
        '
        'hs_deadband
        '
        Me.hs_deadband.AllowDrop = True
        Me.hs_deadband.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hs_deadband.LargeChange = 1
        Me.hs_deadband.Location = New System.Drawing.Point(31, 17)
        Me.hs_deadband.Maximum = 16
        Me.hs_deadband.Minimum = 1
        Me.hs_deadband.Name = "hs_deadband"
        Me.hs_deadband.Size = New System.Drawing.Size(185, 14)
        Me.hs_deadband.TabIndex = 74
        Me.hs_deadband.TabStop = True
        Me.hs_deadband.Value = 16
        '
        'group_OLP
        '
        Me.group_OLP.BackColor = System.Drawing.SystemColors.ControlLight
        Me.group_OLP.Controls.Add(Me.rb_OLP_off)
        Me.group_OLP.Controls.Add(Me.rb_OLP_10)
        Me.group_OLP.Controls.Add(Me.rb_OLP_50)
        Me.group_OLP.Controls.Add(Me.rb_OLP_20)
        Me.group_OLP.Controls.Add(Me.rb_OLP_40)
        Me.group_OLP.Controls.Add(Me.rb_OLP_30)
        Me.group_OLP.Enabled = False
        Me.group_OLP.Location = New System.Drawing.Point(337, 484)
        Me.group_OLP.Name = "group_OLP"
        Me.group_OLP.Size = New System.Drawing.Size(338, 46)
        Me.group_OLP.TabIndex = 133
        Me.group_OLP.TabStop = False
        Me.group_OLP.Text = "Overload Protection"
        Me.group_OLP.UseCompatibleTextRendering = True
        '
        'rb_OLP_off
        '
        Me.rb_OLP_off.AutoSize = True
        Me.rb_OLP_off.Location = New System.Drawing.Point(14, 19)
        Me.rb_OLP_off.Name = "rb_OLP_off"
        Me.rb_OLP_off.Size = New System.Drawing.Size(38, 16)
        Me.rb_OLP_off.TabIndex = 76
        Me.rb_OLP_off.Text = "Off"
        Me.rb_OLP_off.UseVisualStyleBackColor = True
        '
        'rb_OLP_10
        '
        Me.rb_OLP_10.AutoSize = True
        Me.rb_OLP_10.Location = New System.Drawing.Point(62, 19)
        Me.rb_OLP_10.Name = "rb_OLP_10"
        Me.rb_OLP_10.Size = New System.Drawing.Size(45, 16)
        Me.rb_OLP_10.TabIndex = 71
        Me.rb_OLP_10.Text = "10%"
        Me.rb_OLP_10.UseVisualStyleBackColor = True
        '
        'rb_OLP_50
        '
        Me.rb_OLP_50.AutoSize = True
        Me.rb_OLP_50.Location = New System.Drawing.Point(282, 19)
        Me.rb_OLP_50.Name = "rb_OLP_50"
        Me.rb_OLP_50.Size = New System.Drawing.Size(45, 16)
        Me.rb_OLP_50.TabIndex = 75
        Me.rb_OLP_50.Text = "50%"
        Me.rb_OLP_50.UseVisualStyleBackColor = True
        '
        'rb_OLP_20
        '
        Me.rb_OLP_20.AutoSize = True
        Me.rb_OLP_20.Location = New System.Drawing.Point(117, 19)
        Me.rb_OLP_20.Name = "rb_OLP_20"
        Me.rb_OLP_20.Size = New System.Drawing.Size(45, 16)
        Me.rb_OLP_20.TabIndex = 72
        Me.rb_OLP_20.Text = "20%"
        Me.rb_OLP_20.UseVisualStyleBackColor = True
        '
        'rb_OLP_40
        '
        Me.rb_OLP_40.AutoSize = True
        Me.rb_OLP_40.Location = New System.Drawing.Point(227, 19)
        Me.rb_OLP_40.Name = "rb_OLP_40"
        Me.rb_OLP_40.Size = New System.Drawing.Size(45, 16)
        Me.rb_OLP_40.TabIndex = 74
        Me.rb_OLP_40.Text = "40%"
        Me.rb_OLP_40.UseVisualStyleBackColor = True
        '
        'rb_OLP_30
        '
        Me.rb_OLP_30.AutoSize = True
        Me.rb_OLP_30.Location = New System.Drawing.Point(172, 19)
        Me.rb_OLP_30.Name = "rb_OLP_30"
        Me.rb_OLP_30.Size = New System.Drawing.Size(45, 16)
        Me.rb_OLP_30.TabIndex = 73
        Me.rb_OLP_30.Text = "30%"
        Me.rb_OLP_30.UseVisualStyleBackColor = True
        '
        'group_Program
        '
        Me.group_Program.BackColor = System.Drawing.SystemColors.ControlLight
        Me.group_Program.Controls.Add(Me.GroupBox14)
        Me.group_Program.Controls.Add(Me.GroupBox13)
        Me.group_Program.Controls.Add(Me.GroupBox12)
        Me.group_Program.Enabled = False
        Me.group_Program.Location = New System.Drawing.Point(337, 133)
        Me.group_Program.Name = "group_Program"
        Me.group_Program.Size = New System.Drawing.Size(337, 81)
        Me.group_Program.TabIndex = 134
        Me.group_Program.TabStop = False
        Me.group_Program.Text = "Program"
        Me.group_Program.UseCompatibleTextRendering = True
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
        'group_Speed
        '
        Me.group_Speed.BackColor = System.Drawing.SystemColors.ControlLight
        Me.group_Speed.Controls.Add(Me.rb_speed_60)
        Me.group_Speed.Controls.Add(Me.rb_speed_70)
        Me.group_Speed.Controls.Add(Me.rb_speed_80)
        Me.group_Speed.Controls.Add(Me.rb_speed_90)
        Me.group_Speed.Controls.Add(Me.rb_speed_100)
        Me.group_Speed.Controls.Add(Me.rb_speed_10)
        Me.group_Speed.Controls.Add(Me.rb_speed_20)
        Me.group_Speed.Controls.Add(Me.rb_speed_30)
        Me.group_Speed.Controls.Add(Me.rb_speed_40)
        Me.group_Speed.Controls.Add(Me.rb_speed_50)
        Me.group_Speed.Enabled = False
        Me.group_Speed.Location = New System.Drawing.Point(336, 220)
        Me.group_Speed.Name = "group_Speed"
        Me.group_Speed.Size = New System.Drawing.Size(338, 70)
        Me.group_Speed.TabIndex = 135
        Me.group_Speed.TabStop = False
        Me.group_Speed.Text = "Speed"
        Me.group_Speed.UseCompatibleTextRendering = True
        '
        'rb_speed_60
        '
        Me.rb_speed_60.AutoSize = True
        Me.rb_speed_60.Location = New System.Drawing.Point(12, 45)
        Me.rb_speed_60.Name = "rb_speed_60"
        Me.rb_speed_60.Size = New System.Drawing.Size(45, 16)
        Me.rb_speed_60.TabIndex = 76
        Me.rb_speed_60.TabStop = True
        Me.rb_speed_60.Text = "60%"
        Me.rb_speed_60.UseVisualStyleBackColor = True
        '
        'rb_speed_70
        '
        Me.rb_speed_70.AutoSize = True
        Me.rb_speed_70.Location = New System.Drawing.Point(71, 45)
        Me.rb_speed_70.Name = "rb_speed_70"
        Me.rb_speed_70.Size = New System.Drawing.Size(45, 16)
        Me.rb_speed_70.TabIndex = 80
        Me.rb_speed_70.TabStop = True
        Me.rb_speed_70.Text = "70%"
        Me.rb_speed_70.UseVisualStyleBackColor = True
        '
        'rb_speed_80
        '
        Me.rb_speed_80.AutoSize = True
        Me.rb_speed_80.Location = New System.Drawing.Point(134, 45)
        Me.rb_speed_80.Name = "rb_speed_80"
        Me.rb_speed_80.Size = New System.Drawing.Size(45, 16)
        Me.rb_speed_80.TabIndex = 77
        Me.rb_speed_80.TabStop = True
        Me.rb_speed_80.Text = "80%"
        Me.rb_speed_80.UseVisualStyleBackColor = True
        '
        'rb_speed_90
        '
        Me.rb_speed_90.AutoSize = True
        Me.rb_speed_90.Location = New System.Drawing.Point(195, 45)
        Me.rb_speed_90.Name = "rb_speed_90"
        Me.rb_speed_90.Size = New System.Drawing.Size(45, 16)
        Me.rb_speed_90.TabIndex = 79
        Me.rb_speed_90.TabStop = True
        Me.rb_speed_90.Text = "90%"
        Me.rb_speed_90.UseVisualStyleBackColor = True
        '
        'rb_speed_100
        '
        Me.rb_speed_100.AutoSize = True
        Me.rb_speed_100.Location = New System.Drawing.Point(256, 45)
        Me.rb_speed_100.Name = "rb_speed_100"
        Me.rb_speed_100.Size = New System.Drawing.Size(51, 16)
        Me.rb_speed_100.TabIndex = 78
        Me.rb_speed_100.TabStop = True
        Me.rb_speed_100.Text = "100%"
        Me.rb_speed_100.UseVisualStyleBackColor = True
        '
        'rb_speed_10
        '
        Me.rb_speed_10.AutoSize = True
        Me.rb_speed_10.Location = New System.Drawing.Point(12, 22)
        Me.rb_speed_10.Name = "rb_speed_10"
        Me.rb_speed_10.Size = New System.Drawing.Size(45, 16)
        Me.rb_speed_10.TabIndex = 71
        Me.rb_speed_10.TabStop = True
        Me.rb_speed_10.Text = "10%"
        Me.rb_speed_10.UseVisualStyleBackColor = True
        '
        'rb_speed_20
        '
        Me.rb_speed_20.AutoSize = True
        Me.rb_speed_20.Location = New System.Drawing.Point(71, 22)
        Me.rb_speed_20.Name = "rb_speed_20"
        Me.rb_speed_20.Size = New System.Drawing.Size(45, 16)
        Me.rb_speed_20.TabIndex = 75
        Me.rb_speed_20.TabStop = True
        Me.rb_speed_20.Text = "20%"
        Me.rb_speed_20.UseVisualStyleBackColor = True
        '
        'rb_speed_30
        '
        Me.rb_speed_30.AutoSize = True
        Me.rb_speed_30.Location = New System.Drawing.Point(134, 22)
        Me.rb_speed_30.Name = "rb_speed_30"
        Me.rb_speed_30.Size = New System.Drawing.Size(45, 16)
        Me.rb_speed_30.TabIndex = 72
        Me.rb_speed_30.TabStop = True
        Me.rb_speed_30.Text = "30%"
        Me.rb_speed_30.UseVisualStyleBackColor = True
        '
        'rb_speed_40
        '
        Me.rb_speed_40.AutoSize = True
        Me.rb_speed_40.Location = New System.Drawing.Point(195, 22)
        Me.rb_speed_40.Name = "rb_speed_40"
        Me.rb_speed_40.Size = New System.Drawing.Size(45, 16)
        Me.rb_speed_40.TabIndex = 74
        Me.rb_speed_40.TabStop = True
        Me.rb_speed_40.Text = "40%"
        Me.rb_speed_40.UseVisualStyleBackColor = True
        '
        'rb_speed_50
        '
        Me.rb_speed_50.AutoSize = True
        Me.rb_speed_50.Location = New System.Drawing.Point(256, 22)
        Me.rb_speed_50.Name = "rb_speed_50"
        Me.rb_speed_50.Size = New System.Drawing.Size(45, 16)
        Me.rb_speed_50.TabIndex = 73
        Me.rb_speed_50.TabStop = True
        Me.rb_speed_50.Text = "50%"
        Me.rb_speed_50.UseVisualStyleBackColor = True
        '
        'group_EPA
        '
        Me.group_EPA.BackColor = System.Drawing.SystemColors.ControlLight
        Me.group_EPA.Controls.Add(Me.lbl_EPA_Center)
        Me.group_EPA.Controls.Add(Me.btn_EPA_FS_Position)
        Me.group_EPA.Controls.Add(Me.btn_EPA_Cancel)
        Me.group_EPA.Controls.Add(Me.btn_EPA_OK)
        Me.group_EPA.Controls.Add(Me.lbl_EPA_Value)
        Me.group_EPA.Controls.Add(Me.lbl_EPA_Left)
        Me.group_EPA.Controls.Add(Me.lbl_EPA_Right)
        Me.group_EPA.Controls.Add(Me.btn_EPA_left_or_right)
        Me.group_EPA.Controls.Add(Me.btn_epa_reset)
        Me.group_EPA.Controls.Add(Me.btn_EPA_Center)
        Me.group_EPA.Controls.Add(Me.chk_EPA_Setting)
        Me.group_EPA.Controls.Add(Me.HScrollBar_EPA)
        Me.group_EPA.Enabled = False
        Me.group_EPA.Location = New System.Drawing.Point(336, 293)
        Me.group_EPA.Name = "group_EPA"
        Me.group_EPA.Size = New System.Drawing.Size(338, 131)
        Me.group_EPA.TabIndex = 136
        Me.group_EPA.TabStop = False
        Me.group_EPA.Text = "EPA"
        Me.group_EPA.UseCompatibleTextRendering = True
        '
        'lbl_EPA_Center
        '
        Me.lbl_EPA_Center.AutoSize = True
        Me.lbl_EPA_Center.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbl_EPA_Center.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_EPA_Center.Location = New System.Drawing.Point(156, 82)
        Me.lbl_EPA_Center.Name = "lbl_EPA_Center"
        Me.lbl_EPA_Center.Size = New System.Drawing.Size(16, 13)
        Me.lbl_EPA_Center.TabIndex = 118
        Me.lbl_EPA_Center.Text = "C"
        Me.lbl_EPA_Center.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_EPA_Center.Visible = False
        '
        'btn_EPA_FS_Position
        '
        Me.btn_EPA_FS_Position.AutoSize = True
        Me.btn_EPA_FS_Position.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_EPA_FS_Position.Enabled = False
        Me.btn_EPA_FS_Position.Location = New System.Drawing.Point(224, 55)
        Me.btn_EPA_FS_Position.Name = "btn_EPA_FS_Position"
        Me.btn_EPA_FS_Position.Size = New System.Drawing.Size(82, 22)
        Me.btn_EPA_FS_Position.TabIndex = 117
        Me.btn_EPA_FS_Position.Text = "FS_position"
        Me.btn_EPA_FS_Position.UseVisualStyleBackColor = False
        '
        'btn_EPA_Cancel
        '
        Me.btn_EPA_Cancel.Enabled = False
        Me.btn_EPA_Cancel.Location = New System.Drawing.Point(251, 102)
        Me.btn_EPA_Cancel.Name = "btn_EPA_Cancel"
        Me.btn_EPA_Cancel.Size = New System.Drawing.Size(68, 22)
        Me.btn_EPA_Cancel.TabIndex = 116
        Me.btn_EPA_Cancel.Text = "CANCEL"
        Me.btn_EPA_Cancel.UseVisualStyleBackColor = True
        '
        'btn_EPA_OK
        '
        Me.btn_EPA_OK.Enabled = False
        Me.btn_EPA_OK.Location = New System.Drawing.Point(177, 102)
        Me.btn_EPA_OK.Name = "btn_EPA_OK"
        Me.btn_EPA_OK.Size = New System.Drawing.Size(68, 22)
        Me.btn_EPA_OK.TabIndex = 115
        Me.btn_EPA_OK.Text = "OK"
        Me.btn_EPA_OK.UseVisualStyleBackColor = True
        '
        'lbl_EPA_Value
        '
        Me.lbl_EPA_Value.AutoSize = True
        Me.lbl_EPA_Value.Font = New System.Drawing.Font("굴림", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbl_EPA_Value.ForeColor = System.Drawing.Color.Red
        Me.lbl_EPA_Value.Location = New System.Drawing.Point(95, 102)
        Me.lbl_EPA_Value.Name = "lbl_EPA_Value"
        Me.lbl_EPA_Value.Size = New System.Drawing.Size(57, 20)
        Me.lbl_EPA_Value.TabIndex = 110
        Me.lbl_EPA_Value.Text = "3000"
        '
        'lbl_EPA_Left
        '
        Me.lbl_EPA_Left.AutoSize = True
        Me.lbl_EPA_Left.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbl_EPA_Left.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_EPA_Left.Location = New System.Drawing.Point(34, 84)
        Me.lbl_EPA_Left.Name = "lbl_EPA_Left"
        Me.lbl_EPA_Left.Size = New System.Drawing.Size(14, 13)
        Me.lbl_EPA_Left.TabIndex = 114
        Me.lbl_EPA_Left.Text = "L"
        Me.lbl_EPA_Left.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_EPA_Left.Visible = False
        '
        'lbl_EPA_Right
        '
        Me.lbl_EPA_Right.AutoSize = True
        Me.lbl_EPA_Right.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbl_EPA_Right.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_EPA_Right.Location = New System.Drawing.Point(278, 84)
        Me.lbl_EPA_Right.Name = "lbl_EPA_Right"
        Me.lbl_EPA_Right.Size = New System.Drawing.Size(16, 13)
        Me.lbl_EPA_Right.TabIndex = 113
        Me.lbl_EPA_Right.Text = "R"
        Me.lbl_EPA_Right.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_EPA_Right.Visible = False
        '
        'btn_EPA_left_or_right
        '
        Me.btn_EPA_left_or_right.AutoSize = True
        Me.btn_EPA_left_or_right.Enabled = False
        Me.btn_EPA_left_or_right.Location = New System.Drawing.Point(113, 55)
        Me.btn_EPA_left_or_right.Name = "btn_EPA_left_or_right"
        Me.btn_EPA_left_or_right.Size = New System.Drawing.Size(103, 22)
        Me.btn_EPA_left_or_right.TabIndex = 111
        Me.btn_EPA_left_or_right.Text = "LEFT or RIGHT"
        Me.btn_EPA_left_or_right.UseVisualStyleBackColor = True
        '
        'btn_epa_reset
        '
        Me.btn_epa_reset.AutoSize = True
        Me.btn_epa_reset.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_epa_reset.Enabled = False
        Me.btn_epa_reset.Location = New System.Drawing.Point(207, 3)
        Me.btn_epa_reset.Name = "btn_epa_reset"
        Me.btn_epa_reset.Size = New System.Drawing.Size(83, 22)
        Me.btn_epa_reset.TabIndex = 110
        Me.btn_epa_reset.Text = "EPA_Reset"
        Me.btn_epa_reset.UseVisualStyleBackColor = False
        '
        'btn_EPA_Center
        '
        Me.btn_EPA_Center.AutoSize = True
        Me.btn_EPA_Center.Enabled = False
        Me.btn_EPA_Center.Location = New System.Drawing.Point(38, 55)
        Me.btn_EPA_Center.Name = "btn_EPA_Center"
        Me.btn_EPA_Center.Size = New System.Drawing.Size(65, 22)
        Me.btn_EPA_Center.TabIndex = 108
        Me.btn_EPA_Center.Text = "CENTER"
        Me.btn_EPA_Center.UseVisualStyleBackColor = True
        '
        'chk_EPA_Setting
        '
        Me.chk_EPA_Setting.AutoSize = True
        Me.chk_EPA_Setting.Location = New System.Drawing.Point(18, 106)
        Me.chk_EPA_Setting.Name = "chk_EPA_Setting"
        Me.chk_EPA_Setting.Size = New System.Drawing.Size(62, 16)
        Me.chk_EPA_Setting.TabIndex = 107
        Me.chk_EPA_Setting.Text = "Setting"
        Me.chk_EPA_Setting.UseVisualStyleBackColor = True
        '
        'HScrollBar_EPA
        '
        Me.HScrollBar_EPA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HScrollBar_EPA.Enabled = False
        Me.HScrollBar_EPA.LargeChange = 50
        Me.HScrollBar_EPA.Location = New System.Drawing.Point(38, 28)
        Me.HScrollBar_EPA.Maximum = 8010
        Me.HScrollBar_EPA.Minimum = 3990
        Me.HScrollBar_EPA.Name = "HScrollBar_EPA"
        Me.HScrollBar_EPA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScrollBar_EPA.Size = New System.Drawing.Size(255, 20)
        Me.HScrollBar_EPA.TabIndex = 89
        Me.HScrollBar_EPA.TabStop = True
        Me.HScrollBar_EPA.Value = 6000
        '
        'lbl_temp_value_on_param_grouop
        '
        Me.lbl_temp_value_on_param_grouop.AutoSize = True
        Me.lbl_temp_value_on_param_grouop.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lbl_temp_value_on_param_grouop.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl_temp_value_on_param_grouop.Location = New System.Drawing.Point(551, 288)
        Me.lbl_temp_value_on_param_grouop.Name = "lbl_temp_value_on_param_grouop"
        Me.lbl_temp_value_on_param_grouop.Size = New System.Drawing.Size(35, 13)
        Me.lbl_temp_value_on_param_grouop.TabIndex = 110
        Me.lbl_temp_value_on_param_grouop.Text = "3000"
        Me.lbl_temp_value_on_param_grouop.UseWaitCursor = True
        Me.lbl_temp_value_on_param_grouop.Visible = False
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
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox17)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.group_Param)
        Me.TabPage1.Controls.Add(Me.Manual)
        Me.TabPage1.Controls.Add(Me.group_Product_Info)
        Me.TabPage1.Controls.Add(Me.lbl_temp_value_on_param_grouop)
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
        Me.Label10.Text = "CAUTION: If your servo operates properly during the testing procedure DO NOT chec" &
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
        Me.Label9.Text = "Warning : If you clear the check box, affects the servo operation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do not change if there is no " &
    "problem in the operation angle of the servo."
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
        'group_OpenSave
        '
        Me.group_OpenSave.Controls.Add(Me.btn_OPEN)
        Me.group_OpenSave.Controls.Add(Me.btn_SAVE)
        Me.group_OpenSave.Controls.Add(Me.btn_program_reset)
        Me.group_OpenSave.Controls.Add(Me.btn_Refresh)
        Me.group_OpenSave.Enabled = False
        Me.group_OpenSave.Location = New System.Drawing.Point(337, 30)
        Me.group_OpenSave.Name = "group_OpenSave"
        Me.group_OpenSave.Size = New System.Drawing.Size(337, 88)
        Me.group_OpenSave.TabIndex = 121
        Me.group_OpenSave.TabStop = False
        Me.group_OpenSave.Text = "File Open / Save"
        '
        'btn_OPEN
        '
        Me.btn_OPEN.AutoSize = True
        Me.btn_OPEN.Location = New System.Drawing.Point(188, 18)
        Me.btn_OPEN.Name = "btn_OPEN"
        Me.btn_OPEN.Size = New System.Drawing.Size(99, 28)
        Me.btn_OPEN.TabIndex = 109
        Me.btn_OPEN.Text = "OPEN"
        Me.btn_OPEN.UseVisualStyleBackColor = True
        '
        'btn_SAVE
        '
        Me.btn_SAVE.AutoSize = True
        Me.btn_SAVE.Location = New System.Drawing.Point(58, 18)
        Me.btn_SAVE.Name = "btn_SAVE"
        Me.btn_SAVE.Size = New System.Drawing.Size(99, 28)
        Me.btn_SAVE.TabIndex = 108
        Me.btn_SAVE.Text = "SAVE"
        Me.btn_SAVE.UseVisualStyleBackColor = True
        '
        'btn_program_reset
        '
        Me.btn_program_reset.AutoSize = True
        Me.btn_program_reset.Location = New System.Drawing.Point(188, 51)
        Me.btn_program_reset.Name = "btn_program_reset"
        Me.btn_program_reset.Size = New System.Drawing.Size(99, 28)
        Me.btn_program_reset.TabIndex = 111
        Me.btn_program_reset.Text = "Program Reset"
        Me.btn_program_reset.UseVisualStyleBackColor = True
        '
        'btn_Refresh
        '
        Me.btn_Refresh.AutoSize = True
        Me.btn_Refresh.Location = New System.Drawing.Point(58, 52)
        Me.btn_Refresh.Name = "btn_Refresh"
        Me.btn_Refresh.Size = New System.Drawing.Size(99, 26)
        Me.btn_Refresh.TabIndex = 117
        Me.btn_Refresh.Text = "Refresh"
        Me.btn_Refresh.UseVisualStyleBackColor = True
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
        'Timer_WriteParams
        '
        Me.Timer_WriteParams.Interval = 10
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
        'frmWin5xxx7xxx
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1674, 704)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.group_OpenSave)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.group_EPA)
        Me.Controls.Add(Me.group_Speed)
        Me.Controls.Add(Me.group_Program)
        Me.Controls.Add(Me.group_OLP)
        Me.Controls.Add(Me.group_Deadband)
        Me.Controls.Add(Me.prog_percent)
        Me.Controls.Add(Me.group_FailSafe)
        Me.Controls.Add(Me.group_Auto)
        Me.Controls.Add(Me.group_Manual)
        Me.Controls.Add(Me.group_Connection)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmWin5xxx7xxx"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Valdania HS-5/7 User interface"
        Me.group_Connection.ResumeLayout(False)
        Me.group_Param.ResumeLayout(False)
        Me.group_Param.PerformLayout()
        Me.group_Product_Info.ResumeLayout(False)
        Me.group_Product_Info.PerformLayout()
        Me.group_Manual.ResumeLayout(False)
        Me.group_Manual.PerformLayout()
        CType(Me.trackbar_manual_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackbar_manual_left, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_Auto.ResumeLayout(False)
        Me.group_Auto.PerformLayout()
        Me.group_FailSafe.ResumeLayout(False)
        Me.group_FailSafe.PerformLayout()
        Me.group_Deadband.ResumeLayout(False)
        Me.group_Deadband.PerformLayout()
        Me.group_OLP.ResumeLayout(False)
        Me.group_OLP.PerformLayout()
        Me.group_Program.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.group_Speed.ResumeLayout(False)
        Me.group_Speed.PerformLayout()
        Me.group_EPA.ResumeLayout(False)
        Me.group_EPA.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.group_OpenSave.ResumeLayout(False)
        Me.group_OpenSave.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
