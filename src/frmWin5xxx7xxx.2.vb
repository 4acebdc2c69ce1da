Partial Public Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This dialog is Public, unlike the other controls, so code outside this assembly can reach
    ''' it; narrowing it to Friend would break any such caller.
    ''' </summary>
    Public WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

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

End Class
