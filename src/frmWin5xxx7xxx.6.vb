' Lets the user switch a connected device between a High and a Normal mode, set a failsafe
' position, read and write the parameter set, save it to a file, load it from a file, and leave
' the window. Device writes all follow one pattern: the handler sets the shared cmd, address and
' data fields, mirrors data into buf5(address), then calls read_write_eep. buf5 is the local image
' of the parameter set, indexed by address; entries 0 to 36 are the part that is bulk-written and
' saved to files. Most handlers stop Timer1 before talking to the device and start it again
' afterwards. Loading a file hands the device writes to Timer_WriteParams, whose tick calls opf.
Partial Public Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does anything only when start_open is True. It first sends a position packet and reads the
    ''' reply. Then, if fs_open is set, it writes the mode flag and the rescaled apos, aneg and
    ''' ioffset values to the device, and sets Manual's range according to the firmware version.
    ''' </summary>
    Private Sub High_re_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles High_re.CheckedChanged
        If start_open = True Then
            ' Timer1 stays stopped until the end of this block, where it is started again.
            Timer1.Stop()
            Manual2.Value = 1500
            mn2()
            Threading.Thread.Sleep(10)
            ' The packet is four bytes: command 102, then Manual.Value split big-endian into a
            ' high byte and a low byte, then a checksum byte.
            write(0) = 102
            write(1) = Manual.Value \ 256
            write(2) = Manual.Value Mod 256
            lbl_manual_pos.Text = Manual2.Value
            Label8.Text = Manual.Value
            ' The checksum makes the four bytes add up to a multiple of 256. With Manual.Value =
            ' 6000 the bytes are 102, 23 and 112; their sum is 237, so f = 256 - 237 = 19.
            f = 256 - ((write(0) + write(1) + write(2)) Mod 256)
            ' When the sum is already a multiple of 256, f comes out as 256, which does not fit in
            ' a byte, so 0 is sent instead.
            If f = 256 Then f = &H0
            write(3) = f
            ' An empty s_com_port selects the SI_ handle for both sending and receiving; any other
            ' value selects serialport, in this step and in the matching steps below.
            If s_com_port = "" Then
                SI_Write(gHandle, write(0), 4, gNumDevices - 1, 0)
            End If

            If s_com_port <> "" Then
                flush_serial_read(serialport)
            End If
            If s_com_port <> "" Then
                If serialport.IsOpen = True Then
                    send_serial_packet(serialport, write, 0, 4, False)
                End If
            End If

            return_p(4) = 0
            wait_after_send()
            If s_com_port = "" Then
                SI_CheckRXQueue(gHandle, buf2, buf3)
            End If
            If s_com_port = "" Then
                SI_Read(gHandle, return_p(0), buf2, 0, 0)
            End If
            If s_com_port <> "" Then
                buf2 = read_return_message(True)
                buf3 = 0
            End If
            Threading.Thread.Sleep(1000)
            TextBox1.Text = a3
            If fs_open = True Then
                If High_re.Checked = True Then
                    High_re.Text = "High"
                    high_reg.Text = 1
                    ' High mode: flag value 1 goes to address 34 under cmd 98 and to address 164
                    ' under cmd 100, so buf5 must hold at least 165 entries.
                    cmd = 98 '対象のオブジェクトを指定する。
                    address = 34 '書き込むデータが保存されているアドレス。
                    data = high_reg.Text '書き込むデータ。
                    buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                    read_write_eep() '書き込みをEEPロム上に設定する。
                    cmd = 100 '対象のオブジェクトを指定する。
                    address = 164 '書き込むデータが保存されているアドレス。
                    data = high_reg.Text '書き込むデータ。
                    buf5(address) = data '書き込むデータをRAM上に設定する。
                    read_write_eep() '書き込みをEEPロム上に設定する。
                    ' apos is doubled and capped at 255 because it is stored as one byte; for
                    ' example 150 becomes 300, which is then set to 255 and reported to the user.
                    apos.Text = CInt(apos.Text) * 2
                    If CInt(apos.Text) > 255 Then
                        apos.Text = 255
                        MessageBox.Show("This setting can not exceed the maximum number of '255'." + Chr(13) + "Left Sets the value to '255'.", "Message")
                    End If
                    cmd = 98 '対象のオブジェクトを指定する。
                    address = 19 '書き込むデータが保存されているアドレス。
                    data = apos.Text '書き込むデータ。
                    buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                    read_write_eep() '書き込みをEEPロム上に設定する。

                    aneg.Text = CInt(aneg.Text) * 2
                    If CInt(aneg.Text) > 255 Then
                        aneg.Text = 255
                        MessageBox.Show("This setting can not exceed the maximum number of '255'." + Chr(13) + "Left Sets the value to '255'.", "Message")
                    End If
                    cmd = 98 '対象のオブジェクトを指定する。
                    cmd = 98 '対象のオブジェクトを指定する。
                    address = 20 '書き込むデータが保存されているアドレス。
                    data = aneg.Text '書き込むデータ。
                    buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                    read_write_eep() '書き込みをEEPロム上に設定する。
                    ' The version text is compared as a number. The branch for versions above 30
                    ' is tested first, so the 22/24 branch and the above-22 branch only run for
                    ' versions of 30 or lower.
                    If Verdion_value.Text > 30 Then

                        ' Rebuilds ioffset from the big-endian pair in buf5(7) and buf5(8),
                        ' divided by 4; the bytes 7 and 208 give 2000 / 4 = 500.
                        ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
                        TextBox11.Text = ioffset.Text
                        ' The new ioffset is 2 × old − (sref − 512). With an old value of 500 and
                        ' sref = 600 this gives 1000 − 88 = 912; the Normal branch turns this back
                        ' into 500.
                        ioffset.Text = ioffset.Text - (sref.Text - 512) + ioffset.Text
                        ' The sref and ioffset terms cancel, so ioffset_M evaluates to 512 ×
                        ' 11.71875 = 6000.
                        ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875
                        TextBox8.Text = ioffset_M
                        ' With ioffset_M = 6000 and apos = 100: mamm = 23.4375 × 50 + 6000 =
                        ' 7171.875, and Maximum = 1171.875 / 750 × 600 + 6000 = 6937.5.
                        mamm = (ioffset_M / 256 * (apos.Text / 2)) + 6000
                        Manual.Maximum = (mamm - ioffset_M) / 750 * 600 + 6000

                        ' Mirror of the maximum. With aneg = 100: mimm = −23.4375 × 50 + 6000 =
                        ' 4828.125, and Minimum = 6000 − 937.5 = 5062.5.
                        mimm = ((ioffset_M - (3000 * 4)) / 256 * (aneg.Text / 2)) + 6000
                        Manual.Minimum = 6000 - (ioffset_M - mimm) / 750 * 600
                        ' When CheckBox1 is unchecked, ioffset × 4 is stored big-endian at 136/137
                        ' under cmd 100 and at 7/8 under cmd 98. For 912 that is 3648, stored as
                        ' the bytes 14 and 64.
                        If CheckBox1.Checked = False Then
                            TextBox10.Text = 10
                            cmd = 100 '対象のオブジェクトを指定する。
                            address = 137 '書き込むデータが保存されているアドレス。
                            data = CInt(ioffset.Text * 4) Mod 256 '書き込むデータ。
                            buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                            read_write_eep() '書き込みをEEPロム上に設定する。
                            cmd = 100 '対象のオブジェクトを指定する。
                            address = 136 '書き込むデータが保存されているアドレス。
                            data = CInt(ioffset.Text * 4) \ 256 '書き込むデータ。
                            buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                            read_write_eep() '書き込みをEEPロム上に設定する。
                            cmd = 98 '対象のオブジェクトを指定する。
                            address = 7 '書き込むデータが保存されているアドレス。
                            data = CInt(ioffset.Text * 4) \ 256 '書き込むデータ。
                            buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                            read_write_eep() '書き込みをEEPロム上に設定する。
                            cmd = 98 '対象のオブジェクトを指定する。
                            address = 8 '書き込むデータが保存されているアドレス。
                            data = CInt(ioffset.Text * 4) Mod 256 '書き込むデータ。
                            buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                            read_write_eep() '書き込みをEEPロム上に設定する。
                        End If
                    ElseIf CheckBox1.Checked = False And (Verdion_value.Text = 22 Or Verdion_value.Text = 24) Then
                        mamm = (ioffset_M / 256 * (apos.Text / 1)) + 6000
                        Manual.Maximum = (mamm - ioffset_M) / 1500 * 600 + 6000

                        mimm = ((ioffset_M - (3000 * 4)) / 256 * (aneg.Text / 1)) + 6000
                        Manual.Minimum = 6000 - (ioffset_M - mimm) / 1500 * 600
                        ' Centres Manual between its new limits.
                        Manual.Value = (Manual.Maximum - Manual.Minimum) / 2 + Manual.Minimum
                        TextBox10.Text = 20
                    ElseIf Verdion_value.Text > 22 Then
                        mamm = (ioffset_M / 256 * (apos.Text / 1)) + 6000
                        Manual.Maximum = (mamm - ioffset_M) / 750 * 670 + 6000

                        mimm = ((ioffset_M - (3000 * 4)) / 256 * (aneg.Text / 1)) + 6000
                        Manual.Minimum = 6000 - (ioffset_M - mimm) / 750 * 670
                        Manual.Value = (Manual.Maximum - Manual.Minimum) / 2 + Manual.Minimum
                        TextBox10.Text = 30
                    Else
                        Manual.Maximum = 8400
                        Manual.Minimum = 3600
                        Manual.Value = (Manual.Maximum - Manual.Minimum) / 2 + Manual.Minimum
                        TextBox10.Text = 40
                    End If
                    ' Addresses 150 and 151 are written in every case, as in the Normal
                    ' branch.
                    cmd = 100 '対象のオブジェクトを指定する。
                    address = 150 '書き込むデータが保存されているアドレス。
                    data = apos.Text '書き込むデータ。
                    buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                    read_write_eep() '書き込みをEEPロム上に設定する。

                    cmd = 100 '対象のオブジェクトを指定する。
                    address = 151 '書き込むデータが保存されているアドレス。
                    data = aneg.Text '書き込むデータ。
                    buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                    read_write_eep() '書き込みをEEPロム上に設定する。

                Else
                    ' Normal mode undoes the High changes: the flag becomes 0, and apos and aneg
                    ' are halved.
                    High_re.Text = "Normal"
                    high_reg.Text = 0
                    cmd = 98 '対象のオブジェクトを指定する。
                    address = 34 '書き込むデータが保存されているアドレス。
                    data = high_reg.Text '書き込むデータ。
                    buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                    read_write_eep() '書き込みをEEPロム上に設定する。
                    cmd = 100 '対象のオブジェクトを指定する。
                    address = 164 '書き込むデータが保存されているアドレス。
                    data = high_reg.Text '書き込むデータ。
                    buf5(address) = data '書き込むデータをRAM上に設定する。
                    read_write_eep() '書き込みをEEPロム上に設定する。
                    ' Halving needs no cap. An odd value leaves a fraction in the text; for
                    ' example 7 becomes 3.5.
                    apos.Text = CInt(apos.Text) / 2
                    cmd = 98 '対象のオブジェクトを指定する。
                    address = 19 '書き込むデータが保存されているアドレス。
                    data = apos.Text '書き込むデータ。
                    buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                    read_write_eep() '書き込みをEEPロム上に設定する。

                    aneg.Text = CInt(aneg.Text) / 2

                    cmd = 98 '対象のオブジェクトを指定する。
                    address = 20 '書き込むデータが保存されているアドレス。
                    data = aneg.Text '書き込むデータ。
                    buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                    read_write_eep() '書き込みをEEPロム上に設定する。
                    If Verdion_value.Text > 30 Then
                        ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
                        TextBox12.Text = ioffset.Text
                        ' Inverse of the High formula: (sref − 512 + ioffset) / 2. With ioffset =
                        ' 912 and sref = 600 it gives (−824) / 2 + 912 = 500.
                        ioffset.Text = (sref.Text - 512 - ioffset.Text) / 2 + ioffset.Text
                        ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875
                        TextBox8.Text = ioffset_M

                        ' Same formulas as the High branch for versions above 30, now applied to
                        ' the halved apos and aneg.
                        mimm = ((ioffset_M - (3000 * 4)) / 256 * (aneg.Text / 2)) + 6000
                        Manual.Minimum = 6000 - (ioffset_M - mimm) / 750 * 600

                        mamm = (ioffset_M / 256 * (apos.Text / 2)) + 6000
                        Manual.Maximum = (mamm - ioffset_M) / 750 * 600 + 6000
                        TextBox10.Text = 10

                        cmd = 100 '対象のオブジェクトを指定する。
                        address = 136 '書き込むデータが保存されているアドレス。
                        data = CInt(ioffset.Text * 4) \ 256 '書き込むデータ。
                        buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                        read_write_eep() '書き込みをEEPロム上に設定する。
                        cmd = 100 '対象のオブジェクトを指定する。
                        address = 137 '書き込むデータが保存されているアドレス。
                        data = CInt(ioffset.Text * 4) Mod 256 '書き込むデータ。
                        buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                        read_write_eep() '書き込みをEEPロム上に設定する。
                        cmd = 98 '対象のオブジェクトを指定する。
                        address = 7 '書き込むデータが保存されているアドレス。
                        data = CInt(ioffset.Text * 4) \ 256 '書き込むデータ。
                        buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                        read_write_eep() '書き込みをEEPロム上に設定する。
                        cmd = 98 '対象のオブジェクトを指定する。
                        address = 8 '書き込むデータが保存されているアドレス。
                        data = CInt(ioffset.Text * 4) Mod 256 '書き込むデータ。
                        buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                        read_write_eep() '書き込みをEEPロム上に設定する。

                    ElseIf CheckBox1.Checked = False And (Verdion_value.Text = 22 Or Verdion_value.Text = 24) Then
                        mamm = (ioffset_M / 256 * (apos.Text / 1)) + 6000
                        Manual.Maximum = (mamm - ioffset_M) / 1500 * 600 + 6000

                        mimm = ((ioffset_M - (3000 * 4)) / 256 * (aneg.Text / 1)) + 6000
                        Manual.Minimum = 6000 - (ioffset_M - mimm) / 1500 * 600
                        Manual.Value = (Manual.Maximum - Manual.Minimum) / 2 + Manual.Minimum
                        TextBox10.Text = 20


                    ElseIf Verdion_value.Text > 22 Then
                        mamm = (ioffset_M / 256 * (apos.Text / 1)) + 6000
                        Manual.Maximum = (mamm - ioffset_M) / 750 * 670 + 6000

                        mimm = ((ioffset_M - (3000 * 4)) / 256 * (aneg.Text / 1)) + 6000
                        Manual.Minimum = 6000 - (ioffset_M - mimm) / 750 * 670
                        Manual.Value = (Manual.Maximum - Manual.Minimum) / 2 + Manual.Minimum
                        TextBox10.Text = 30

                    Else
                        Manual.Maximum = 8400
                        Manual.Minimum = 3600
                        TextBox10.Text = 40
                    End If
                    cmd = 100 '対象のオブジェクトを指定する。
                    address = 150 '書き込むデータが保存されているアドレス。
                    data = apos.Text '書き込むデータ。
                    buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                    read_write_eep() '書き込みをEEPロム上に設定する。

                    cmd = 100 '対象のオブジェクトを指定する。
                    address = 151 '書き込むデータが保存されているアドレス。
                    data = aneg.Text '書き込むデータ。
                    buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
                    read_write_eep() '書き込みをEEPロム上に設定する。
                End If
            End If
            Timer1.Start()
        End If
    End Sub

    ''' <summary>
    ''' Works out the failsafe position from HScrollBar_EPA.Value / 4, shifted by how far ioffset is
    ''' from 1000, then writes it to the device. TextBox16 records which of the four cases (1 to 4)
    ''' was used.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_EPA_FS_Position.Click
        ' CInt rounds halves to the nearest even number, so a scrollbar value of 1002 gives 250.5,
        ' which becomes 250.
        If CInt(HScrollBar_EPA.Value / 4) >= CInt(ioffset.Text) Then
            If Direction.Checked = True Then
                ' With a scrollbar value of 4000 (giving 1000), ioffset = 500 and Direction
                ' checked, fpos = 1000 + 500 = 1500.
                fpos.Text = CInt(HScrollBar_EPA.Value / 4) + CInt(1000 - ioffset.Text)
                TextBox16.Text = 1
            Else
                fpos.Text = CInt(HScrollBar_EPA.Value / 4) - CInt(1000 - ioffset.Text)
                TextBox16.Text = 2
            End If
        Else
            ' Here the scaled value is below ioffset, and the absolute distance from 1000 is used,
            ' with the opposite sign to the branch above.
            If Direction.Checked = True Then
                fpos.Text = CInt(HScrollBar_EPA.Value / 4) - Math.Abs(CInt(1000 - ioffset.Text))
                TextBox16.Text = 3
            Else
                fpos.Text = CInt(HScrollBar_EPA.Value / 4) + Math.Abs(CInt(1000 - ioffset.Text))
                TextBox16.Text = 4
            End If
        End If
        lbl_failsafe_test_value.Text = fpos.Text
        cmd = 98 '対象のオブジェクトを指定する。
        address = 25 '書き込むデータが保存されているアドレス。
        ' fpos × 4 is stored big-endian at 25/26 under cmd 98 and at 148/149 under cmd 100; 1500 ×
        ' 4 = 6000 becomes the bytes 23 and 112.
        data = CLng((fpos.Text * 4)) \ 256 '書き込むデータ。
        buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
        read_write_eep() '書き込みをEEPロム上に設定する。
        cmd = 98 '対象のオブジェクトを指定する。
        address = 26 '書き込むデータが保存されているアドレス。
        data = (fpos.Text * 4) Mod 256 '書き込むデータ。
        buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
        read_write_eep() '書き込みをEEPロム上に設定する。
        cmd = 100 '対象のオブジェクトを指定する。
        address = 148 '書き込むデータが保存されているアドレス。
        data = CLng((fpos.Text * 4)) \ 256 '書き込むデータ。
        buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
        read_write_eep() '書き込みをEEPロム上に設定する。
        cmd = 100 '対象のオブジェクトを指定する。
        address = 149 '書き込むデータが保存されているアドレス。
        data = (fpos.Text * 4) Mod 256 '書き込むデータ。
        buf5(address) = data '書き込むデータをEEPロムの指定アドレスに設定する。
        read_write_eep() '書き込みをEEPロム上に設定する。
        MessageBox.Show("FS_position is set", "Message")

    End Sub

    ''' <summary>
    ''' Reads either the user set or the factory set, depending on which option is checked. Only the
    ''' user path clears buf5 entries 0 to 36 before reading.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If User_Para.Checked = True Then
            RFT = False
            For c = 0 To 36
                buf5(c) = 0
            Next
            Timer1.Stop()
            prog_percent.Value = 10
            prog_percent.Value += 10
            read_servo()
        ElseIf Factory_Para.Checked = True Then
            RFT = True
            Timer1.Stop()
            prog_percent.Value = 10
            prog_percent.Value += 10
            read_factory()

        End If
        ' Timer1 is started even when neither option is checked and it was never stopped.
        Timer1.Start()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_read_factory_param.Click
        RFT = True
        Timer1.Stop()
        prog_percent.Value = 10
        prog_percent.Value += 10
        read_factory()
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Writes buf5 entries 0 to 36 under cmd 98, each to the address equal to its index.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_write_all_param.Click
        prog_percent.Value = 10
        buf31 = 0
        For c = 0 To 36
            cmd = 98
            address = c
            data = buf5(c)
            read_write_eep()
            ' buf31 collects the sum of the values written to addresses 0 to 27.
            If c < 28 Then
                buf31 += data
            End If
            prog_percent.Value += 2
        Next
        ' The loop takes the bar to 10 + 37 × 2 = 84, so it is set to 100 directly afterwards.
        prog_percent.Value = 100
        MessageBox.Show("completed!!", "Message")
    End Sub

    ''' <summary>
    ''' After read_factory, writes buf5 entries 0 to 36 back under cmd 98, then reads the user set
    ''' again with read_servo.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_program_reset.Click
        lbl_connect_info.Text = "Reset servo..."
        RF = True
        Timer1.Stop()
        prog_percent.Value = 10
        prog_percent.Value += 10
        read_factory()
        prog_percent.Value = 10
        For c = 0 To 36
            cmd = 98
            address = c
            data = buf5(c)
            read_write_eep()
            If c < 28 Then
                ' buf31 is not cleared in this handler, so return_p(4) values are added to
                ' whatever it already held.
                buf31 += return_p(4)
            End If
            ' Only even c values advance the bar: 19 steps of 2 take it from 10 to 48.
            If c Mod 2 = 0 Then
                prog_percent.Value += 2
            End If

        Next
        prog_percent.Value = 10
        prog_percent.Value += 10
        read_servo()
        Timer1.Start()
        MessageBox.Show("completed!!", "Message")
    End Sub

    ''' <summary>
    ''' Selects the user option and reads the user set again.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        User_Para.Checked = True
        Timer1.Stop()
        prog_percent.Value = 10
        prog_percent.Value += 10
        read_servo()
        Timer1.Start()
        MessageBox.Show("completed!!", "Message")
    End Sub

    ''' <summary>
    ''' The file itself is written in SaveFileDialog1_FileOk; this handler only sets up and shows
    ''' the dialog. Timer1 is stopped and started again inside the With block, so it keeps running
    ''' while the dialog is open.
    ''' </summary>
    Private Sub SAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SAVE.Click
        With SaveFileDialog1
            Timer1.Stop()
            .InitialDirectory = sp + "\DPC-11\DSERVO"
            'ファイルの種類を設定する
            .Filter = "Text FIle|*.HHP"
            'デフォルトで選択する「ファイルの種類」を設定する
            .FilterIndex = 1
            'ダイアログのタイトル
            .Title = "Save an Text File"
            Timer1.Start()
            '現在のディレクトリを復元する
            .RestoreDirectory = True
            'ダイアログを表示する
        End With
        SaveFileDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' The file is read in OpenFileDialog1_FileOk. Timer1 is started here even though this handler
    ''' never stops it.
    ''' </summary>
    Private Sub OPEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OPEN.Click
        With OpenFileDialog1
            .InitialDirectory = sp + "firmware"
            'ファイルの種類を設定する
            .Filter = "Text FIle|*.HHP"
            'デフォルトで選択する「ファイルの種類」を設定する
            .FilterIndex = 1
            'ダイアログのタイトル
            .Title = "Open an Text File"
            Timer1.Start()
            '現在のディレクトリを復元する
            .RestoreDirectory = True
            'ダイアログを表示する
        End With
        OpenFileDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Seeking to offset c before each write puts entry c at byte c. The loader reads one byte per
    ''' entry, so the two only line up when each Write call outputs a single byte.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        BW = New System.IO.BinaryWriter(System.IO.File.Create(SaveFileDialog1.FileName))
        For c = 0 To 36
            BW.Seek(c, System.IO.SeekOrigin.Begin)
            BW.Write(buf5(c))
        Next
        BW.Close()
        MessageBox.Show("Save completed.!!", "Message")
    End Sub

    ''' <summary>
    ''' Bulk write of buf5 entries 0 to 36, the same as the write-all button, followed by a fresh
    ''' read of the user set.
    ''' </summary>
    Sub opf()
        ' Stopping the timer first means each Start of Timer_WriteParams leads to only one run of
        ' opf.
        Timer_WriteParams.Stop()
        prog_percent.Value = 10
        buf31 = 0
        For c = 0 To 36
            cmd = 98
            address = c
            data = buf5(c)
            read_write_eep()
            If c < 28 Then
                buf31 += data
            End If
            prog_percent.Value += 2
        Next
        prog_percent.Value = 100
        User_Para.Checked = True
        prog_percent.Value = 1
        read_servo()
        MessageBox.Show("Open completed.!!", "Message")
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Started from OpenFileDialog1_FileOk, so the device writes run after that handler has
    ''' returned.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_WriteParams.Tick
        opf()
    End Sub

    ''' <summary>
    ''' Copies the file into buf5 byte by byte, fills the form fields from it, and then starts
    ''' Timer_WriteParams to write the values to the device.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        BR = New System.IO.BinaryReader(System.IO.File.Open(OpenFileDialog1.FileName, System.IO.FileMode.Open, System.IO.FileAccess.Read))
        Try
        pos = 0
        length = BR.BaseStream.Length
        ' Every byte of the file is read, so a file with more bytes than buf5 has entries raises
        ' an index exception.
        While pos < length
            buf5(pos) = BR.ReadByte()
            pos += 1
        End While
        Finally
            BR.Close()
        End Try
        ' These fields are single bytes. Note that kv comes from entry 6 and asccnt from entry 5.
        kp_min.Text = buf5(0)
        kp_max.Text = buf5(1)
        kpj.Text = buf5(2)
        kd.Text = buf5(3)
        kdj.Text = buf5(4)
        kv.Text = buf5(6)
        asccnt.Text = buf5(5)

        ' Two-byte fields are stored big-endian; some are also divided by 4. The bytes 8 and 0
        ' give 2048 / 4 = 512.
        ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
        imin.Text = buf5(13) * 256 + buf5(14)
        imax.Text = buf5(15) * 256 + buf5(16)
        smin.Text = (buf5(9) * 256 + buf5(10)) / 4
        sref.Text = (buf5(17) * 256 + buf5(18)) / 4
        smax.Text = (buf5(11) * 256 + buf5(12)) / 4
        fpos.Text = CInt(CStr((buf5(25) * 256 + buf5(26)) / 4))
        ms_time.Text = buf5(23) * 256 + buf5(24)
        apos.Text = buf5(19)
        aneg.Text = buf5(20)
        status.Text = buf5(27)
        [type].Text = buf5(29)
        diss_limit.Text = buf5(32)
        stell_limit.Text = buf5(33)
        high_reg.Text = buf5(34)
        stretch.Text = buf5(35)

        fs_time.Text = buf5(21) * 256 + buf5(22)
        lbl_failsafe_test_value.Text = fpos.Text
        ' Starts Timer_WriteParams, so the device writes happen on its next tick through opf.
        Timer_WriteParams.Start()
    End Sub

    ''' <summary>
    ''' Stops all seven timers and closes the SI_ handle before showing SplashScreen2 and closing
    ''' this form.
    ''' </summary>
    Private Sub Button10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_start_window.CheckedChanged
        Timer1.Stop()
        Timer2.Stop()
        Timer3.Stop()
        Timer4.Stop()
        Timer5.Stop()
        Timer6.Stop()
        Timer_WriteParams.Stop()
        SI_SetFlowControl(gHandle, 0, 0, 0, 0, 0, 0)
        SI_Close(gHandle)
        System.Threading.Thread.Sleep(100)
        Dim s As New SplashScreen2
        s.Show()
        System.Threading.Thread.Sleep(100)
        Me.Close()
        System.Threading.Thread.Sleep(100)

    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles group_Auto.Enter

    End Sub

    ''' <summary>
    ''' Typing exactly one of two fixed words shows or hides TabControl1. The second word also hides
    ''' this text box. Both words reset sss to 0, and any other text changes nothing.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_failsafe_info.TextChanged

        If text_failsafe_info.Text = "valdania" Then
            TabControl1.Visible = True
            sss = 0

        ElseIf text_failsafe_info.Text = "rcd" Then
            TabControl1.Visible = False
            text_failsafe_info.Visible = False
            sss = 0
        End If

    End Sub

End Class
