' A form that finds one USB device by its product string, opens it at 115200 baud and exchanges
' short checksummed packets with the servo chosen in Servo_ID. Load scans the devices, opens the
' matching one and shows driver version numbers. write_p and read_return build their packets from
' the shared address, high and low fields, so callers set those first. Connect sends one write and
' calls Conn, and unchecking it closes the handle and disables the groups. Timer1 calls
' read_return repeatedly while CheckBox1 is checked, and start_open records whether the handle
' must be opened again.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region "Declaration"
    ''' <summary>
    ''' Device count from SI_GetNumDevices. It bounds the product-string scan and, minus one, is
    ''' passed to both SI_Write calls.
    ''' </summary>
    Dim gNumDevices As Long
    ''' <summary>
    ''' Index of the device whose product string matched. It stays 0 when nothing matched, so index
    ''' 0 is opened anyway.
    ''' </summary>
    Dim cNumDevices As Integer
    Dim gHandle As Long
    Dim buf2 As Integer
    Dim buf3 As Integer
    Dim a As Integer
    Dim i As Integer
    Dim address As Integer
    Dim high As Integer
    Dim low As Integer
    ''' <summary>
    ''' counter and counter1 count mismatched reply positions across read_return calls. They go back
    ''' to 0 only on a matching reply or on reaching 200.
    ''' </summary>
    Dim counter As Integer
    Dim counter1 As Integer
    Dim sp2 As String
    ''' <summary>
    ''' Set to "OK" after a matching reply, "" after a bad checksum and "FAIL" after a mismatch or
    ''' the checksum limit. read_return loops while it is not "OK".
    ''' </summary>
    Dim ok As String
    Dim cntt As Integer
    Dim opf As Integer
    ''' <summary>
    ''' First byte of every request packet, set to 150 in Load. It is left out of every checksum.
    ''' </summary>
    Dim hdr As Integer
    Dim ghighVersion As Integer
    Dim glowVersion As Integer
    Dim fff As Integer
    Dim ddd As Integer
    ''' <summary>
    ''' Bad checksums seen in the current read_return call. It is reset at the start of each call.
    ''' </summary>
    Dim fail_cnt As Integer
    Dim iconoff, mope, sm, RPB, t3, t8, tc As Integer
    Dim frbuf, frbuf_old, frbuf_cnt As Integer
    Dim ff As String
    Dim BW As System.IO.BinaryWriter
#End Region

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Return_Packet As System.Windows.Forms.TextBox
    Friend WithEvents Reset_text As System.Windows.Forms.TextBox
    Friend WithEvents Servo_ID As System.Windows.Forms.ComboBox
    Friend WithEvents Read_Packet As System.Windows.Forms.TextBox
    Friend WithEvents respons As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Connect As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Write_Packet As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Setting As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Read2 As System.Windows.Forms.CheckBox
    Friend WithEvents ProgressBar6 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents connected As System.Windows.Forms.Label
    Friend WithEvents Timer13 As System.Windows.Forms.Timer
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox171 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox

#Region "Form1"
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        hdr = 150
        opf = 0
        sp2 = AppDomain.CurrentDomain.BaseDirectory

        ' The second line of dpc11.log picks which menu item is checked. Values 0 to 3 are
        ' handled, and any other value leaves the checks unchanged, as does a missing file or one
        ' with fewer than two lines.
        Try
        RichTextBox3.Lines = IO.File.ReadAllLines(sp2 & "\dpc11.log")
        If RichTextBox3.Lines(1) = "0" Then
            StartWindowToolStripMenuItem_d.Checked = True
            DToolStripMenuItem_d.Checked = False
            HSB9XXXToolStripMenuItem_d.Checked = False
            HS57ToolStripMenuItem_d.Checked = False
        ElseIf RichTextBox3.Lines(1) = "1" Then
            StartWindowToolStripMenuItem_d.Checked = False
            DToolStripMenuItem_d.Checked = True
            HSB9XXXToolStripMenuItem_d.Checked = False
            HS57ToolStripMenuItem_d.Checked = False
        ElseIf RichTextBox3.Lines(1) = "2" Then
            StartWindowToolStripMenuItem_d.Checked = False
            DToolStripMenuItem_d.Checked = False
            HSB9XXXToolStripMenuItem_d.Checked = True
            HS57ToolStripMenuItem_d.Checked = False
        ElseIf RichTextBox3.Lines(1) = "3" Then
            StartWindowToolStripMenuItem_d.Checked = False
            DToolStripMenuItem_d.Checked = False
            HSB9XXXToolStripMenuItem_d.Checked = False
            HS57ToolStripMenuItem_d.Checked = True
        End If
        Catch ex As Exception
        End Try


        SI_GetNumDevices(gNumDevices)
        SI_GetDriverVersion(ghighVersion, glowVersion)
        ' The upper half of each version word is shown by shifting right 16 bits, and the second
        ' field shows the whole word, so &H00030002 gives 3 and 196610.
        Label2.Text = CStr(ghighVersion >> 16)
        Label3.Text = CStr((ghighVersion))
        TextBox10.Text = CStr((glowVersion >> 16))
        TextBox12.Text = CStr((glowVersion))

        ' Cleared first so that sbuf(4) ends up "" when there are no devices.
        sbuf(10) = ""

        If gNumDevices > 0 Then
            ' Later matching devices overwrite cNumDevices, so the last match wins.
            For a = 0 To gNumDevices - 1
                ' Only the first 39 bytes of buf4 are turned into characters below.
                SI_GetProductString(a, buf4(0), 0)
                sbuf(10) = ""
                For i = 0 To 38
                    ' The text is compared after each added character. Once a device matches,
                    ' Panel1 stays green and Connect enabled.
                    sbuf(10) = sbuf(10) & Chr(buf4(i))


                    ' The expected text is 39 characters long, so it can equal sbuf(10) only at i
                    ' = 38, once every character agrees.
                    If "valdania_bl_servo_interface_model_#_001" = sbuf(10) Then
                        cNumDevices = a
                        TextBox1.Text = CStr(a)
                        Panel1.BackColor = Color.Green
                        Connect.Enabled = True
                    ElseIf Panel1.BackColor <> Color.Green Then
                        Panel1.BackColor = Color.Red
                        Connect.Enabled = False
                    End If
                Next
            Next
        End If
        ' sbuf(4) keeps the string of the last device scanned, whether or not it matched.
        sbuf(4) = sbuf(10)
        ' start_open is False on first load, so the device is opened here, once the loop above has
        ' found its index, and not in Connect.
        If start_open = False Then
            ' These are the same timeout, baud and flow-control values that Connect and
            ' read_return apply.
            SI_SetTimeouts(1000, 1000)
            SI_Open(cNumDevices, gHandle)
            SI_SetBaudRate(gHandle, 115200)
            SI_SetFlowControl(gHandle, 0, 1, 1, 0, 0, 0)
        End If
        Timer4.Stop()
    End Sub
#End Region
#Region "Write and Read"
    ''' <summary>
    ''' Sends a 7-byte write request whose checksum is bytes 1 to 5 summed mod 256. With ID 1,
    ''' address 34, high 0 and low 16 the checksum is 53, giving 150,1,34,2,0,16,53. CInt throws if
    ''' Servo_ID holds no number.
    ''' </summary>
    Public Sub write_p()
        ' Flushing both buffers keeps bytes from an earlier exchange out of this one.
        SI_FlushBuffers(gHandle, 1, 1)
        System.Threading.Thread.Sleep(1)
        write(0) = hdr
        write(1) = CInt(Servo_ID.Text)
        write(2) = address
        write(3) = 2
        write(4) = high
        write(5) = low
        write(6) = (CInt(write(1)) + write(2) + write(3) + write(4) + write(5)) Mod 256
        SI_Write(gHandle, write(0), 7, (gNumDevices - 1), 0)
        System.Threading.Thread.Sleep(5)
        Write_Packet.Text = CStr(write(0)) & "," & CStr(write(1)) & "," & CStr(write(2)) & "," & CStr(write(3)) & "," & CStr(write(4)) & "," & CStr(write(5)) & "," & CStr(write(6))
        Label110.Text = ""
    End Sub
    ''' <summary>
    ''' Sends a 5-byte read request and retries until a reply with a good checksum arrives or a
    ''' limit is hit. With ID 1 and address 34 the checksum is 1+34+0 = 35, giving 150,1,34,0,35.
    ''' The value read goes to TextBox2.
    ''' </summary>
    Public Sub read_return()
        Dim n As Integer
        Dim j As Integer
        SI_FlushBuffers(gHandle, 1, 1)
        SI_SetFlowControl(gHandle, 0, 1, 1, 0, 0, 0)
        ok = ""
        read(0) = hdr
        read(1) = CInt(Servo_ID.Text)
        read(2) = address
        read(3) = 0
        read(4) = (CInt(read(1)) + read(2) + read(3)) Mod 256
        Read_Packet.Text = CStr(read(0)) & "," & CStr(read(1)) & "," & CStr(read(2)) & "," & CStr(read(3)) & "," & CStr(read(4))
        fff = 0
        ddd = 0
        fail_cnt = 0
        ' Each round sends the request, sets break, waits respons milliseconds and then four times
        ' that before reading. With respons at 2 that is 2 ms and then 8 ms.
        While ok <> "OK"
            SI_Write(gHandle, read(0), 5, (gNumDevices - 1), 0)
            System.Threading.Thread.Sleep(1)
            SI_SetBreak(gHandle, 1)
            System.Threading.Thread.Sleep(respons.Text)
            SI_CheckRXQueue(gHandle, buf2, buf3)
            ' Clearing return_p(0) to return_p(50) stops bytes from an earlier reply from
            ' matching.
            For n = 0 To 50
                return_p(n) = 0
            Next
            System.Threading.Thread.Sleep(respons.Text * 4)
            ' buf2, as left by SI_CheckRXQueue, is the byte count given to SI_Read.
            SI_Read(gHandle, return_p(0), buf2, 0, 0)
            ' Start positions 0 to 12 are scanned for 105 with the requested address two bytes
            ' later. The else branch reads up to j+8, which is return_p(20).
            For j = 0 To 12
                TextBox1.Text = CStr(return_p(2))
                If return_p(j) = 105 And return_p(j + 2) = address Then
                    ok = "OK"
                    Dim chec As Integer
                    Return_Packet.Text = CStr(return_p(j)) & "," & CStr(return_p(j + 1)) & "," & CStr(return_p(j + 2)) & "," & CStr(return_p(j + 3)) & "," & CStr(return_p(j + 4)) & "," & CStr(return_p(j + 5)) & "," & CStr(return_p(j + 6))

                    ' As in the request, the reply checksum covers bytes j+1 to j+5 and leaves out
                    ' the leading 105.
                    chec = (CInt(return_p(j + 1)) + return_p(j + 2) + return_p(j + 3) + return_p(j + 4) + return_p(j + 5)) Mod 256
                    ' A bad checksum clears ok so the While sends again, but the value below is
                    ' still shown. The 100th bad checksum ends the loop with "FAIL" before the
                    ' SI_SetBreak(gHandle, 0) at the bottom runs.
                    If chec <> return_p(j + 6) Then
                        ok = ""
                        fail_cnt = fail_cnt + 1
                        If fail_cnt = 100 Then
                            ok = "FAIL"
                            Exit While
                        End If
                    End If


                    ' Low byte at j+4 and high byte at j+5, so 16 and 1 give 272.
                    TextBox2.Text = CStr(return_p(j + 4) + return_p(j + 5) * 256)
                    ' Copies the two value bytes to the fixed slots 18-19 and 5-6, whatever
                    ' position the reply started at.
                    return_p(18) = return_p(j + 4)
                    return_p(19) = return_p(j + 5)
                    return_p(5) = return_p(18)
                    return_p(6) = return_p(19)
                    ' j = 12 makes this the last pass of the For loop. Zeroing the counters makes
                    ' later failures count from zero.
                    j = 12
                    counter1 = 0
                    counter = 0
                Else
                    ' Every non-matching start position counts as one failure, so a round with no
                    ' reply adds 13. From zero, 15 rounds give 195 and the 200th failure comes in
                    ' the 16th round.
                    ok = "FAIL"
                    TextBox7.Text = CStr(return_p(j)) & "," & CStr(return_p(j + 1)) & "," & CStr(return_p(j + 2)) & "," & CStr(return_p(j + 3)) & "," & CStr(return_p(j + 4)) & "," & CStr(return_p(j + 5)) & "," & CStr(return_p(j + 6)) & "," & CStr(return_p(j + 7)) & "," & CStr(return_p(j + 8))
                    ' Here sv picks the counter: counter when sv is False and counter1 when it is
                    ' True.
                    If sv2 = False Or Setting.Checked = False Then
                        If sv = False Then
                            counter = counter + 1
                            Reset_text.Text = CStr(counter)
                            If counter = 200 Then
                                counter = 0
                                SI_SetBreak(gHandle, 0)
                                Exit While
                            End If
                        End If

                        If sv = True Then
                            counter1 = counter1 + 1
                            Reset_text.Text = CStr(counter1)
                            If counter1 = 200 Then
                                counter1 = 0
                                SI_SetBreak(gHandle, 0)
                                Exit While
                            End If
                        End If
                    End If

                    ' With sv2 True and Setting unchecked, the counters above run. Reaching 200 with
                    ' Setting checked also unlocks Setting and Servo_ID.
                    If sv2 = True Then
                        If Setting.Checked = True Then
                            counter1 = counter1 + 1
                            Reset_text.Text = CStr(counter1)
                            If counter1 = 200 Then
                                counter1 = 0
                                SI_SetBreak(gHandle, 0)

                                Setting.Enabled = True
                                Setting.Checked = False
                                Servo_ID.Enabled = True
                                Servo_ID.Refresh()
                                Exit While
                            End If
                        End If
                    End If

                End If
            Next
            ' Break is cleared after each full scan, before the next request is sent.
            SI_SetBreak(gHandle, 0)
            System.Threading.Thread.Sleep(1)
        End While
        SI_SetFlowControl(gHandle, 0, 1, 1, 0, 0, 0)
    End Sub
#End Region
#Region "Check Boxes"
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The address is read from TextBox3 only when the box toggles, so edits made during
        ' polling take effect after the next toggle. Text that is not numeric throws here.
        address = TextBox3.Text
        If CheckBox1.Checked = True Then
            Timer1.Start()
        ElseIf CheckBox1.Checked = False Then
            Timer1.Stop()
        End If

    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Timer1 ticks on the UI thread, so each full read_return, with its sleeps, blocks the
        ' form until a reply arrives or a limit is reached.
        read_return()
    End Sub

#End Region
#Region "Connect"
    Private Sub Connect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Connect.CheckedChanged
        ' Timer13 is stopped before either branch runs.
        Timer13.Stop()
        If Connect.Checked = True Then
            Connect.Enabled = False
            SI_SetTimeouts(1000, 1000)
            ' start_open is True only after a disconnect, so the handle that Load opened is not
            ' opened twice.
            If start_open = True Then
                SI_Open(cNumDevices, gHandle)
                start_open = False
            End If
            SI_SetBaudRate(gHandle, 115200)
            SI_SetFlowControl(gHandle, 0, 1, 1, 0, 0, 0)
            ' Writes 0*256+16 = 16 to address 34 before Conn checks the link.
            address = 34
            high = 0
            low = 16
            write_p()
            Conn()
            ' On failure with respons at 2, Conn is tried once more with respons at 5, which makes
            ' read_return wait 5 ms and 20 ms, and cntt is decremented first. respons goes back to
            ' 2 only if that retry also fails.
            If connected.Text = "Please check your servo connection." And respons.Text = 2 Then
                cntt = cntt - 1
                respons.Text = 5
                Conn()
                If connected.Text = "Please check your servo connection." Then
                    respons.Text = 2
                End If
            End If
        ElseIf Connect.Checked = False Then
            Connect.Enabled = False
            ' Assigning False while Checked is already False raises no further CheckedChanged.
            Connect.Checked = False
            SI_Close(gHandle)
            ' Makes the next Connect open the device again.
            start_open = True
            ProgressBar6.Value = 0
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
            ' GroupBox12 is disabled only when TextBox39 is below 35, and CInt throws if that text
            ' is not numeric. GroupBox13 stays enabled while RadioButton22 is checked.
            If CInt(TextBox39.Text) < 35 Then
                GroupBox12.Enabled = False
            End If
            GroupBox10.Enabled = False
            If RadioButton22.Checked = False Then
                GroupBox13.Enabled = False
            End If
            connected.ForeColor = System.Drawing.Color.Blue
            connected.Text = "Please check your servo connection."
            SI_Close(gHandle)
            ProgressBar6.Value = 0
            start_open = True
        End If

    End Sub

#End Region

End Class
