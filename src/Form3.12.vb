' Event handlers for one part of a device-settings form. Each value write to the device follows
' one pattern: set the shared address, high and low fields, call Write_P, then repeat with address
' 112 (255, 255) and address 70 (1, 0), and pause for one second. The radio buttons record a
' choice index in dbb and pass it on to ddb. Other handlers scale gain fields, record a menu
' choice in a log file under sp2, and export a text report. The report comes from values gathered
' into the shared bufRP array and is saved through SaveFileDialog2.
Imports System.IO.Ports
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.IO
Imports System.Threading
Imports System.ComponentModel


Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckedChanged fires on both the button being checked and the one being unchecked. The
    ''' Checked test lets only the newly selected button set dbb. This button stores 4, and the
    ''' buttons below store 5 through 10. While iconoff is nonzero, dbb is recorded but ddb is not
    ''' called.
    ''' </summary>
    Private Sub RadioButton32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton32.CheckedChanged

        If RadioButton32.Checked Then
            dbb = 4
            If iconoff = 0 Then ddb()
        End If
    End Sub

    ''' <summary>
    ''' Selecting this button stores 5 in dbb; ddb runs only while iconoff is 0.
    ''' </summary>
    Private Sub RadioButton33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton33.CheckedChanged

        If RadioButton33.Checked Then
            dbb = 5
            If iconoff = 0 Then ddb()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern with index 6.
    ''' </summary>
    Private Sub RadioButton24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24.CheckedChanged
        If RadioButton24.Checked Then
            dbb = 6
            If iconoff = 0 Then ddb()
        End If

    End Sub

    ''' <summary>
    ''' Same pattern with index 7.
    ''' </summary>
    Private Sub RadioButton25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton25.CheckedChanged

        If RadioButton25.Checked Then
            dbb = 7
            If iconoff = 0 Then ddb()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern with index 8.
    ''' </summary>
    Private Sub RadioButton26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton26.CheckedChanged

        If RadioButton26.Checked Then
            dbb = 8
            If iconoff = 0 Then ddb()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern with index 9.
    ''' </summary>
    Private Sub RadioButton27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton27.CheckedChanged

        If RadioButton27.Checked Then
            dbb = 9
            If iconoff = 0 Then ddb()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern with index 10, the highest index this group stores.
    ''' </summary>
    Private Sub RadioButton28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton28.CheckedChanged

        If RadioButton28.Checked Then
            dbb = 10
            If iconoff = 0 Then ddb()
        End If
    End Sub

    ''' <summary>
    ''' Writes the HScrollBar3 position to address 100 and then runs the fixed follow-up writes.
    ''' When opf is 1, the listed group boxes are disabled for the whole sequence and re-enabled at
    ''' its end.
    ''' </summary>
    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click

        If opf = 1 Then
            GroupBox1.Enabled = False
            GroupBox2.Enabled = False
            GroupBox3.Enabled = False
            GroupBox4.Enabled = False
            GroupBox5.Enabled = False
            GroupBox6.Enabled = False
            GroupBox7.Enabled = False
            GroupBox8.Enabled = False
            GroupBox11.Enabled = False
            GroupBox10.Enabled = False
            GroupBox12.Enabled = False
            GroupBox13.Enabled = False
            ' The bar is reset only in this branch. The steps below set it to 50 and 100 whatever
            ' opf is.
            ProgressBar6.Value = 0
        End If

        ' The scroll value is split into two bytes: high gets the value Mod 256 and low gets the
        ' value \ 256. For example, 1000 gives high = 232 and low = 3, and 232 + 3 * 256 rebuilds
        ' 1000.
        address = 100
        high = HScrollBar3.Value Mod 256
        low = HScrollBar3.Value \ 256
        ' Write_P takes no arguments, so the address, high and low assignments must come before
        ' each call. Each new assignment overwrites the previous values.
        Write_P()
        ' The same address 112 write with 255, 255 follows every value write in this file.
        address = 112 ' 보드 패킷 사이즈 16 -> 3
        high = 255
        low = 255
        Write_P()
        ProgressBar6.Value = 50
        ' Address 70 with 1, 0 closes the sequence; CheckBox169 labels this step as saving the
        ' settings.
        address = 70
        high = 1
        low = 0
        Write_P()
        ProgressBar6.Value = 100
        ' The one-second sleep runs on the UI thread, so the form does not respond until it ends.
        System.Threading.Thread.Sleep(1000)

        ' The bar is set to 100 again before the groups are re-enabled. This uses the same opf
        ' test as the start, so the groups only come back on if they were turned off.
        If opf = 1 Then
            ProgressBar6.Value = 100
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            GroupBox3.Enabled = True
            GroupBox4.Enabled = True
            GroupBox5.Enabled = True
            GroupBox6.Enabled = True
            GroupBox7.Enabled = True
            GroupBox8.Enabled = True
            GroupBox11.Enabled = True
            GroupBox10.Enabled = True
            GroupBox12.Enabled = True
            GroupBox13.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Opens a web address through the shell. Any exception from the launch is caught and ignored,
    ''' so a failed launch leaves the click with no visible effect.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Try
            System.Diagnostics.Process.Start("http://www.servomaker.example")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Counts clicks in the shared ss field, but only while Servo_ID holds the number compared
    ''' here. The Text string is converted for the numeric comparison.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click


        If Servo_ID.Text = 625 Then
            ss = ss + 1

            ' TextBox82 is shown only when the count reaches exactly 3. ss is not reset here, so
            ' later clicks just keep counting past 3, and the box stays visible.
            If ss = 3 Then
                TextBox82.Visible = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' The box state is written inverted to address 76: checked sends 0 and unchecked sends 1.
    ''' TextBox19 mirrors the sent value. This runs on any change of Checked, including one set from
    ''' code.
    ''' </summary>
    Private Sub CheckBox169_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox169.CheckedChanged

        If CheckBox169.Checked = True Then
            address = 76
            high = 0
            low = 0
            TextBox19.Text = 0
        Else
            address = 76
            high = 1
            low = 0
            TextBox19.Text = 1
        End If
        ' A single Write_P call covers both branches, since each branch only sets address, high
        ' and low.
        Write_P()
        address = 112 ' 보드 패킷 사이즈 16 -> 3
        high = 255
        low = 255
        ' The same address 112 and address 70 follow-up as Button94 runs after the value write.
        Write_P()
        address = 70 ' 설정값 저장
        high = 1
        low = 0
        Write_P()
        ' This sleep also blocks the UI thread for one second after every toggle.
        System.Threading.Thread.Sleep(1000)
    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Scales the two gains by the percentage in TextBox108. TextBox107 becomes TextBox45 *
    ''' TextBox108 / 100 and TextBox106 becomes TextBox46 * TextBox108 / 100. For example, 50
    ''' percent of 30 gives 15. CInt rounds halves to even, so 50 percent of 25 (12.5) gives 12.
    ''' </summary>
    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        TextBox107.Text = CInt((TextBox108.Text / 100) * TextBox45.Text)
        TextBox106.Text = CInt((TextBox108.Text / 100) * TextBox46.Text)

        ' The export report lists TextBox106 as D-gain and TextBox107 as P-gain. The copies put
        ' the same results into TextBox102 (Vip D Gain Min) and TextBox90 (Vabration Deadband P
        ' Gain).
        TextBox102.Text = TextBox106.Text
        TextBox90.Text = TextBox107.Text
    End Sub

    ''' <summary>
    ''' The four menu items act as one exclusive choice, and each handler checks only its own item.
    ''' This one writes index 0, and the following handlers write 1, 2 and 3.
    ''' </summary>
    Private Sub StartWindowToolStripMenuItem_d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartWindowToolStripMenuItem_d.Click
        StartWindowToolStripMenuItem_d.Checked = True
        DToolStripMenuItem_d.Checked = False
        HSB9XXXToolStripMenuItem_d.Checked = False
        HS57ToolStripMenuItem_d.Checked = False
        ' Clearing and then appending leaves exactly a carriage return followed by the index
        ' digit. SaveFile writes it as plain text and replaces dpc11.log under sp2.
        RichTextBox3.Text = ""
        RichTextBox3.Text = RichTextBox3.Text + vbCr + "0"
        RichTextBox3.SaveFile(sp2 + "\dpc11.log", RichTextBoxStreamType.PlainText)
    End Sub

    ''' <summary>
    ''' Same pattern, storing index 1 in dpc11.log.
    ''' </summary>
    Private Sub DToolStripMenuItem_d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DToolStripMenuItem_d.Click
        StartWindowToolStripMenuItem_d.Checked = False
        DToolStripMenuItem_d.Checked = True
        HSB9XXXToolStripMenuItem_d.Checked = False
        HS57ToolStripMenuItem_d.Checked = False
        RichTextBox3.Text = ""
        RichTextBox3.Text = RichTextBox3.Text + vbCr + "1"
        RichTextBox3.SaveFile(sp2 + "\dpc11.log", RichTextBoxStreamType.PlainText)
    End Sub

    ''' <summary>
    ''' Same pattern, storing index 2 in dpc11.log.
    ''' </summary>
    Private Sub HSB9XXXToolStripMenuItem_d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HSB9XXXToolStripMenuItem_d.Click
        StartWindowToolStripMenuItem_d.Checked = False
        DToolStripMenuItem_d.Checked = False
        HSB9XXXToolStripMenuItem_d.Checked = True
        HS57ToolStripMenuItem_d.Checked = False
        RichTextBox3.Text = ""
        RichTextBox3.Text = RichTextBox3.Text + vbCr + "2"
        RichTextBox3.SaveFile(sp2 + "\dpc11.log", RichTextBoxStreamType.PlainText)
    End Sub

    ''' <summary>
    ''' Same pattern, storing index 3 in dpc11.log.
    ''' </summary>
    Private Sub HS57ToolStripMenuItem_d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HS57ToolStripMenuItem_d.Click
        StartWindowToolStripMenuItem_d.Checked = False
        DToolStripMenuItem_d.Checked = False
        HSB9XXXToolStripMenuItem_d.Checked = False
        HS57ToolStripMenuItem_d.Checked = True
        RichTextBox3.Text = ""
        RichTextBox3.Text = RichTextBox3.Text + vbCr + "3"
        RichTextBox3.SaveFile(sp2 + "\dpc11.log", RichTextBoxStreamType.PlainText)
    End Sub

    ''' <summary>
    ''' Builds and saves a full parameter report in steps. It turns on five check boxes, runs the
    ''' register read routines with progress steps, copies control values into bufRP indices 0 to
    ''' 78, formats them into RichTextBox8, and then asks for a file name.
    ''' </summary>
    Private Sub Parameter_export_bt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Parameter_export_bt.Click


        ' These boxes are switched on before any read routine runs, so the reads start with them
        ' checked.
        CheckBox33.Checked = True
        CheckBox40.Checked = True
        CheckBox59.Checked = True
        CheckBox81.Checked = True
        CheckBox161.Checked = True

        ProgressBar6.Value = 10
        ' The progress bar moves in steps of 10 to 20 between the read routines. vabration runs
        ' right after Internal_Resister2 without a step of its own.
        Internal_Resister1()
        ProgressBar6.Value = 20
        Product_Resister()
        ProgressBar6.Value = 40
        Status_Resister()
        ProgressBar6.Value = 60
        Config_Resister()
        ProgressBar6.Value = 80
        Internal_Resister2()
        vabration()

        ProgressBar6.Value = 90

        ' Each bufRP slot maps to one control. The report below refers to slots by index, so
        ' changing a slot's meaning here also changes the report line that prints it.
        bufRP(0) = ComboBox3.Text  ' ID
        bufRP(1) = ComboBox2.SelectedIndex ' baud
        bufRP(2) = TextBox35.Text ' simple RETURN DELAY
        bufRP(3) = TextBox34.Text ' Normal RETURN DELAY
        bufRP(4) = HScrollBar15.Value ' Position holding pwm
        bufRP(5) = HScrollBar7.Value ' Deadband band
        bufRP(6) = HScrollBar8.Value ' Max Position
        bufRP(7) = HScrollBar9.Value ' Min Position
        bufRP(8) = HScrollBar10.Value ' Max Position Slope
        bufRP(9) = HScrollBar11.Value ' Limited Torque
        bufRP(10) = HScrollBar12.Value ' Max Operating Voltage
        bufRP(11) = HScrollBar13.Value ' Min Operating Voltage
        bufRP(12) = HScrollBar14.Value ' Thermal Shutdown Temperature
        bufRP(13) = TrackBar5.Value ' Turn
        bufRP(14) = TextBox76.Text ' Soft start delay
        ' Slots 15 to 17 are set to zero and are not printed in the report.
        bufRP(15) = 0
        bufRP(16) = 0
        bufRP(17) = 0
        bufRP(18) = TextBox41.Text '이하 표에 있는 것은 프로12만 있음. 추가한 것임
        bufRP(19) = TextBox40.Text
        bufRP(20) = TextBox39.Text
        bufRP(21) = TextBox38.Text
        bufRP(22) = TextBox37.Text
        bufRP(23) = TextBox77.Text
        bufRP(24) = TextBox78.Text
        bufRP(25) = TextBox54.Text
        bufRP(26) = TextBox53.Text
        bufRP(27) = TextBox52.Text
        bufRP(28) = TextBox51.Text
        bufRP(29) = TextBox50.Text
        bufRP(30) = TextBox49.Text
        bufRP(31) = TextBox42.Text
        bufRP(32) = TextBox43.Text
        bufRP(33) = TextBox44.Text
        bufRP(34) = TextBox45.Text
        bufRP(35) = TextBox46.Text
        bufRP(36) = TextBox47.Text
        bufRP(37) = TextBox48.Text
        bufRP(38) = TextBox81.Text
        bufRP(39) = TextBox55.Text
        bufRP(40) = TextBox56.Text
        bufRP(41) = TextBox57.Text
        bufRP(42) = TextBox58.Text
        bufRP(43) = TextBox59.Text
        bufRP(44) = TextBox60.Text
        bufRP(45) = TextBox61.Text
        bufRP(46) = TextBox62.Text
        bufRP(47) = TextBox63.Text
        bufRP(48) = TextBox64.Text
        bufRP(49) = TextBox65.Text
        bufRP(50) = TextBox66.Text
        bufRP(51) = TextBox67.Text
        bufRP(52) = TextBox68.Text
        bufRP(53) = TextBox69.Text
        bufRP(54) = TextBox70.Text
        bufRP(55) = TextBox79.Text
        bufRP(56) = TextBox80.Text
        bufRP(57) = TextBox71.Text
        bufRP(58) = TextBox72.Text
        bufRP(59) = TextBox73.Text
        bufRP(60) = TextBox74.Text
        bufRP(61) = TextBox85.Text
        ' Slot 62 is printed as the power-down time, and slot 63 (TextBox9) as the PWM input
        ' signal range.
        bufRP(62) = TextBox8.Text ' 보드에서는 1625n로 되어 있지만 1605. 2009-09-22
        bufRP(63) = TextBox9.Text '시간 입력
        bufRP(64) = TextBox83.Text
        bufRP(65) = TextBox89.Text
        bufRP(66) = TextBox88.Text
        bufRP(67) = TextBox87.Text
        bufRP(68) = TextBox101.Text
        bufRP(69) = TextBox102.Text
        bufRP(70) = TextBox96.Text
        bufRP(71) = TextBox92.Text
        bufRP(72) = TextBox91.Text
        bufRP(73) = TextBox90.Text
        bufRP(74) = TextBox103.Text
        bufRP(75) = TextBox104.Text
        bufRP(76) = TextBox105.Text
        bufRP(77) = TextBox106.Text
        bufRP(78) = TextBox107.Text
        ' The report opens with the Label13 caption as its title line. Lines follow a fixed
        ' reading order rather than slot order: slots 62 and 64 come right after 14, then 18 to
        ' 55, 63, 61, 57 to 60, 56, 65 to 76, and finally 78 before 77.
        RichTextBox8.Text = Label13.Text & " Parameter" & vbCr
        ' Str puts a leading space before non-negative numbers, so each value sits one column
        ' after the equals sign.
        RichTextBox8.Text = RichTextBox8.Text & "ID                          = " & Str(bufRP(0)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Baud Rate                   = " & Str(bufRP(1)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Simple Return Delay         = " & Str(bufRP(2)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Normal Return Delay         = " & Str(bufRP(3)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Position Fail Safe          = " & Str(bufRP(4)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Dead Band                   = " & Str(bufRP(5)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Position Max                = " & Str(bufRP(6)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Position Min                = " & Str(bufRP(7)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Velocity max                = " & Str(bufRP(8)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Torque max                  = " & Str(bufRP(9)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Voltage max                 = " & Str(bufRP(10)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Voltage Min                 = " & Str(bufRP(11)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Temperature Max             = " & Str(bufRP(12)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "CCW/CW                      = " & Str(bufRP(13)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Soft Start Speed            = " & Str(bufRP(14)) & vbCr
        ' Slot 62 appears here, out of index order, next to the basic settings.
        RichTextBox8.Text = RichTextBox8.Text & "Power Down time(s)          = " & Str(bufRP(62)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Position slope              = " & Str(bufRP(64)) & vbCr
        ' Slots 18 to 55 follow in index order from here.
        RichTextBox8.Text = RichTextBox8.Text & "Product No                  = " & Str(bufRP(18)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Product Version             = " & Str(bufRP(19)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Firmware Version            = " & Str(bufRP(20)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Serial No Sub               = " & Str(bufRP(21)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Serial No Main              = " & Str(bufRP(22)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "IC Serial No Sub            = " & Str(bufRP(23)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "IC Serial No Main           = " & Str(bufRP(24)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Firmware Upgrade            = " & Str(bufRP(25)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "RX Byte Interval            = " & Str(bufRP(26)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Simple Return Limit Time    = " & Str(bufRP(27)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PWM Ext. Delay Time         = " & Str(bufRP(28)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PWM Normal ACK Min          = " & Str(bufRP(29)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PWM Normal Hold Limit       = " & Str(bufRP(30)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Motor Turn Direction        = " & Str(bufRP(31)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Motor PWM Period            = " & Str(bufRP(32)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Motor Deadtime              = " & Str(bufRP(33)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PID Pos.P Gain              = " & Str(bufRP(34)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PID Pos.D Gain              = " & Str(bufRP(35)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PID Pos.I Gain              = " & Str(bufRP(36)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PID Pos. Deadband           = " & Str(bufRP(37)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. Min/Max margine        = " & Str(bufRP(38)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. 4095                   = " & Str(bufRP(39)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. 0                      = " & Str(bufRP(40)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. Lock limit             = " & Str(bufRP(41)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. Lock Time              = " & Str(bufRP(42)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. Lock Torque ratio      = " & Str(bufRP(43)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Torque Lock Time " & vbTab & "          = " & Str(bufRP(44)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Temper. Lock limit          = " & Str(bufRP(45)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Temper. Lock Time           = " & Str(bufRP(46)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PID Pos. Sampling           = " & Str(bufRP(47)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Velocity Sampling           = " & Str(bufRP(48)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Hermite Sampling            = " & Str(bufRP(49)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "ADC Sampling                = " & Str(bufRP(50)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Temper. 25 Deg              = " & Str(bufRP(51)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Temper. 50 Deg              = " & Str(bufRP(52)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. PWM 2400               = " & Str(bufRP(53)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. PWM 600                = " & Str(bufRP(54)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. PWM 1500               = " & Str(bufRP(55)) & vbCr
        ' Slot 63 appears here, just after the PWM position entries.
        RichTextBox8.Text = RichTextBox8.Text & "PWM_IN_SIGNAL_RANGE         = " & Str(bufRP(63)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "I_comp_max                  = " & Str(bufRP(61)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. Virtual Bit            = " & Str(bufRP(57)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. Oversampling Bit       = " & Str(bufRP(58)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PID Pos. Para P Gain        = " & Str(bufRP(59)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Motor. Deadband Offset      = " & Str(bufRP(60)) & vbCr
        ' Slot 56 is printed after slots 57 to 60.
        RichTextBox8.Text = RichTextBox8.Text & "Motor PSC                   = " & Str(bufRP(56)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vib sign Ghange Margine     = " & Str(bufRP(65)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vib Min/Max Margine         = " & Str(bufRP(66)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vip Good Check No" & vbTab & "          = " & Str(bufRP(67)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vip Speed check No          = " & Str(bufRP(68)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vip D Gain Min              = " & Str(bufRP(69)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vabration Deadband Min      = " & Str(bufRP(70)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vabration Deadband Max      = " & Str(bufRP(71)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vabration Deadband Delay    = " & Str(bufRP(72)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vabration Deadband P Gain   = " & Str(bufRP(73)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vabration Check Max No      = " & Str(bufRP(74)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vib PWM In Deadband         = " & Str(bufRP(75)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vib PWM In Good No          = " & Str(bufRP(76)) & vbCr
        ' Slot 78 (TextBox107, the scaled P value from Button96) is printed before slot 77 (the
        ' scaled D value).
        RichTextBox8.Text = RichTextBox8.Text & "P-gain                      = " & Str(bufRP(78)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "D-gain                      = " & Str(bufRP(77)) & vbCr

        ' The dialog opens in the D_Series folder under sp and offers only .txt files.
        ' RestoreDirectory puts the process's current directory back after the dialog closes.
        With SaveFileDialog2
            .InitialDirectory = sp & "\DPC-11\D_Series"
            .Filter = "Text FIle|*.txt"
            .FilterIndex = 1
            .Title = "Save an Text File"
            .RestoreDirectory = True
        End With
        ' The dialog is modal, and the file is written only in the FileOk handler. Cancelling
        ' writes nothing, but the bar still moves to 100 afterwards.
        SaveFileDialog2.ShowDialog()
        ProgressBar6.Value = 100

    End Sub

    ''' <summary>
    ''' Runs only after the user confirms a file name. The report text is saved as plain text,
    ''' replacing any existing file, and a confirmation message is shown.
    ''' </summary>
    Private Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk

        RichTextBox8.SaveFile(SaveFileDialog2.FileName, RichTextBoxStreamType.PlainText)
        MessageBox.Show("Save completed.!!", "Message")

    End Sub

End Class
