' Reads a fixed series of servo parameters one at a time and copies each value into the form's
' controls, advancing ProgressBar6 as it goes. Each step sets the shared address, calls
' read_return, then treats ok = "OK" as success and takes the value from TextBox2.Text. On a
' failed read whose respons.Text is above 2, cntt is raised, Connect is unchecked and the method
' returns. For the reads at addresses 4, 100, 140 and 68, a failure is skipped instead. When the
' final read succeeds, the feature groups are enabled and cntt is reset; sv is set True on entry
' and set False only when the method runs to its end.
Imports MelreZo.Module1
Imports System.Threading
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in a fixed order because later decisions reuse earlier results: TextBox39 from
    ''' address 4 gates GroupBox12 twice, and the last ok decides the final enable.
    ''' </summary>
    Sub Conn()

        sv = True

        ProgressBar6.Value = 0

        ' The value read here is treated below as a two-digit year suffix followed by a
        ' three-digit day count.
        address = 6

        read_return()

        If ok = "OK" Then
            TextBox38.Text = TextBox2.Text
        Else
            ' respons.Text is compared to 2 by implicit numeric conversion. Above 2 counts one
            ' failed attempt, and three such attempts close the form. At 2 or below, the code
            ' continues with whatever TextBox38 already held.
            If respons.Text > 2 Then
                cntt = cntt + 1
                Connect.Checked = False
            Else

            End If
            If cntt >= 3 Then
                MessageBox.Show("Please check the servo connections!!" & Chr(13) & "Force programs to quit !!", "Message")
                SI_Close(gHandle)
                Me.Close()
            End If
            If respons.Text > 2 Then

                Exit Sub

            End If
        End If

        Label41.Text = ok

        ' The value is padded so that bu(2) and bu(3) are its first two characters and bu(4) to
        ' bu(6) are the next three. The trailing zeros keep those indexes in range for short
        ' values.
        ff = "00" & TextBox38.Text & "000000"
        bu = ff.ToCharArray

        ' Each later If overwrites the text, so the smallest threshold still above the day count
        ' wins. For example, "24100" gives day 100: the checks from 366 down to 121 all pass and
        ' 91 fails, so the result is "2024 / 4 /" followed by Str(100 - 90), which Str pads with a
        ' leading space as " 10".
        If 366 > CInt(bu(4) & bu(5) & bu(6)) Then
            TextBox11.Text = ("20" & bu(2) & bu(3)) & " / 12 /" & Str(CInt(bu(4) & bu(5) & bu(6)) - 334)
        End If

        If 335 > CInt(bu(4) & bu(5) & bu(6)) Then
            TextBox11.Text = ("20" & bu(2) & bu(3)) & " / 11 /" & Str(CInt(bu(4) & bu(5) & bu(6)) - 304)
        End If

        If 305 > CInt(bu(4) & bu(5) & bu(6)) Then
            TextBox11.Text = ("20" & bu(2) & bu(3)) & " / 10 /" & Str(CInt(bu(4) & bu(5) & bu(6)) - 273)
        End If

        If 274 > CInt(bu(4) & bu(5) & bu(6)) Then
            TextBox11.Text = ("20" & bu(2) & bu(3)) & " / 9 /" & Str(CInt(bu(4) & bu(5) & bu(6)) - 243)
        End If
        If 244 > CInt(bu(4) & bu(5) & bu(6)) Then
            TextBox11.Text = ("20" & bu(2) & bu(3)) & " / 8 /" & Str(CInt(bu(4) & bu(5) & bu(6)) - 212)
        End If
        If 213 > CInt(bu(4) & bu(5) & bu(6)) Then
            TextBox11.Text = ("20" & bu(2) & bu(3)) & " / 7 /" & Str(CInt(bu(4) & bu(5) & bu(6)) - 181)
        End If
        If 182 > CInt(bu(4) & bu(5) & bu(6)) Then
            TextBox11.Text = ("20" & bu(2) & bu(3)) & " / 6 /" & Str(CInt(bu(4) & bu(5) & bu(6)) - 151)
        End If
        If 152 > CInt(bu(4) & bu(5) & bu(6)) Then
            TextBox11.Text = ("20" & bu(2) & bu(3)) & " / 5 /" & Str(CInt(bu(4) & bu(5) & bu(6)) - 120)
        End If
        If 121 > CInt(bu(4) & bu(5) & bu(6)) Then
            TextBox11.Text = ("20" & bu(2) & bu(3)) & " / 4 /" & Str(CInt(bu(4) & bu(5) & bu(6)) - 90)
        End If
        If 91 > CInt(bu(4) & bu(5) & bu(6)) Then
            TextBox11.Text = ("20" & bu(2) & bu(3)) & " / 3/" & Str(CInt(bu(4) & bu(5) & bu(6)) - 59)
        End If
        If 60 > CInt(bu(4) & bu(5) & bu(6)) Then
            TextBox11.Text = ("20" & bu(2) & bu(3)) & " / 2 /" & Str(CInt(bu(4) & bu(5) & bu(6)) - 31)

        End If

        If 32 > CInt(bu(4) & bu(5) & bu(6)) Then
            ' For days 1 to 31 no subtraction is needed; the last two digits are used as they
            ' stand. For example, day "005" becomes "05".
            TextBox11.Text = ("20" & bu(2) & bu(3)) & " / 1 /" & Str(bu(5) & bu(6))

        End If

        address = 0

        ' The read is issued twice, and only the state left by the second call is checked.
        read_return()

        read_return()

        If ok = "OK" Then
            Label13.Text = "D" & TextBox2.Text
            ' Values of 10000 and above are reduced modulo 1000 and given the "MD" prefix. For
            ' example, 12345 becomes 345 and shows "MD345"; 9000 shows "D9000".
            If TextBox2.Text < 10000 Then
                Label13.Text = "D" & TextBox2.Text
            Else
                TextBox2.Text = TextBox2.Text Mod 1000
                Label13.Text = "MD" & TextBox2.Text
            End If
        Else
            If respons.Text > 2 Then
                cntt = cntt + 1
                Connect.Checked = False
                Exit Sub
            Else

            End If
        End If

        Label41.Text = ok

        address = 4

        read_return()

        If ok = "OK" Then
            TextBox39.Text = TextBox2.Text
            ' mope is 750 when the value is below 13, otherwise 650. TextBox39 keeps this value
            ' for the comparisons with 35 further down.
            If TextBox39.Text < 13 Then
                mope = 750
            Else
                mope = 650
            End If
        Else

        End If
        address = 94

        read_return()

        read_return()

        If ok = "OK" Then
            ' Setting a TrackBar or ScrollBar Value outside Minimum to Maximum throws, so each
            ' such read is range-checked before it is assigned.
            If CInt(TextBox2.Text) >= TrackBar5.Minimum And CInt(TextBox2.Text) <= TrackBar5.Maximum Then
                TextBox75.Text = TextBox2.Text
                TrackBar5.Value = TextBox75.Text
            End If
        Else
            If respons.Text > 2 Then
                cntt = cntt + 1
                Connect.Checked = False
                Exit Sub
            Else

            End If
        End If

        Label38.Text = ok

        ' This test uses TrackBar5's current value even when the read failed, so a stale value
        ' still drives Direction.
        If TrackBar5.Value = 0 Then
            Direction.Checked = True
        Else
            Direction.Checked = False
        End If

        Label62.Text = ok

        address = 76

        read_return()

        If ok = "OK" Then
            If CInt(TextBox2.Text) >= HScrollBar15.Minimum And CInt(TextBox2.Text) <= HScrollBar15.Maximum Then
                TextBox19.Text = TextBox2.Text
                HScrollBar15.Value = TextBox19.Text
                ' Values from 750 to 2250 are shown as they are. Any other in-range value shows
                ' "-", and a raw 1 or 0 also sets CheckBox169 (1 unchecks it, 0 checks it). A
                ' conversion failure in that comparison is swallowed.
                If TextBox19.Text >= 750 And TextBox19.Text <= 2250 Then
                    Label3.Text = TextBox19.Text
                Else
                    Try
                        If TextBox19.Text = 1 Then
                            CheckBox169.Checked = False
                        ElseIf TextBox19.Text = 0 Then
                            CheckBox169.Checked = True
                        End If
                    Catch ex As Exception

                    End Try
                    Label3.Text = "-"
                End If
            End If
        Else
            If respons.Text > 2 Then
                cntt = cntt + 1
                Connect.Checked = False
                Exit Sub
            Else

            End If
        End If

        Label41.Text = ok

        ' The "-" test must come first, because comparing "-" with 750 as a number would fail. For
        ' example, 1500 turns Fail_Sfae on, enables CheckBox10 and disables CheckBox169, while
        ' exactly 750 falls through to the Else and is reset to "-".
        If Label3.Text = "-" Then
            Fail_Sfae.Checked = False
            CheckBox10.Enabled = False
            CheckBox169.Enabled = True
            Label3.Text = "-"
        ElseIf Label3.Text > 750 Then
            Fail_Sfae.Checked = True
            CheckBox10.Enabled = True
            CheckBox169.Enabled = False
        Else
            Fail_Sfae.Checked = False
            CheckBox10.Enabled = False
            CheckBox169.Enabled = True
            Label3.Text = "-"
        End If

        ProgressBar6.Value = 20

        address = 196

        read_return()

        read_return()

        If ok = "OK" Then
            TextBox9.Text = TextBox2.Text
        Else
            If respons.Text > 2 Then
                cntt = cntt + 1
                Connect.Checked = False
                Exit Sub
            Else

            End If
        End If

        ProgressBar6.Value = 30

        address = 50

        read_return()

        If ok = "OK" Then
            ' The read value is used as an index into ComboBox1.Items, so it must be below the
            ' item count.
            If CInt(TextBox2.Text) < ComboBox1.Items.Count Then
                ComboBox1.Text = ComboBox1.Items.Item(TextBox2.Text).ToString()
                ComboBox3.Text = ComboBox1.Text
            End If
        Else
            If respons.Text > 2 Then
                cntt = cntt + 1
                Connect.Checked = False
                Exit Sub
            Else

            End If
        End If

        Label58.Text = ok
        address = 100

        read_return()

        If ok = "OK" Then
            If CInt(TextBox2.Text) >= HScrollBar3.Minimum And CInt(TextBox2.Text) <= HScrollBar3.Maximum Then
                HScrollBar3.Value = TextBox2.Text
                HScrollBar2.Value = TextBox2.Text
                ' The value is shown as a rounded percentage of 4095. For example, 2048 gives
                ' 50.01, which is shown as 50.
                TextBox84.Text = Math.Round((HScrollBar3.Value / 4095) * 100, 0)
            End If
        Else

        End If
        Label35.Text = ok

        ProgressBar6.Value = 50
        address = 84

        read_return()

        If ok = "OK" Then
            If CInt(TextBox2.Text) >= HScrollBar10.Minimum And CInt(TextBox2.Text) <= HScrollBar10.Maximum Then
                TextBox23.Text = TextBox2.Text
                HScrollBar10.Value = TextBox23.Text
                ' The value is bucketed in steps of 2, and the first matching bound wins. For
                ' example, 7 selects RadioButton9 (bound 8), 0 selects RadioButton6, and anything
                ' from 19 to 4095 selects RadioButton15.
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
            If respons.Text > 2 Then
                cntt = cntt + 1
                Connect.Checked = False
                Exit Sub
            Else

            End If
        End If
        Label45.Text = ok
        ProgressBar6.Value = 60

        address = 78

        read_return()

        If ok = "OK" Then

            ' iconoff is 1 only while the controls below are being set from the read value, and it
            ' returns to 0 afterwards.
            iconoff = 1

            If CInt(TextBox2.Text) >= HScrollBar7.Minimum And CInt(TextBox2.Text) <= HScrollBar7.Maximum Then
                TextBox20.Text = TextBox2.Text
                HScrollBar7.Value = TextBox20.Text
                If TextBox20.Text <= 40 And TextBox20.Text > 0 Then
                    ' The "/" gives a Double, which is rounded to even on assignment. For example,
                    ' 20 gives 6 and selects RadioButton24, 10 gives 3.5 and rounds to 4, and 6
                    ' gives 2.5 and rounds to 2. A value of 0 leaves the selection unchanged.
                    TrackBar3.Value = (TextBox20.Text / 4) + 1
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
            iconoff = 0
        Else
            If respons.Text > 2 Then
                cntt = cntt + 1
                Connect.Checked = False
                Exit Sub
            Else

            End If
        End If
        Label42.Text = ok
        ProgressBar6.Value = 80

        address = 96

        read_return()

        If ok = "OK" Then
            TextBox76.Text = TextBox2.Text
            ' Both 0 and 100 select RadioButton5. Values 2 to 3 select RadioButton2, 4 to 6 select
            ' RadioButton3, and 7 to 8 select RadioButton4. Any other value changes nothing.
            If TextBox76.Text = 100 Or TextBox76.Text = 0 Then
                RadioButton5.Checked = True
            ElseIf TextBox76.Text = 1 Then
                RadioButton1.Checked = True
            ElseIf TextBox76.Text <= 3 Then
                RadioButton2.Checked = True
            ElseIf TextBox76.Text <= 6 Then
                RadioButton3.Checked = True
            ElseIf TextBox76.Text <= 8 Then
                RadioButton4.Checked = True

            End If
        Else
            If respons.Text > 2 Then
                cntt = cntt + 1
                Connect.Checked = False
                Exit Sub
            Else

            End If
        End If

        Label100.Text = ok

        address = 140

        read_return()

        If ok = "OK" Then

            If CInt(TextBox2.Text) >= HScrollBar17.Minimum And CInt(TextBox2.Text) <= HScrollBar17.Maximum Then
                TextBox46.Text = TextBox2.Text
                HScrollBar17.Value = TextBox46.Text

            End If

        Else

        End If

        address = 68

        read_return()

        If ok = "OK" Then

            TextBox102.Text = TextBox2.Text
        Else

        End If
        ' The two read values are compared as text. When they are equal, RadioButton22 is selected
        ' and GroupBox10 and GroupBox13 are enabled. GroupBox12 is enabled only above 35 and
        ' disabled only below 35, so exactly 35 leaves it as it was.
        If TextBox46.Text = TextBox102.Text Then

            RadioButton22.Checked = True
            RadioButton23.Checked = False
            If CInt(TextBox39.Text) > 35 Then
                GroupBox12.Enabled = True
            End If
            GroupBox10.Enabled = True
            If RadioButton22.Checked = True Then
                GroupBox13.Enabled = True
            End If
        Else
            RadioButton23.Checked = True
            RadioButton22.Checked = False
            If CInt(TextBox39.Text) < 35 Then
                GroupBox12.Enabled = False
            End If
            GroupBox10.Enabled = False
            If RadioButton22.Checked = False Then
                GroupBox13.Enabled = False
            End If
        End If

        address = 156

        read_return()

        If ok = "OK" Then

            TextBox59.Text = TextBox2.Text
            ' The value is bucketed in steps of 10 up to 50, and 100 or more selects
            ' RadioButton21. Values from 51 to 99 leave the selection unchanged.
            If TextBox59.Text <= 10 Then
                RadioButton16.Checked = True
            ElseIf TextBox59.Text <= 20 Then
                RadioButton18.Checked = True
            ElseIf TextBox59.Text <= 30 Then
                RadioButton20.Checked = True
            ElseIf TextBox59.Text <= 40 Then
                RadioButton19.Checked = True
            ElseIf TextBox59.Text <= 50 Then
                RadioButton17.Checked = True
            ElseIf TextBox59.Text >= 100 Then
                RadioButton21.Checked = True
            End If

        Else

            If respons.Text > 2 Then
                cntt = cntt + 1
                Connect.Checked = False
                Exit Sub
            Else

            End If
        End If

        Label83.Text = ok

        ProgressBar6.Value = 100


        ' ok here is the result of the last read (address 156), so the whole form is unlocked only
        ' when that read succeeds. Thread.Sleep blocks the UI thread for one second before the
        ' status text changes.
        If ok = "OK" Then
            Thread.Sleep(1000)
            connected.ForeColor = Color.Red
            connected.Text = "Servo Connection is Complete."
            Button16.Enabled = True
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            GroupBox3.Enabled = True
            GroupBox4.Enabled = True
            GroupBox5.Enabled = True
            GroupBox6.Enabled = True
            GroupBox7.Enabled = True
            GroupBox8.Enabled = True
            GroupBox11.Enabled = True
            GroupBox10.Enabled = True
            ' The same threshold of 35 on TextBox39 decides whether the feature group is enabled
            ' and which tooltip its controls show.
            If CInt(TextBox39.Text) > 35 Then
                GroupBox12.Enabled = True

                ToolTip1.SetToolTip(GroupBox12, "If the servo senses vibration from external forces, the Smart Sense feature will adjust its parameter values accordingly.")
                ToolTip1.SetToolTip(RadioButton22, "If the servo senses vibration from external forces, the Smart Sense feature will adjust its parameter values accordingly.")
                ToolTip1.SetToolTip(RadioButton23, "If the servo senses vibration from external forces, the Smart Sense feature will adjust its parameter values accordingly.")
            Else
                GroupBox12.Enabled = False
                ToolTip1.SetToolTip(GroupBox12, "To use the function, upgrade the firmware.")
                ToolTip1.SetToolTip(RadioButton22, "To use the function, upgrade the firmware.")
                ToolTip1.SetToolTip(RadioButton23, "To use the function, upgrade the firmware.")
            End If

            ToolTip1.SetToolTip(Button71, "ACRO")
            ToolTip1.SetToolTip(Button72, "GLID")
            ToolTip1.SetToolTip(Button73, "HELI")
            ToolTip1.SetToolTip(Button74, "OFF-ROAD")
            ToolTip1.SetToolTip(Button75, "ON-ROAD")
            ToolTip1.SetToolTip(Button76, "YACHT")
            ToolTip1.SetToolTip(Button77, "BOAT")
            ToolTip1.SetToolTip(PictureBox1, "http://www.servomaker.example")
            ToolTip1.SetToolTip(Label8, "http://www.servomaker.example")
            ' refl makes the completion message appear once; it is cleared right after the message
            ' is shown.
            If refl = True Then
                MessageBox.Show("completed!!", "Message")
                refl = False
            End If
            ' A full successful pass resets the failure count, so later attempts start again from
            ' zero.
            cntt = 0
            Connect.Enabled = True
        Else
            If respons.Text > 2 Then
                cntt = cntt + 1
                Connect.Checked = False
                Exit Sub
            Else

                ' A failure with respons.Text of 2 or below does not raise cntt. It shows a
                ' prompt, starts Timer13 and re-enables Connect.
                connected.Text = "Please check your servo connection."
                Timer13.Start()
                Connect.Enabled = True

            End If
            ' This check uses equality, while the one near the top uses >= 3.
            If cntt = 3 Then
                MessageBox.Show("Please check the servo connections!!" & Chr(13) & "Force programs to quit !!", "Message")
                SI_Close(gHandle)
                Me.Close()
            End If
        End If

        If cntt >= 3 Then

        End If

        ' These two resets run only when no earlier Exit Sub was taken.
        Label110.Text = ""
        sv = False
    End Sub
End Class
