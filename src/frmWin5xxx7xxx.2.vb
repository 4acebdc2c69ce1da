Partial Public Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This dialog is Public, unlike the other controls, so code outside this assembly can reach
    ''' it; narrowing it to Friend would break any such caller.
    ''' </summary>
    Public WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any handle from before is closed first, and errors are ignored so loading goes on
            ' when nothing is open.
            Call SI_Close(gHandle)

        Catch ex As Exception
        End Try

        sp2 = AppDomain.CurrentDomain.BaseDirectory
        ' The second line of the log file, "0" to "3", picks which start-window menu item is
        ' checked. Any other value leaves all four unchanged. ReadAllLines also splits the
        ' CR-only file the menus write, which RichTextBox under Mono reads as one line.
        Try
        RichTextBox3.Lines = IO.File.ReadAllLines(sp2 & "\dpc11.log")

        ' setting up the start window.
        If RichTextBox3.Lines(1) = "0" Then
            StartWindowToolStripMenuItem.Checked = True
            DToolStripMenuItem.Checked = False
            HSB9XXXToolStripMenuItem.Checked = False
            HS57ToolStripMenuItem.Checked = False

        ElseIf RichTextBox3.Lines(1) = "1" Then
            StartWindowToolStripMenuItem.Checked = False
            DToolStripMenuItem.Checked = True
            HSB9XXXToolStripMenuItem.Checked = False
            HS57ToolStripMenuItem.Checked = False

        ElseIf RichTextBox3.Lines(1) = "2" Then
            StartWindowToolStripMenuItem.Checked = False
            DToolStripMenuItem.Checked = False
            HSB9XXXToolStripMenuItem.Checked = True
            HS57ToolStripMenuItem.Checked = False

        ElseIf RichTextBox3.Lines(1) = "3" Then
            StartWindowToolStripMenuItem.Checked = False
            DToolStripMenuItem.Checked = False
            HSB9XXXToolStripMenuItem.Checked = False
            HS57ToolStripMenuItem.Checked = True

        End If
        Catch ex As Exception
        End Try
        ' setting up the start window ends.

        ' checking ports. making connection to the servo.
        Call SI_GetNumDevices(gNumDevices)
        If gNumDevices > 0 Then
            For a = 0 To gNumDevices - 1
                Call SI_GetProductString(a, buf4(0), 0)
                sbuf(10) = ""
                For i = 0 To 38
                    sbuf(10) = sbuf(10) & Chr(buf4(i))

                    'checking for the port assignments.
                    If "valdania_bl_servo_interface_model_#_001" = sbuf(10) Then
                        ' The panel turning green marks the interface as found. Timer4 checks this
                        ' before it reopens the port.
                        cNumDevices = a   'assign the varaibles to the port no.
                        panel_interface_connection.BackColor = Color.Green 'change the activated portno color
                        Call SI_SetTimeouts(1000, 1000) 'read times.
                        Call SI_Open(cNumDevices, gHandle) 'open the port
                        Call SI_FlushBuffers(gHandle, 1, 1) 'fush the port
                        Call SI_SetBaudRate(gHandle, 19200) ' change the port baurd.
                        Call SI_SetFlowControl(gHandle, 0, 0, 0, 0, 0, 0) 'setting the flowcontrol
                    ElseIf panel_interface_connection.BackColor <> Color.Green Then
                        panel_interface_connection.BackColor = Color.Red 'change the activated portno color
                    End If
                Next i
            Next
        End If
    End Sub
    Public Sub read_write_eep()
        TextBox3.Text = address
        ' The frame is sent three times with a 5 ms pause, and only the reply from the last pass
        ' stays in TextBox2.
        For i = 0 To 2
            System.Threading.Thread.Sleep(5)
            write(0) = cmd
            write(1) = address
            write(2) = data
            ' Checksum byte makes the four frame bytes sum to a multiple of 256. Mod binds before
            ' the subtraction, so cmd 101, address 5, data 0 gives 256 - 106 = 150, and 101 + 5 +
            ' 0 + 150 = 256.
            f = 256 - (CInt(write(0)) + write(1) + write(2)) Mod 256
            ' A sum already divisible by 256 would give 256, which does not fit in a byte, so it
            ' becomes 0.
            If f = 256 Then
                f = 0
            End If
            write(3) = f
            If s_com_port = "" Then SI_Write(gHandle, write(0), 4, gNumDevices - 1, 0)
            If s_com_port <> "" Then flush_serial_read(serialport)
            If s_com_port <> "" Then If serialport.IsOpen Then send_serial_packet(serialport, write, 0, 4, False)
            wait_after_send()
            If s_com_port = "" Then SI_CheckRXQueue(gHandle, buf2, buf3)
            If s_com_port = "" Then SI_Read(gHandle, return_p(0), buf2, 0, 0)
            If s_com_port <> "" Then buf2 = read_return_message(True) : buf3 = 0

            TextBox2.Text = return_p(0) & ", " & return_p(1) & ", " & return_p(2) & ", " & return_p(3) & ", " & return_p(4) & ", " & return_p(5)
        Next i

        'check for the result of the read and then decide the next step

        If (cmd = 98 Or cmd = 100) Then
            ' Block checksum over 28 stored bytes (0 to 27 for cmd 98, 129 to 156 for cmd 100),
            ' sent to the address right after the block. A sum of 1000 gives 1000 Mod 256 = 232,
            ' so 256 - 232 = 24 is stored.
            buf31 = 0
            If cmd = 98 Then
                For i = 0 To 27
                    buf31 = buf31 + buf5(i)
                Next i
                ' write(1) is not set again in the loop below, so this address is what gets sent.
                write(1) = 28
            ElseIf cmd = 100 Then
                For i = 129 To 156
                    buf31 = buf31 + buf5(i)
                Next i
                write(1) = 157
            End If
            ' Shows the raw sum before it is reduced to a byte.
            TextBox5.Text = buf31
            buf31 = 256 - (buf31 Mod 256)
            If buf31 = 256 Then
                buf31 = 0
            End If
            For i = 0 To 2
                System.Threading.Thread.Sleep(5)
                write(0) = cmd
                write(2) = buf31
                f = 256 - (CInt(write(0)) + write(1) + write(2)) Mod 256
                If f = 256 Then
                    f = 0
                End If
                write(3) = f
                If s_com_port = "" Then SI_Write(gHandle, write(0), 4, gNumDevices - 1, 0)
                If s_com_port <> "" Then flush_serial_read(serialport)
                If s_com_port <> "" Then If serialport.IsOpen Then send_serial_packet(serialport, write, 0, 4, False)
                wait_after_send()
                If s_com_port = "" Then SI_CheckRXQueue(gHandle, buf2, buf3)
                If s_com_port = "" Then SI_Read(gHandle, return_p(0), buf2, 0, 0)
                If s_com_port <> "" Then buf2 = read_return_message(True) : buf3 = 0
                TextBox2.Text = return_p(0) & ", " & return_p(1) & ", " & return_p(2) & ", " & return_p(3) & ", " & return_p(4) & ", " & return_p(5)
            Next i
        End If

    End Sub

    Sub flush_serial_read(ByVal port As System.IO.Ports.SerialPort)
        port.DiscardInBuffer()
    End Sub

    Sub send_serial_packet(ByVal port As System.IO.Ports.SerialPort, ByVal packet() As Byte, ByVal offset As Integer, ByVal count As Integer, ByVal wait As Boolean)
        port.Write(packet, offset, count)
        If wait Then wait_after_send()
    End Sub

    ''' <summary>
    ''' Reads the reply waiting on serialport into return_p and returns its length; with wait, it
    ''' first waits once if nothing has arrived yet.
    ''' </summary>
    Function read_return_message(ByVal wait As Boolean) As Integer
        If wait And serialport.BytesToRead = 0 Then wait_after_send()
        Return serialport.Read(return_p, 0, serialport.BytesToRead)
    End Function

    ''' <summary>
    ''' Gives the servo time to answer a 4-byte frame (10 bytes at 19200 baud take about 5 ms).
    ''' </summary>
    Sub wait_after_send()
        System.Threading.Thread.Sleep(5)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'write value to the selected servo and then check on the read again the data that was entered into the servo as well as the register
        cmd = 101
        address = c
        data = 0
        Call read_write_eep()
        ' The reply's bytes 4 and 5 form a 16-bit value, high byte first, so 0x12, 0x34 gives
        ' 4660.
        TextBox9.Text = return_p(4) * 256 + return_p(5)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        pos += 1
        TextBox6.Text = value(pos)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Sets pos back to the first entry of value. Button1 steps forward one entry per click.
        pos = 0
        TextBox6.Text = value(pos)
    End Sub
    Sub mn2() 'changes the value of movement to speed the first bar.
        If Manual2.Value > 1500 Then
            ' Manual runs on four times the scale of Manual2, with 1500 on Manual2 matching 6000
            ' on Manual. Each 600 steps either side of 1500 reaches Manual's limit. With Maximum
            ' 9600, Manual2 at 1800 gives (1500 + 300 * 1.5) * 4 = 7800.
            Manual.Value = CInt((1500 + ((Manual2.Value - 1500) * ((Manual.Maximum / 4 - 1500) / 600))) * 4)
        End If
        If Manual2.Value < 1500 Then
            Manual.Value = CInt((1500 - ((1500 - Manual2.Value) * ((1500 - Manual.Minimum / 4) / 600))) * 4)
        End If
        If Manual2.Value = 1500 Then
            Manual.Value = Manual2.Value * 4
        End If
    End Sub
    Private Sub Manual2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Manual2.Scroll
        Call mn2()
    End Sub
    Private Sub Manual_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Manual.Scroll
        'Mode2- changes the speed of the second bar.
        If (Manual.Value > 6000) Then
            ' Inverse of mn2, so a Manual value of 7800 with Maximum 9600 maps back to 1500 + 450
            ' * (600 / 900) = 1800.
            Manual2.Value = CInt(1500 - ((6000 - Manual.Value) / 4) * (600 / ((Manual.Maximum / 4) - 1500)))
        End If

        If (Manual.Value < 6000) Then
            Manual2.Value = CInt(1500 + ((Manual.Value - 6000) / 4) * (600 / (1500 - (Manual.Minimum / 4))))
        End If

        ' The centre is handled on its own so that the three branches never overlap.
        If (Manual.Value = 6000) Then
            Manual2.Value = CInt(Manual.Value / 4)
        End If
    End Sub

    Private Sub Connect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Connect.CheckedChanged
        'setting for the connect button.
        Timer4.Start()
    End Sub
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        'connection. end of the connection button.
        If btn_Connect.Checked = True Then
            start_open = False
            ' code to delay the transmission to make sure the 54 is transmitted
            System.Threading.Thread.Sleep(10)
            Call SI_CheckRXQueue(gHandle, buf2, buf3)
            Call SI_Read(gHandle, return_p(0), buf2, 0, 0)

            ' Reopens the port closed on an earlier tick, but only if the interface was matched at
            ' load (green panel).
            If port_open = True And panel_interface_connection.BackColor = Color.Green Then
                Call SI_Open(cNumDevices, gHandle) 'open the port
                Call SI_SetBaudRate(gHandle, 19200) ' change the port baurd.
                Call SI_SetFlowControl(gHandle, 0, 0, 0, 0, 0, 0) 'setting the flowcontrol
                port_open = False
            End If

            ' A reply starting with 2B hex is echoed back as a single byte. After that the servo
            ' settings are read and polling stops.
            If return_p(0) = &H2B Then
                Call SI_Write(gHandle, return_p(0), 1, gNumDevices - 1, 0)
                ccr = 0
                dc = 0
                fc = 0
                chk_EPA_Setting.Enabled = True
                prog_percent.Value = 10
                ' This pause blocks the form for 300 ms between the two progress steps.
                System.Threading.Thread.Sleep(300)
                prog_percent.Value += 10
                TextBox17.Text = prog_percent.Value
                read_servo()
                Timer4.Stop()
            Else
                ' After more than 50 ticks with no reply, the label switches between blue and red
                ' and the port is closed, so the next tick reopens it.
                If lbl_connect_info.ForeColor = Color.Blue And ccr > 50 Then
                    lbl_connect_info.ForeColor = Color.Red
                    ccr = 0
                    Call SI_Close(gHandle)
                    port_open = True

                ElseIf lbl_connect_info.ForeColor = Color.Red And ccr > 50 Then
                    lbl_connect_info.ForeColor = Color.Blue
                    ccr = 0
                    Call SI_Close(gHandle)
                    port_open = True
                Else
                    ccr += 1
                End If

                ' check_servo is never cleared in this form, so the message is written once.
                If check_servo = False Then
                    ' if servo reply is not the expected values show again the connect readings
                    check_servo = True
                    lbl_connect_info.Text = "Please re-connect the servo."
                End If
            End If
        Else
            Timer1.Stop()
            Timer4.Stop()
        End If
    End Sub

End Class
