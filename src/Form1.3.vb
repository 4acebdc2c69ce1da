' Handles servo settings by writing single bytes to EEPROM addresses through read_write_eep and
' refreshing the Manual range limits. A button handler reads back a position and stores the Label7
' value as the left (aneg) or right (apos) endpoint. Two checkbox handlers update a status byte at
' address 27, to which direction adds 1 and fail-safe adds 2. The direction handler also swaps the
' endpoints and mirrors fpos. Every write sets the shared cmd, address, data and buf5(address)
' before calling read_write_eep, and only runs while fs_open is True.
Imports System.IO '档案读写
Imports System.IO.Ports
Imports System.Text '编码类
Imports Microsoft.VisualBasic
Imports System
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Servo Setting"
    ''' <summary>
    ''' Chooses left or right by comparing the read-back position with epa_adc, then stores the
    ''' rounded Label7 value as that side's endpoint. Values of 256 or more are written as 255 with
    ''' a warning. When the position equals epa_adc exactly, nothing is written and no limit
    ''' changes.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both bounds are exclusive, so 0 and 1024 are rejected and lead to the out-of-range
        ' message.
        If CDbl(Label17.Text) > 0 And CDbl(Label17.Text) < 1024 Then
            ' Joins two bytes into a 16-bit value and scales it by 4; for example, return_p(4)=2
            ' and return_p(5)=16 give (512+16)*4 = 2112.
            If (return_p(4) * 256 + return_p(5)) * 4 > epa_adc Then
                ' CInt rounds half to even, so a Label7 value of 12.5 becomes 12.
                Label6.Text = CInt(Label7.Text)
                aneg.Text = Label6.Text
                ' Only values below 256 fit the single EEPROM byte at address 20.
                If CDbl(aneg.Text) < 256 Then '左边
                    'MCU command 
                    cmd = &H62
                    'Start address
                    address = 20
                    'Write data
                    data = CInt(aneg.Text)
                    buf5(address) = data

                    ' cmd, address, data and buf5(address) are all set just before this call, so
                    ' each write must set all four again first.
                    read_write_eep()
                    ' With Direction unchecked on firmware below 30, the same value is also
                    ' written to the right endpoint at address 19. Version exactly 30 skips this
                    ' write and also skips the "> 30" limit formula below.
                    If Direction.Checked = False And CDbl(Verdion_value.Text) < 30 Then
                        'MCU command 
                        cmd = &H62
                        'Start address
                        address = 19
                        'Write data
                        data = CInt(aneg.Text)
                        buf5(address) = data
                        read_write_eep()
                    End If
                    If CDbl(Verdion_value.Text) > 30 Then
                        ' For versions above 30 the endpoint is halved; aneg=128 gives ioffset_M -
                        ' 23.4375*64 = ioffset_M - 1500.
                        Manual.Minimum = -23.4375 * (CDbl(aneg.Text) / 2) + ioffset_M
                    Else
                        ' Checked before "> 23", so version 24 takes this branch unless CheckBox1
                        ' is checked.
                        If CheckBox1.Checked = False And (CDbl(Verdion_value.Text) = 22 Or CDbl(Verdion_value.Text) = 24) Then
                            ' Two steps: with ioffset_M=12000 and aneg=128 the first gives 6000,
                            ' and the second gives 6000 - (12000-6000)/1500*600 = 3600.
                            Manual.Minimum = ((ioffset_M - 12000) / 256) * (CDbl(aneg.Text) / 1) + 6000
                            Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 1500 * 600)
                        Else
                            ' Versions at or below 23 other than 22, and version 22 with CheckBox1
                            ' checked, leave Manual.Minimum unchanged.
                            If CDbl(Verdion_value.Text) > 23 Then
                                ' Full-scale endpoint; aneg=64 gives ioffset_M - 1500.
                                Manual.Minimum = -23.4375 * CDbl(aneg.Text) + ioffset_M
                            End If
                        End If
                    End If
                    TextBox5.Text = "L"
                    MessageBox.Show("Left is set", "Message")
                    ' dc is set only when the value was in range, not in the clamped branch.
                    dc = 1
                Else
                    ' The clamped branch writes only address 20 and skips the mirror write to 19.
                    aneg.Text = 255
                    Label6.Text = 255
                    cmd = &H62
                    address = 20
                    data = CInt(aneg.Text)
                    buf5(address) = data
                    read_write_eep()
                    If CDbl(Verdion_value.Text) > 30 Then
                        Manual.Minimum = -23.4375 * (CDbl(aneg.Text) / 2) + ioffset_M
                    Else
                        If CheckBox1.Checked = False And (CDbl(Verdion_value.Text) = 22 Or CDbl(Verdion_value.Text) = 24) Then
                            Manual.Minimum = ((ioffset_M - 12000) / 256) * (CDbl(aneg.Text) / 1) + 6000
                            Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 1500 * 600)
                        Else
                            If CDbl(Verdion_value.Text) > 23 Then
                                Manual.Minimum = -23.4375 * CDbl(aneg.Text) + ioffset_M
                            End If
                        End If
                    End If
                    TextBox5.Text = "L"
                    MessageBox.Show("This setting can not exceed the maximum number of '255'." + vbCr + "Left Sets the value to '255'.", "Message")

                End If
                ' Recomputes the limit from the final aneg after either branch, with the same
                ' formulas as above.
                If CDbl(Verdion_value.Text) > 30 Then
                    Manual.Minimum = -23.4375 * (CDbl(aneg.Text) / 2) + ioffset_M
                Else
                    If CheckBox1.Checked = False And (CDbl(Verdion_value.Text) = 22 Or CDbl(Verdion_value.Text) = 24) Then
                        Manual.Minimum = ((ioffset_M - 12000) / 256) * (CDbl(aneg.Text) / 1) + 6000
                        Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 1500 * 600)
                    Else
                        If CDbl(Verdion_value.Text) > 23 Then
                            Manual.Minimum = -23.4375 * CDbl(aneg.Text) + ioffset_M
                        End If
                    End If
                End If
            ElseIf (return_p(4) * 256 + return_p(5)) * 4 < epa_adc Then
                ' Right side: the position read back is below epa_adc.
                Label5.Text = CInt(Label7.Text)
                apos.Text = Label5.Text
                If CDbl(apos.Text) < 256 Then
                    'MCU command 
                    cmd = &H62
                    'Start address
                    address = 19
                    'Write data
                    data = CInt(apos.Text)
                    buf5(address) = data

                    read_write_eep()
                    ' Mirror write to the left endpoint at address 20, under the same Direction
                    ' and version condition as the left side.
                    If Direction.Checked = False And CDbl(Verdion_value.Text) < 30 Then
                        'MCU command 
                        cmd = &H62
                        'Start address
                        address = 20
                        'Write data
                        data = CInt(apos.Text)
                        buf5(address) = data
                        read_write_eep()
                    End If
                    If CDbl(Verdion_value.Text) > 30 Then
                        ' apos=255 gives ioffset_M + 23.4375*127.5 = ioffset_M + 2988.28125.
                        Manual.Maximum = 23.4375 * (CDbl(apos.Text) / 2) + ioffset_M
                    Else
                        If CheckBox1.Checked = False And (CDbl(Verdion_value.Text) = 22 Or CDbl(Verdion_value.Text) = 24) Then
                            ' Unlike the left formula, this step uses ioffset_M/256 without
                            ' subtracting 12000. With ioffset_M=12000 and apos=128 it gives 12000,
                            ' and the next line gives (12000-12000)/1500*600 + 6000 = 6000.
                            Manual.Maximum = ioffset_M / 256 * (CDbl(apos.Text) / 1) + 6000
                            Manual.Maximum = (Manual.Maximum - ioffset_M) / 1500 * 600 + 6000
                        Else
                            If CDbl(Verdion_value.Text) > 23 Then
                                Manual.Maximum = 23.4375 * CDbl(apos.Text) + ioffset_M
                            End If
                        End If
                    End If
                    TextBox5.Text = "R"
                    MessageBox.Show("Right is set", "Message")
                    dc = 1
                Else
                    apos.Text = 255
                    Label5.Text = 255
                    cmd = &H62
                    address = 19
                    data = CInt(apos.Text)
                    buf5(address) = data
                    read_write_eep()
                    If CDbl(Verdion_value.Text) > 30 Then
                        Manual.Maximum = 23.4375 * (CDbl(apos.Text) / 2) + ioffset_M
                    Else
                        If CheckBox1.Checked = False And (CDbl(Verdion_value.Text) = 22 Or CDbl(Verdion_value.Text) = 24) Then
                            Manual.Maximum = ioffset_M / 256 * (CDbl(apos.Text) / 1) + 6000
                            Manual.Maximum = (Manual.Maximum - ioffset_M) / 1500 * 600 + 6000
                        Else
                            If CDbl(Verdion_value.Text) > 23 Then
                                Manual.Maximum = 23.4375 * CDbl(apos.Text) + ioffset_M
                            End If
                        End If
                    End If
                    TextBox5.Text = "R"
                    MessageBox.Show("This setting can not exceed the maximum number of '255'." + vbCr + "Right Sets the value to '255'.", "Message")

                End If
                ' Recomputes Manual.Maximum from the final apos after either branch.
                If CDbl(Verdion_value.Text) > 30 Then
                    Manual.Maximum = 23.4375 * (CDbl(apos.Text) / 2) + ioffset_M
                Else
                    If CheckBox1.Checked = False And (CDbl(Verdion_value.Text) = 22 Or CDbl(Verdion_value.Text) = 24) Then
                        Manual.Maximum = ioffset_M / 256 * (CDbl(apos.Text) / 1) + 6000
                        Manual.Maximum = (Manual.Maximum - ioffset_M) / 1500 * 600 + 6000
                    Else
                        If CDbl(Verdion_value.Text) > 23 Then
                            Manual.Maximum = 23.4375 * CDbl(apos.Text) + ioffset_M
                        End If
                    End If
                End If
            End If
        Else
            ' Reached when Label17 is 0 or less, or 1024 or more.
            MessageBox.Show("Position value is out of range." + vbCr + "Please reset the value.", "Message")
        End If

    End Sub
    ''' <summary>
    ''' Adds or removes 2 in the status value and writes it to address 27, then flips fc.
    ''' </summary>
    Private Sub Fail_Sfae_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fail_Sfae.CheckedChanged
        ' The reconnect warning and disabling of Setting happen whenever start_open is True,
        ' regardless of fs_open.
        If start_open = True Then
            MessageBox.Show("To apply the settings, re-connect the servos!!", "Message")
            Setting.Enabled = False
        End If
        If fs_open = True Then
            If Fail_Sfae.Checked = True Then
                Fail_Sfae.Text = "ON"
                ' With a String and a number, + adds numerically, so "1" becomes 3.
                status.Text += 2
                'MCU command 
                cmd = &H62

                'Start address
                address = 27
                'Write data
                data = status.Text
                buf5(address) = data
                read_write_eep()
            Else
                Fail_Sfae.Text = "OFF"
                ' The guard keeps status from going below zero; when it is under 2, the unchanged
                ' value is still written to address 27.
                If status.Text >= 2 Then
                    status.Text -= 2
                    'MCU command 
                    cmd = &H62

                    'Start address
                    address = 27
                    'Write data
                    data = status.Text
                    buf5(address) = data
                    read_write_eep()
                Else
                    cmd = &H62
                    'Start address
                    address = 27
                    'Write data
                    data = status.Text
                    buf5(address) = data
                    read_write_eep()
                End If
            End If
            ' fc flips between 0 and 1; any other value is left as it is.
            If fc = 0 Then
                fc = 1
            ElseIf fc = 1 Then
                fc = 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' Adds or removes 1 in the status value, swaps the two endpoints, mirrors fpos around 3000 and
    ''' rewrites all of them, then flips dc.
    ''' </summary>
    Private Sub Direction_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Direction.CheckedChanged
        If start_open = True Then
            MessageBox.Show("To apply the settings, re-connect the servos!!", "Message")
            Setting.Enabled = False
        End If
        If fs_open = True Then
            If Direction.Checked = True Then
                Direction.Text = "CW"
                status.Text += 1
                'MCU command 
                cmd = &H62

                'Start address
                address = 27
                'Write data
                data = status.Text
                buf5(address) = data
                read_write_eep()

                ' pn holds the old right value during the swap, so after it address 20 receives
                ' the former right endpoint and address 19 the former left one.
                pn = apos.Text
                apos.Text = aneg.Text
                aneg.Text = pn

                ' Mirrors the position: 1000 becomes 2000.
                fpos.Text = 3000 - fpos.Text
                cmd = &H62
                address = 25
                ' Stores fpos*4 as a high byte at 25 and a low byte at 26; fpos=2000 gives 8000,
                ' split as 31 and 64 (31*256+64 = 8000).
                data = (fpos.Text * 4) \ 256
                buf5(address) = data
                read_write_eep()
                cmd = &H62
                address = 26
                data = (fpos.Text * 4) Mod 256
                buf5(address) = data
                read_write_eep()

                ' These &H64 steps only fill buf5 at 148 to 151 and make no read_write_eep call;
                ' cmd is set again before the next write.
                cmd = &H64
                address = 148
                data = (fpos.Text * 4) \ 256
                buf5(address) = data
                cmd = &H64
                address = 149
                data = (fpos.Text * 4) Mod 256
                buf5(address) = data

                'MCU command 
                cmd = &H62
                'Start address
                address = 20
                'Write data
                data = CInt(aneg.Text)
                buf5(address) = data
                read_write_eep()
                cmd = &H64
                address = 151
                data = CInt(aneg.Text)
                buf5(address) = data

                'MCU command 
                cmd = &H62
                'Start address
                address = 19
                'Write data
                data = CInt(apos.Text)
                buf5(address) = data
                read_write_eep()
                cmd = &H64
                address = 150
                data = CInt(apos.Text)
                buf5(address) = data

            Else
                ' Same sequence as the CW branch, except that status drops by 1.
                Direction.Text = "CCW"
                status.Text -= 1
                'MCU command 
                cmd = &H62

                'Start address
                address = 27
                'Write data
                data = status.Text
                buf5(address) = data
                read_write_eep()

                ' The swap and mirroring do not depend on direction, so toggling twice restores
                ' the original endpoints and fpos.
                pn = apos.Text
                apos.Text = aneg.Text
                aneg.Text = pn

                fpos.Text = 3000 - fpos.Text
                cmd = &H62
                address = 25
                data = (fpos.Text * 4) \ 256
                buf5(address) = data
                read_write_eep()
                cmd = &H62
                address = 26
                data = (fpos.Text * 4) Mod 256
                buf5(address) = data
                read_write_eep()

                cmd = &H64
                address = 148
                data = (fpos.Text * 4) \ 256
                buf5(address) = data
                cmd = &H64
                address = 149
                data = (fpos.Text * 4) Mod 256
                buf5(address) = data

                'MCU command 
                cmd = &H62
                'Start address
                address = 20
                'Write data
                data = CInt(aneg.Text)
                buf5(address) = data
                read_write_eep()
                cmd = &H64
                address = 151
                data = CInt(aneg.Text)
                buf5(address) = data

                'MCU command 
                cmd = &H62
                'Start address
                address = 19
                'Write data
                data = CInt(apos.Text)
                buf5(address) = data
                read_write_eep()
                cmd = &H64
                address = 150
                data = CInt(apos.Text)
                buf5(address) = data

            End If
            ' dc flips between 0 and 1 on each direction change made while fs_open is True.
            If dc = 0 Then
                dc = 1
            ElseIf dc = 1 Then
                dc = 0
            End If
        End If
    End Sub
#End Region
End Class
