' Lets the user edit, load, save and push a 37-byte parameter block held in buf5 (addresses 0 to
' 36) to an attached device. Each device write goes through read_write_eep, which takes its input
' from the shared globals cmd, address and data, so every write sets all three and mirrors the
' byte into buf5 first. High_re switches between a doubled and a halved range: it rescales apos,
' aneg and the offset and recomputes Manual's limits. Opening a file fills buf5 and the text
' boxes, then starts Timer7, whose tick runs opf to write the block and read it back. Most device
' handlers stop Timer1 while they work and start it again afterwards.
Imports System.Threading
Imports System.IO
Imports System.ComponentModel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when start_open is True. It first sends a four-byte frame and reads a reply. If
    ''' fs_open is also True, it writes the High or Normal flag, rescaled apos and aneg, and
    ''' possibly a new offset, then recomputes Manual's range for the version in Verdion_value.
    ''' </summary>
    Private Sub High_re_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If start_open = True Then

            Timer1.Stop()

            Manual2.Value = 1500
            mn2()
            Thread.Sleep(10)
            ' The frame is byte 102 followed by Manual.Value split into a high byte (integer
            ' division by 256) and a low byte (remainder).
            write(0) = 102
            write(1) = CByte(Manual.Value \ 256)
            write(2) = CByte(Manual.Value Mod 256)
            Label4.Text = Manual2.Value
            Label8.Text = Manual.Value

            ' write(3) makes the four bytes sum to a multiple of 256. For example, if Manual.Value
            ' is 6000, the bytes are 102, 23 and 112, which sum to 237, so f is 19. When the sum
            ' is already a multiple of 256, f comes out as 256 and is reset to 0 so it fits in a
            ' byte.
            f = 256 - (write(0) + write(1) + write(2)) Mod 256
            If f = 256 Then f = 0
            write(3) = CByte(f)

            SI_Write(CInt(gHandle), write(0), 4, gNumDevices - 1, 0)
            return_p(4) = 0
            SI_CheckRXQueue(CInt(gHandle), buf2, buf3)
            SI_Read(CInt(gHandle), return_p(0), buf2, 0, 0)
            ' Sleep blocks the UI thread for one second before TextBox1 is updated.
            Thread.Sleep(1000)
            TextBox1.Text = a3

            If fs_open = True Then
                If High_re.Checked Then

                    ' The flag (1 here, 0 in Normal) is written twice: at address 34 under command
                    ' 98 (&H62) and at address 164 under command 100 (&H64).
                    High_re.Text = "High"
                    high_reg.Text = 1
                    cmd = &H62
                    address = 34
                    data = high_reg.Text
                    buf5(address) = Convert.ToByte(data)
                    Call read_write_eep()


                    cmd = &H64
                    address = 164
                    data = high_reg.Text
                    buf5(address) = Convert.ToByte(data)
                    Call read_write_eep()


                    ' The value doubles and is clamped at 255 because Convert.ToByte cannot take
                    ' more. For example, 150 becomes 300, which is cut back to 255 and a message
                    ' is shown.
                    apos.Text = CInt(apos.Text) * 2
                    If CInt(apos.Text) > 255 Then
                        apos.Text = 255
                        MessageBox.Show("This setting can not exceed the maximum number of '255'." & Chr(13) & "Left Sets the value to '255'.", "Message")
                    End If
                    cmd = &H62
                    address = 19
                    data = apos.Text
                    buf5(address) = Convert.ToByte(data)
                    Call read_write_eep()
                    aneg.Text = CInt(aneg.Text) * 2
                    If CInt(aneg.Text) > 255 Then
                        aneg.Text = 255
                        MessageBox.Show("This setting can not exceed the maximum number of '255'." & Chr(13) & "Left Sets the value to '255'.", "Message")
                    End If
                    cmd = &H62
                    cmd = &H62
                    address = 20
                    data = aneg.Text
                    buf5(address) = Convert.ToByte(data)
                    Call read_write_eep()

                    ' Verdion_value.Text is compared as a number. TextBox10 records the branch
                    ' taken: 10 for above 30, 20 for 22 or 24 with CheckBox1 unchecked, 30 for
                    ' other values above 22, and 40 otherwise.
                    If Verdion_value.Text > 30 Then
                        ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
                        TextBox11.Text = ioffset.Text
                        ' This sets the new offset to 2*old − (sref − 512). For example, a stored
                        ' raw value of 2048 gives 512, and with sref 520 the new offset is 512 − 8
                        ' + 512 = 1016.
                        ioffset.Text = ioffset.Text - (sref.Text - 512) + ioffset.Text
                        ' The sref and ioffset terms cancel, so ioffset_M always works out to 512
                        ' × 11.71875 = 6000.
                        ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875
                        TextBox8.Text = ioffset_M
                        ' apos was doubled above, so it is halved here. For example, with apos
                        ' 200: 6000/256 × 100 + 6000 = 8343.75, and the maximum becomes
                        ' 2343.75/750 × 600 + 6000 = 7875. With aneg 200, the same steps give a
                        ' minimum of 4125.
                        mamm = (ioffset_M / 256 * (apos.Text / 2) + 6000)
                        Manual.Maximum = (mamm - ioffset_M) / 750 * 600 + 6000
                        mimm = ((ioffset_M - 12000) / 256 * (aneg.Text / 2) + 6000)
                        Manual.Minimum = (6000 - (ioffset_M - mimm) / 750 * 600)

                        ' The new offset is stored only when CheckBox1 is unchecked. It is written
                        ' at 136/137 under command 100 and at 7/8 under command 98.
                        If CheckBox1.Checked = False Then
                            TextBox10.Text = 10
                            cmd = 100
                            address = 137
                            ' The offset is stored ×4 as two bytes, high byte first. For example,
                            ' 512 × 4 = 2048, which splits into 8 and 0.
                            data = CInt(ioffset.Text * 4) Mod 256
                            buf5(address) = Convert.ToByte(data)
                            Call read_write_eep()
                            cmd = 100
                            address = 136
                            data = CInt(ioffset.Text * 4) \ 256
                            buf5(address) = Convert.ToByte(data)
                            Call read_write_eep()
                            cmd = &H62
                            address = 7
                            data = CInt(ioffset.Text * 4) \ 256
                            buf5(address) = Convert.ToByte(data)
                            Call read_write_eep()
                            cmd = &H62
                            address = 8
                            data = CInt(ioffset.Text * 4) Mod 256
                            buf5(address) = Convert.ToByte(data)
                            Call read_write_eep()

                        End If
                    ElseIf CheckBox1.Checked = False And (Verdion_value.Text = 22 Or Verdion_value.Text = 24) Then

                        ' The 22/24 branch uses apos and aneg unscaled and a 1500 divisor instead
                        ' of 750. ioffset_M is not recomputed in this branch, so it keeps its
                        ' earlier value.
                        mamm = (ioffset_M / 256 * (apos.Text / 1) + 6000)
                        Manual.Maximum = (mamm - ioffset_M) / 1500 * 600 + 6000
                        mimm = ((ioffset_M - 12000) / 256 * (aneg.Text / 1) + 6000)
                        Manual.Value = (Manual.Maximum - Manual.Minimum) / 2 + Manual.Minimum
                        TextBox10.Text = 20

                    ElseIf Verdion_value.Text > 22 Then

                        ' This branch covers versions above 22 that matched nothing earlier,
                        ' including 24 when CheckBox1 is checked. It scales by 670 instead of 600
                        ' and centres Manual.Value.
                        mamm = (ioffset_M / 256 * (apos.Text / 1) + 6000)
                        Manual.Maximum = (mamm - ioffset_M) / 750 * 670 + 6000
                        mimm = ((ioffset_M - 12000) / 256 * (aneg.Text / 1) + 6000)
                        Manual.Minimum = (6000 - (ioffset_M - mimm) / 750 * 670)
                        Manual.Value = (Manual.Maximum - Manual.Minimum) / 2 + Manual.Minimum
                        TextBox10.Text = 30

                    Else

                        ' Here the range is fixed, and the centre is (8400 − 3600)/2 + 3600 =
                        ' 6000.
                        Manual.Maximum = 8400
                        Manual.Minimum = 3600
                        Manual.Value = (Manual.Maximum - Manual.Minimum) / 2 + Manual.Minimum
                        TextBox10.Text = 40

                    End If

                    ' apos and aneg are also mirrored to 150 and 151 under command 100.
                    cmd = &H64
                    address = 150
                    data = apos.Text
                    buf5(address) = Convert.ToByte(data)
                    Call read_write_eep()
                    cmd = &H64
                    address = 151
                    data = aneg.Text
                    buf5(address) = Convert.ToByte(data)
                    Call read_write_eep()

                Else

                    ' The Normal branch clears the flag and halves apos and aneg, undoing the High
                    ' doubling.
                    High_re.Text = "Normal"
                    high_reg.Text = 0
                    cmd = &H62
                    address = 34
                    data = high_reg.Text
                    buf5(address) = Convert.ToByte(data)
                    Call read_write_eep()


                    cmd = &H64
                    address = 164
                    data = high_reg.Text
                    buf5(address) = Convert.ToByte(data)
                    Call read_write_eep()


                    apos.Text = CInt(apos.Text) / 2
                    cmd = &H62
                    address = 19
                    data = apos.Text
                    buf5(address) = Convert.ToByte(data)
                    Call read_write_eep()

                    aneg.Text = CInt(aneg.Text) / 2
                    cmd = &H62
                    address = 20
                    data = aneg.Text
                    buf5(address) = Convert.ToByte(data)
                    Call read_write_eep()

                    If Verdion_value.Text > 30 Then
                        ' This inverts the High formula: new = (sref − 512 + old)/2. For example,
                        ' with a stored 1016 and sref 520, it gives (8 + 1016)/2 = 512, the value
                        ' High started from.
                        ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
                        TextBox12.Text = ioffset.Text
                        ioffset.Text = (sref.Text - 512 - ioffset.Text) / 2 + ioffset.Text
                        ioffset_M = (sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875
                        TextBox8.Text = ioffset_M
                        mimm = ((ioffset_M - 12000) / 256 * (aneg.Text / 2) + 6000)
                        Manual.Minimum = (6000 - (ioffset_M - mimm) / 750 * 600)
                        mamm = (ioffset_M / 256 * (apos.Text / 2) + 6000)
                        Manual.Maximum = (mamm - ioffset_M) / 750 * 600 + 6000
                        TextBox10.Text = 10

                        ' In Normal the offset bytes are written whether or not CheckBox1 is
                        ' checked, and 136 is written before 137.
                        cmd = 100
                        address = 136
                        data = CInt(ioffset.Text * 4) \ 256
                        buf5(address) = Convert.ToByte(data)
                        Call read_write_eep()
                        cmd = 100
                        address = 137
                        data = CInt(ioffset.Text * 4) Mod 256
                        buf5(address) = Convert.ToByte(data)
                        Call read_write_eep()
                        cmd = &H62
                        address = 7
                        data = CInt(ioffset.Text * 4) \ 256
                        buf5(address) = Convert.ToByte(data)
                        Call read_write_eep()
                        cmd = &H62
                        address = 8
                        data = CInt(ioffset.Text * 4) Mod 256
                        buf5(address) = Convert.ToByte(data)
                        Call read_write_eep()

                    ElseIf CheckBox1.Checked = False And (Verdion_value.Text = 22 Or Verdion_value.Text = 24) Then

                        mamm = (ioffset_M / 256 * (apos.Text / 1) + 6000)
                        Manual.Maximum = (mamm - ioffset_M) / 1500 * 600 + 6000
                        mimm = ((ioffset_M - 12000) / 256 * (aneg.Text / 1) + 6000)
                        Manual.Minimum = (6000 - (ioffset_M - mimm) / 1500 * 600)
                        Manual.Value = (Manual.Maximum - Manual.Minimum) / 2 + Manual.Minimum
                        TextBox10.Text = 20

                    ElseIf Verdion_value.Text > 22 Then

                        mamm = (ioffset_M / 256 * (apos.Text / 1) + 6000)
                        Manual.Maximum = (mamm - ioffset_M) / 750 * 670 + 6000
                        mimm = ((ioffset_M - 12000) / 256 * (aneg.Text / 1) + 6000)
                        Manual.Minimum = (6000 - (ioffset_M - mimm) / 750 * 670)
                        Manual.Value = (Manual.Maximum - Manual.Minimum) / 2 + Manual.Minimum
                        TextBox10.Text = 30

                    Else

                        ' In this case Manual.Value is left where it was rather than recentred.
                        Manual.Maximum = 8400
                        Manual.Minimum = 3600
                        TextBox10.Text = 40

                    End If

                End If
                ' These writes run after both the High and Normal branches.
                cmd = &H64
                address = 150
                data = apos.Text
                buf5(address) = Convert.ToByte(data)
                Call read_write_eep()
                cmd = &H64
                address = 151
                data = aneg.Text
                buf5(address) = Convert.ToByte(data)
                Call read_write_eep()

            End If

            ' Timer1 is restarted only on the start_open path, after all device traffic is done.
            Timer1.Start()

        End If

    End Sub

    ''' <summary>
    ''' Builds fpos from EPA.Value/4 and the offset's distance from 1000. It picks one of four cases
    ''' by comparing against ioffset and reading Direction, and records the case (1 to 4) in
    ''' TextBox16.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If CInt(EPA.Value / 4) >= CInt(ioffset.Text) Then

            If Direction.Checked = True Then
                ' For example, EPA.Value 2400 gives 600. With ioffset 512 the distance is 488, so
                ' fpos is 1088 when Direction is checked and 112 when it is not.
                fpos.Text = CInt(EPA.Value / 4) + CInt(1000 - ioffset.Text)
                TextBox16.Text = 1

            Else

                fpos.Text = CInt(EPA.Value / 4) - CInt(1000 - ioffset.Text)
                TextBox16.Text = 2

            End If
        Else

            If Direction.Checked = True Then
                ' Math.Abs changes the result only when ioffset exceeds 1000. For example, with
                ' EPA 1600 (400) and ioffset 512, fpos is −88 when Direction is checked and 888
                ' when it is not.
                fpos.Text = CInt(EPA.Value / 4) - Math.Abs(CInt(1000 - ioffset.Text))
                TextBox16.Text = 3
            Else

                fpos.Text = CInt(EPA.Value / 4) + Math.Abs(CInt(1000 - ioffset.Text))
                TextBox16.Text = 4

            End If
        End If

        Label3.Text = fpos.Text

        ' fpos × 4 is split into a high and a low byte at 25/26 (command 98) and at 148/149
        ' (command 100). For example, 1088 × 4 = 4352 gives 17 and 0. A negative value or one
        ' above 16383 makes Convert.ToByte throw.
        cmd = &H62
        address = 25
        data = (Convert.ToInt64(fpos.Text * 4) \ 256)
        buf5(address) = Convert.ToByte(data)
        Call read_write_eep()
        cmd = &H62
        address = 26
        data = (fpos.Text * 4) Mod 256
        buf5(address) = Convert.ToByte(data)
        Call read_write_eep()
        cmd = 100
        address = 148
        data = (Convert.ToInt64(fpos.Text * 4) \ 256)
        buf5(address) = Convert.ToByte(data)
        Call read_write_eep()
        cmd = 100
        address = 149
        data = (fpos.Text * 4) Mod 256
        buf5(address) = Convert.ToByte(data)
        Call read_write_eep()
        MessageBox.Show("FS_position is set", "Message")
    End Sub

    ''' <summary>
    ''' Reloads either the user parameters, clearing buf5(0 to 36) first, or the factory ones. RFT
    ''' records which was chosen.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If User_Para.Checked Then
            RFT = False
            For c = 0 To 36
                buf5(c) = 0
            Next
            Timer1.Stop()
            ProgressBar6.Value = 10
            ProgressBar6.Value += 10
            Call read_servo()

        ElseIf Factory_Para.Checked Then
            RFT = True
            Timer1.Stop()
            ProgressBar6.Value = 10
            ProgressBar6.Value += 10
            Call read_factory()

        End If
        ' Timer1 is restarted even when neither option is checked.
        Timer1.Start()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RFT = True
        Timer1.Stop()
        ProgressBar6.Value = 10
        ProgressBar6.Value += 10
        Call read_factory()
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Writes all 37 buf5 bytes with command 98. buf31 collects the sum of bytes 0 to 27. The bar
    ''' climbs from 10 to 84 and is then set to 100.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ProgressBar6.Value = 10
        buf31 = 0
        For c = 0 To 36
            cmd = 98
            address = c
            data = buf5(c)
            Call read_write_eep()
            If c < 28 Then buf31 += data
            ProgressBar6.Value += 2
        Next
        ProgressBar6.Value = 100
        MessageBox.Show("completed!!", "Message")

    End Sub

    ''' <summary>
    ''' Loads the factory block, writes it back with command 98, then rereads the user parameters.
    ''' RF is set here, not RFT.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        RF = True
        Timer1.Stop()
        ProgressBar6.Value = 10
        ProgressBar6.Value += 10
        Call read_factory()

        ProgressBar6.Value = 10
        For c = 0 To 36
            cmd = 98
            address = c
            data = buf5(c)
            Call read_write_eep()
            ' buf31 adds return_p(4) after each write and is not reset before the loop.
            If c < 28 Then buf31 += return_p(4)
            ' The bar advances only on even addresses, 19 steps of 2, so it ends at 48.
            If c Mod 2 = 0 Then
                ProgressBar6.Value += 2
            End If
        Next

        ProgressBar6.Value = 10
        ProgressBar6.Value += 10
        Call read_servo()

        Timer1.Start()
        MessageBox.Show("completed!!", "Message")

    End Sub


    ''' <summary>
    ''' Forces User_Para on and rereads the parameters.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        User_Para.Checked = True
        Timer1.Stop()

        ProgressBar6.Value = 10
        ProgressBar6.Value += 10
        Call read_servo()
        Timer1.Start()
        MessageBox.Show("completed!!", "Message")

    End Sub

    ''' <summary>
    ''' Configures the .HHP save dialog. The file itself is written in SaveFileDialog1_FileOk.
    ''' </summary>
    Private Sub SAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        With SaveFileDialog1
            Timer1.Stop()
            .InitialDirectory = sp & "\DPC-11\DSERVO"
            .Filter = "Text FIle|*.HHP"
            .FilterIndex = 1
            .Title = "Save an Text File"
            Timer1.Start()
            .RestoreDirectory = True
        End With
        SaveFileDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Configures the .HHP open dialog. Loading happens in OpenFileDialog1_FileOk.
    ''' </summary>
    Private Sub OPEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With OpenFileDialog1
            .InitialDirectory = sp & "firmware"
            .Filter = "Text FIle|*.HHP"
            .FilterIndex = 1
            .Title = "Open an Text File"
            Timer1.Start()
            .RestoreDirectory = True
        End With
        OpenFileDialog1.ShowDialog()
    End Sub
    ''' <summary>
    ''' File.Create replaces any existing file. Each buf5 element is written at offset c, so the
    ''' layout matches the one-byte-per-position read in OpenFileDialog1_FileOk.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)

        BW = New BinaryWriter(File.Create(SaveFileDialog1.FileName))
        For c = 0 To 36
            BW.Seek(c, SeekOrigin.Begin)
            BW.Write(buf5(c))
        Next c
        BW.Close()
        MessageBox.Show("Save completed.!!", "Message")

    End Sub
    ''' <summary>
    ''' Writes all 37 bytes under command 98, summing bytes 0 to 27 into buf31. It then selects
    ''' User_Para, rereads the parameters and restarts Timer1.
    ''' </summary>
    Sub opf()
        ' Stopping Timer7 first makes each Timer7.Start produce a single run.
        Timer7.Stop()
        ProgressBar6.Value = 10
        buf31 = 0
        For c = 0 To 36

            cmd = 98
            address = c
            data = buf5(c)
            Call read_write_eep()
            If c < 28 Then buf31 += data
            ProgressBar6.Value += 2
        Next
        ProgressBar6.Value = 100
        User_Para.Checked = True
        ProgressBar6.Value = 1
        Call read_servo()
        MessageBox.Show("Open completed.!!", "Message")
        Timer1.Start()
    End Sub
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        opf()
    End Sub

    ''' <summary>
    ''' Copies every byte of the chosen file into buf5 from index 0. The file must be no longer than
    ''' buf5. The reader is closed in Finally even if a read fails.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
        BR = New BinaryReader(File.Open(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read))
        Try
        pos = 0
        length = BR.BaseStream.Length

        Do While pos < length
            buf5(pos) = BR.ReadByte()
            pos += 1
        Loop
        Finally
            BR.Close()
        End Try

        ' Two-byte fields are high byte first, and several are stored ×4. For example, buf5(7)=8
        ' and buf5(8)=0 give 2048/4 = 512 for ioffset.
        kp_min.Text = buf5(0)
        kp_max.Text = buf5(1)
        kpj.Text = buf5(2)
        kd.Text = buf5(3)
        kdj.Text = buf5(4)
        kv.Text = buf5(6)
        asccnt.Text = buf5(5)
        ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
        imin.Text = buf5(13) * 256 + buf5(14)
        imax.Text = buf5(15) * 256 + buf5(16)

        smin.Text = (buf5(9) * 256 + buf5(10)) / 4
        sref.Text = (buf5(17) * 256 + buf5(18)) / 4
        smax.Text = (buf5(11) * 256 + buf5(12)) / 4

        fpos.Text = CInt((buf5(25) * 256 + buf5(26)) / 4)

        ms_time.Text = buf5(23) * 256 + buf5(24)
        apos.Text = buf5(19)
        aneg.Text = buf5(20)
        status.Text = buf5(27)
        type.Text = buf5(29)
        diss_limit.Text = buf5(32)
        stell_limit.Text = buf5(33)
        high_reg.Text = buf5(34)
        stretch.Text = buf5(35)
        fs_time.Text = buf5(21) * 256 + buf5(22)

        Label3.Text = fpos.Text
        ' Starting Timer7 defers writing the block to the device (opf) to a later tick, after this
        ' handler returns.
        Timer7.Start()
    End Sub

    ''' <summary>
    ''' Stops all seven timers, resets flow control and closes the device handle. It then shows
    ''' SplashScreen2 and closes this form, with short sleeps between the steps.
    ''' </summary>
    Private Sub Button10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.CheckedChanged
        Timer1.Stop()
        Timer2.Stop()
        Timer3.Stop()
        Timer4.Stop()
        Timer5.Stop()
        Timer6.Stop()
        Timer7.Stop()
        SI_SetFlowControl(gHandle, 0, 0, 0, 0, 0, 0)
        SI_Close(gHandle)
        System.Threading.Thread.Sleep(100)
        Dim s As New SplashScreen2
        s.Show()
        System.Threading.Thread.Sleep(100)
        Me.Close()
        System.Threading.Thread.Sleep(100)

    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub

    ''' <summary>
    ''' Compares the whole text on every change. One fixed string shows TabControl1; another hides
    ''' both TabControl1 and TextBox7. Both reset sss to 0, and any other text changes nothing.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If TextBox7.Text = "valdania" Then
            TabControl1.Visible = True
            sss = 0

        ElseIf TextBox7.Text = "rcd" Then
            TabControl1.Visible = False
            TextBox7.Visible = False
            sss = 0
        End If

    End Sub

End Class
