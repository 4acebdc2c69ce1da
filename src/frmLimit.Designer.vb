<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLimit
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents num_voltage_min As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents num_voltage_max As System.Windows.Forms.NumericUpDown
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.num_voltage_min = New System.Windows.Forms.NumericUpDown
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.num_voltage_max = New System.Windows.Forms.NumericUpDown
		Me.btn_ok = New System.Windows.Forms.Button
		Me.btn_cancel = New System.Windows.Forms.Button
		Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.num_ohp_in_temper = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.num_ohp_out_temper = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.num_ohp_out_time = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.num_ohp_in_time = New System.Windows.Forms.NumericUpDown
        Me.panel_dsPIC_DB961_OHP = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.num_dsPIC_DB961_Temper = New System.Windows.Forms.NumericUpDown
        Me.chk_dsPIC_DB961_Read_Temper = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.label_ohp_output_rate_percent = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.num_ohp_output_rate = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.timer_read_dsPIC_DB961_Temper = New System.Windows.Forms.Timer(Me.components)
        CType(Me.num_voltage_min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_voltage_max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ohp_in_temper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ohp_out_temper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ohp_out_time, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ohp_in_time, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel_dsPIC_DB961_OHP.SuspendLayout()
        CType(Me.num_dsPIC_DB961_Temper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ohp_output_rate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'num_voltage_min
        '
        Me.num_voltage_min.DecimalPlaces = 2
        Me.num_voltage_min.Location = New System.Drawing.Point(52, 83)
        Me.num_voltage_min.Maximum = New Decimal(New Integer() {65535, 0, 0, 131072})
        Me.num_voltage_min.Name = "num_voltage_min"
        Me.num_voltage_min.Size = New System.Drawing.Size(84, 21)
        Me.num_voltage_min.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(50, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Voltage Min (V)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(50, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Voltage Max (V)"
        '
        'num_voltage_max
        '
        Me.num_voltage_max.DecimalPlaces = 2
        Me.num_voltage_max.Location = New System.Drawing.Point(52, 37)
        Me.num_voltage_max.Maximum = New Decimal(New Integer() {65535, 0, 0, 131072})
        Me.num_voltage_max.Name = "num_voltage_max"
        Me.num_voltage_max.Size = New System.Drawing.Size(84, 21)
        Me.num_voltage_max.TabIndex = 2
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(104, 143)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(86, 33)
        Me.btn_ok.TabIndex = 4
        Me.btn_ok.Text = "Ok"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'btn_cancel
        '
        Me.btn_cancel.Location = New System.Drawing.Point(12, 143)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(86, 33)
        Me.btn_cancel.TabIndex = 5
        Me.btn_cancel.Text = "Cancel"
        Me.btn_cancel.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(50, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "0 is disabled"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 12)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "OHP In temper."
        '
        'num_ohp_in_temper
        '
        Me.num_ohp_in_temper.Location = New System.Drawing.Point(14, 29)
        Me.num_ohp_in_temper.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.num_ohp_in_temper.Name = "num_ohp_in_temper"
        Me.num_ohp_in_temper.Size = New System.Drawing.Size(84, 21)
        Me.num_ohp_in_temper.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 12)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "OHP Out temper."
        '
        'num_ohp_out_temper
        '
        Me.num_ohp_out_temper.Location = New System.Drawing.Point(14, 68)
        Me.num_ohp_out_temper.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.num_ohp_out_temper.Name = "num_ohp_out_temper"
        Me.num_ohp_out_temper.Size = New System.Drawing.Size(84, 21)
        Me.num_ohp_out_temper.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 12)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "OHP Out time"
        '
        'num_ohp_out_time
        '
        Me.num_ohp_out_time.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_ohp_out_time.Location = New System.Drawing.Point(14, 146)
        Me.num_ohp_out_time.Maximum = New Decimal(New Integer() {655350, 0, 0, 0})
        Me.num_ohp_out_time.Name = "num_ohp_out_time"
        Me.num_ohp_out_time.Size = New System.Drawing.Size(84, 21)
        Me.num_ohp_out_time.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 12)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "OHP In time"
        '
        'num_ohp_in_time
        '
        Me.num_ohp_in_time.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_ohp_in_time.Location = New System.Drawing.Point(14, 107)
        Me.num_ohp_in_time.Maximum = New Decimal(New Integer() {655350, 0, 0, 0})
        Me.num_ohp_in_time.Name = "num_ohp_in_time"
        Me.num_ohp_in_time.Size = New System.Drawing.Size(84, 21)
        Me.num_ohp_in_time.TabIndex = 12
        '
        'panel_dsPIC_DB961_OHP
        '
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.Label15)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.Label8)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.num_dsPIC_DB961_Temper)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.chk_dsPIC_DB961_Read_Temper)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.Label14)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.label_ohp_output_rate_percent)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.Label12)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.num_ohp_output_rate)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.Label13)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.Label11)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.Label9)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.Label10)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.num_ohp_in_temper)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.Label3)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.num_ohp_out_temper)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.Label5)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.num_ohp_in_time)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.Label7)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.num_ohp_out_time)
        Me.panel_dsPIC_DB961_OHP.Controls.Add(Me.Label6)
        Me.panel_dsPIC_DB961_OHP.Location = New System.Drawing.Point(196, 12)
        Me.panel_dsPIC_DB961_OHP.Name = "panel_dsPIC_DB961_OHP"
        Me.panel_dsPIC_DB961_OHP.Size = New System.Drawing.Size(255, 179)
        Me.panel_dsPIC_DB961_OHP.TabIndex = 24
        Me.panel_dsPIC_DB961_OHP.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(231, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(18, 12)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "'C"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(104, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 12)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "'C"
        '
        'num_dsPIC_DB961_Temper
        '
        Me.num_dsPIC_DB961_Temper.Location = New System.Drawing.Point(141, 51)
        Me.num_dsPIC_DB961_Temper.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.num_dsPIC_DB961_Temper.Name = "num_dsPIC_DB961_Temper"
        Me.num_dsPIC_DB961_Temper.Size = New System.Drawing.Size(84, 21)
        Me.num_dsPIC_DB961_Temper.TabIndex = 33
        '
        'chk_dsPIC_DB961_Read_Temper
        '
        Me.chk_dsPIC_DB961_Read_Temper.AutoSize = True
        Me.chk_dsPIC_DB961_Read_Temper.Location = New System.Drawing.Point(141, 34)
        Me.chk_dsPIC_DB961_Read_Temper.Name = "chk_dsPIC_DB961_Read_Temper"
        Me.chk_dsPIC_DB961_Read_Temper.Size = New System.Drawing.Size(105, 16)
        Me.chk_dsPIC_DB961_Read_Temper.TabIndex = 25
        Me.chk_dsPIC_DB961_Read_Temper.Text = "Read Temper."
        Me.chk_dsPIC_DB961_Read_Temper.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(109, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(137, 12)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "128 is function disabled"
        '
        'label_ohp_output_rate_percent
        '
        Me.label_ohp_output_rate_percent.AutoSize = True
        Me.label_ohp_output_rate_percent.Location = New System.Drawing.Point(156, 131)
        Me.label_ohp_output_rate_percent.Name = "label_ohp_output_rate_percent"
        Me.label_ohp_output_rate_percent.Size = New System.Drawing.Size(35, 12)
        Me.label_ohp_output_rate_percent.TabIndex = 31
        Me.label_ohp_output_rate_percent.Text = "to 0%"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(149, 151)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 12)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "4095 = 100% duty"
        '
        'num_ohp_output_rate
        '
        Me.num_ohp_output_rate.Location = New System.Drawing.Point(147, 107)
        Me.num_ohp_output_rate.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        Me.num_ohp_output_rate.Name = "num_ohp_output_rate"
        Me.num_ohp_output_rate.Size = New System.Drawing.Size(84, 21)
        Me.num_ohp_output_rate.TabIndex = 28
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(145, 92)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 12)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "OHP Rate"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(104, 148)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 12)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "msec"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(104, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 12)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "'C"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(104, 109)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 12)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "msec"
        '
        'timer_read_dsPIC_DB961_Temper
        '
        Me.timer_read_dsPIC_DB961_Temper.Interval = 1000
        '
        'frmLimit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(465, 206)
        Me.Controls.Add(Me.panel_dsPIC_DB961_OHP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btn_cancel)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.num_voltage_max)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.num_voltage_min)
        Me.Name = "frmLimit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Limit"
        CType(Me.num_voltage_min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_voltage_max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ohp_in_temper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ohp_out_temper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ohp_out_time, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ohp_in_time, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel_dsPIC_DB961_OHP.ResumeLayout(False)
        Me.panel_dsPIC_DB961_OHP.PerformLayout()
        CType(Me.num_dsPIC_DB961_Temper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ohp_output_rate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
#End Region
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_cancel As System.Windows.Forms.Button
	Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents num_ohp_in_temper As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents num_ohp_out_temper As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents num_ohp_out_time As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents num_ohp_in_time As System.Windows.Forms.NumericUpDown
    Friend WithEvents panel_dsPIC_DB961_OHP As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents num_ohp_output_rate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents label_ohp_output_rate_percent As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents num_dsPIC_DB961_Temper As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk_dsPIC_DB961_Read_Temper As System.Windows.Forms.CheckBox
    Friend WithEvents timer_read_dsPIC_DB961_Temper As System.Windows.Forms.Timer
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
