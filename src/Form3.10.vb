' Handlers for a form that drives a device over the SI_* interface through the shared handle
' gHandle. Most actions set the shared fields address, high and low and then call write_p, so all
' three must be assigned before each call; high always takes value Mod 256 and low takes value \
' 256. Firmware travels one way: OpenFileDialog2_FileOk loads the file into bub and its length
' into TextBox94, and fw sends bub in 16-byte frames, reads it back and compares it. HScrollBar3,
' HScrollBar2, TextBox83 and the percentage in TextBox84 are kept in step, and Timer8 delays
' applying a typed percentage.
Imports System.IO
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears flow control before closing the handle, then waits 100 ms before setting start_open
    ''' and showing SplashScreen2 in place of this form.
    ''' </summary>
    Private Sub Button10_CheckedChanged(sender As Object, e As EventArgs) Handles Button10.CheckedChanged
        SI_SetFlowControl(gHandle, 0, 0, 0, 0, 0, 0)
        SI_Close(gHandle)

        Threading.Thread.Sleep(100)

        start_open = True
        Dim sp As New SplashScreen2
        sp.Show()
        Me.Close()
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub RichTextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub


    Private Sub Button67_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button67.Click
        ' Maps Manual.Value to value / 4 + 750. For example, 1000 gives 1000, which is sent as
        ' high 232 and low 3.
        HScrollBar15.Value = ((Manual.Value) / 4 + 750)
        TextBox19.Text = HScrollBar15.Value
        address = 76
        high = CInt((Manual.Value) / 4 + 750) Mod 256
        low = CInt((Manual.Value) / 4 + 750) \ 256
        write_p()
        address = 70
        ' The text box holds a number as text. With a numeric operand, + converts the text to a
        ' number, so "10" becomes 12 rather than "102".
        TextBox33.Text += 2
        high = CInt(TextBox33.Text) Mod 256
        low = CInt(TextBox33.Text) \ 256
        write_p()
        Threading.Thread.Sleep(1000)
        Label4.Text = 1500
        ' address, high and low are not reassigned after the address-70 write, so this call sends
        ' the same address and bytes again one second later.
        write_p()
    End Sub

    ''' <summary>
    ''' Raises the counter in TextBox33 by 8 and writes it to address 70. After one second it writes
    ''' address 30 with 184 + 11 * 256 = 3000.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button14.Click
        address = 70
        TextBox33.Text += 8
        high = CInt(TextBox33.Text) Mod 256
        low = CInt(TextBox33.Text) \ 256
        write_p()
        System.Threading.Thread.Sleep(1000)
        Label4.Text = 1500
        address = 30
        high = 184
        low = 11
        write_p()
    End Sub

    ''' <summary>
    ''' Mirrors Button14_Click with a step of -8, followed by the same one-second pause and the same
    ''' address-30 write.
    ''' </summary>
    Private Sub Button66_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button66.Click

        address = 70
        TextBox33.Text -= 8
        high = CInt(TextBox33.Text) Mod 256
        low = CInt(TextBox33.Text) \ 256
        write_p()
        Threading.Thread.Sleep(1000)
        Label4.Text = 1500
        address = 30
        high = 184
        low = 11
        write_p()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Toggles the label between blue and red on each tick. Any colour other than blue becomes blue
    ''' first.
    ''' </summary>
    Private Sub Timer13_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer13.Tick
        If connected.ForeColor = Color.Blue Then
            connected.ForeColor = Color.Red
        Else
            connected.ForeColor = Color.Blue
        End If
    End Sub

    Private Sub Timer6_Tick(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Only configures and shows the dialog, starting in the firmware folder under the application
    ''' directory. The file itself is loaded in OpenFileDialog2_FileOk.
    ''' </summary>
    Private Sub spet1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles spet1.Click
        sp2 = System.AppDomain.CurrentDomain.BaseDirectory
        With OpenFileDialog2
            .InitialDirectory = sp2 & "firmware"
            .Filter = "Text FIle|*.jex"
            .FilterIndex = 1
            .Title = "Open an Text File"
            .RestoreDirectory = True
        End With

        OpenFileDialog2.ShowDialog()

    End Sub

    Private Sub ffd_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ffd.TextChanged
        ' Matches only when the whole text equals one of the two fixed words. Both branches reset
        ' Servo_ID to 0. The first shows tap, and the second hides both tap and TextBox82.
        If ffd.Text = "valdania" Then
            tap.Visible = True
            Servo_ID.Text = 0
        End If
        If ffd.Text = "briroto" Then
            tap.Visible = False
            TextBox82.Visible = False
            Servo_ID.Text = 0
        End If

    End Sub

    Private Sub spet2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles spet2.Click
        fw()
    End Sub
    ''' <summary>
    ''' Sends bub to the device, asks for it back and compares the two. Each device call sits in an
    ''' empty Try/Catch, so an exception is swallowed and the steps carry on. A failed step
    ''' therefore shows up only through the comparison at the end. TextBox94 must already hold the
    ''' file length, and respons and ComboBox5 must hold numbers in milliseconds.
    ''' </summary>
    Sub fw()
        Dim c As Integer
        Dim d As Integer
        Dim f As Integer

        TextBox93.Text = ""
        ssd.Text = "Firmware upgrade!!"
        Threading.Thread.Sleep(10)

        ' Two address-70 writes in a row, first with high 0 then high 1, both with low 128. They
        ' are followed by the delay from ComboBox5 and a zero written to address 18.
        address = 70
        high = 0
        low = 128
        write_p()
        address = 70
        high = 1
        low = 128
        write_p()

        Threading.Thread.Sleep(ComboBox5.Text)

        address = 18
        high = 0
        low = 0
        write_p()

        Threading.Thread.Sleep(2000)

        ProgressBar100.Maximum = TextBox94.Text
        ' Each pass sends one 23-byte frame. Byte 0 is hdr, bytes 1 to 3 are 0, 19 and 18, bytes 4
        ' and 5 are the offset c, and bytes 6 to 21 are bub(c) to bub(c + 15). Byte 22 is a
        ' checksum.
        For c = 0 To TextBox94.Text - 1 Step 16
            TextBox93.Text += ", " & bus(22)
            ProgressBar100.Value = c
            bus(0) = hdr
            bus(1) = 0
            bus(2) = 19
            bus(3) = 18
            ' The offset goes low byte first. c = 512 gives bus(4) = 0 and bus(5) = 2.
            bus(4) = c Mod 256
            bus(5) = c \ 256
            ' bui(3000) is a scratch sum over bytes 1 to 21. Byte 0 (hdr) is left out, and the
            ' total is reduced Mod 256 into byte 22.
            bui(3000) = CInt(bus(1)) + bus(2) + bus(3) + bus(4) + bus(5)
            TextBox93.Text = bus(0) & ", " & bus(1) & ", " & bus(2) & ", " & bus(3) & ", " & bus(4) & ", " & bus(5)

            For d = c To c + 16 - 1 Step 1
                bus(d - c + 6) = bub(d)
                bui(3000) += bus(d - c + 6)
                TextBox93.Text += ", " & bus(d - c + 6)
            Next
            bus(22) = bui(3000) Mod 256
            TextBox93.Text += ", " & bus(22)
            Try
                SI_Write(gHandle, bus(0), 23, gNumDevices - 1, 0)
            Catch ex As Exception

            End Try
            ' Waits twice the respons delay before flushing, giving the device time to answer each
            ' frame before the next one goes out.
            Threading.Thread.Sleep(respons.Text * 2)

            Try
                SI_FlushBuffers(gHandle, 1, 1)
            Catch ex As Exception

            End Try
        Next c

        ssd.Text = "Verify!!"
        address = 20
        ' Requests a read-back up to the last index, length - 1. For a 1000-byte file that is 999,
        ' so high is 231 and low is 3.
        high = CInt(TextBox94.Text - 1) Mod 256
        low = CInt(TextBox94.Text - 1) \ 256
        Threading.Thread.Sleep(respons.Text)

        Try

        Catch ex As Exception

        End Try

        Try
            write(0) = hdr
            write(1) = Servo_ID.Text
            write(2) = address
            write(3) = 2
            write(4) = high
            write(5) = low
            ' Same checksum rule as the data frames: the sum of bytes 1 to 5 Mod 256. With
            ' Servo_ID 0 and 999 it is (0 + 20 + 2 + 231 + 3) Mod 256 = 0.
            write(6) = (CInt(write(1)) + write(2) + write(3) + write(4) + write(5)) Mod 256
            SI_Write(gHandle, write(0), 7, gNumDevices - 1, 0)
        Catch ex As Exception

        End Try

        Threading.Thread.Sleep(respons.Text * 4)

        ' Zeroes the receive buffer so that bytes the device never sends compare as 0.
        For f = 0 To TextBox94.Text - 1 Step 1
            return_p(f) = 0
        Next
        Try
            ' The break is held while reading and released after the reads.
            SI_SetBreak(gHandle, 1)
        Catch ex As Exception

        End Try
        Threading.Thread.Sleep(respons.Text * 1)
        Try

            SI_Read(gHandle, return_p(0), 7, 0, 0)


            frbuf = 0
            frbuf_old = 0
            frbuf_cnt = 0
            Threading.Thread.Sleep(2000)
            SI_CheckRXQueue(gHandle, frbuf, buf3)

            frbuf_cnt = frbuf_cnt + frbuf

            TextBox97.Text = frbuf_cnt
            ' frbuf_old is 0 at this point, so this read of every byte queued after the 2-second
            ' wait also starts at return_p(0). It overwrites what the 7-byte read stored.
            SI_Read(gHandle, return_p(frbuf_old), frbuf, 0, 0)
            frbuf_old = frbuf

            TextBox97.Text = frbuf_cnt

        Catch ex As Exception

        End Try
        Try
            SI_SetBreak(gHandle, 0)
        Catch ex As Exception

        End Try
        Dim text_p As String


        RichTextBox7.Text = ""
        text_p = ""

        ' A leading 0 is treated as a byte placed before the data, so everything shifts down by
        ' one. This reads return_p one past the last index.
        If return_p(0) = 0 Then

            For f = 0 To TextBox94.Text - 1 Step 1
                return_p(f) = return_p(f + 1)
            Next
        End If
        For f = 0 To TextBox94.Text - 1 Step 1
            text_p += "data" & f & "=" & return_p(f) & "  /  file" & f & "=" & bub(f) & vbCr
        Next
        RichTextBox7.Text = text_p
        ' Stops at the first mismatch. ok10 is cleared first, so with a length of 0 the loop never
        ' runs and the result is not OK.
        ok10.Text = ""
        For f = 0 To TextBox94.Text - 1 Step 1
            If (return_p(f) = bub(f)) Then
                ok10.Text = "OK"
            Else
                ok10.Text = "fail"
                TextBox98.Text = f
                TextBox99.Text = return_p(f)
                TextBox100.Text = bub(f)
                TextBox86.Text = "data" & f & "=" & return_p(f) & "  /  file" & f & "=" & bub(f)
                Exit For
            End If
        Next
        ' Only after a full match is a zero written to address 17.
        If ok10.Text = "OK" Then
            ssd.Text = "success !!"

            address = 17
            high = 0
            low = 0
            write_p()
        Else
            ssd.Text = "fail"
        End If
    End Sub


    ''' <summary>
    ''' Setting ffd.Text raises ffd_TextChanged with the full path. FileShare.ReadWrite lets the
    ''' file open even while another program holds it open for writing.
    ''' </summary>
    Private Sub OpenFileDialog2_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        RichTextBox1.Clear()
        ffd.Text = OpenFileDialog2.FileName
        BR = New BinaryReader(File.Open(OpenFileDialog2.FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
        Try
        Dim c As Integer
        Dim a As Integer = 0
        ' TextBox94 receives the byte count, which sets the loop bounds in fw. An empty file gives
        ' 0, so fw sends nothing and verification reports fail.
        c = BR.BaseStream.Length
        TextBox94.Text = c
        While (a < c)
            Dim b As Byte = BR.ReadByte()
            bub(a) = b
            a += 1
        End While
        Finally
            BR.Close()
        End Try

    End Sub
    Private Sub CheckBox99_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub CheckBox102_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub CheckBox103_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub CheckBox112_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Button68_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button68.Click
        ' 255 + 255 * 256 = 65535, which matches the value shown in TextBox28.
        TextBox28.Text = 65535
        address = 110
        high = 255
        low = 255
        write_p()

    End Sub

    Private Sub TabPage1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub RichTextBox4_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox4.CheckedChanged

    End Sub
    Private Sub Button71_Click(ByVal sender As Object, ByVal e As EventArgs)
        HScrollBar1.Value = 1000
    End Sub

    ''' <summary>
    ''' Clears the three log boxes.
    ''' </summary>
    Private Sub Button70_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button70.Click
        RichTextBox4.Clear()
        RichTextBox5.Clear()
        RichTextBox6.Clear()

    End Sub

    ''' <summary>
    ''' Works as a start/stop toggle. While running, the mode choices are locked. Sweep runs Timer2
    ''' with HScrollBar1 set to 500..2000 at 1000. Step1 sets RPB to 1, copies TrackBar1 into t3 and
    ''' runs Timer3 with 1..300 at 150. Sweep is checked first and wins if both are checked.
    ''' Unchecking stops both timers.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = True Then
            Step1.Enabled = False
            Sweep.Enabled = False
            CheckBox12.Text = "STOP"

            If Sweep.Checked = True Then
                If CheckBox12.Checked = True Then
                    Timer2.Enabled = True
                    HScrollBar1.Maximum = 2000
                    HScrollBar1.Minimum = 500
                    HScrollBar1.Value = 1000
                    Timer3.Enabled = False

                Else
                    Timer2.Enabled = False

                End If

            ElseIf Step1.Checked = True Then
                If CheckBox12.Checked = True Then
                    RPB = 1
                    t3 = TrackBar1.Value
                    HScrollBar1.Maximum = 300
                    HScrollBar1.Minimum = 1
                    HScrollBar1.Value = 150
                    Timer3.Enabled = True
                    Timer2.Enabled = False
                Else
                    Timer3.Enabled = False
                End If

            End If
        Else
            Timer2.Enabled = False
            Timer3.Enabled = False
            Step1.Enabled = True
            Sweep.Enabled = True

            CheckBox12.Text = "START"

        End If


    End Sub

    Private Sub TextBox83_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox83.TextChanged
        ' opf must be 0 for any of these handlers to act. The typed text is replaced by
        ' HScrollBar2.Value, so TextBox83 always shows the scroll bar's value.
        If opf = 0 Then
            TextBox83.Text = HScrollBar2.Value
            ' The percentage is HScrollBar3.Value / 4095 rounded. For example, 1843 gives 45.
            ' Converting back gives 45 / 100 * 4095 = 1842.75, which rounds to 1843.
            tc = Math.Round((HScrollBar3.Value / 4095) * 100, 0)
            TextBox84.Text = Math.Round((HScrollBar3.Value / 4095) * 100, 0)

            HScrollBar2.Value = TextBox83.Text
            HScrollBar3.Value = ((TextBox84.Text) / 100) * 4095
            address = 100
            high = HScrollBar2.Value Mod 256
            low = HScrollBar2.Value \ 256
            address = 112
            high = 255
            low = 255

        End If


    End Sub

    Private Sub HScrollBar3_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles HScrollBar3.Scroll
        If opf = 0 Then
            ' Stops Timer8 so that a pending typed percentage cannot override the scroll.
            Timer8.Enabled = False
            HScrollBar2.Value = HScrollBar3.Value
            TextBox83.Text = HScrollBar2.Value
            ' tc is set before TextBox84 so that TextBox84_TextChanged sees the two as equal and
            ' does not restart Timer8.
            tc = Math.Round((HScrollBar3.Value / 4095) * 100, 0)
            TextBox84.Text = Math.Round((HScrollBar3.Value / 4095) * 100, 0)
            address = 100
            high = HScrollBar3.Value Mod 256
            low = HScrollBar3.Value \ 256
            address = 112
            high = 255
            low = 255
            address = 70
            high = 1
            low = 0

        End If


    End Sub

    Private Sub TextBox84_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox84.TextChanged
        If opf = 0 Then
            ' An empty box becomes 0, which raises this handler again with a number.
            If TextBox84.Text = "" Then
                TextBox84.Text = 0
            End If
            ' A text that differs from tc means the user typed. Timer8 is restarted with t8 = 0,
            ' so each keystroke restarts the delay.
            If tc = TextBox84.Text Then
            Else
                Timer8.Enabled = True
                t8 = 0

            End If
        End If


    End Sub

    ''' <summary>
    ''' Applies the typed percentage to HScrollBar3, HScrollBar2 and TextBox83. While TextBox84 has
    ''' focus, the value is applied only on the 51st tick without a new keystroke. Text that is not
    ''' a number is set to 0.
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer8.Tick
        'I use the timer stop wrong  input bugs
        If ActiveControl.Name.ToString = "TextBox84" Then
            t8 += 1
            If t8 > 50 Then
                Try
                    If opf = 0 Then
                        ' Values 20 to 99 apply as typed, values below 20 clamp to 20, and values
                        ' of 100 or more clamp to 100. For example, 50 gives 2047.5, which rounds
                        ' to 2048, and 20 gives 819.
                        If CInt(TextBox84.Text) < 100 And CInt(TextBox84.Text) > 19 Then
                            HScrollBar3.Value = ((TextBox84.Text) / 100) * 4095
                            HScrollBar2.Value = HScrollBar3.Value
                            TextBox83.Text = HScrollBar2.Value
                            t8 = 0
                            Timer8.Enabled = False
                        Else
                            If CInt(TextBox84.Text) < 20 Then
                                ' This assignment restarts Timer8 through TextBox84_TextChanged,
                                ' so Timer8 is stopped again after it.
                                TextBox84.Text = 20
                                HScrollBar3.Value = ((TextBox84.Text) / 100) * 4095
                                HScrollBar2.Value = HScrollBar3.Value
                                TextBox83.Text = HScrollBar2.Value
                                t8 = 0
                                Timer8.Enabled = False
                            Else
                                TextBox84.Text = 100
                                HScrollBar3.Value = ((TextBox84.Text) / 100) * 4095
                                HScrollBar2.Value = HScrollBar3.Value
                                TextBox83.Text = HScrollBar2.Value
                                t8 = 0
                                Timer8.Enabled = False
                            End If
                        End If
                    End If

                Catch ex As Exception
                    TextBox84.Text = 0
                    Timer8.Enabled = False

                End Try
            End If
        Else
            Try
                If opf = 0 Then
                    ' Once focus has left, the value applies on the next tick. Only the upper
                    ' limit of 100 is enforced here.
                    If TextBox84.Text < 100 Then
                        HScrollBar3.Value = ((TextBox84.Text) / 100) * 4095
                        HScrollBar2.Value = HScrollBar3.Value
                        TextBox83.Text = HScrollBar2.Value
                        Timer8.Enabled = False
                    Else
                        TextBox84.Text = 100
                        HScrollBar3.Value = ((TextBox84.Text) / 100) * 4095
                        HScrollBar2.Value = HScrollBar3.Value
                        TextBox83.Text = HScrollBar2.Value
                        Timer8.Enabled = False
                    End If
                End If

            Catch ex As Exception
                TextBox84.Text = 0
                Timer8.Enabled = False
            End Try

        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.Click
        Try
            ' Opens a web address in the default browser. Any failure is ignored.
            System.Diagnostics.Process.Start("http://www.servomaker.example/")
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Loads fixed settings: TrackBar3 and dbb set to 2 and HScrollBar3 set to 1843. iconoff is 1
    ''' for the duration and is reset to 0 at the end.
    ''' </summary>
    Private Sub Button71_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button71.Click
        iconoff = 1
        TrackBar3.Value = 2
        dbb = 2
        ddbb()
        HScrollBar3.Value = 1843
        If TrackBar3.Value = 1 Then
            HScrollBar7.Value = TrackBar3.Value
            TextBox20.Text = TrackBar3.Value
        Else
            ' Above 1, the level maps to (level - 1) * 4. With 2 this gives 4.
            HScrollBar7.Value = (TrackBar3.Value - 1) * 4
            TextBox20.Text = (TrackBar3.Value - 1) * 4
        End If
        ' dbb is checked again after ddbb(), so whatever ddbb leaves in dbb decides the final
        ' HScrollBar7 value.
        If dbb = 1 Then
            HScrollBar7.Value = dbb
            TextBox20.Text = dbb
            ' TextBox20 holds the value as text, and + converts it to a number. With 4, TextBox96
            ' shows 8 and TextBox92 shows 14.
            TextBox96.Text = TextBox20.Text + 4

            TextBox92.Text = TextBox20.Text + 10
        Else
            HScrollBar7.Value = (dbb - 1) * 4
            TextBox20.Text = (dbb - 1) * 4
            TextBox96.Text = TextBox20.Text + 4

            TextBox92.Text = TextBox20.Text + 10
        End If

        address = 78
        ' HScrollBar7 = 4 is sent as high 4 and low 0.
        high = HScrollBar7.Value Mod 256
        low = HScrollBar7.Value \ 256
        write_p()

        Timer8.Enabled = False
        HScrollBar2.Value = HScrollBar3.Value
        TextBox83.Text = HScrollBar2.Value
        TextBox84.Text = Math.Round((HScrollBar3.Value / 4095) * 100, 0)
        address = 100
        ' 1843 is sent as high 51 and low 7, and TextBox84 shows 45.
        high = HScrollBar3.Value Mod 256
        low = HScrollBar3.Value \ 256
        write_p()
        address = 112
        high = 255
        low = 255
        address = 70
        high = 1
        low = 0
        iconoff = 0

    End Sub
End Class
