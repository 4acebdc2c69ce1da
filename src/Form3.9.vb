' Moves a block of 16-bit parameters between a file, the form's controls and a device reached
' through SI_ calls. Choosing a file in OpenFileDialog1 unpacks it into little-endian words that
' fill the controls, then starts Timer7. Timer7's tick runs open_para, which reads each control
' back and sends it to a device register through write_p, using the shared address, high and low
' fields as its arguments, then writes two more fixed registers and reports completion.
' Separately, Timer5 polls for attached devices, marks the one whose product string matches and
' enables Connect, or closes the handle and disables the form's group boxes when none is present.
' ProgressBar6 tracks the write sequence in steps of 10.
Imports System
Imports System.IO
Imports System.Timers
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends every parameter as a sequence of write_p calls; each call reads the address, high and
    ''' low fields, so all three must be set before it. Each value is split with high as value Mod
    ''' 256 and low as value \ 256, e.g. 1300 gives high 20 and low 5, which is the same order the
    ''' file loader uses when it rebuilds words as first byte plus second byte times 256. A control
    ''' holding non-numeric text makes CInt throw, which ends the sequence with the remaining
    ''' registers unwritten and Conn not called.
    ''' </summary>
    Sub open_para()
        ' Opening write of two fixed bytes to address &H72, sent before any control value.
        address = &H72
        high = &H54
        low = &H4E

        write_p()
        ' ProgressBar6 rises by 10 at ten points in this method, so it ends 100 above its starting
        ' value once the last write is done; Timer7_Tick zeroes it first.
        ProgressBar6.Value += 10

        ' ComboBox3's text is sent as a number, so it must hold an integer.
        address = &H32
        high = CInt(ComboBox3.Text) Mod 256
        low = CInt(ComboBox3.Text) \ 256
        write_p()

        address = &H34
        ' Sends the combo box's position in its list rather than its text; the loader restores it
        ' through SelectedIndex as well.
        high = ComboBox2.SelectedIndex Mod 256
        low = ComboBox2.SelectedIndex \ 256
        write_p()

        address = &H38
        high = CInt(TextBox35.Text) Mod 256
        low = CInt(TextBox35.Text) \ 256
        write_p()

        address = &H3A
        high = CInt(TextBox34.Text) Mod 256
        low = CInt(TextBox34.Text) \ 256
        write_p()

        ' Scroll bar and track bar values are already integers, so these writes need no conversion
        ' and cannot fail the way CInt on text can.
        address = &H4C
        high = HScrollBar15.Value Mod 256
        low = HScrollBar15.Value \ 256
        write_p()

        address = &H4E
        high = HScrollBar7.Value Mod 256
        low = HScrollBar7.Value \ 256
        write_p()

        address = &H50
        high = HScrollBar8.Value Mod 256
        low = HScrollBar8.Value \ 256
        write_p()

        address = &H52
        high = HScrollBar9.Value Mod 256
        low = HScrollBar9.Value \ 256
        write_p()

        address = &H54
        high = HScrollBar10.Value Mod 256
        low = HScrollBar10.Value \ 256
        write_p()
        ProgressBar6.Value += 10

        address = &H56
        high = HScrollBar11.Value Mod 256
        low = HScrollBar11.Value \ 256
        write_p()

        address = &H58
        high = HScrollBar12.Value Mod 256
        low = HScrollBar12.Value \ 256
        write_p()

        address = &H5A
        high = HScrollBar13.Value Mod 256
        low = HScrollBar13.Value \ 256
        ProgressBar6.Value += 10
        write_p()

        address = &H5C
        high = HScrollBar14.Value Mod 256
        low = HScrollBar14.Value \ 256
        write_p()

        address = &H5E
        high = TrackBar5.Value Mod 256
        low = TrackBar5.Value \ 256
        write_p()

        address = &H60
        high = CInt(TextBox76.Text) Mod 256
        low = CInt(TextBox76.Text) \ 256
        write_p()

        address = &H62
        high = CInt(TextBox8.Text) Mod 256
        low = CInt(TextBox8.Text) \ 256
        write_p()

        address = &H78
        high = CInt(TextBox54.Text) Mod 256
        ' Here only high goes through CInt; the \ operator converts the string implicitly, so
        ' non-numeric text still raises an exception on this line.
        low = TextBox54.Text \ 256
        write_p()

        address = &H7A
        high = CInt(TextBox53.Text) Mod 256
        low = TextBox53.Text \ 256
        write_p()
        address = &H7C
        high = CInt(TextBox52.Text) Mod 256
        low = TextBox52.Text \ 256
        write_p()

        address = &H7E
        high = CInt(TextBox51.Text) Mod 256
        low = TextBox51.Text \ 256
        write_p()

        address = &H80
        high = CInt(TextBox50.Text) Mod 256
        low = TextBox50.Text \ 256
        write_p()
        ProgressBar6.Value += 10

        address = &H82
        high = CInt(TextBox49.Text) Mod 256
        low = TextBox49.Text \ 256
        write_p()

        address = &H84
        high = TrackBar6.Value Mod 256
        low = TrackBar6.Value \ 256
        ' Also copies the value into its paired text box, keeping the displayed number in step
        ' with what is sent.
        TextBox42.Text = TrackBar6.Value
        write_p()
        address = &H86
        high = HScrollBar20.Value Mod 256
        low = HScrollBar20.Value \ 256
        TextBox43.Text = HScrollBar20.Value
        write_p()
        ProgressBar6.Value += 10

        address = &H88
        high = CInt(TextBox44.Text) Mod 256
        low = TextBox44.Text \ 256
        write_p()
        address = &H8A
        high = HScrollBar16.Value Mod 256
        low = HScrollBar16.Value \ 256
        TextBox45.Text = HScrollBar16.Value
        write_p()
        address = &H8C
        high = HScrollBar17.Value Mod 256
        low = HScrollBar17.Value \ 256
        TextBox46.Text = HScrollBar17.Value
        write_p()
        address = &H8E
        high = HScrollBar18.Value Mod 256
        low = HScrollBar18.Value \ 256
        TextBox47.Text = HScrollBar18.Value
        write_p()
        address = &H90
        high = HScrollBar19.Value Mod 256
        low = HScrollBar19.Value \ 256
        TextBox48.Text = HScrollBar19.Value
        write_p()

        address = &H92
        high = CInt(TextBox81.Text) Mod 256
        low = TextBox81.Text \ 256
        write_p()

        address = &H94
        high = CInt(TextBox55.Text) Mod 256
        low = TextBox55.Text \ 256
        write_p()
        ProgressBar6.Value += 10

        address = &H96
        high = CInt(TextBox56.Text) Mod 256
        low = TextBox56.Text \ 256
        write_p()

        address = &H98
        ' Addresses &H98 and &H9A receive these fixed bytes whatever the controls show.
        high = &HC8
        low = &H0
        write_p()
        address = &H9A
        high = &H3
        low = &H0
        write_p()
        address = &H9C
        high = CInt(TextBox59.Text) Mod 256
        low = TextBox59.Text \ 256
        write_p()
        address = &H9E
        high = CInt(TextBox60.Text) Mod 256
        low = TextBox60.Text \ 256

        write_p()

        address = &HA0
        high = CInt(TextBox61.Text) Mod 256
        low = TextBox61.Text \ 256
        write_p()
        address = &HA2
        high = CInt(TextBox62.Text) Mod 256
        low = TextBox62.Text \ 256
        write_p()
        ProgressBar6.Value += 10


        address = &HA4
        high = CInt(TextBox63.Text) Mod 256
        low = TextBox63.Text \ 256
        write_p()

        address = &HA6
        high = CInt(TextBox64.Text) Mod 256
        low = TextBox64.Text \ 256
        write_p()
        ProgressBar6.Value += 10
        address = &HA8
        high = CInt(TextBox65.Text) Mod 256
        low = TextBox65.Text \ 256
        write_p()
        address = &HAA
        high = CInt(TextBox66.Text) Mod 256
        low = TextBox66.Text \ 256
        write_p()

        address = &HAC
        high = CInt(TextBox67.Text) Mod 256
        low = TextBox67.Text \ 256
        write_p()
        address = &HAE
        high = CInt(TextBox68.Text) Mod 256
        low = TextBox68.Text \ 256
        write_p()
        address = &HB0
        high = CInt(TextBox69.Text) Mod 256
        low = TextBox69.Text \ 256
        write_p()
        address = &HB2
        high = CInt(TextBox70.Text) Mod 256
        low = TextBox70.Text \ 256
        write_p()
        ProgressBar6.Value += 10

        ' Registers are not sent in ascending order here: &HC2 and &HC4 go before &HC0, then the
        ' sequence returns to &HB4.
        address = &HC2
        high = CInt(TextBox79.Text) Mod 256
        low = TextBox79.Text \ 256
        write_p()
        address = &HC4
        high = CInt(TextBox9.Text) Mod 256
        low = TextBox9.Text \ 256
        write_p()
        address = &HC0
        high = CInt(TextBox80.Text) Mod 256
        low = TextBox80.Text \ 256
        write_p()

        address = &HB4
        high = CInt(TextBox71.Text) Mod 256
        low = TextBox71.Text \ 256
        write_p()
        address = &HB6
        high = CInt(TextBox72.Text) Mod 256
        low = TextBox72.Text \ 256

        write_p()


        address = &HB8
        high = CInt(TextBox73.Text) Mod 256
        low = TextBox73.Text \ 256
        write_p()

        address = &HBA
        high = CInt(TextBox74.Text) Mod 256
        low = TextBox74.Text \ 256
        write_p()

        address = &HBC
        high = CInt(TextBox85.Text) Mod 256
        low = TextBox85.Text \ 256
        write_p()

        address = &H3C
        high = CInt(TextBox89.Text) Mod 256
        low = TextBox89.Text \ 256
        write_p()
        address = &H3E
        high = CInt(TextBox88.Text) Mod 256
        low = TextBox88.Text \ 256
        write_p()
        address = &H40
        high = CInt(TextBox87.Text) Mod 256
        low = TextBox87.Text \ 256
        write_p()
        address = &H42
        high = CInt(TextBox101.Text) Mod 256
        low = TextBox101.Text \ 256
        write_p()
        address = &H44
        high = CInt(TextBox102.Text) Mod 256
        low = TextBox102.Text \ 256
        write_p()

        address = &H64
        high = CInt(TextBox83.Text) Mod 256
        low = TextBox83.Text \ 256
        write_p()
        address = &H66
        high = CInt(TextBox96.Text) Mod 256
        low = TextBox96.Text \ 256
        write_p()
        address = &H68
        high = CInt(TextBox92.Text) Mod 256
        low = TextBox92.Text \ 256
        write_p()

        address = &H68
        high = CInt(TextBox92.Text) Mod 256
        low = TextBox92.Text \ 256
        write_p()
        address = &H6A
        high = CInt(TextBox91.Text) Mod 256
        low = TextBox91.Text \ 256
        write_p()
        address = &H6C
        high = CInt(TextBox90.Text) Mod 256
        low = TextBox90.Text \ 256
        write_p()
        address = &HCE
        high = CInt(TextBox103.Text) Mod 256
        low = TextBox103.Text \ 256
        write_p()
        address = &HD0
        high = CInt(TextBox104.Text) Mod 256
        low = TextBox104.Text \ 256
        write_p()
        address = &HD2
        high = CInt(TextBox105.Text) Mod 256
        low = TextBox105.Text \ 256
        write_p()
        address = &HD4
        high = CInt(TextBox107.Text) Mod 256
        low = TextBox107.Text \ 256
        write_p()
        address = &HD6
        high = CInt(TextBox106.Text) Mod 256
        low = TextBox106.Text \ 256
        write_p()
        ' Final fixed write to &H70 with both bytes &HFF, after all parameters; Conn then runs and
        ' Timer7 is stopped so its tick does not repeat the sequence.
        address = &H70
        high = &HFF
        low = &HFF
        write_p()
        ProgressBar6.Value += 10
        Conn()
        Timer7.Stop()
    End Sub
    ''' <summary>
    ''' Reads the whole chosen file and spreads its 16-bit words over the controls, then starts
    ''' Timer7 so the values are written to the device on its tick. The Finally block closes the
    ''' reader on success or failure; an exception, such as a value outside a scroll bar's Minimum
    ''' to Maximum range, still propagates and skips Timer7.Start, so nothing is sent.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        BR = New System.IO.BinaryReader(System.IO.File.OpenRead(OpenFileDialog1.FileName))
        Try
        Dim i As Integer = 0
        length = BR.BaseStream.Length

        ' Bytes are stored as read; on each odd index the pair is combined little-endian into word
        ' i \ 2, e.g. i = 3 with bytes 20 and 5 at indexes 2 and 3 gives bufRP(1) = 20 + 5 * 256 =
        ' 1300. A trailing byte in an odd-length file is kept in bufbn but never forms a word.
        For i = 0 To length - 1
            bufbn(i) = BR.ReadByte
            If i Mod 2 = 1 Then
                bufRP(i / 2 - 0.5) = bufbn(i - 1) + bufbn(i) * 256
            End If
        Next
        ' ComboBox1 mirrors the restored ComboBox3 text.
        ComboBox3.Text = bufRP(0)
        ComboBox1.Text = ComboBox3.Text
        ComboBox2.SelectedIndex = bufRP(1)
        TextBox35.Text = bufRP(2)
        TextBox34.Text = bufRP(3)
        HScrollBar15.Value = bufRP(4)
        HScrollBar7.Value = bufRP(5)
        HScrollBar8.Value = bufRP(6)
        HScrollBar9.Value = bufRP(7)
        HScrollBar10.Value = bufRP(8)
        HScrollBar11.Value = bufRP(9)
        HScrollBar12.Value = bufRP(10)
        HScrollBar13.Value = bufRP(11)
        HScrollBar14.Value = bufRP(12)
        TrackBar5.Value = bufRP(13)
        TextBox76.Text = bufRP(14)
        ' Words 15 to 17 are not assigned to any control.
        TextBox41.Text = bufRP(18)
        TextBox40.Text = bufRP(19)
        TextBox39.Text = bufRP(20)
        TextBox38.Text = bufRP(21)
        TextBox37.Text = bufRP(22)
        TextBox77.Text = bufRP(23)
        TextBox78.Text = bufRP(24)
        TextBox54.Text = bufRP(25)
        TextBox53.Text = bufRP(26)
        TextBox52.Text = bufRP(27)
        TextBox51.Text = bufRP(28)
        TextBox50.Text = bufRP(29)
        TextBox49.Text = bufRP(30)
        TrackBar6.Value = bufRP(31)
        HScrollBar20.Value = bufRP(32)
        TextBox44.Text = bufRP(33)
        HScrollBar16.Value = bufRP(34)
        HScrollBar17.Value = bufRP(35)
        HScrollBar18.Value = bufRP(36)
        HScrollBar19.Value = bufRP(37)
        TextBox81.Text = bufRP(38)
        TextBox55.Text = bufRP(39)
        TextBox56.Text = bufRP(40)
        TextBox57.Text = bufRP(41)
        TextBox58.Text = bufRP(42)
        TextBox59.Text = bufRP(43)
        TextBox60.Text = bufRP(44)
        TextBox61.Text = bufRP(45)
        TextBox62.Text = bufRP(46)
        TextBox63.Text = bufRP(47)
        TextBox64.Text = bufRP(48)
        TextBox65.Text = bufRP(49)
        TextBox66.Text = bufRP(50)
        TextBox67.Text = bufRP(51)
        TextBox68.Text = bufRP(52)
        TextBox69.Text = bufRP(53)
        TextBox70.Text = bufRP(54)
        TextBox79.Text = bufRP(55)
        TextBox80.Text = bufRP(56)
        TextBox71.Text = bufRP(57)
        TextBox72.Text = bufRP(58)
        TextBox73.Text = bufRP(59)
        TextBox74.Text = bufRP(60)
        TextBox85.Text = bufRP(61)
        TextBox8.Text = bufRP(62)
        ' opf is 1 only while these four controls are assigned, so code reading opf during their
        ' change events sees that a load is in progress.
        opf = 1
        ' Word 64 is shown as a rounded percentage of 4095, e.g. 2048 / 4095 * 100 = 50.01, shown
        ' as 50.
        TextBox84.Text = Math.Round(bufRP(64) / 4095 * 100, 0)
        TextBox83.Text = bufRP(64)
        HScrollBar2.Value = bufRP(64)
        HScrollBar3.Value = bufRP(64)
        opf = 0
        ' A stored zero for word 63 is replaced by 1300 before being shown, and that is the value
        ' later sent to &HC4.
        If bufRP(63) = 0 Then
            TextBox9.Text = 1300
        Else
            TextBox9.Text = bufRP(63)
        End If
        ' The text boxes paired with the scroll and track bars get the same words, so their
        ' displayed numbers match the restored positions.
        TextBox19.Text = bufRP(4)
        TextBox20.Text = bufRP(5)
        TextBox21.Text = bufRP(6)
        TextBox22.Text = bufRP(7)
        TextBox23.Text = bufRP(8)
        TextBox24.Text = bufRP(9)
        TextBox25.Text = bufRP(10)
        TextBox26.Text = bufRP(11)
        TextBox27.Text = bufRP(12)
        TextBox75.Text = bufRP(13)
        TextBox42.Text = bufRP(31)
        TextBox43.Text = bufRP(32)
        TextBox45.Text = bufRP(34)
        TextBox46.Text = bufRP(35)
        TextBox47.Text = bufRP(36)
        TextBox48.Text = bufRP(37)
        Label3.Text = TextBox19.Text
        TextBox89.Text = bufRP(65)
        TextBox88.Text = bufRP(66)
        TextBox87.Text = bufRP(67)
        TextBox101.Text = bufRP(68)
        TextBox102.Text = bufRP(69)
        TextBox96.Text = bufRP(70)
        TextBox92.Text = bufRP(71)
        TextBox91.Text = bufRP(72)
        TextBox90.Text = bufRP(73)
        TextBox103.Text = bufRP(74)
        TextBox104.Text = bufRP(75)
        TextBox105.Text = bufRP(76)
        TextBox106.Text = bufRP(77)
        TextBox107.Text = bufRP(78)
        Finally
            BR.Close()
        End Try
        ' Timer7's handler, not this method, performs the device writes.
        Timer7.Start()
    End Sub
    Private Sub respons_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles respons.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Polls the device count on each tick. For each device the product string is built one
    ''' character at a time over 39 bytes and compared after every character; the expected string is
    ''' 39 characters long, so it can only match when i reaches 38, and every shorter prefix is
    ''' shown in TextBox7. If several devices match, the last matching index is the one left in
    ''' cNumDevices.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        SI_GetNumDevices(gNumDevices)
        If gNumDevices > 0 Then
            For a = 0 To gNumDevices - 1 Step 1
                SI_GetProductString(a, buf4(0), 0)
                sbuf(10) = ""
                For i = 0 To 38 Step 1
                    sbuf(10) += Chr(buf4(i))
                    If (sbuf(10) = "valdania_bl_servo_interface_model_#_001") Then
                        cNumDevices = a
                        TextBox1.Text = a
                        Panel1.BackColor = Color.Green
                        Connect.Enabled = True
                    Else
                        TextBox7.Text = sbuf(10)
                    End If
                Next
            Next
        Else
            ' With no device present the handle is closed, start_open is set back to True, the
            ' progress bar is cleared and the editing group boxes are disabled; Timer13 is then
            ' started.
            Panel1.BackColor = Color.Red
            Connect.Enabled = False
            Connect.Checked = False
            SI_Close(gHandle)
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
            ' GroupBox12 is left as it is when TextBox39 holds 35 or more; non-numeric text there
            ' makes CInt throw inside this tick.
            If CInt(TextBox39.Text) < 35 Then GroupBox12.Enabled = False
            GroupBox10.Enabled = False
            ' GroupBox13 stays enabled while RadioButton22 is checked.
            If Not RadioButton22.Checked Then GroupBox13.Enabled = False
            Timer13.Start()

        End If

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Runs the full write sequence after a file is loaded. open_para already stops Timer7, so the
    ''' Stop at the end changes nothing on a normal run.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        ProgressBar6.Value = 0
        open_para()
        address = &H46
        high = &H1
        low = &H0
        write_p()
        ' Blocks the UI thread for one second between the &H46 write and the &H1E write, so the
        ' form does not respond during the pause.
        System.Threading.Thread.Sleep(1000)
        Label4.Text = 1500
        ' Same byte convention as open_para: the register's value is high plus low times 256.
        address = &H1E
        high = &HB8
        low = &HB
        write_p()
        MessageBox.Show("Open completed.!!", "Message")
        Timer7.Stop()
    End Sub

    Private Sub GroupBox10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox10.Enter

    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click

    End Sub
End Class
