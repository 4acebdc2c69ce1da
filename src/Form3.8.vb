Imports System.IO.Ports
Imports System
Imports System.Threading
Imports System.IO
Imports Microsoft.VisualBasic

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads each register whose checkbox is ticked, using address as input to read_return.
    ''' read_return leaves its value in TextBox2 and its status in ok.
    ''' </summary>
    Public Sub Internal_Resister2()
        ' Every block follows the same sequence: set the shared address field, call read_return,
        ' then copy TextBox2 out before the next block's read overwrites it. A block whose
        ' checkbox is clear does no read and leaves its box and label as they were.
        If CheckBox60.Checked Then
            address = 146
            Call read_return()
            ' ok is tested against the exact string "OK". Any other status counts as a failed
            ' read, and only the label below shows it.
            If ok = "OK" Then
                TextBox81.Text = TextBox2.Text
            Else
            End If
            ' The status label shows ok whether or not the read succeeded. A failed read leaves
            ' the text box at its previous value.
            Label101.Text = ok
        End If
        ' The order of the blocks is the order of the read_return calls, so moving a block changes
        ' which registers share a pause group.
        If CheckBox61.Checked Then
            address = 148
            Call read_return()
            If ok = "OK" Then
                TextBox55.Text = TextBox2.Text
            Else
            End If
            Label99.Text = ok
        End If
        ' respons.Text is the pause in milliseconds between groups of reads. A non-numeric value
        ' throws here. The pause runs on the UI thread.
        Threading.Thread.Sleep((CDbl(respons.Text) * 1))
        ' At most five reads run back to back between pauses. This group holds four.
        If CheckBox62.Checked Then
            address = 150
            Call read_return()
            If ok = "OK" Then
                TextBox56.Text = TextBox2.Text
            Else
            End If
            Label80.Text = ok
        End If
        If CheckBox63.Checked Then
            address = 152
            Call read_return()
            If ok = "OK" Then
                TextBox57.Text = TextBox2.Text
            Else
            End If
            Label81.Text = ok
        End If
        If CheckBox64.Checked Then
            address = 154
            Call read_return()
            If ok = "OK" Then
                TextBox58.Text = TextBox2.Text
            Else
            End If
            Label82.Text = ok
        End If
        ' Address 156 is the only read in this method that also drives other controls: its value
        ' picks one preset button below.
        If CheckBox65.Checked Then
            address = 156
            Call read_return()
            If ok = "OK" Then
                TextBox59.Text = TextBox2.Text
                ' TextBox59 is compared as a number. Values 51 to 99 leave every preset button
                ' unchanged.
                If TextBox59.Text <= 10 Then
                    ' CheckedChanged fires only when a button's state changes, and the preset
                    ' handlers write without testing Checked. Example: a reading of 7 checks
                    ' RadioButton16 if it was clear. Its handler then sets TextBox59 to 10 and
                    ' sends 10 to 156, plus the three fixed writes. If the button was already
                    ' checked, no event fires and 7 stays in the box.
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
            End If
            Label83.Text = ok
        End If
        ' The five pauses run whether or not any box is ticked. With respons at 50, the method
        ' waits 250 ms in all even when nothing is read.
        Threading.Thread.Sleep((CDbl(respons.Text) * 1))
        If CheckBox66.Checked Then
            address = 158
            Call read_return()
            If ok = "OK" Then
                TextBox60.Text = TextBox2.Text
            Else
            End If
            Label84.Text = ok
        End If
        If CheckBox67.Checked Then
            address = 160
            Call read_return()
            If ok = "OK" Then
                TextBox61.Text = TextBox2.Text
            Else
            End If
            Label85.Text = ok
        End If
        If CheckBox68.Checked Then
            address = 162
            Call read_return()
            If ok = "OK" Then
                TextBox62.Text = TextBox2.Text
            Else
            End If
            Label86.Text = ok
        End If
        If CheckBox69.Checked Then
            address = 164
            Call read_return()
            If ok = "OK" Then
                TextBox63.Text = TextBox2.Text
            Else
            End If
            Label87.Text = ok
        End If
        Threading.Thread.Sleep((CDbl(respons.Text) * 1))
        If CheckBox70.Checked Then
            address = 166
            Call read_return()
            If ok = "OK" Then
                TextBox64.Text = TextBox2.Text
            Else
            End If
            Label88.Text = ok
        End If
        If CheckBox71.Checked Then
            address = 168
            Call read_return()
            If ok = "OK" Then
                TextBox65.Text = TextBox2.Text
            Else
            End If
            Label89.Text = ok
        End If
        If CheckBox72.Checked Then
            address = 170
            Call read_return()
            If ok = "OK" Then
                TextBox66.Text = TextBox2.Text
            Else
            End If
            Label90.Text = ok
        End If
        If CheckBox73.Checked Then
            address = 172
            Call read_return()
            If ok = "OK" Then
                TextBox67.Text = TextBox2.Text
            Else
            End If
            Label91.Text = ok
        End If
        If CheckBox74.Checked Then
            address = 174
            Call read_return()
            If ok = "OK" Then
                TextBox68.Text = TextBox2.Text
            Else
            End If
            Label92.Text = ok
        End If
        Threading.Thread.Sleep((CDbl(respons.Text) * 1))
        ' Boxes show values exactly as read. For 176, 178 and 194 the write buttons subtract 16,
        ' so a read of 7684 at 176 followed by its write button sends 7668.
        If CheckBox75.Checked Then
            address = 176
            Call read_return()
            If ok = "OK" Then
                TextBox69.Text = TextBox2.Text
            Else
            End If
            Label93.Text = ok
        End If
        If CheckBox76.Checked Then
            address = 178
            Call read_return()
            If ok = "OK" Then
                TextBox70.Text = TextBox2.Text
            Else
            End If
            Label94.Text = ok
        End If
        ' These three registers are read in the order 194, 196, 192, not in address order.
        If CheckBox150.Checked Then
            address = 194
            Call read_return()
            If ok = "OK" Then
                TextBox79.Text = TextBox2.Text
            Else
            End If
            Label107.Text = ok
        End If
        If CheckBox11.Checked Then
            address = 196
            Call read_return()
            If ok = "OK" Then
                TextBox9.Text = TextBox2.Text
            Else
            End If
            Label31.Text = ok
        End If
        If CheckBox151.Checked Then
            address = 192
            Call read_return()
            If ok = "OK" Then
                TextBox80.Text = TextBox2.Text
            Else
            End If
            Label108.Text = ok
        End If


        Threading.Thread.Sleep((CDbl(respons.Text) * 1))
        If CheckBox77.Checked Then
            address = 180
            Call read_return()
            If ok = "OK" Then
                TextBox71.Text = TextBox2.Text
            Else
            End If
            Label95.Text = ok
        End If
        If CheckBox78.Checked Then
            address = 182
            Call read_return()
            If ok = "OK" Then
                TextBox72.Text = TextBox2.Text
            Else
            End If
            Label96.Text = ok
        End If
        If CheckBox79.Checked Then
            address = 184
            Call read_return()
            If ok = "OK" Then
                TextBox73.Text = TextBox2.Text
            Else
            End If
            Label97.Text = ok
        End If
        If CheckBox80.Checked Then
            address = 186
            Call read_return()
            If ok = "OK" Then
                TextBox74.Text = TextBox2.Text
            Else
            End If
            Label98.Text = ok
        End If
        ' 188 is the last address read here. The group ends without a pause, so whatever the
        ' caller does next follows at once.
        If CheckBox153.Checked Then
            address = 188
            Call read_return()
            If ok = "OK" Then
                TextBox85.Text = TextBox2.Text
            Else
            End If
            Label111.Text = ok
        End If
    End Sub

    ''' <summary>
    ''' Each write button splits its text box into two parts and sends them to one address through
    ''' write_p. A non-numeric box throws before anything is sent.
    ''' </summary>
    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        ' The write uses whatever is in the box now, which may be a value typed by hand or one
        ' left by the last read.
        address = 146
        ' high receives the lower 8 bits and low receives the rest. Example: 1000 gives high = 232
        ' and low = 3.
        high = CInt(TextBox81.Text) Mod 256
        ' CInt and CLng round a fractional entry the same way, so both halves come from one whole
        ' number: 1000.6 becomes 1001, giving high = 233 and low = 3. Above 65535, low exceeds
        ' 255: 70000 gives high = 112 and low = 273.
        low = CLng(TextBox81.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        address = 148
        high = CInt(TextBox55.Text) Mod 256
        low = CLng(TextBox55.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        address = 150
        high = CInt(TextBox56.Text) Mod 256
        low = CLng(TextBox56.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        address = 152
        high = CInt(TextBox57.Text) Mod 256
        low = CLng(TextBox57.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        address = 154
        high = CInt(TextBox58.Text) Mod 256
        low = CLng(TextBox58.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        address = 156
        high = CInt(TextBox59.Text) Mod 256
        low = CLng(TextBox59.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        address = 158
        high = CInt(TextBox60.Text) Mod 256
        low = CLng(TextBox60.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        address = 160
        high = CInt(TextBox61.Text) Mod 256
        low = CLng(TextBox61.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        address = 162
        high = CInt(TextBox62.Text) Mod 256
        low = CLng(TextBox62.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        address = 164
        high = CInt(TextBox63.Text) Mod 256
        low = CLng(TextBox63.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        address = 166
        high = CInt(TextBox64.Text) Mod 256
        low = CLng(TextBox64.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        address = 168
        high = CInt(TextBox65.Text) Mod 256
        low = CLng(TextBox65.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        address = 170
        high = CInt(TextBox66.Text) Mod 256
        low = CLng(TextBox66.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        address = 172
        high = CInt(TextBox67.Text) Mod 256
        low = CLng(TextBox67.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        address = 174
        high = CInt(TextBox68.Text) Mod 256
        low = CLng(TextBox68.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        address = 176
        ' 16 is subtracted before splitting. Example: 7700 becomes 7684, giving high = 4 and low =
        ' 30.
        high = CInt(CDbl(TextBox69.Text) - 16) Mod 256
        ' Integer division converts the Double to a whole number with the same rounding CInt uses,
        ' so a fractional entry still yields matching halves.
        low = (CDbl(TextBox69.Text) - 16) \ 256
        Call write_p()
    End Sub

    ''' <summary>
    ''' Only the buttons for 176, 178 and 194 subtract 16. Every other write button sends the box
    ''' value unchanged.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        address = 178
        high = CInt(CDbl(TextBox70.Text) - 16) Mod 256
        low = (CDbl(TextBox70.Text) - 16) \ 256
        Call write_p()
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        address = 194
        high = CInt(CDbl(TextBox79.Text) - 16) Mod 256
        low = (CDbl(TextBox79.Text) - 16) \ 256
        Call write_p()
    End Sub

    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        ' HNC runs first. When it shows its message and writes nothing, the writes below still
        ' run.
        HNC()
        ' 65535 is the value written to 112 as high = 255 and low = 255.
        TextBox29.Text = 65535
        ' address, high and low are shared fields, so each fixed write below must set all three
        ' before its own write_p call. Whatever HNC left in them is overwritten.
        address = 112
        high = 255
        low = 255
        Call write_p()
        ' high = 1 and low = 0 send the value 1 to address 70.
        address = 70
        high = 1
        low = 0
        Call write_p()
        ' The write to 30 follows a one-second pause after the write to 70. This also blocks the
        ' UI thread for that second.
        Threading.Thread.Sleep(1000)
        ' Label4 is set from a literal, not from the value written to 30 below.
        Label4.Text = 1500.0
        address = 30
        ' 184 + 11*256 = 3000 is sent to address 30.
        high = 184
        low = 11
        ' The write to 30 is the last step. No status is checked after any write_p call in this
        ' handler.
        Call write_p()


    End Sub
    ''' <summary>
    ''' Reads 176, 178 and 194 into their boxes, then reads 12 and re-centers 194 on that reading.
    ''' The bounds at 176 and 178 are rebuilt around it.
    ''' </summary>
    Sub HNC()
        ' Each of the first three reads ends the method on failure. A box is refreshed only if
        ' every earlier read succeeded, and boxes already refreshed keep their new text.
        address = 176
        Call read_return()
        If ok <> "OK" Then Exit Sub
        TextBox69.Text = TextBox2.Text
        address = 178
        Call read_return()
        If ok <> "OK" Then Exit Sub
        TextBox70.Text = TextBox2.Text
        address = 194
        Call read_return()
        If ok <> "OK" Then Exit Sub
        TextBox79.Text = TextBox2.Text
        ' From here on TextBox2 holds the reading from 12, and every later use of TextBox2 in this
        ' method refers to it.
        address = 12
        Call read_return()
        ' A failed read at 12 leaves the three boxes already refreshed but writes nothing.
        If ok = "OK" Then
            ' CInt throws on non-numeric text. VB's And evaluates both sides, so both comparisons
            ' always run and the text is converted for each.
            If CInt(TextBox2.Text) >= ProgressBar1.Minimum And CInt(TextBox2.Text) <= ProgressBar1.Maximum Then
                ' Only a position reading inside this window moves the center. A failed read, or a
                ' value outside ProgressBar1's range, ends here silently with no write.
                If CInt(TextBox2.Text) > 7509 And CInt(TextBox2.Text) < 8875 Then 'make sure this reading is by mechanical neutral
                    ' The span is taken as center minus lower bound and applied on both sides, so
                    ' the old value at 176 is replaced, not kept. Example: 194=8192 and 178=7000
                    ' give a span of 1192; a reading of 8300 then writes 194=8300, 178=7108 and
                    ' 176=9492.
                    TextBox69.Text = CInt(TextBox79.Text) - CInt(TextBox70.Text)
                    TextBox79.Text = TextBox2.Text
                    ' Label24 changes only on this path. It keeps its old text when a read fails,
                    ' when the reading is outside ProgressBar1's range, or when the window test
                    ' fails.
                    Label24.Text = ok
                    ' The new center goes to 194 before the bounds, and both bounds are computed
                    ' from that new center.
                    address = 194
                    ' Only the write to 194 subtracts 16 here.
                    high = CInt(CDbl(TextBox79.Text) - 16) Mod 256
                    ' For the example reading 8300, the value 8284 is split into high = 92 and low
                    ' = 32.
                    low = (CDbl(TextBox79.Text) - 16) \ 256
                    Call write_p()
                    ' TextBox69 still holds the span here, so the lower bound must be computed
                    ' before the next step replaces the span with the upper bound. Swapping the
                    ' two steps would use the new bound as the span.
                    TextBox70.Text = CInt(TextBox79.Text) - CInt(TextBox69.Text)
                    TextBox69.Text = CInt(TextBox79.Text) + CInt(TextBox69.Text)
                    address = 178
                    ' Subtracting 0 leaves the bound as computed: 7108 from the example goes out
                    ' as high = 196 and low = 27.
                    high = CInt(CDbl(TextBox70.Text) - 0) Mod 256
                    low = (CDbl(TextBox70.Text) - 0) \ 256
                    Call write_p()
                    address = 176
                    ' 9492 from the example goes out as high = 20 and low = 37.
                    high = CInt(CDbl(TextBox69.Text) - 0) Mod 256
                    low = (CDbl(TextBox69.Text) - 0) \ 256
                    Call write_p()
                Else
                    ' Nothing is written when the reading is outside the window.
                    MessageBox.Show("The current angle differs by more than 14 degrees from neutral." & Chr(13) & "Please mount  the horn again.", "Message")
                End If
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Same split as the other write buttons, for address 196.
    ''' </summary>
    Private Sub Button69_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        address = 196
        high = CInt(TextBox9.Text) Mod 256
        low = CLng(TextBox9.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        ' 192 is sent unshifted, unlike its neighbour 194.
        address = 192
        high = CInt(TextBox80.Text) Mod 256
        low = CLng(TextBox80.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ' Addresses 180 to 188 use the unshifted split, so a box value of 300 sends high = 44 and
        ' low = 1.
        address = 180
        high = CInt(TextBox71.Text) Mod 256
        low = CLng(TextBox71.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        address = 182
        high = CInt(TextBox72.Text) Mod 256
        low = CLng(TextBox72.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        address = 184
        high = CInt(TextBox73.Text) Mod 256
        low = CLng(TextBox73.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        address = 188
        high = CInt(TextBox85.Text) Mod 256
        low = CLng(TextBox85.Text) \ 256
        Call write_p()
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        address = 186
        high = CInt(TextBox74.Text) Mod 256
        low = CLng(TextBox74.Text) \ 256
        Call write_p()
    End Sub

    Private Sub ProgressBar6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' An ID of 0 accepts any ComboBox3 selection. Any other ID must match it.
        If Servo_ID.Text <> 0 And Servo_ID.Text <> ComboBox3.Text Then
            MessageBox.Show("Check the Servo ID.", "Message")
        Else
            ' Reading 178 tests whether the servo answers. Its value goes to TextBox4 even when
            ' the read fails.
            address = 178
            ' The read at 178 serves only as a reply check. No other register is touched before
            ' Conn.
            Call read_return()
            TextBox4.Text = TextBox2.Text

            If ok = "OK" Then
                ' Timer13 is stopped and ProgressBar6 is reset before Conn runs. Neither is
                ' restored in this method, and refl stays True afterwards.
                Timer13.Stop()
                ProgressBar6.Value = 0
                refl = True
                ' sv is True while Conn runs and is set back to False afterwards.
                sv = True
                Conn()
                sv = False
            Else
                MessageBox.Show("Please check the servo connections!!", "Message")
            End If

        End If

    End Sub

    Private Sub GroupBox11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.CheckedChanged
        ' Preset level 100. The same four writes as the other presets follow: 156 gets the level,
        ' 152 gets 200, 154 gets 3, and 112 gets 65535.
        TextBox59.Text = 100
        address = 156
        high = CInt(TextBox59.Text) Mod 256
        low = CLng(TextBox59.Text) \ 256
        Call write_p()
        address = 152
        high = 200
        low = 0
        Call write_p()
        address = 154
        high = 3
        low = 0
        Call write_p()
        ' In every preset, 112 is written last, after the level and the two fixed values.
        address = 112
        high = 255
        low = 255
        Call write_p()
    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        ' Preset level 10. TextBox59 is set first because the write below takes its value from the
        ' box.
        TextBox59.Text = 10
        address = 156
        high = CInt(TextBox59.Text) Mod 256
        low = CLng(TextBox59.Text) \ 256
        Call write_p()
        address = 152
        high = 200
        low = 0
        Call write_p()
        address = 154
        high = 3
        low = 0
        Call write_p()
        address = 112
        high = 255
        low = 255
        Call write_p()

    End Sub

    ''' <summary>
    ''' Levels below 256 always give low = 0, so 20 is sent as high = 20 and low = 0.
    ''' </summary>
    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        TextBox59.Text = 20
        address = 156
        high = CInt(TextBox59.Text) Mod 256
        low = CLng(TextBox59.Text) \ 256
        Call write_p()
        address = 152
        high = 200
        low = 0
        Call write_p()
        address = 154
        high = 3
        low = 0
        Call write_p()
        address = 112
        high = 255
        low = 255
        Call write_p()
    End Sub

    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        TextBox59.Text = 30
        address = 156
        high = CInt(TextBox59.Text) Mod 256
        low = CLng(TextBox59.Text) \ 256
        Call write_p()
        address = 152
        high = 200
        low = 0
        Call write_p()
        address = 154
        high = 3
        low = 0
        Call write_p()
        address = 112
        high = 255
        low = 255
        Call write_p()
    End Sub

    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        TextBox59.Text = 40
        address = 156
        high = CInt(TextBox59.Text) Mod 256
        low = CLng(TextBox59.Text) \ 256
        Call write_p()
        address = 152
        high = 200
        low = 0
        Call write_p()
        address = 154
        high = 3
        low = 0
        Call write_p()
        address = 112
        high = 255
        low = 255
        Call write_p()
    End Sub

    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        ' 50 is the top of the 41-to-50 band that Internal_Resister2 maps to this button. A read
        ' of 50 checks it, and the handler then writes back the same 50.
        TextBox59.Text = 50
        address = 156
        high = CInt(TextBox59.Text) Mod 256
        low = CLng(TextBox59.Text) \ 256
        Call write_p()
        address = 152
        high = 200
        low = 0
        Call write_p()
        address = 154
        high = 3
        low = 0
        Call write_p()
        address = 112
        high = 255
        low = 255
        Call write_p()
    End Sub

    Private Sub Panel4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Panel5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' File.Create replaces any existing file of that name.
        BW = New BinaryWriter(File.Create(SaveFileDialog1.FileName))

        ' bufRP is indexed 0 to 79, so it needs at least 80 entries. Each Seek places an entry at
        ' twice its index, so an element wider than 2 bytes would have its tail overwritten by the
        ' next entry.
        For c = 0 To 79
            ' Entries are placed on a 2-byte stride: entry 5 starts at byte 10, and entry 79 at
            ' byte 158.
            BW.Seek(c * 2, SeekOrigin.Begin)
            BW.Write(bufRP(c))
        Next

        ' Closing the writer also closes the file stream from File.Create and releases the file.
        BW.Close()
        ' sv is cleared after the file is closed.
        sv = False

        ' The message appears only after every entry is written and the file is closed. An
        ' exception in the loop skips it.
        MessageBox.Show("Save completed.!!", "Message")

    End Sub


End Class
