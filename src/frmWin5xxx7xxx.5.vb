' Handles three settings controls on the servo configuration form: the end-point button and the
' fail-safe and direction toggles. Each write sets the shared cmd, address and data fields, copies
' data into buf5 at that address, and then calls read_write_eep, in that order. Address 27 holds a
' status sum to which fail-safe contributes 2 and direction contributes 1. Addresses 19 and 20
' hold the right and left end points. The end-point handler also recomputes Manual's Minimum or
' Maximum from the stored value, using a formula chosen by the version number in Verdion_value.
Imports System.Media

Partial Public Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks which end to store by comparing the position rebuilt as (return_p(4)*256 +
    ''' return_p(5))*4 with epa_adc. For example, 2 and 0 give 2048. Above epa_adc it sets the left
    ''' end (aneg, address 20), below it sets the right end (apos, address 19), and an exact match
    ''' does nothing.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_EPA_left_or_right.Click
        ' The label text is compared numerically under late binding, so the handler acts only for
        ' values strictly between 0 and 1024; anything else reaches the out-of-range message.
        If (lbl_temp_value_on_param_grouop.Text > 0) And (lbl_temp_value_on_param_grouop.Text < 1024) Then
            If (return_p(4) * 256 + return_p(5)) * 4 > epa_adc Then
                ' CInt rounds to the nearest integer with halves going to even, so 12.5 becomes
                ' 12.
                lbl_EPA_Left.Text = CInt(lbl_EPA_Value.Text)
                aneg.Text = lbl_EPA_Left.Text
                ' Only values below 256 fit the one-byte slot; 256 and up take the Else branch and
                ' are clamped to 255.
                If aneg.Text < 256 Then
                    ' read_write_eep takes no arguments, so cmd, address and data, plus the buf5
                    ' copy, must all be set before each call.
                    cmd = 98
                    address = 20
                    data = aneg.Text
                    buf5(address) = data

                    Call read_write_eep()

                    ' With Direction unchecked on versions below 30, the same value also goes to
                    ' the right end at address 19, keeping both ends equal; otherwise only the
                    ' left end changes.
                    If (Direction.Checked = False) And (Verdion_value.Text < 30) Then
                        cmd = 98
                        address = 19
                        data = aneg.Text
                        buf5(address) = data
                        Call read_write_eep()
                    End If


                    ' Versions above 30 halve the value first, so aneg 128 gives ioffset_M - 1500.
                    ' Versions 25 to 30, and 24 with CheckBox1 checked, use the full value, so 128
                    ' gives ioffset_M - 3000. Version 22 with CheckBox1 checked matches no branch
                    ' and leaves Minimum unchanged.
                    If Verdion_value.Text > 30 Then
                        Manual.Minimum = (-23.4375 * (aneg.Text / 2)) + ioffset_M
                    ElseIf ((CheckBox1.Checked = False) And (Verdion_value.Text = 22 Or Verdion_value.Text = 24)) Then
                        ' Two-step mapping for versions 22 and 24. With ioffset_M = 12000 the
                        ' first step gives 6000, and the second gives 6000 - ((12000 -
                        ' 6000)/1500)*600 = 3600.
                        Manual.Minimum = (ioffset_M - 12000) / 256 * (aneg.Text / 1) + 6000

                        Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 1500) * 600

                    ElseIf Verdion_value.Text > 23 Then
                        Manual.Minimum = (-23.4375 * (aneg.Text)) + ioffset_M
                    End If

                    TextBox5.Text = "L"

                    MessageBox.Show("Left is set", "Message")
                    ' dc is set to 1 only on this in-range path, not when the value was clamped.
                    dc = 1
                Else
                    ' The clamped value is written only to address 20; the right end is not
                    ' mirrored here.
                    aneg.Text = 255
                    lbl_EPA_Left.Text = 255
                    cmd = 98
                    address = 20
                    data = aneg.Text
                    buf5(address) = data
                    Call read_write_eep()

                    If Verdion_value.Text > 30 Then
                        Manual.Minimum = (-23.4375 * (aneg.Text / 2)) + ioffset_M
                    ElseIf ((CheckBox1.Checked = False) And (Verdion_value.Text = 22 Or Verdion_value.Text = 24)) Then
                        Manual.Minimum = (ioffset_M - 12000) / 256 * (aneg.Text / 1) + 6000

                        Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 1500) * 600

                    ElseIf Verdion_value.Text > 23 Then
                        Manual.Minimum = (-23.4375 * (aneg.Text)) + ioffset_M
                    End If

                    TextBox5.Text = "L"
                    MessageBox.Show("This setting can not exceed the maximum number of '255'." + Chr(13) + "Left Sets the value to '255'.", "Message")
                End If
                ' Evaluates the same version-dependent formula again, using aneg.Text as it stands
                ' after either branch.
                If Verdion_value.Text > 30 Then
                    Manual.Minimum = (-23.4375 * (aneg.Text / 2)) + ioffset_M
                ElseIf ((CheckBox1.Checked = False) And (Verdion_value.Text = 22 Or Verdion_value.Text = 24)) Then
                    Manual.Minimum = (ioffset_M - 12000) / 256 * (aneg.Text / 1) + 6000

                    Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 1500) * 600

                ElseIf Verdion_value.Text > 23 Then
                    Manual.Minimum = (-23.4375 * (aneg.Text)) + ioffset_M
                End If

            ElseIf (return_p(4) * 256 + return_p(5)) * 4 < epa_adc Then
                ' The right-end path mirrors the left: apos goes to address 19 and, under the same
                ' Direction and version condition, also to address 20.
                lbl_EPA_Right.Text = CInt(lbl_EPA_Value.Text)
                apos.Text = lbl_EPA_Right.Text
                If apos.Text < 256 Then
                    cmd = 98
                    address = 19
                    data = apos.Text
                    buf5(address) = data

                    Call read_write_eep()

                    If (Direction.Checked = False) And (Verdion_value.Text < 30) Then
                        cmd = 98
                        address = 20
                        data = apos.Text
                        buf5(address) = data
                        Call read_write_eep()
                    End If


                    ' These are the positive counterparts of the Minimum formulas: apos 128 gives
                    ' ioffset_M + 1500 above version 30 and ioffset_M + 3000 on versions 25 to 30.
                    If Verdion_value.Text > 30 Then
                        Manual.Maximum = (23.4375 * (apos.Text / 2)) + ioffset_M
                    ElseIf ((CheckBox1.Checked = False) And (Verdion_value.Text = 22 Or Verdion_value.Text = 24)) Then
                        ' Unlike the Minimum case, this scales by ioffset_M/256 without
                        ' subtracting 12000. With ioffset_M = 12000 and apos 128 it gives 12000,
                        ' then ((12000 - 12000)/1500)*600 + 6000 = 6000.
                        Manual.Maximum = ioffset_M / 256 * (apos.Text / 1) + 6000

                        Manual.Maximum = ((Manual.Maximum - ioffset_M) / 1500) * 600 + 6000
                    ElseIf Verdion_value.Text > 23 Then
                        Manual.Maximum = (23.4375 * (apos.Text)) + ioffset_M
                    End If
                    TextBox5.Text = "R"
                    MessageBox.Show("Right is set", "Message")
                    dc = 1
                Else
                    apos.Text = 255
                    lbl_EPA_Right.Text = 255
                    cmd = 98
                    address = 19
                    data = apos.Text
                    buf5(address) = data
                    Call read_write_eep()

                    If Verdion_value.Text > 30 Then
                        Manual.Maximum = (23.4375 * (apos.Text / 2)) + ioffset_M
                    ElseIf ((CheckBox1.Checked = False) And (Verdion_value.Text = 22 Or Verdion_value.Text = 24)) Then
                        Manual.Maximum = ioffset_M / 256 * (apos.Text / 1) + 6000

                        Manual.Maximum = ((Manual.Maximum - ioffset_M) / 1500) * 600 + 6000
                    ElseIf Verdion_value.Text > 23 Then
                        Manual.Maximum = (23.4375 * (apos.Text)) + ioffset_M
                    End If
                    TextBox5.Text = "R"
                    MessageBox.Show("This setting can not exceed the maximum number of '255'." + Chr(13) + "Right Sets the value to '255'.", "Message")
                End If
                If Verdion_value.Text > 30 Then
                    Manual.Maximum = (23.4375 * (apos.Text / 2)) + ioffset_M
                ElseIf ((CheckBox1.Checked = False) And (Verdion_value.Text = 22 Or Verdion_value.Text = 24)) Then
                    Manual.Maximum = ioffset_M / 256 * (apos.Text / 1) + 6000

                    Manual.Maximum = ((Manual.Maximum - ioffset_M) / 1500) * 600 + 6000
                ElseIf Verdion_value.Text > 23 Then
                    Manual.Maximum = (23.4375 * (apos.Text)) + ioffset_M
                End If

            End If
        Else
            ' Nothing is written when the position label is outside 1 to 1023.
            MessageBox.Show("Position value is out of range." + Chr(13) + "Please reset the value.", "Message")
        End If
    End Sub

    ''' <summary>
    ''' Toggles the fail-safe flag, kept as the value 2 inside the status sum at address 27.
    ''' </summary>
    Private Sub Fail_Sfae_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fail_Sfae.CheckedChanged

        ' The prompt and the disabling of chk_EPA_Setting happen whenever start_open is set, even
        ' when fs_open blocks the write below.
        If start_open = True Then
            MessageBox.Show("To apply the settings, re-connect the servo!!", "Message (FS)")
            chk_EPA_Setting.Enabled = False
        End If

        ' fs_open gates all writes, so a toggle while it is false changes neither status nor fc.
        If fs_open = True Then
            If Fail_Sfae.Checked = True Then
                Fail_Sfae.Text = "ON"
                ' += converts the text to a number under late binding, so status 1 becomes 3.
                status.Text += 2
                cmd = 98
                address = 27
                data = status.Text
                buf5(address) = data
                Call read_write_eep()
            Else
                Fail_Sfae.Text = "OFF"
                ' Subtracts 2 only when status is at least 2, so the result stays non-negative;
                ' otherwise the current status is rewritten unchanged.
                If status.Text >= 2 Then
                    status.Text -= 2
                    cmd = 98
                    address = 27
                    data = status.Text
                    buf5(address) = data
                    Call read_write_eep()
                Else
                    cmd = 98
                    address = 27
                    data = status.Text
                    buf5(address) = data
                    Call read_write_eep()
                End If
            End If
            ' fc flips between 0 and 1 on each processed toggle; any other value is left as is.
            If fc = 0 Then
                fc = 1
            ElseIf fc = 1 Then
                fc = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Flips rotation direction: adjusts the status sum by 1, swaps the two end points, mirrors
    ''' fpos about 1500, then writes each value.
    ''' </summary>
    Private Sub Direction_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Direction.CheckedChanged

        ' Unlike the fail-safe handler, this prompt is skipped while g_reading is true.
        If (g_reading = False And start_open = True) Then
            MessageBox.Show("To apply the settings, re-connect the servo!!", "Message (DIR)")
            chk_EPA_Setting.Enabled = False
        End If

        If fs_open = True Then
            If Direction.Checked = True Then
                Direction.Text = "CW"
                status.Text += 1
                cmd = 98
                address = 27
                data = status.Text
                buf5(address) = data
                Call read_write_eep()
                ' pn holds apos during the swap, so the left end becomes the right one and vice
                ' versa.
                pn = apos.Text
                apos.Text = aneg.Text
                aneg.Text = pn
                ' Mirrors the position about 1500, so 1000 becomes 2000.
                fpos.Text = 3000 - fpos.Text
                cmd = 98
                address = 25
                ' fpos times 4 is split into high and low bytes. For 2000 that gives 8000, so high
                ' byte 31 goes to address 25 and low byte 64 to address 26.
                data = (fpos.Text * 4) \ 256
                buf5(address) = data

                Call read_write_eep()
                cmd = 98
                address = 26
                data = (fpos.Text * 4 Mod 256)
                buf5(address) = data
                Call read_write_eep()

                ' The cmd 100 entries at 148 to 151 only update buf5; no read_write_eep call
                ' follows them.
                cmd = 100
                address = 148
                data = (fpos.Text * 4) \ 256
                buf5(address) = data

                cmd = 100
                address = 149
                data = (fpos.Text * 4 Mod 256)
                buf5(address) = data
                cmd = 98
                ' The swapped left end goes to address 20 with its buf5 copy at 151; the right end
                ' goes to 19 and 150.
                address = 20
                data = aneg.Text
                buf5(address) = data
                read_write_eep()
                cmd = 100
                address = 151
                data = aneg.Text
                buf5(address) = data
                cmd = 98
                address = 19
                data = apos.Text
                buf5(address) = data
                Call read_write_eep()
                cmd = 100
                address = 150
                data = apos.Text
                buf5(address) = data
            Else
                ' CCW repeats the same swap, mirror and writes but lowers status by 1, so applying
                ' it after CW restores the original ends and position.
                Direction.Text = "CCW"
                status.Text -= 1
                cmd = 98
                address = 27
                data = status.Text
                buf5(address) = data
                Call read_write_eep()
                pn = apos.Text
                apos.Text = aneg.Text
                aneg.Text = pn
                fpos.Text = 3000 - fpos.Text
                cmd = 98
                address = 25
                data = (fpos.Text * 4) \ 256
                buf5(address) = data
                Call read_write_eep()

                cmd = 98
                address = 26
                data = (fpos.Text * 4 Mod 256)
                buf5(address) = data
                Call read_write_eep()

                cmd = 100
                address = 148
                data = (fpos.Text * 4) \ 256
                buf5(address) = data
                cmd = 100
                address = 149
                data = (fpos.Text * 4 Mod 256)
                buf5(address) = data

                cmd = 98
                address = 20
                data = aneg.Text
                buf5(address) = data
                Call read_write_eep()
                cmd = 100
                address = 151
                data = aneg.Text
                buf5(address) = data
                cmd = 98
                address = 19
                data = apos.Text
                buf5(address) = data
                Call read_write_eep()
                cmd = 100
                address = 150
                data = apos.Text
                buf5(address) = data
            End If
            ' dc flips between 0 and 1 on each processed change; other values stay as they are.
            If dc = 0 Then
                dc = 1
            ElseIf dc = 1 Then
                dc = 0
            End If
        End If
    End Sub


End Class
