' Reads and writes a servo's register table through shared fields. Each read sets address, calls
' read_return, then takes the status from ok and the value, as text, from TextBox2. Each write
' sets address, high and low before calling write_p. Config_Resister and Status_Resister handle
' only the registers whose checkbox is ticked and show each status in a matching label, while the
' button and checkbox handlers write single registers back and decode bit flags into checkboxes.
' Timer4 repeats the status read while Read2 is checked.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Registers are read in block order, not address order: 70 and 72 come after 58, and 98 after
    ''' 100. Because address, ok and TextBox2 are shared, each block finishes with them before the
    ''' next block sets address.
    ''' </summary>
    Sub Config_Resister()

        ' Apart from Control Mode, every block follows the same pattern. A status other than "OK"
        ' leaves that block's value controls as they were, but the status text is still copied
        ' into its label.
        If CheckBox35.Checked Then          'Servo ID
            address = 50
            read_return()
            If ok = "OK" Then
                ' CInt throws if TextBox2 is not numeric. The count test keeps the item index in
                ' range: with 10 items, a reading of 10 is skipped.
                If CInt(TextBox2.Text) < ComboBox1.Items.Count Then
                    ' The reading is used as an item index. ComboBox3, which Button25 writes from,
                    ' gets the same text, so writing straight after a read sends the ID that was
                    ' read.
                    ComboBox1.Text = ComboBox1.Items(TextBox2.Text).ToString()
                    ComboBox3.Text = ComboBox1.Text
                End If
            Else
            End If
            Label58.Text = ok
        End If

        If CheckBox36.Checked Then          'UART Baud Rate
            address = 52
            read_return()
            If ok = "OK" Then
                If CInt(TextBox2.Text) < ComboBox2.Items.Count Then
                    ' The register holds an index into ComboBox2's items, the same form Button24
                    ' writes back with SelectedIndex.
                    ComboBox2.Text = ComboBox2.Items(CInt(TextBox2.Text))
                End If
            Else
            End If
            Label57.Text = ok
        End If

        If CheckBox37.Checked Then          'Goal Position
            address = 54
            read_return()
            If ok = "OK" Then
                ' TextBox36 is the value that CheckBox18 decodes into its two checkboxes and
                ' writes back to address 54.
                TextBox36.Text = TextBox2.Text

            Else

            End If

            Label56.Text = ok
        End If

        If CheckBox38.Checked Then          'Goal Speed
            address = 56
            read_return()
            If ok = "OK" Then
                ' TextBox35 is the value Button23 sends back to address 56.
                TextBox35.Text = TextBox2.Text

            Else

            End If

            Label55.Text = ok
        End If

        If CheckBox39.Checked Then          'Torque Limit
            address = 58
            read_return()
            If ok = "OK" Then
                ' TextBox34 is the value Button22 sends back to address 58.
                TextBox34.Text = TextBox2.Text

            Else

            End If

            Label54.Text = ok
        End If

        If CheckBox34.Checked Then          'Goal Acceleration
            address = 70
            read_return()
            If ok = "OK" Then
                ' TextBox33 is the value CheckBox17 decodes into its bit checkboxes and rebuilds
                ' for address 70.
                TextBox33.Text = TextBox2.Text
            Else

            End If

            Label53.Text = ok
        End If

        If CheckBox19.Checked Then          'Goal Deceleration
            address = 72
            read_return()
            If ok = "OK" Then
                TextBox32.Text = TextBox2.Text
            Else

            End If

            Label39.Text = ok
        End If

        If CheckBox20.Checked Then          'Temperature Limit
            address = 74
            read_return()
            If ok = "OK" Then
                TextBox31.Text = TextBox2.Text
            Else

            End If

            Label40.Text = ok
        End If

        If CheckBox21.Checked Then          'Voltage Limit
            address = 76
            read_return()
            If ok = "OK" Then
                ' And evaluates both sides. A scroll bar's Value throws if set outside Minimum to
                ' Maximum, so readings outside that range leave TextBox19 and the bar unchanged.
                If CInt(TextBox2.Text) >= HScrollBar15.Minimum And CInt(TextBox2.Text) <= HScrollBar15.Maximum Then
                    TextBox19.Text = TextBox2.Text
                    HScrollBar15.Value = TextBox19.Text
                    ' TextBox19.Text is converted to a number for these tests. Readings from 750
                    ' to 2250 are copied to Label3 unchanged, and any other reading shows "10".
                    If TextBox19.Text >= 750 And TextBox19.Text <= 2250 Then
                        Label3.Text = TextBox19.Text

                    Else
                        Label3.Text = "10"

                    End If
                End If


            Else

            End If

            Label41.Text = ok

            ' This runs whether or not the read succeeded and uses whatever Label3 holds. For
            ' example, "1500" checks Fail_Sfae, while "10" or "750" clears it and resets Label3 to
            ' "-".
            If Label3.Text = "-" Then

            Else

                If Label3.Text > 750 Then

                    Fail_Sfae.Checked = True

                Else
                    Fail_Sfae.Checked = False
                    Label3.Text = "-"
                End If
            End If
        End If

        If CheckBox22.Checked Then          'PWM Limit
            address = 78
            read_return()
            If ok = "OK" Then
                If CInt(TextBox2.Text) >= HScrollBar7.Minimum And CInt(TextBox2.Text) <= HScrollBar7.Maximum Then
                    TextBox20.Text = TextBox2.Text
                    HScrollBar7.Value = TextBox20.Text
                    ' Readings from 1 to 40 move TrackBar3 to (value / 4) + 1. The Double result
                    ' is rounded to the nearest whole number, with ties going to the even one. So
                    ' 8 gives 3, 6 gives 2.5 and lands on 2, 10 gives 3.5 and lands on 4, and 40
                    ' gives 11.
                    If TextBox2.Text <= 40 And CInt(TextBox2.Text) > 0 Then
                        TrackBar3.Value = (HScrollBar7.Value / 4) + 1
                        ' Each TrackBar3 position from 1 to 10 selects one radio button. Position
                        ' 1 or less selects RadioButton29, and 10 or more selects RadioButton28.
                        If TrackBar3.Value <= 1 Then
                            RadioButton29.Checked = True
                        ElseIf TrackBar3.Value = 2 Then
                            RadioButton30.Checked = True
                        ElseIf TrackBar3.Value = 3 Then
                            RadioButton31.Checked = True
                        ElseIf TrackBar3.Value = 4 Then
                            RadioButton32.Checked = True
                        ElseIf TrackBar3.Value = 5 Then
                            RadioButton33.Checked = True
                        ElseIf TrackBar3.Value = 6 Then
                            RadioButton24.Checked = True
                        ElseIf TrackBar3.Value = 7 Then
                            RadioButton25.Checked = True
                        ElseIf TrackBar3.Value = 8 Then
                            RadioButton26.Checked = True
                        ElseIf TrackBar3.Value = 9 Then
                            RadioButton27.Checked = True
                        ElseIf TrackBar3.Value >= 10 Then
                            RadioButton28.Checked = True
                        End If
                    End If
                End If

            Else

            End If

            Label42.Text = ok
        End If

        ' This block and the next several blocks follow the same pattern. A reading inside the
        ' scroll bar's range is copied to its text box and the bar; a reading outside the range is
        ' ignored.
        If CheckBox23.Checked Then          'Current Limit            
            address = 80
            read_return()
            If ok = "OK" Then
                If CInt(TextBox2.Text) >= HScrollBar8.Minimum And CInt(TextBox2.Text) <= HScrollBar8.Maximum Then
                    TextBox21.Text = TextBox2.Text
                    HScrollBar8.Value = TextBox21.Text
                End If

            Else

            End If

            Label43.Text = ok
        End If

        If CheckBox24.Checked Then          'Margin of Reverse
            address = 82
            read_return()
            If ok = "OK" Then
                If CInt(TextBox2.Text) >= HScrollBar9.Minimum And CInt(TextBox2.Text) <= HScrollBar9.Maximum Then
                    TextBox22.Text = TextBox2.Text
                    HScrollBar9.Value = TextBox22.Text
                End If

            Else

            End If

            Label44.Text = ok
        End If

        If CheckBox25.Checked Then          'Margin of Forward
            address = 84
            read_return()
            If ok = "OK" Then
                If CInt(TextBox2.Text) >= HScrollBar10.Minimum And CInt(TextBox2.Text) <= HScrollBar10.Maximum Then
                    TextBox23.Text = TextBox2.Text
                    HScrollBar10.Value = TextBox23.Text

                    ' TextBox23.Text is compared as a number, in steps of two. For example, 7 is
                    ' at most 8 and selects RadioButton9. Values from 19 to 4095 select
                    ' RadioButton15, and values above 4095 select none.
                    If TextBox23.Text <= 2 Then
                        RadioButton6.Checked = True
                    ElseIf TextBox23.Text <= 4 Then
                        RadioButton7.Checked = True
                    ElseIf TextBox23.Text <= 6 Then
                        RadioButton8.Checked = True
                    ElseIf TextBox23.Text <= 8 Then
                        RadioButton9.Checked = True
                    ElseIf TextBox23.Text <= 10 Then
                        RadioButton10.Checked = True
                    ElseIf TextBox23.Text <= 12 Then
                        RadioButton11.Checked = True
                    ElseIf TextBox23.Text <= 14 Then
                        RadioButton12.Checked = True
                    ElseIf TextBox23.Text <= 16 Then
                        RadioButton13.Checked = True
                    ElseIf TextBox23.Text <= 18 Then
                        RadioButton14.Checked = True
                    ElseIf TextBox23.Text <= 4095 Then
                        RadioButton15.Checked = True
                    End If

                End If
            Else

            End If

            Label45.Text = ok
        End If

        If CheckBox26.Checked Then          'Slope of Forward
            address = 86
            read_return()
            If ok = "OK" Then
                If CInt(TextBox2.Text) >= HScrollBar11.Minimum And CInt(TextBox2.Text) <= HScrollBar11.Maximum Then
                    TextBox24.Text = TextBox2.Text
                    HScrollBar11.Value = TextBox24.Text
                End If

            Else

            End If

            Label46.Text = ok
        End If

        If CheckBox27.Checked Then          'Slope of Reverse
            address = 88
            read_return()
            If ok = "OK" Then
                If CInt(TextBox2.Text) >= HScrollBar12.Minimum And CInt(TextBox2.Text) <= HScrollBar12.Maximum Then
                    TextBox25.Text = TextBox2.Text
                    HScrollBar12.Value = TextBox25.Text
                End If


            Else

            End If

            Label47.Text = ok
        End If

        If CheckBox28.Checked Then          'Inverse Proportional Gain
            address = 90
            read_return()
            If ok = "OK" Then
                If CInt(TextBox2.Text) >= HScrollBar13.Minimum And CInt(TextBox2.Text) <= HScrollBar13.Maximum Then
                    TextBox26.Text = TextBox2.Text
                    HScrollBar13.Value = TextBox26.Text
                End If

            Else

            End If

            Label48.Text = ok
        End If

        If CheckBox29.Checked Then          'Integration Gain
            address = 92
            read_return()
            If ok = "OK" Then
                If CInt(TextBox2.Text) >= HScrollBar14.Minimum And CInt(TextBox2.Text) <= HScrollBar14.Maximum Then
                    TextBox27.Text = TextBox2.Text
                    HScrollBar14.Value = TextBox27.Text
                End If


            Else

            End If
            Label49.Text = ok
        End If

        If CheckBox146.Checked Then          'Control Mode
            ' The Direction checkbox decides what is written here. Both branches send the same
            ' four writes in the same order; they differ only in the value written to 94 and shown
            ' in TrackBar5 and TextBox75.
            address = 94
            read_return()
            If Direction.Checked = True Then
                Direction.Text = "CW"
                address = 94                'H CW, L OVERALL
                high = 0
                low = 0
                TrackBar5.Value = 0
                TextBox75.Text = TrackBar5.Value
                ' The writes go to 94 first, then 112 with both bytes 255, then 70, and finally 34
                ' after the pause.
                write_p()

                address = 112
                high = 255                  'l FREE RUN
                low = 255
                write_p()

                address = 70                'status ready
                high = 1
                low = 0
                write_p()

                ' Sleep runs on the UI thread, so the form stops responding for one second between
                ' the write to 70 and the write to 34.
                Threading.Thread.Sleep(1000)

                address = 34                'status LED_HARDERROR
                high = 0
                low = 16
                write_p()


            End If

            ' The CCW branch differs from CW only in writing high = 1 to address 94 and setting
            ' TrackBar5 to 1.
            If Direction.Checked = False Then
                Direction.Text = "CCW"
                address = 94                'H CCW, L OVERALL
                high = 1
                low = 0
                TrackBar5.Value = 1
                TextBox75.Text = TrackBar5.Value
                write_p()

                address = 112
                high = 255                  'l FREE RUN
                low = 255
                write_p()

                address = 70                'status ready
                high = 1
                low = 0
                write_p()

                Threading.Thread.Sleep(1000)

                address = 34                'status LED_HARDERROR
                high = 0
                low = 16
                write_p()

            End If
        End If

        If CheckBox147.Checked Then         'Sensor Mode
            address = 96
            read_return()
            If ok = "OK" Then
                TextBox76.Text = TextBox2.Text
                ' The text is compared as a number. 0 or 100 selects RadioButton5, 1 selects
                ' RadioButton1, 2 and 3 select RadioButton2, and 4 to 6 select RadioButton3. 8 and
                ' above, other than 100, select RadioButton4, and 7 matches no branch.
                If TextBox76.Text = 0 Or TextBox76.Text = 100 Then
                    RadioButton5.Checked = True
                ElseIf TextBox76.Text = 1 Then
                    RadioButton1.Checked = True
                ElseIf TextBox76.Text <= 3 Then
                    RadioButton2.Checked = True
                ElseIf TextBox76.Text <= 6 Then
                    RadioButton3.Checked = True
                ElseIf TextBox76.Text >= 8 Then
                    RadioButton4.Checked = True
                End If

            Else

            End If

            Label100.Text = ok
        End If

        If CheckBox152.Checked Then          'VID Gain
            address = 100
            read_return()
            If ok = "OK" Then
                If CInt(TextBox2.Text) >= HScrollBar2.Minimum And CInt(TextBox2.Text) <= HScrollBar2.Maximum Then
                    TextBox83.Text = TextBox2.Text
                    HScrollBar2.Value = TextBox83.Text
                End If


            Else

            End If
            Label35.Text = ok
        End If

        If CheckBox8.Checked Then          'Return Level
            address = 98
            read_return()
            If ok = "OK" Then
                TextBox8.Text = TextBox2.Text
            Else

            End If

            Label19.Text = ok
        End If

        If CheckBox30.Checked Then          'Feed Forward
            address = 110
            read_return()
            If ok = "OK" Then
                TextBox28.Text = TextBox2.Text
            Else

            End If

            Label50.Text = ok
        End If

        If CheckBox31.Checked Then          'Forward  Rate
            address = 112
            read_return()
            If ok = "OK" Then
                TextBox29.Text = TextBox2.Text
            Else

            End If
            Label51.Text = ok
        End If

        If CheckBox32.Checked Then          'Reverse  Rate
            address = 114
            read_return()
            If ok = "OK" Then
                TextBox30.Text = TextBox2.Text
            Else

            End If
            Label52.Text = ok
        End If
    End Sub

    ''' <summary>
    ''' Reads the status registers at the even addresses 10 to 20, each one only if its checkbox is
    ''' ticked. Read1 runs it once, and each Timer4 tick runs it again.
    ''' </summary>
    Sub Status_Resister()

        If CheckBox14.Checked Then
            address = 10                    'hex 000A
            read_return()

            If ok = "OK" Then

                TextBox18.Text = TextBox2.Text

            Else
            End If

            Label23.Text = ok
        End If

        If CheckBox13.Checked Then
            address = 12                    'hex 000C
            read_return()
            If ok = "OK" Then
                ' Readings outside ProgressBar1's range skip the text box, the bar and all three
                ' log lines.
                If CInt(TextBox2.Text) >= ProgressBar1.Minimum And CInt(TextBox2.Text) <= ProgressBar1.Maximum Then
                    TextBox17.Text = TextBox2.Text
                    ProgressBar1.Value = TextBox17.Text

                    ' Each in-range reading adds one line to RichTextBox4, plus the current fff
                    ' and ddd to RichTextBox5 and RichTextBox6. Str puts a leading space before
                    ' non-negative numbers. RichTextBox5 and RichTextBox6 also get lines from the
                    ' blocks for addresses 16 and 20.
                    RichTextBox4.Text = RichTextBox4.Text & TextBox17.Text & vbCr
                    RichTextBox5.Text = RichTextBox5.Text & Str(fff) & vbCr
                    RichTextBox6.Text = RichTextBox6.Text & Str(ddd) & vbCr

                End If


            Else
            End If

            Label24.Text = ok
        End If

        If CheckBox3.Checked Then
            address = 14                   'hex 000E
            read_return()
            If ok = "OK" Then
                ' Readings above 4096 are shown as negative by subtracting 65536. For example,
                ' 65500 shows -36 and the bar gets 36.
                If 4096 < TextBox2.Text Then
                    ' Subtracting 65536 from the text converts it to a number first. The bar shows
                    ' the size through Math.Abs because a progress bar value cannot be negative.
                    TextBox16.Text = TextBox2.Text - 65536

                    ProgressBar2.Value = System.Math.Abs(CInt(TextBox16.Text))

                Else
                    ' Readings up to and including 4096 are shown as read.
                    TextBox16.Text = TextBox2.Text
                    ProgressBar2.Value = System.Math.Abs(CInt(TextBox16.Text))
                End If

            Else
            End If

            Label25.Text = ok
        End If

        If CheckBox4.Checked Then
            address = 16                    'hex 0010
            read_return()
            If ok = "OK" Then
                If 4096 < TextBox2.Text Then

                    ' Unlike the block above, this text box keeps only the size. For example,
                    ' 65500 shows 36, and that unsigned text is what gets logged to RichTextBox5.
                    TextBox15.Text = Math.Abs(CInt(TextBox2.Text - 65536))
                    ProgressBar3.Value = Math.Abs(CInt(TextBox15.Text))
                Else
                    TextBox15.Text = TextBox2.Text
                    ProgressBar3.Value = Math.Abs(CInt(TextBox15.Text))

                End If
                ' This line is added after either branch, so every successful read of address 16
                ' adds one line to RichTextBox5.
                RichTextBox5.Text = RichTextBox5.Text & TextBox15.Text & vbCr
            Else
            End If

            Label26.Text = ok
        End If


        If CheckBox5.Checked Then
            address = 18                    'hex 0012
            read_return()
            If ok = "OK" Then
                If CInt(TextBox2.Text) >= ProgressBar4.Minimum And CInt(TextBox2.Text) <= ProgressBar4.Maximum Then
                    ' The text box shows the reading divided by 100 while the bar gets the raw
                    ' value. For example, 1234 shows 12.34 and sets the bar to 1234.
                    TextBox14.Text = TextBox2.Text / 100
                    ProgressBar4.Value = CInt(TextBox2.Text)
                End If


            Else
            End If

            Label27.Text = ok
        End If


        If CheckBox6.Checked Then
            address = 20                    'hex 0014
            read_return()
            If ok = "OK" Then
                If CInt(TextBox2.Text) >= ProgressBar5.Minimum And CInt(TextBox2.Text) <= ProgressBar5.Maximum Then
                    TextBox13.Text = TextBox2.Text
                    ProgressBar5.Value = TextBox13.Text
                    ' Each in-range reading of address 20 adds one line to RichTextBox6, alongside
                    ' the ddd lines from the address 12 block.
                    RichTextBox6.Text = RichTextBox6.Text & TextBox13.Text & vbCr
                End If

            Else
            End If

            Label28.Text = ok
        End If
    End Sub

    Private Sub Read1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read1.Click
        Status_Resister()
    End Sub

    ''' <summary>
    ''' Ticking CheckBox7 ticks all six status-register checkboxes, and unticking clears them all.
    ''' Each box can still be changed on its own afterwards.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked Then
            CheckBox13.Checked = True
            CheckBox14.Checked = True
            CheckBox3.Checked = True
            CheckBox4.Checked = True
            CheckBox5.Checked = True
            CheckBox6.Checked = True

        Else
            CheckBox13.Checked = False
            CheckBox14.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox5.Checked = False
            CheckBox6.Checked = False

        End If

    End Sub

    ''' <summary>
    ''' Opens a new Dialog2 with a checkbox ticked for each set bit of the Status Flag value. Boxes
    ''' for clear bits keep their initial state.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim Dialog2 As New Dialog2
        Dim m As Integer

        ' TextBox18 (Status Flag) must hold a whole number, or the implicit conversion throws.
        m = TextBox18.Text

        ' Decodes from the highest bit down, removing each bit it finds with Mod. Bits 0x40 and
        ' 0x80 have no checkbox and are dropped before bit 0x20 is tested. For example, 0x2005
        ' checks CheckBox14, CheckBox3 and CheckBox1.
        If m \ &H2000 >= 1 Then
            m = m Mod &H2000
            Dialog2.CheckBox14.Checked = True
        End If

        If m \ &H1000 >= 1 Then
            m = m Mod &H1000
            Dialog2.CheckBox13.Checked = True
        End If

        If m \ &H800 >= 1 Then
            m = m Mod &H800
            Dialog2.CheckBox12.Checked = True
        End If

        If m \ &H400 >= 1 Then
            m = m Mod &H400
            Dialog2.CheckBox11.Checked = True
        End If

        If m \ &H200 >= 1 Then
            m = m Mod &H200
            Dialog2.CheckBox10.Checked = True
        End If

        If m \ &H100 >= 1 Then
            m = m Mod &H100
            Dialog2.CheckBox9.Checked = True
        End If

        m = m Mod &H40
        If m \ &H20 >= 1 Then
            m = m Mod &H20
            Dialog2.CheckBox6.Checked = True
        End If

        If m \ &H10 >= 1 Then
            m = m Mod &H10
            Dialog2.CheckBox5.Checked = True
        End If

        If m \ &H8 >= 1 Then
            m = m Mod &H8
            Dialog2.CheckBox4.Checked = True
        End If

        If m \ &H4 >= 1 Then
            m = m Mod &H4
            Dialog2.CheckBox3.Checked = True
        End If

        If m \ &H2 >= 1 Then
            m = m Mod &H2
            Dialog2.CheckBox2.Checked = True
        End If

        If m \ &H1 >= 1 Then
            m = m Mod &H1
            Dialog2.CheckBox1.Checked = True
        End If

        ' ShowDialog blocks until the dialog closes. A form shown modally is not disposed on
        ' close, so Dispose releases it here.
        Dialog2.ShowDialog()
        Dialog2.Dispose()
    End Sub

    Private Sub Read2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read2.CheckedChanged

        ' Only one of the two timers runs at a time. Checked starts Timer4, which polls
        ' Status_Resister, and stops Timer5; unchecked does the reverse.
        If Read2.Checked Then
            Timer4.Start()
            Timer5.Stop()
        Else
            Timer4.Stop()
            Timer5.Start()

        End If
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Status_Resister()

    End Sub

    Private Sub Read4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read4.Click
        Config_Resister()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' Sends the ID in ComboBox3, split as high = value Mod 256 and low = value \ 256. For
        ' example, 300 gives high 44 and low 1. CInt throws if the text is not numeric.
        address = 50           'servo ID 
        high = CInt(ComboBox3.Text) Mod 256
        low = CInt(ComboBox3.Text) \ 256

        ' ComboBox1 is set before the write, so the ID it shows matches the one being sent.
        ComboBox1.Text = ComboBox3.Text
        write_p()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click


        address = 52           'Baud Rate
        ' The selected index is sent, not the item text. With nothing selected, SelectedIndex is
        ' -1, which gives high -1 and low 0.
        high = ComboBox2.SelectedIndex Mod 256
        low = ComboBox2.SelectedIndex \ 256

        write_p()
    End Sub

    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
        ' Ticking shows Panel2 and loads its two checkboxes from TextBox36. Unticking rebuilds the
        ' value from the boxes, stores it in TextBox36, hides the panel and writes it to address
        ' 54.
        If CheckBox18.Checked Then
            Panel2.Visible = True
            sm = TextBox36.Text
            ' This test uses = 1, so any value above 3 sets neither box. Both boxes are cleared
            ' before decoding.
            CheckBox86.Checked = False
            CheckBox83.Checked = False
            ' sm \ 2 = 1 holds for 2 or 3. Mod 2 then leaves the low bit, so 3 ticks both boxes
            ' and 1 ticks only CheckBox83.
            If sm \ &H2 = 1 Then
                sm = sm Mod &H2
                CheckBox86.Checked = True
            End If

            If sm \ &H1 = 1 Then
                sm = sm Mod &H1
                CheckBox83.Checked = True
            End If

        Else
            ' Rebuilds the value from the boxes: CheckBox83 adds 1 and CheckBox86 adds 2. Both
            ' ticked gives 3, sent as high 3 and low 0, and any value above 3 in TextBox36 is
            ' replaced.
            If CheckBox83.Checked Then
                sm = 1
            Else
                sm = 0
            End If

            If CheckBox86.Checked Then
                sm = sm + &H2
            Else
                sm = sm + &H0
            End If


            TextBox36.Text = sm
            Panel2.Visible = False
            address = 54

            high = CInt(TextBox36.Text) Mod 256
            low = TextBox36.Text \ 256
            write_p()

        End If
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click

        address = 56
        ' Sends Goal Speed from TextBox35 using the same byte split as the other writes. For
        ' example, 1000 gives high 232 and low 3.
        high = CInt(TextBox35.Text) Mod 256
        low = CInt(TextBox35.Text) \ 256
        write_p()

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        address = 58
        ' Sends Torque Limit from TextBox34 to address 58, split as high = value Mod 256 and low =
        ' value \ 256.
        high = CInt(TextBox34.Text) Mod 256
        low = CInt(TextBox34.Text) \ 256
        write_p()
    End Sub

    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        ' Ticking shows Panel3 and decodes TextBox33 into four checkboxes. Unticking merges the
        ' boxes back into the value, hides the panel and writes it to address 70.
        If CheckBox17.Checked Then
            Panel3.Visible = True
            sm = TextBox33.Text
            ' Only bits 0x8000, 0x8, 0x2 and 0x1 map to checkboxes. As with CheckBox18, the boxes
            ' are cleared before decoding.
            CheckBox112.Checked = False
            CheckBox103.Checked = False
            CheckBox102.Checked = False
            CheckBox99.Checked = False
            ' Each test reads one bit as (sm \ bit) Mod 2 and then keeps only the lower bits with
            ' Mod, so later tests never see higher bits. For example, 32779 ticks all four boxes.
            If (sm \ &H8000) Mod 2 = 1 Then
                sm = sm Mod &H8000
                CheckBox112.Checked = True
            End If

            If (sm \ &H8) Mod 2 = 1 Then
                sm = sm Mod &H8
                CheckBox103.Checked = True
            End If

            If (sm \ &H2) Mod 2 = 1 Then
                sm = sm Mod &H2
                CheckBox102.Checked = True
            End If

            If (sm \ &H1) Mod 2 = 1 Then
                sm = sm Mod &H1
                CheckBox99.Checked = True
            End If

        Else
            ' For example, CheckBox99, CheckBox103 and CheckBox112 give 1 + 8 + 32768 = 32777,
            ' sent as high 9 and low 128. Bits with no checkbox are kept from TextBox33.
            If CheckBox99.Checked Then
                ' And Not &H800B clears bits 0x8000, 0x8, 0x2 and 0x1 from the current value, so
                ' each ticked box adds its bit exactly once.
                sm = (CInt(TextBox33.Text) And Not &H800B) + 1
            Else
                sm = CInt(TextBox33.Text) And Not &H800B
            End If

            If CheckBox102.Checked Then
                sm = sm + 2
            Else
                sm = sm + 0
            End If

            If CheckBox103.Checked Then
                sm = sm + 8
            Else
                sm = sm + 0
            End If

            If CheckBox112.Checked Then
                sm = sm + &H8000
            Else
                sm = sm + 0
            End If

            TextBox33.Text = sm
            Panel3.Visible = False
            ' A value of 32768 or more gives low 128 or more. For example, 32777 is sent as high 9
            ' and low 128.
            address = 70

            high = CInt(TextBox33.Text) Mod 256
            low = CInt(TextBox33.Text) \ 256
            write_p()

        End If
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click

        ' Writes 1 to address 70, then writes high 184 and low 11 to address 30, and sets Label4
        ' to 1500.
        address = 70                'status ready
        high = 1
        low = 0
        write_p()

        ' Sleep blocks the UI thread, so the form is frozen for one second between the two writes.
        Threading.Thread.Sleep(1000)
        Label4.Text = 1500

        address = 30                'pat tam , L 0B , H B8

        high = 184                  'H
        low = 11                    'L

        write_p()


    End Sub
End Class
