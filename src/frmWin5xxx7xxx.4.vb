' Reads a block of settings, a version byte and a model name from the device, and lets the user
' write each setting back one at a time. Every transfer goes through form-level state: cmd selects
' the operation (&H61 and &H67 reads, &H62 and &H64 writes), address and data are set before
' read_write_eep is called, and a read byte comes back in return_p(4). read_factory fills buf5,
' the text boxes and a checksum in buf31. Each button handler converts its box to one or two
' bytes, writes them with &H62 and then again with &H64 at a second address, and mirrors each
' write into buf5. Two-byte values are split as value \ 256 and value Mod 256, and several are
' stored at four times the shown value.
Imports System.IO.Ports


Partial Public Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    Sub read_factory()

        ' Timer4 is stopped before the first read, and Timer1 is started only after every box and
        ' group has been filled.
        Timer4.Stop()
        ' buf31 must start at zero because the loop only adds to it.
        buf31 = 0
        ' Addresses 48 to 84 are read one byte each into buf5 at index c - 48, so buf5(0) holds
        ' address 48 and buf5(36) holds address 84. The handlers below write buf5 at the same
        ' index they send as address, so index 0 is kp_min on both sides.
        For c = 48 To 84
            cmd = &H61
            address = c
            read_write_eep()
            buf5(c - 48) = return_p(4)

            'holds the sum of the bytes below address 76
            If (c < 76) Then
                buf31 += return_p(4)
            End If
            ' The 37 passes add 74 to the bar and the step after the loop adds 6, 80 in all.
            prog_percent.Value += 2
        Next
        status.Text = 0
        kp_min.Text = buf5(0)
        kp_max.Text = buf5(1)
        kpj.Text = buf5(2)
        kd.Text = buf5(3)
        kdj.Text = buf5(4)
        kv.Text = buf5(6)
        asccnt.Text = buf5(5)
        prog_percent.Value += 6
        ' Two-byte values are rebuilt as high * 256 + low. ioffset, smin, sref and smax are stored
        ' at four times their shown value, so bytes 5 and 220 give 1500 / 4 = 375.
        ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
        imin.Text = buf5(13) * 256 + buf5(14)
        imax.Text = buf5(15) * 256 + buf5(16)
        smin.Text = (buf5(9) * 256 + buf5(10)) / 4
        sref.Text = (buf5(17) * 256 + buf5(18)) / 4
        smax.Text = (buf5(11) * 256 + buf5(12)) / 4
        ' fpos is read back without the sref correction that its handler adds, and CInt rounds the
        ' quarter: a stored 6025 shows as 1506.
        fpos.Text = CInt(CStr((buf5(25) * 256 + buf5(26)) / 4))
        lbl_failsafe_test_value.Text = fpos.Text ' added 3/12/2016
        ms_time.Text = buf5(23) * 256 + buf5(24)
        apos.Text = buf5(19)
        aneg.Text = buf5(20)
        status.Text = buf5(27)
        ' Fail_Sfae and Direction follow the factory status as read_servo sets them, so that their
        ' handlers add to and take from this value.
        fs_open = False
        ' fs_open is False only while these four lines run. A status of 3 gives ON and CW, 2 gives
        ' ON and CCW, and 0 gives OFF and CCW.
        Fail_Sfae.Checked = status.Text >= 2
        Fail_Sfae.Text = If(Fail_Sfae.Checked, "ON", "OFF")
        Direction.Checked = status.Text Mod 2 = 1
        Direction.Text = If(Direction.Checked, "CW", "CCW")
        fs_open = True
        fs_time.Text = buf5(21) * 256 + buf5(22)
        type.Text = buf5(29)
        diss_limit.Text = buf5(32)
        stell_limit.Text = buf5(33)
        high_reg.Text = buf5(34)
        stretch.Text = buf5(35)
        ' The For loop leaves c one past its end value, so the &H67 version read goes to address
        ' 85.
        cmd = &H67
        address = c
        read_write_eep()
        Verdion_value.Text = return_p(4)
        Model_name.Text = ""
        ' Bytes at 96 to 116 are appended only when they are printable ASCII, 32 to 127. Any other
        ' byte is skipped rather than ending the name.
        For c = 96 To 116
            cmd = &H61
            address = c
            read_write_eep()
            If return_p(4) < 128 And return_p(4) > 31 Then
                Model_name.Text += Chr(return_p(4))
            End If
        Next

        ' TextBox5 shows the raw sum. buf31 becomes the byte that brings that sum to a multiple of
        ' 256: a sum of 300 gives 300 Mod 256 = 44 and 256 - 44 = 212, and a sum that is already a
        ' multiple of 256 gives 0 instead of 256.
        TextBox5.Text = buf31
        buf31 = 256 - buf31 Mod 256
        If buf31 = 256 Then
            buf31 = 0
        End If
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
        ' RFT is cleared before the message is shown, so a later read_factory shows it again only
        ' if RFT has been set anew.
        If (RFT = True) Then
            RFT = False
            MessageBox.Show("completed!!", "Message")
        End If
        Timer1.Start()
    End Sub
    ''' <summary>
    ''' Each single-byte handler writes its box twice: with &amp;H62 at the settings address, then
    ''' with &amp;H64 at a second address. For settings 0 to 18 that second address is the first
    ''' plus 129. The box text is converted implicitly, so a non-number fails at the data assignment
    ''' before anything is sent.
    ''' </summary>
    Private Sub kp_min_button_Click(sender As System.Object, e As System.EventArgs) Handles kp_min_button.Click
        cmd = &H62
        address = 0
        data = kp_min.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 129
        data = kp_min.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub kp_max_button_Click(sender As System.Object, e As System.EventArgs) Handles kp_max_button.Click
        cmd = &H62
        address = 1
        data = kp_max.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 130
        data = kp_max.Text
        buf5(address) = data
        read_write_eep()

        ' kp_max alone also writes a third copy, at 128.
        cmd = &H64
        address = 128
        data = kp_max.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub kpj_button_Click(sender As System.Object, e As System.EventArgs) Handles kpj_button.Click
        cmd = &H62
        address = 2
        data = kpj.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 131
        data = kpj.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub kd_button_Click(sender As System.Object, e As System.EventArgs) Handles kd_button.Click
        cmd = &H62
        address = 3
        data = kd.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 132
        data = kd.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub kdj_button_Click(sender As System.Object, e As System.EventArgs) Handles kdj_button.Click
        cmd = &H62
        address = 4
        data = kdj.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 133
        data = kdj.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub kv_button_Click(sender As System.Object, e As System.EventArgs) Handles kv_button.Click
        cmd = &H62
        address = 6
        data = kv.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 135
        data = kv.Text
        buf5(address) = data
        read_write_eep()
    End Sub


    Private Sub asccnt_button_Click(sender As System.Object, e As System.EventArgs) Handles asccnt_button.Click
        cmd = &H62
        address = 5
        data = asccnt.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 134
        data = asccnt.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub ioffset_button_Click(sender As System.Object, e As System.EventArgs) Handles ioffset_button.Click

        cmd = &H62
        address = 7
        ' The shown value is multiplied by 4 and rounded by CInt before it is split: 375 gives
        ' 1500, high byte 5 and low byte 220.
        data = (CInt(ioffset.Text * 4) \ 256)
        buf5(address) = data
        read_write_eep()

        cmd = &H62
        address = 8
        data = (CInt(ioffset.Text * 4) Mod 256)
        buf5(address) = data
        read_write_eep()

        ' These branches depend on the version that read_factory placed in Verdion_value, and the
        ' text is compared as a number. TextBox10 records which branch ran, 1 to 4.
        If (Verdion_value.Text > 30) Then 'i.offset_M
            ' The box is rebuilt from the bytes just stored, so it shows the rounded value: 375.3
            ' becomes 1501, bytes 5 and 221, and then 375.25.
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ' The sref and ioffset terms cancel, so ioffset_M is 512 * 1500 / 128 = 6000 whatever
            ' the boxes hold.
            ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * (1500 / 128)
            ' With ioffset_M at 6000 and apos at 128, the first step gives 6000 / 256 * 64 + 6000
            ' = 7500 and the second gives 1500 / 750 * 600 + 6000 = 7200. With aneg at 128 the
            ' minimum goes 4500, then 6000 - 1200 = 4800.
            Manual.Maximum = ioffset_M / 256 * (apos.Text / 2) + 6000
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 750 * 600 + 6000
            Manual.Minimum = (ioffset_M - 12000) / 256 * (aneg.Text / 2) + 6000
            Manual.Minimum = 6000 - (ioffset_M - Manual.Minimum) / 750 * 600
            TextBox10.Text = 1
            group_OLP.Enabled = True
            group_FailSafe.Enabled = False
        ElseIf (CheckBox1.Checked = False) And ((Verdion_value.Text = 22) Or (Verdion_value.Text = 24)) Then
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * (1500 / 128)
            Manual.Maximum = ioffset_M / 256 * (apos.Text / 1) + 6000
            ' Here apos is not halved and the scale is 600 / 1500: apos 128 gives 9000, then 3000
            ' / 1500 * 600 + 6000 = 7200.
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 1500 * 600 + 6000
            Manual.Minimum = (ioffset_M - 12000) / 256 * (aneg.Text / 1) + 6000
            Manual.Minimum = 6000 - (ioffset_M - Manual.Minimum) / 1500 * 600

            TextBox10.Text = 2
            group_OLP.Enabled = True
            group_FailSafe.Enabled = False
        ElseIf (Verdion_value.Text > 22) Then
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * (1500 / 128)
            Manual.Maximum = ioffset_M / 256 * (apos.Text / 1) + 6000
            ' With the scale at 670 / 750, apos 128 gives 9000, then 3000 / 750 * 670 + 6000 =
            ' 8680. Only this branch enables the failsafe group and disables the OLP group.
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 750 * 670 + 6000
            Manual.Minimum = (ioffset_M - 12000) / 256 * (aneg.Text / 1) + 6000
            Manual.Minimum = 6000 - (ioffset_M - Manual.Minimum) / 750 * 670
            TextBox10.Text = 3
            group_OLP.Enabled = False
            group_FailSafe.Enabled = True
        Else
            Manual.Maximum = 8400
            Manual.Minimum = 3600
            TextBox10.Text = 4
            group_OLP.Enabled = False
            group_FailSafe.Enabled = False
        End If
        ' The fallback branch leaves ioffset_M unchanged, so TextBox8 then shows whatever an
        ' earlier handler set.
        TextBox8.Text = ioffset_M

        ' These copies use the box as rebuilt above, so they match the bytes written at 7 and 8.
        cmd = &H64
        address = 136
        data = (CInt(ioffset.Text * 4) \ 256)
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 137
        data = (CInt(ioffset.Text * 4) Mod 256)
        buf5(address) = data
        read_write_eep()
    End Sub


    Private Sub imin_button_Click(sender As System.Object, e As System.EventArgs) Handles imin_button.Click
        cmd = &H62
        address = 13
        ' imin and imax are sent unscaled: 1000 becomes high byte 3 and low byte 232.
        data = CInt(imin.Text) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H62
        address = 14
        data = CInt(imin.Text) Mod 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 142
        data = CInt(imin.Text) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 143
        data = CInt(imin.Text) Mod 256
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub imax_button_Click(sender As System.Object, e As System.EventArgs) Handles imax_button.Click
        cmd = &H62
        address = 15
        data = CInt(imax.Text) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H62
        address = 16
        data = CInt(imax.Text) Mod 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 144
        data = CInt(imax.Text) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 145
        data = CInt(imax.Text) Mod 256
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub smin_button_Click(sender As System.Object, e As System.EventArgs) Handles smin_button.Click
        cmd = &H62
        address = 9
        ' smin, sref and smax are stored at four times the shown value, rounded by CInt, in the
        ' same way as ioffset.
        data = CInt(smin.Text * 4) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H62
        address = 10
        data = CInt(smin.Text * 4) Mod 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 138
        data = CInt(smin.Text * 4) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 139
        data = CInt(smin.Text * 4) Mod 256
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub sref_button_Click(sender As System.Object, e As System.EventArgs) Handles sref_button.Click
        cmd = &H62
        address = 17
        data = CInt(sref.Text * 4) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H62
        address = 18
        data = CInt(sref.Text * 4) Mod 256
        buf5(address) = data
        read_write_eep()
        ' The divisor here is 127.85, so ioffset_M becomes about 6007.04 rather than the 6000 that
        ' the ioffset handler sets. The Manual range is not recomputed here; it changes only on a
        ' later apos, aneg or ioffset click.
        ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * (1500 / 127.85)


        cmd = &H64
        address = 146
        data = CInt(sref.Text * 4) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 147
        data = CInt(sref.Text * 4) Mod 256
        buf5(address) = data
        read_write_eep()
    End Sub


    Private Sub smax_button_Click(sender As System.Object, e As System.EventArgs) Handles smax_button.Click
        cmd = &H62
        address = 11
        data = CInt(smax.Text * 4) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H62
        address = 12
        data = CInt(smax.Text * 4) Mod 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 140
        data = CInt(smax.Text * 4) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 141
        data = CInt(smax.Text * 4) Mod 256
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub apos_button_Click(sender As System.Object, e As System.EventArgs) Handles apos_button.Click
        cmd = &H62
        address = 19
        data = apos.Text
        buf5(address) = data
        read_write_eep()


        ' Only the Manual maximum is recomputed here, from the ioffset_M left by the last ioffset
        ' or sref click.
        If (Verdion_value.Text > 30) Then
            If High_re.Checked = True Then
                Manual.Maximum = (ioffset_M / 256 * (apos.Text / 2)) + 6000
                Manual.Maximum = (Manual.Maximum - ioffset_M) / 750 * 600 + 6000
            Else
                Manual.Maximum = (ioffset_M / 256 * (apos.Text / 2)) + 6000
                Manual.Maximum = (Manual.Maximum - ioffset_M) / 750 * 600 + 6000
            End If
        ElseIf (CheckBox1.Checked = False) And ((Verdion_value.Text = 22) Or (Verdion_value.Text = 24)) Then
            Manual.Maximum = (ioffset_M / 256 * (apos.Text / 1)) + 6000
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 1500 * 600 + 6000
        ElseIf Verdion_value.Text > 23 Then
            Manual.Maximum = 23.4375 * apos.Text + ioffset_M
        End If

        cmd = &H64
        address = 150
        data = apos.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub aneg_button_Click(sender As System.Object, e As System.EventArgs) Handles aneg_button.Click
        cmd = &H62
        address = 20
        data = aneg.Text
        buf5(address) = data
        read_write_eep()

        ' This is the mirror of the apos handler and recomputes only the minimum, by the same
        ' version branches.
        If (Verdion_value.Text > 30) Then
            If High_re.Checked = True Then
                Manual.Minimum = ((ioffset_M - 12000) / 256 * (aneg.Text / 2)) + 6000
                Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 750) * 600
            Else
                Manual.Minimum = ((ioffset_M - 12000) / 256 * (aneg.Text / 2)) + 6000
                Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 750) * 600
            End If
        ElseIf (CheckBox1.Checked = False) And ((Verdion_value.Text = 22) Or (Verdion_value.Text = 24)) Then
            Manual.Minimum = ((ioffset_M - 12000) / 256 * (aneg.Text / 1)) + 6000
            Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 1500) * 600
        ElseIf Verdion_value.Text > 23 Then
            ' With ioffset_M at 6000, aneg 64 gives -1500 + 6000 = 4500.
            Manual.Minimum = -23.4375 * aneg.Text + ioffset_M
        End If

        cmd = &H64
        address = 151
        data = aneg.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub fs_time_button_Click(sender As System.Object, e As System.EventArgs) Handles fs_time_button.Click
        cmd = &H62
        address = 21
        ' The fail-safe time is split unscaled: 1000 becomes high byte 3 and low byte 232.
        data = CInt(fs_time.Text) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H62
        address = 22
        data = CInt(fs_time.Text) Mod 256
        buf5(address) = data
        read_write_eep()

        ' The RAM copy of addresses 19 to 26 sits at 148 to 155: fpos at 148, apos at 150, aneg at
        ' 151, ms_time at 152 and fs_time at 154.
        cmd = &H64
        address = 154
        data = CInt(fs_time.Text) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 155
        data = CInt(fs_time.Text) Mod 256
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub fpos_button_Click(sender As System.Object, e As System.EventArgs) Handles fpos_button.Click
        lbl_failsafe_test_value.Text = fpos.Text 'added 3/12/2016
        cmd = &H62
        address = 25
        ' The stored failsafe value is fpos * 4 plus a (1500 - sref) / 4 correction, rounded to a
        ' whole number before it is split. With fpos = 1500 and sref = 1500 this is 6000, written
        ' as high byte 23 and low byte 112.
        data = CInt(CInt(fpos.Text * 4) + ((1500 - sref.Text) / 4)) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H62
        address = 26
        data = CInt(CInt(fpos.Text * 4) + ((1500 - sref.Text) / 4)) Mod 256
        buf5(address) = data
        read_write_eep()

        ' The second copy carries the same sref-corrected value, so both copies differ from the
        ' plain fpos * 4 whenever sref is not 1500.
        cmd = &H64
        address = 148
        data = CInt(CInt(fpos.Text * 4) + ((1500 - sref.Text) / 4)) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 149
        data = CInt(CInt(fpos.Text * 4) + ((1500 - sref.Text) / 4)) Mod 256
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub ms_time_button_Click(sender As System.Object, e As System.EventArgs) Handles ms_time_button.Click
        cmd = &H62
        address = 23
        ' ms_time is split unscaled, in the same way as fs_time.
        data = CInt(ms_time.Text) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H62
        address = 24
        data = CInt(ms_time.Text) Mod 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 152
        data = CInt(ms_time.Text) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 153
        data = CInt(ms_time.Text) Mod 256
        buf5(address) = data
        read_write_eep()
    End Sub


    ''' <summary>
    ''' Only read_factory sets Fail_Sfae and Direction from status, so writing status here leaves
    ''' those two boxes as they were.
    ''' </summary>
    Private Sub status_button_Click(sender As System.Object, e As System.EventArgs) Handles status_button.Click
        cmd = &H62
        address = 27
        data = status.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 156
        data = status.Text
        buf5(address) = data
        read_write_eep()
    End Sub


    ''' <summary>
    ''' The second copy of type goes to 159, not to 29 + 129.
    ''' </summary>
    Private Sub type_button_Click(sender As System.Object, e As System.EventArgs) Handles type_button.Click
        cmd = &H62
        address = 29
        data = type.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 159
        data = type.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    ''' <summary>
    ''' diss_limit and stell_limit keep the plus-129 pairing, to 161 and 162.
    ''' </summary>
    Private Sub diss_limit_button_Click(sender As System.Object, e As System.EventArgs) Handles diss_limit_button.Click
        cmd = &H62
        address = 32
        data = diss_limit.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 161
        data = diss_limit.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub stell_limit_Button_Click(sender As System.Object, e As System.EventArgs) Handles stell_limit_Button.Click
        cmd = &H62
        address = 33
        data = stell_limit.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 162
        data = stell_limit.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    ''' <summary>
    ''' high_reg's second copy goes to 164.
    ''' </summary>
    Private Sub high_reg_button_Click(sender As System.Object, e As System.EventArgs) Handles high_reg_button.Click
        cmd = &H62
        address = 34
        data = high_reg.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 164
        data = high_reg.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    ''' <summary>
    ''' The second copy goes to 164.
    ''' </summary>
    Private Sub stretch_button_Click(sender As System.Object, e As System.EventArgs) Handles stretch_button.Click
        cmd = &H62
        address = 35
        data = stretch.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 164
        data = stretch.Text
        buf5(address) = data
        read_write_eep()
    End Sub

    Private Sub TextBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox3.TextChanged
        ' c is the form-level counter that read_factory uses for its loops. A value set here lasts
        ' only until the next read_factory, and each read_factory leaves c at 117.
        c = TextBox3.Text
    End Sub
End Class
