' Reads a connected servo's settings over a handle-based link or a serial port, shows them on the
' form, then runs a short test sequence before handing the controls back to the user. Every device
' exchange goes through read_write_eep. Its inputs are the shared cmd, address and data fields, so
' they must be set before each call, and its reply lands in return_p. buf5 keeps a local copy of
' bytes read and written. After reading, the method writes derived bytes to higher addresses,
' moves the servo around centre with direct position packets to compare two readbacks, and
' restores the saved values. It then picks Manual's range from the reported version.
Imports System.Threading

Partial Public Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    Public Sub read_servo()
        g_reading = True
        prog_percent.Value = 2
        TextBox17.Text = prog_percent.Value

        ' buf31 sums the bytes at addresses 0 to 27 for the checksum computed after the model name
        ' is read.
        buf31 = 0
        ' Reads addresses 0 to 36 one at a time with command 97, and each reply byte sits in
        ' return_p(4). The bar gains 2 on each of the 19 even counts, so it climbs from 2 to 40,
        ' then to 43 after the loop.
        For cnt = 0 To 36
            cmd = 97
            address = cnt
            data = 0

            read_write_eep()
            buf5(cnt) = return_p(4)
            If (cnt < 28) Then buf31 += return_p(4)
            If (cnt Mod 2 = 0) Then prog_percent.Value += 2
        Next
        status.Text = 0
        prog_percent.Value += 3

        kp_min.Text = buf5(0)
        kp_max.Text = buf5(1)

        kpj.Text = buf5(2)
        ' The slider is clamped to 1..16, so a stored 0 shows as 1 and a stored 20 shows as 16,
        ' while kpj still shows the raw byte.
        Dim gtmp As Integer = buf5(2)
        If (gtmp < 1) Then gtmp = 1
        If (gtmp > 16) Then gtmp = 16
        hs_deadband.Value = gtmp
        lbl_deadband_value.Text = gtmp.ToString()

        kd.Text = buf5(3)
        kdj.Text = buf5(4)

        kv.Text = buf5(6)
        ' Byte 6 picks a speed radio: 1 selects 10, 0 or 2 to 7 select 20, then each band of seven
        ' values selects the next radio up to 64. Any value above 64 leaves every speed radio as
        ' it was.
        If (buf5(6) = 1) Then
            rb_speed_10.Checked = True
        ElseIf (buf5(6) <= 7) Then
            rb_speed_20.Checked = True
        ElseIf (buf5(6) <= 14) Then
            rb_speed_30.Checked = True
        ElseIf (buf5(6) <= 21) Then
            rb_speed_40.Checked = True
        ElseIf (buf5(6) <= 28) Then
            rb_speed_50.Checked = True
        ElseIf (buf5(6) <= 35) Then
            rb_speed_60.Checked = True
        ElseIf (buf5(6) <= 42) Then
            rb_speed_70.Checked = True
        ElseIf (buf5(6) <= 49) Then
            rb_speed_80.Checked = True
        ElseIf (buf5(6) <= 56) Then
            rb_speed_90.Checked = True
        ElseIf (buf5(6) <= 64) Then
            rb_speed_100.Checked = True
        End If

        asccnt.Text = buf5(5)
        prog_percent.Value += 3

        ' Two-byte values are stored high byte first, so value = high*256 + low. For example,
        ' bytes 23 and 112 give 6000, which smin, sref and smax show as 1500 after dividing by 4.
        imin.Text = (buf5(13) * 256 + buf5(14))
        imax.Text = (buf5(15) * 256 + buf5(16))

        smin.Text = (buf5(9) * 256 + buf5(10)) / 4
        sref.Text = (buf5(17) * 256 + buf5(18)) / 4
        smax.Text = (buf5(11) * 256 + buf5(12)) / 4

        fs_time.Text = (buf5(21) * 256 + buf5(22))


        prog_percent.Value += 5
        ' The quarter value goes through CStr and then CInt, so any fraction is rounded before it
        ' is copied to the failsafe label.
        fpos.Text = CInt(CStr((buf5(25) * 256 + buf5(26)) / 4))
        lbl_failsafe_test_value.Text = fpos.Text
        ms_time.Text = (buf5(23) * 256 + buf5(24))

        status.Text = (buf5(27))

        ' fs_open stays False while the status-driven checkboxes and the later values are set, and
        ' it turns True only as the last step.
        fs_open = False

        ' Status values of 2 and up show failsafe ON, and odd values show CW, so 3 gives ON with
        ' CW and 2 gives ON with CCW.
        If status.Text >= 2 Then
            Fail_Sfae.Checked = True
            Fail_Sfae.Text = "ON"
        Else
            Fail_Sfae.Checked = False
            Fail_Sfae.Text = "OFF"
        End If

        If status.Text Mod 2 = 1 Then
            Direction.Checked = True
            Direction.Text = "CW"
        Else
            Direction.Checked = False
            Direction.Text = "CCW"
        End If
        status.Text = (buf5(27))
        type.Text = buf5(29)
        diss_limit.Text = buf5(32)
        stell_limit.Text = buf5(33)

        ' Any value of 100 or more selects off. Below that, only exactly 10, 20, 30, 40 or 50
        ' select a radio, and any other value leaves the OLP radios unchanged.
        If (buf5(33) >= 100) Then
            rb_OLP_off.Checked = True
        ElseIf (buf5(33) = 10) Then
            rb_OLP_10.Checked = True
        ElseIf (buf5(33) = 20) Then
            rb_OLP_20.Checked = True
        ElseIf (buf5(33) = 30) Then
            rb_OLP_30.Checked = True
        ElseIf (buf5(33) = 40) Then
            rb_OLP_40.Checked = True
        ElseIf (buf5(33) = 50) Then
            rb_OLP_50.Checked = True
        End If

        high_reg.Text = buf5(34)
        stretch.Text = buf5(35)


        ' Command 103 returns the version byte in return_p(4), and a version above 30 makes
        ' High_re usable.
        cmd = 103
        address = cnt
        read_write_eep()

        Verdion_value.Text = return_p(4)
        TextBox14.Text = buf5(19)
        If (Verdion_value.Text > 30) Then High_re.Enabled = True Else High_re.Enabled = False

        ' Both branches compute the same offset and endpoints, and only High_re's display differs.
        ' The ioffset_M expression cancels to 512 times the factor, about 6005.87, whatever sref
        ' and ioffset hold.
        If (CInt(high_reg.Text) > 0) Then
            High_re.Checked = True
            High_re.Text = "High"
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.730205278592376
            apos.Text = buf5(19)
            aneg.Text = buf5(20)
        Else
            High_re.Checked = False
            High_re.Text = "Normal"

            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.730205278592376

            apos.Text = buf5(19)
            aneg.Text = buf5(20)
        End If

        Model_name.Text = ""
        ' Reads 21 name bytes from addresses 96 to 116 and keeps only printable ASCII 32 to 127. A
        ' skipped byte adds nothing to the text and leaves its mona slot holding its previous
        ' contents.
        For cnt = 96 To 116 Step 1
            cmd = 97
            address = cnt
            read_write_eep()
            If (return_p(4) < 128 And return_p(4) > 31) Then
                Model_name.Text += (Chr(return_p(4)))
                mona(cnt - 96) = Chr(return_p(4))
            End If
        Next

        ' Manual's range goes back to 3600-8400 here. The test move to 1550 below depends on this
        ' Maximum, and the version branch at the end may change the range.
        Manual.Maximum = 8400
        Manual.Minimum = 3600

        TextBox5.Text = Buf31


        ' This is a two's-complement checksum of the 28 bytes. A sum of 300 gives 300 mod 256 =
        ' 44, so the result is 212, and a multiple of 256 gives 0 rather than 256. TextBox5 keeps
        ' the raw sum.
        Buf31 = 256 - Buf31 Mod 256
        If (Buf31 = 256) Then
            Buf31 = 0
        End If

        prog_percent.Value += 3

        ' Command 100 writes data to address. Each of these copies the byte read at n to address
        ' n+129 (2→131, 6→135, 7→136, 8→137, 19→150, 20→151, 33→162, 34→164) and mirrors it in
        ' buf5.
        cmd = 100
        address = 131
        data = buf5(2)
        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        address = 135
        data = buf5(6)
        buf5(address) = CByte(data)
        read_write_eep()


        cmd = 100
        address = 136
        data = buf5(7)
        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        address = 137
        data = buf5(8)
        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        cmd = 100
        address = 148
        ' Splits 6000 + (1500 - sref)/4 into high and low bytes for 148 and 149. An sref of 1500
        ' gives 6000, which is 23 and 112, and an sref of 1540 gives 5990, which is 23 and 102.
        data = CInt(6000 + (1500 - sref.Text) / 4) \ 256UI
        buf5(address) = CByte(data)
        read_write_eep()


        cmd = 100
        address = 149
        data = CInt(6000 + (1500 - sref.Text) / 4) Mod 256UI
        buf5(address) = CByte(data)
        read_write_eep()


        ' Writes 64 to 135 without updating buf5(135), which still holds byte 6. kv.Text is
        ' written back to 135 after the test moves.
        cmd = 100
        address = 135
        data = 64
        read_write_eep()


        ' cmd is not set here, so the 100 from the previous write is still in it.
        address = 150
        data = buf5(19)
        buf5(address) = CByte(data)
        read_write_eep()


        cmd = 100
        address = 151
        data = buf5(20)
        buf5(address) = CByte(data)
        read_write_eep()


        cmd = 100
        address = 162
        data = buf5(33)
        buf5(address) = CByte(data)
        read_write_eep()


        cmd = 100
        address = 164
        data = buf5(34)
        buf5(address) = CByte(data)
        read_write_eep()

        ' Fixed bytes: 138 and 139 get zero, 140 and 141 get 46 and 224 (11776), and 146 and 147
        ' get 23 and 112 (6000). 146 and 147 are rewritten from sref later.
        cmd = 100
        address = 138
        data = 0
        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        address = 139
        data = 0
        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        cmd = 100
        address = 140
        data = 46
        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        address = 141
        data = 224
        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        address = 146
        data = 23
        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        address = 147
        data = 112
        buf5(address) = CByte(data)
        read_write_eep()

        group_Manual.Enabled = True
        group_Auto.Enabled = True
        group_FailSafe.Enabled = True
        group_Deadband.Enabled = True
        group_Speed.Enabled = True
        group_Program.Enabled = True
        group_EPA.Enabled = True
        group_OLP.Enabled = True
        group_OpenSave.Enabled = True

        RF = False

        prog_percent.Value = 100

        lbl_connect_info.ForeColor = Color.Red
        lbl_connect_info.Text = "Servo Connection is Complete."

        ' Centres the servo: Manual2 at 1500 maps to Manual at 1500*4 = 6000.
        Manual2.Value = 1500
        Manual.Value = Manual2.Value * 4

        Thread.Sleep(10)

        ' A position packet is the command, the high byte, the low byte, and a checksum that makes
        ' all four bytes sum to a multiple of 256. For 6000, 102+23+112 = 237, so the checksum is
        ' 19.
        write(0) = 102
        write(1) = Manual.Value \ 256
        write(2) = Manual.Value Mod 256
        lbl_manual_pos.Text = Manual2.Value
        Label8.Text = Manual.Value

        check_sum = 256 - (CInt(write(0)) + write(1) + write(2)) Mod 256
        If check_sum = 256 Then check_sum = 0
        write(3) = check_sum

        ' An empty s_com_port selects the SI_ calls on device gNumDevices - 1. Otherwise the
        ' serial input is flushed and the packet is sent only if the port is open.
        If s_com_port = "" Then SI_Write(gHandle, write(0), 4, gNumDevices - 1, 0)

        If s_com_port <> "" Then flush_serial_read(serialport)

        If s_com_port <> "" Then If serialport.IsOpen Then send_serial_packet(serialport, write, 0, 4, False)

        ' return_p(4) is cleared so that the reply read next can replace it.
        return_p(4) = 0
        wait_after_send()

        If s_com_port = "" Then SI_CheckRXQueue(gHandle, buf2, buf3)
        If s_com_port = "" Then SI_Read(gHandle, return_p(0), buf2, 0, 0)
        If s_com_port <> "" Then buf2 = read_return_message(True) : buf3 = 0

        ' The 1.3 s pause gives the servo time at centre before command 101 reads a 16-bit value
        ' from return_p(4) and return_p(5) into TextBox9.
        Thread.Sleep(300)

        Thread.Sleep(1000)

        cmd = 101
        address = cnt
        data = 0
        read_write_eep()
        TextBox9.Text = return_p(4) * 256 + return_p(5)

        ' Addresses 150 and 151 are set to 1, with a pause after each, before the move to 1550.
        ' Their saved bytes are restored from apos and aneg afterwards.
        cmd = 100
        address = 150
        data = 1
        buf5(address) = CByte(data)
        read_write_eep()

        Thread.Sleep(300)

        cmd = 100
        address = 151
        data = 1
        buf5(address) = CByte(data)
        read_write_eep()

        Thread.Sleep(300)

        ' With Maximum at 8400 the scale (2100-1500)/600 is 1, so 1550 maps to (1500+50)*4 = 6200.
        ' That is sent as 24 and 56, with checksum 74.
        Manual2.Value = 1400 + 150
        Manual.Value = (1500 + (Manual2.Value - 1500) * ((Manual.Maximum / 4 - 1500) / 600)) * 4
        Thread.Sleep(10)

        write(0) = 102
        write(1) = Manual.Value \ 256
        write(2) = Manual.Value Mod 256
        lbl_manual_pos.Text = Manual2.Value
        Label8.Text = Manual.Value

        check_sum = 256 - (CInt(write(0)) + write(1) + write(2)) Mod 256
        If check_sum = 256 Then check_sum = 0
        write(3) = check_sum

        If s_com_port = "" Then SI_Write(gHandle, write(0), 4, gNumDevices - 1, 0)

        If s_com_port <> "" Then flush_serial_read(serialport)

        If s_com_port <> "" Then If serialport.IsOpen Then send_serial_packet(serialport, write, 0, 4, False)

        return_p(4) = 0
        wait_after_send()

        If s_com_port = "" Then SI_CheckRXQueue(gHandle, buf2, buf3)
        If s_com_port = "" Then SI_Read(gHandle, return_p(0), buf2, 0, 0)
        If s_com_port <> "" Then buf2 = read_return_message(True) : buf3 = 0
        Thread.Sleep(300)
        cmd = 101
        address = cnt
        data = 0
        read_write_eep()
        TextBox13.Text = return_p(4) * 256 + return_p(5)
        ' TextBox6 holds the centre reading minus the 1550 reading. CheckBox1 below is ticked only
        ' when that gap is under 10 in either direction.
        TextBox6.Text = TextBox9.Text - TextBox13.Text

        ' 1450 maps to 5800 the same way, moving the servo to the other side of centre before it
        ' returns to 1500.
        Manual2.Value = 1450
        Manual.Value = (1500 + (Manual2.Value - 1500) * ((Manual.Maximum / 4 - 1500) / 600)) * 4
        Thread.Sleep(10)

        write(0) = 102
        write(1) = Manual.Value \ 256
        write(2) = Manual.Value Mod 256
        lbl_manual_pos.Text = Manual2.Value
        Label8.Text = Manual.Value

        check_sum = 256 - (CInt(write(0)) + write(1) + write(2)) Mod 256
        If check_sum = 256 Then check_sum = 0
        write(3) = check_sum

        If s_com_port = "" Then SI_Write(gHandle, write(0), 4, gNumDevices - 1, 0)

        If s_com_port <> "" Then flush_serial_read(serialport)

        If s_com_port <> "" Then If serialport.IsOpen Then send_serial_packet(serialport, write, 0, 4, False)

        return_p(4) = 0
        wait_after_send()

        If s_com_port = "" Then SI_CheckRXQueue(gHandle, buf2, buf3)
        If s_com_port = "" Then SI_Read(gHandle, return_p(0), buf2, 0, 0)
        If s_com_port <> "" Then buf2 = read_return_message(True) : buf3 = 0

        Thread.Sleep(300)

        If (Math.Abs(CInt(TextBox6.Text)) < 10) Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If

        Manual2.Value = 1500
        Manual.Value = Manual2.Value * 4

        Thread.Sleep(10)

        write(0) = 102
        write(1) = Manual.Value \ 256
        write(2) = Manual.Value Mod 256
        lbl_manual_pos.Text = Manual2.Value
        Label8.Text = Manual.Value

        check_sum = 256 - (CInt(write(0)) + write(1) + write(2)) Mod 256
        If check_sum = 256 Then check_sum = 0
        write(3) = check_sum

        If s_com_port = "" Then SI_Write(gHandle, write(0), 4, gNumDevices - 1, 0)

        If s_com_port <> "" Then flush_serial_read(serialport)

        If s_com_port <> "" Then If serialport.IsOpen Then send_serial_packet(serialport, write, 0, 4, False)

        return_p(4) = 0
        wait_after_send()

        If s_com_port = "" Then SI_CheckRXQueue(gHandle, buf2, buf3)
        If s_com_port = "" Then SI_Read(gHandle, return_p(0), buf2, 0, 0)
        If s_com_port <> "" Then buf2 = read_return_message(True) : buf3 = 0

        Thread.Sleep(300)

        cmd = 100
        address = 148
        ' Rebuilds 148 and 149 from the failsafe position. With fpos at 1500 and sref at 1500,
        ' 6000 + 0 gives 23 and 112.
        data = CInt(CInt(fpos.Text * 4) + (1500 - sref.Text) / 4) \ 256UI
        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        address = 149
        data = CInt(CInt(fpos.Text * 4) + (1500 - sref.Text) / 4) Mod 256UI
        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        address = 135
        ' Puts back the speed byte in place of the 64 written earlier.
        data = kv.Text
        read_write_eep()

        apos.Text = TextBox14.Text

        cmd = 100
        address = 150
        data = apos.Text
        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        address = 151
        data = aneg.Text

        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        address = 146
        ' sref*4 is split into two bytes, so 1500 becomes 6000, stored as 23 and 112.
        data = CInt(sref.Text * 4) \ 256
        buf5(address) = CByte(data)
        read_write_eep()

        cmd = 100
        address = 147
        data = CInt(sref.Text * 4) Mod 256
        buf5(address) = CByte(data)
        read_write_eep()

        ' The order of tests matters. Any version above 30 takes this branch whatever CheckBox1
        ' shows. Version 22 or 24 with the box unticked takes the second branch, and other
        ' versions above 22 take the third. Everything else keeps 3600-8400. TextBox10 records the
        ' branch number.
        If (Verdion_value.Text > 30) Then
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ' With the 15/1.28 factor, ioffset_M is exactly 512*11.71875 = 6000. With apos at 100,
            ' Maximum is 6000/256*50+6000 ≈ 7171.9, then rescaled to about 6937.6. With aneg at
            ' 100, Minimum is about 4828.1, then about 5062.4.
            ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * (15 / 1.28)

            Manual.Maximum = (ioffset_M / 256) * (apos.Text / 2) + 6000
            Manual.Maximum = ((Manual.Maximum - ioffset_M) / 750) * 600 + 6000
            Manual.Minimum = (ioffset_M - 12000) / 256 * (aneg.Text / 2) + 6000

            Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 750) * 600
            TextBox10.Text = 1
            group_OLP.Enabled = True
            group_FailSafe.Enabled = False

        ElseIf ((CheckBox1.Checked = False) And ((Verdion_value.Text = 22) Or (Verdion_value.Text = 24))) Then
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * (15 / 1.28)

            ' This branch uses the full apos and aneg, and rescales Maximum by 600/sref and
            ' Minimum by 600/1500. With apos at 100 and sref at 1500, Maximum becomes 8343.75 and
            ' then 6000 + 2343.75*0.4 = 6937.5.
            Manual.Maximum = (ioffset_M / 256) * (apos.Text / 1) + 6000
            Manual.Maximum = ((Manual.Maximum - ioffset_M) / sref.Text * 600) + 6000
            Manual.Minimum = (ioffset_M - 12000) / 256 * (aneg.Text / 1) + 6000

            Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 1500 * 600)
            TextBox10.Text = 2
            group_OLP.Enabled = True
            group_FailSafe.Enabled = False
        ElseIf (Verdion_value.Text > 22) Then
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * (15 / 1.28)

            Manual.Maximum = (ioffset_M / 256) * (apos.Text / 1) + 6000
            ' This branch rescales by 670/750. With apos at 100, 8343.75 becomes 6000 +
            ' 2343.75/750*670 ≈ 8093.8.
            Manual.Maximum = ((Manual.Maximum - ioffset_M) / 750 * 670) + 6000
            Manual.Minimum = (ioffset_M - 12000) / 256 * (aneg.Text / 1) + 6000

            Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 750 * 670)

            TextBox10.Text = 3

            group_OLP.Enabled = True
            group_FailSafe.Enabled = True
        Else
            ' This branch leaves group_FailSafe enabled, as it was set earlier.
            Manual.Maximum = 8400
            Manual.Minimum = 3600

            TextBox10.Text = 4
            group_OLP.Enabled = True
        End If
        ' The colon keeps version_check inside the single-line If, so it runs only while
        ' start_open is False. start_open is set True below, which means it runs on the first
        ' completed read only.
        If start_open = False Then start_open = False : version_check()

        If (Verdion_value.Text = 22) Then
            GroupBox16.Enabled = False
        Else
            GroupBox16.Enabled = True
        End If
        ' Reading ends here: the flag is cleared and ccr is reset before Timer1 starts.
        g_reading = False

        ccr = 0

        start_open = True

        Timer1.Start()

        fs_open = True
    End Sub

End Class
