' Handles the EPA buttons and the interface poll of the HS-5/7 window. Reset reads the offset and
' end points back from the servo. Cancel restores the snapshot that checking chk_EPA_Setting took
' in buf5(207, 208, 219, 220), and OK keeps what the user set. Each of the three writes the end
' points and the offset through read_write_eep, keeps buf5 in step with every write, recomputes
' the Manual limits from the version text, and returns the EPA controls to idle. Every servo
' exchange goes through the shared cmd, address and data fields, so all three must be set just
' before each read_write_eep call, and a read's result is taken from return_p(4) right after.
' Timer6 looks for the interface by product string and, when no device is attached, closes the
' handle and disables the setting groups.
Partial Public Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads bytes 55, 56, 67 and 68 with cmd &amp;H61, taking each result from return_p(4). It
    ''' treats 55 and 56 as the offset and 67 and 68 as the end points, and those values then
    ''' overwrite both written copies, so any EPA edit in progress is lost.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_epa_reset.Click
        cmd = &H61
        address = 55
        data = 0
        read_write_eep()

        buf5(55) = return_p(4)
        cmd = &H61
        address = 56
        data = 0
        read_write_eep()

        buf5(56) = return_p(4)
        ' The two bytes form a 16-bit count divided by four: bytes 2 and 0 give (2 × 256 + 0) / 4
        ' = 128.
        ioffset.Text = (buf5(55) * 256 + buf5(56)) / 4
        cmd = &H61
        address = 67
        data = 0
        read_write_eep()
        buf5(67) = return_p(4)
        ' With High_re clear the stored end point is halved for display, so 120 shows as 60; with
        ' it checked the byte is shown as it is.
        If High_re.Checked = True Then
            apos.Text = buf5(67)
        Else
            apos.Text = buf5(67) / 2
        End If
        cmd = &H61
        address = 68
        data = 0
        read_write_eep()
        buf5(68) = return_p(4)
        If High_re.Checked = True Then
            aneg.Text = buf5(68)
        Else
            aneg.Text = buf5(68) / 2
        End If
        '**********9063***********************


        cmd = &H62
        ' Each end point goes to two places, address 19 or 20 with cmd &H62 and address 150 or 151
        ' with cmd &H64. buf5 mirrors every written address, so later reads of buf5(19), buf5(20),
        ' buf5(7) and buf5(8) see what was sent.
        address = 19
        data = apos.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 150
        data = apos.Text
        buf5(address) = data
        read_write_eep()


        cmd = &H62
        address = 20
        data = aneg.Text
        buf5(address) = data
        read_write_eep()


        cmd = &H64
        address = 151
        data = aneg.Text
        buf5(address) = data
        read_write_eep()


        cmd = &H62
        address = 7
        ' The offset goes back as two bytes, high byte first: 128 × 4 = 512 gives 2 at address 7
        ' and 0 at address 8, the inverse of how it was read.
        data = CInt(ioffset.Text * 4) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H62
        address = 8
        data = CInt(ioffset.Text * 4) Mod 256
        buf5(address) = data
        read_write_eep()

        '**********calculation new ioffset with core firmware***************

        If Verdion_value.Text > 30 Then
            ' Branches are tried in order, so any version above 30 takes this one whatever
            ' CheckBox1 holds. The comparisons rely on VB converting the version text to a number.
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ' The sref and ioffset terms cancel, so ioffset_M comes to 512 × 11.71875 = 6000
            ' whenever both texts are numeric, and the limits below are centred on 6000.
            ioffset_M = ((sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875)
            ' With apos and aneg both 64, Maximum is 6000 / 256 × 32 + 6000 = 6750, scaled to
            ' (6750 − 6000) / 750 × 600 + 6000 = 6600. Minimum is −6000 / 256 × 32 + 6000 = 5250,
            ' scaled to 6000 − 750 / 750 × 600 = 5400.
            Manual.Maximum = ((ioffset_M / 256) * (apos.Text / 2)) + 6000
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 750 * 600 + 6000
            Manual.Minimum = (((ioffset_M - 12000) / 256) * (aneg.Text / 2)) + 6000
            Manual.Minimum = 6000 - (ioffset_M - Manual.Minimum) / 750 * 600

        ElseIf CheckBox1.Checked = False And (Verdion_value.Text = 22 Or Verdion_value.Text = 24) Then
            ' Versions 22 and 24 with CheckBox1 clear use the undivided end point over a 1500
            ' span: apos 64 gives 7500 before scaling and 6600 after, the same as the branch
            ' above.
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = ((sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875)
            Manual.Maximum = ((ioffset_M / 256) * (apos.Text / 1)) + 6000
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 1500 * 600 + 6000
            Manual.Minimum = (((ioffset_M - 12000) / 256) * (aneg.Text / 1)) + 6000
            Manual.Minimum = 6000 - (ioffset_M - Manual.Minimum) / 1500 * 600

        ElseIf Verdion_value.Text > 22 Then
            ' Reached by versions above 22 up to 30 that the branch above did not take, such as 24
            ' with CheckBox1 checked. Here apos 64 gives 7500, and scaling by 670 / 750 turns that
            ' into 7340.
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = ((sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875)
            Manual.Maximum = ((ioffset_M / 256) * (apos.Text / 1)) + 6000
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 750 * 670 + 6000
            Manual.Minimum = (((ioffset_M - 12000) / 256) * (aneg.Text / 1)) + 6000
            Manual.Minimum = 6000 - (ioffset_M - Manual.Minimum) / 750 * 670


        Else
            ' Any other version, including 22 with CheckBox1 checked, gets a fixed range of 3600
            ' to 8400 and leaves ioffset.Text as it was read above.
            Manual.Maximum = 8400
            Manual.Minimum = 3600
        End If
        '*********************************

        cmd = &H64
        ' The offset is written a second time, with cmd &H64 at 136 and 137, after the version
        ' branch has had its chance to reload ioffset.Text from buf5(7) and buf5(8).
        address = 136
        data = CInt(ioffset.Text * 4) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 137
        data = CInt(ioffset.Text * 4) Mod 256
        buf5(address) = data
        read_write_eep()
        ' Unchecking chk_EPA_Setting runs its CheckedChanged handler, which stops Timer5. OK and
        ' Cancel set the same idle state.
        chk_EPA_Setting.Checked = False
        chk_EPA_Setting.Enabled = True
        HScrollBar_EPA.Enabled = True
        btn_EPA_OK.Enabled = False
        btn_EPA_Center.Enabled = False
        btn_EPA_FS_Position.Enabled = False
        btn_EPA_left_or_right.Enabled = False
        btn_EPA_Cancel.Enabled = False
        btn_epa_reset.Enabled = False
        lbl_EPA_Left.Visible = False
        lbl_EPA_Right.Visible = False
        lbl_EPA_Center.Visible = False
        lbl_temp_value_on_param_grouop.Visible = False

        MessageBox.Show("EPA Reset", "Message")
        btn_pos_1500.Select()
    End Sub

    ''' <summary>
    ''' Keeps the end points and offset set while chk_EPA_Setting was checked, sends them with cmd
    ''' &amp;H64, and recomputes the Manual limits in the same way as Reset and Cancel.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_EPA_OK.Click
        ' When Direction is clear and dc is 1, the end points are swapped, so apos 70 and aneg 60
        ' become 60 and 70, and the swapped pair is rewritten at 19 and 20.
        If Direction.Checked = False And dc = 1 Then

            pn = apos.Text
            apos.Text = aneg.Text
            aneg.Text = pn
            cmd = &H62
            address = 19
            data = apos.Text
            buf5(address) = data
            read_write_eep()


            cmd = &H62
            address = 20
            data = aneg.Text
            buf5(address) = data
            read_write_eep()
            ' Clearing dc stops a later OK from swapping the pair back unless dc is set to 1
            ' again.
            dc = 0

        End If
        '*********************************
        cmd = &H64
        ' Unlike Reset and Cancel, this step writes ioffset.Text at 136 and 137 before the version
        ' branch reloads it, and addresses 7 and 8 are not written.
        address = 136
        data = CInt(ioffset.Text * 4) \ 256
        buf5(address) = data
        read_write_eep()


        cmd = &H64
        address = 137
        data = CInt(ioffset.Text * 4) Mod 256
        buf5(address) = data

        read_write_eep()

        '****WRITE NEW EPA to DSERVO RAM new&old core*****
        cmd = &H64
        address = 150
        data = apos.Text
        buf5(address) = data
        read_write_eep()


        cmd = &H64
        address = 151
        data = aneg.Text
        buf5(address) = data
        read_write_eep()

        '**********calculation new ioffset with core firmware***************

        If Verdion_value.Text > 30 Then
            ' The reload uses whatever buf5(7) and buf5(8) hold at this point, because OK sends
            ' nothing to those addresses.
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = ((sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875)
            Manual.Maximum = ((ioffset_M / 256) * (apos.Text / 2)) + 6000
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 750 * 600 + 6000
            Manual.Minimum = (((ioffset_M - 12000) / 256) * (aneg.Text / 2)) + 6000
            Manual.Minimum = 6000 - (ioffset_M - Manual.Minimum) / 750 * 600

        ElseIf CheckBox1.Checked = False And (Verdion_value.Text = 22 Or Verdion_value.Text = 24) Then
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = ((sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875)
            Manual.Maximum = ((ioffset_M / 256) * (apos.Text / 1)) + 6000
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 1500 * 600 + 6000
            Manual.Minimum = (((ioffset_M - 12000) / 256) * (aneg.Text / 1)) + 6000
            Manual.Minimum = 6000 - (ioffset_M - Manual.Minimum) / 1500 * 600

        ElseIf Verdion_value.Text > 22 Then
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = ((sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875)
            Manual.Maximum = ((ioffset_M / 256) * (apos.Text / 1)) + 6000
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 750 * 670 + 6000
            Manual.Minimum = (((ioffset_M - 12000) / 256) * (aneg.Text / 1)) + 6000
            Manual.Minimum = 6000 - (ioffset_M - Manual.Minimum) / 750 * 670

        Else
            Manual.Maximum = 8400
            Manual.Minimum = 3600
        End If
        '*********************************
        chk_EPA_Setting.Checked = False
        chk_EPA_Setting.Enabled = True
        HScrollBar_EPA.Enabled = True
        btn_EPA_OK.Enabled = False
        btn_EPA_Center.Enabled = False
        btn_EPA_FS_Position.Enabled = False
        btn_EPA_left_or_right.Enabled = False
        btn_EPA_Cancel.Enabled = False
        btn_epa_reset.Enabled = False
        lbl_EPA_Left.Visible = False
        lbl_EPA_Right.Visible = False
        lbl_temp_value_on_param_grouop.Visible = False
        MessageBox.Show("EPA setting completed", "Message")
        btn_pos_1500.Select()
    End Sub

    ''' <summary>
    ''' Depends on the snapshot that the chk_EPA_Setting handler takes when checked. That handler
    ''' also enables this button, so buf5(207), buf5(208), buf5(219) and buf5(220) hold the values
    ''' from before the edit.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_EPA_Cancel.Click
        apos.Text = buf5(219)
        aneg.Text = buf5(220)
        ioffset.Text = (buf5(207) * 256 + buf5(208)) / 4
        '*************************************
        cmd = &H62
        address = 19
        data = apos.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 150
        data = apos.Text
        buf5(address) = data
        read_write_eep()



        cmd = &H62
        address = 20
        data = aneg.Text
        buf5(address) = data
        read_write_eep()

        cmd = &H64
        address = 151
        data = aneg.Text
        buf5(address) = data
        read_write_eep()


        ' Restoring the offset also rewrites addresses 7 and 8, so the version branch below
        ' reloads the restored value: snapshot bytes 2 and 0 give 128 again.
        cmd = &H62
        address = 7
        data = CInt(ioffset.Text * 4) \ 256
        buf5(address) = data
        read_write_eep()

        cmd = &H62
        address = 8
        data = CInt(ioffset.Text * 4) Mod 256
        buf5(address) = data
        read_write_eep()

        '**********calculation new ioffset with core firmware***************

        If Verdion_value.Text > 30 Then
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = ((sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875)
            Manual.Maximum = ((ioffset_M / 256) * (apos.Text / 2)) + 6000
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 750 * 600 + 6000
            Manual.Minimum = (((ioffset_M - 12000) / 256) * (aneg.Text / 2)) + 6000
            Manual.Minimum = 6000 - (ioffset_M - Manual.Minimum) / 750 * 600

        ElseIf CheckBox1.Checked = False And (Verdion_value.Text = 22 Or Verdion_value.Text = 24) Then
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = ((sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875)
            Manual.Maximum = ((ioffset_M / 256) * (apos.Text / 1)) + 6000
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 1500 * 600 + 6000
            Manual.Minimum = (((ioffset_M - 12000) / 256) * (aneg.Text / 1)) + 6000
            Manual.Minimum = 6000 - (ioffset_M - Manual.Minimum) / 1500 * 600

        ElseIf Verdion_value.Text > 22 Then
            ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
            ioffset_M = ((sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875)
            Manual.Maximum = ((ioffset_M / 256) * (apos.Text / 1)) + 6000
            Manual.Maximum = (Manual.Maximum - ioffset_M) / 750 * 670 + 6000
            Manual.Minimum = (((ioffset_M - 12000) / 256) * (aneg.Text / 1)) + 6000
            Manual.Minimum = 6000 - (ioffset_M - Manual.Minimum) / 750 * 670

        Else
            Manual.Maximum = 8400
            Manual.Minimum = 3600
        End If
        '*********************************

        cmd = &H64
        address = 136
        data = CInt(ioffset.Text * 4) \ 256
        buf5(address) = data
        read_write_eep()


        cmd = &H64
        address = 137
        data = CInt(ioffset.Text * 4) Mod 256
        buf5(address) = data
        read_write_eep()
        chk_EPA_Setting.Checked = False
        chk_EPA_Setting.Enabled = True
        HScrollBar_EPA.Enabled = True
        btn_EPA_OK.Enabled = False
        btn_EPA_Center.Enabled = False
        btn_EPA_FS_Position.Enabled = False
        btn_EPA_left_or_right.Enabled = False
        btn_EPA_Cancel.Enabled = False
        btn_epa_reset.Enabled = False
        lbl_EPA_Left.Visible = False
        lbl_EPA_Right.Visible = False
        lbl_temp_value_on_param_grouop.Visible = False
        MessageBox.Show("CANCEL", "Message")
        btn_pos_1500.Select()
    End Sub

    ''' <summary>
    ''' Polls for the interface. Each device's product string is fetched in turn, and buf4(0) to
    ''' buf4(38) are appended to sbuf(10) one character at a time.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' Counts the attached devices on every tick; a count of zero takes the disconnect branch
        ' below.
        Call SI_GetNumDevices(gNumDevices)

        If (gNumDevices > 0) Then

            For a = 0 To gNumDevices - 1
                ' The product string lands in buf4. sbuf(10) is rebuilt from empty for each
                ' device, so one device's characters never carry into the next.
                Call SI_GetProductString(a, buf4(0), 0)
                sbuf(10) = ""

                For i = 0 To 38

                    sbuf(10) = sbuf(10) & Chr(buf4(i))

                    ' Each growing prefix is compared, so a match can only happen once all 39
                    ' characters are appended. A device list with no match leaves the panel colour
                    ' unchanged.
                    If sbuf(10) = "valdania_bl_servo_interface_model_#_001" Then
                        ' If several devices match, the last index is the one kept.
                        cNumDevices = a
                        panel_interface_connection.BackColor = Color.Green
                    End If

                Next
            Next


        Else
            ' Closes the handle and disables every setting group, so their handlers cannot send
            ' while nothing is attached. Timer1 is stopped here and Timer4 is started.
            panel_interface_connection.BackColor = Color.Red
            port_open = True
            SI_Close(gHandle)
            a3 = 0
            Me.prog_percent.Value = 0
            Me.Timer4.Start()
            Me.Timer1.Stop()
            Me.group_Manual.Enabled = False
            Me.group_Auto.Enabled = False
            Me.group_FailSafe.Enabled = False
            Me.group_Deadband.Enabled = False
            Me.group_Speed.Enabled = False
            Me.group_Program.Enabled = False
            Me.group_EPA.Enabled = False
            Me.group_OLP.Enabled = False
            Me.group_OpenSave.Enabled = False

            start_open = False
            lbl_connect_info.Text = "Please check your servo connection."
        End If
    End Sub

    ''' <summary>
    ''' The fifth click hides text_failsafe_info, and the tenth click shows it and resets the count,
    ''' so it alternates every five clicks.
    ''' </summary>
    Private Sub connected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_connect_info.Click
        ' The count returns to 0 on the tenth click before the five-check runs, so that click only
        ' shows the box.
        sss = sss + 1
        If sss = 10 Then
            Me.text_failsafe_info.Visible = True
            sss = 0
        End If
        If sss = 5 Then
            Me.text_failsafe_info.Visible = False
        End If

    End Sub

    Private Sub GroupBox9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles group_Connection.Enter

    End Sub

End Class
