' Turns control values into 16-bit register writes and reads register values back into controls.
' Each write handler sets the shared fields address, high and low and then calls the argument-free
' write_p, so all three must be set before that call. Wherever a number is split, high gets the
' value Mod 256 and low gets the value \ 256, and every address used here is even.
' Internal_Resister1 goes the other way: for each ticked box it sets address, calls read_return,
' and copies TextBox2 into the matching control only when ok equals "OK". Master checkboxes tick
' or clear whole groups of boxes, and one of those groups decides which reads run.
Imports System.IO.Ports

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking opens Panel4 and spreads TextBox32's value over the bit boxes. Unchecking sums the
    ''' boxes into TextBox32, hides the panel and writes address 72.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = True Then
            Panel4.Visible = True

            ' sm is filled straight from the text, so the arithmetic below needs TextBox32 to hold
            ' a whole number. A value of 200 passes none of the tests from 8192 down to 256.
            sm = TextBox32.Text
            ' The boxes are cleared before decoding, and bits 16384, 32768, 128 and 64, which have
            ' no box, are dropped before the box below them is tested. For non-negative values,
            ' sm / 8192 >= 1 is then the same test as bit 8192 being set.
            CheckBox114.Checked = False
            CheckBox116.Checked = False
            CheckBox122.Checked = False
            CheckBox126.Checked = False
            CheckBox125.Checked = False
            CheckBox121.Checked = False
            CheckBox127.Checked = False
            CheckBox117.Checked = False
            CheckBox119.Checked = False
            CheckBox129.Checked = False
            CheckBox118.Checked = False
            CheckBox115.Checked = False
            sm = sm Mod 16384
            If sm / 8192 >= 1 Then
                sm = sm Mod 8192
                CheckBox114.Checked = True
            End If
            If sm / 4096 >= 1 Then
                sm = sm Mod 4096
                CheckBox116.Checked = True
            End If
            If sm / 2048 >= 1 Then
                sm = sm Mod 2048
                CheckBox122.Checked = True
            End If
            If sm / 1024 >= 1 Then
                sm = sm Mod 1024
                CheckBox126.Checked = True
            End If
            If sm / 512 >= 1 Then
                sm = sm Mod 512
                CheckBox125.Checked = True
            End If
            If sm / 256 >= 1 Then
                sm = sm Mod 256
                CheckBox121.Checked = True
            End If
            ' Continuing with 200: sm Mod 64 leaves 8, so CheckBox119 is the only low box that
            ' gets ticked.
            sm = sm Mod 64
            If sm / 32 >= 1 Then
                sm = sm Mod 32
                CheckBox127.Checked = True
            End If
            If sm / 16 >= 1 Then
                sm = sm Mod 16
                CheckBox117.Checked = True
            End If
            If sm / 8 >= 1 Then
                sm = sm Mod 8
                CheckBox119.Checked = True
            End If
            If sm / 4 >= 1 Then
                sm = sm Mod 4
                CheckBox129.Checked = True
            End If
            If sm / 2 >= 1 Then
                sm = sm Mod 2
                CheckBox118.Checked = True
            End If
            ' Any remainder of 1 passes this test, and sm Mod 1 leaves 0, so nothing is carried
            ' past the last box.
            If sm / 1 >= 1 Then
                sm = sm Mod 1
                CheckBox115.Checked = True
            End If
        Else
            ' Bits with no box are kept from TextBox32.
            sm = CInt(TextBox32.Text) And Not &H3F3F
            ' &H3F3F covers 8192 down to 256 and 32 down to 1, which are the twelve values added
            ' below, so each box adds its value exactly once. Starting from 200 with only
            ' CheckBox119 ticked, the mask leaves 192 and adding 8 gives 200 again.
            If CheckBox114.Checked = True Then
                sm = sm + 8192
            End If
            If CheckBox116.Checked = True Then
                sm = sm + 4096
            End If
            If CheckBox122.Checked = True Then
                sm = sm + 2048
            End If
            If CheckBox126.Checked = True Then
                sm = sm + 1024
            End If
            If CheckBox125.Checked = True Then
                sm = sm + 512
            End If
            If CheckBox121.Checked = True Then
                sm = sm + 256
            End If
            If CheckBox127.Checked = True Then
                sm = sm + 32
            End If
            If CheckBox117.Checked = True Then
                sm = sm + 16
            End If
            If CheckBox119.Checked = True Then
                sm = sm + 8
            End If
            If CheckBox129.Checked = True Then
                sm = sm + 4
            End If
            If CheckBox118.Checked = True Then
                sm = sm + 2
            End If
            If CheckBox115.Checked = True Then
                sm = sm + 1
            End If

            ' The rebuilt number replaces TextBox32's text first, and the two bytes below are read
            ' back from that text rather than from sm.
            TextBox32.Text = sm
            Panel4.Visible = False
            address = 72
            ' high takes value Mod 256 and low takes value \ 256, so 1000 gives high = 232 and low
            ' = 3.
            high = CInt(TextBox32.Text) Mod 256
            low = CInt(TextBox32.Text) \ 256
            write_p()
        End If
    End Sub

    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = True Then
            Panel5.Visible = True
            sm = TextBox31.Text
            ' Only 0 to 3 map onto the boxes. sm \ 2 = 1 holds just for 2 and 3, and the second
            ' test holds just when 1 is left, so 3 checks both boxes, 2 checks CheckBox134 and 1
            ' checks CheckBox131. A value of 4 or more checks neither. Both boxes are cleared
            ' first.
            CheckBox134.Checked = False
            CheckBox131.Checked = False
            ' If the first test matches, sm Mod 2 leaves the 0 or 1 that the next test checks.
            If sm \ 2 = 1 Then
                sm = sm Mod 2
                CheckBox134.Checked = True
            End If
            If sm \ 1 = 1 Then
                sm = sm Mod 1
                CheckBox131.Checked = True
            End If
        Else
            ' Unchecking rebuilds the value from the two boxes alone, so anything above 3 in
            ' TextBox31 is lost. For example, 6 ticks neither box and is written back as 0.
            If CheckBox134.Checked = True Then
                sm = 2
            Else
                sm = 0
            End If
            If CheckBox131.Checked = True Then
                sm = sm + 1
            Else
                sm = sm + 0
            End If

            TextBox31.Text = sm
            Panel5.Visible = False
            ' Only 0 to 3 can reach this point, so low is always 0 and high carries the whole
            ' value.
            address = 74
            high = CInt(TextBox31.Text) Mod 256
            low = CInt(TextBox31.Text) \ 256
            write_p()
        End If
    End Sub

    Private Sub HScrollBar15_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar15.Scroll
        ' TextBox19 mirrors the raw position, which is sent to address 76 without scaling. A
        ' position of 300 sends high 44 and low 1.
        TextBox19.Text = HScrollBar15.Value
        address = 76
        high = HScrollBar15.Value Mod 256
        low = HScrollBar15.Value \ 256
        write_p()
    End Sub

    Private Sub HScrollBar7_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar7.Scroll
        TextBox20.Text = HScrollBar7.Value
        ' Only values 1 to 40 move TrackBar3, giving 1 to 11. Value / 4 + 1 is a Double that is
        ' rounded to even on assignment: 6 gives 2.5 and lands on 2, 10 gives 3.5 and lands on 4.
        ' TrackBar3's range must cover 1 to 11 or this assignment throws
        ' ArgumentOutOfRangeException. iconoff keeps the deadband buttons it checks from applying
        ' their preset over the value written below.
        If HScrollBar7.Value >= 1 And HScrollBar7.Value <= 40 Then
            iconoff = 1
            TrackBar3.Value = HScrollBar7.Value / 4 + 1
            iconoff = 0
        End If
        ' The write happens at every position, including those outside 1 to 40 that leave
        ' TrackBar3 unchanged.
        address = 78
        high = HScrollBar7.Value Mod 256
        low = HScrollBar7.Value \ 256
        write_p()
    End Sub

    Private Sub HScrollBar8_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar8.Scroll
        TextBox21.Text = HScrollBar8.Value
        HScrollBar8.Maximum = 16392
        ' Address 80 gets the position as it stands. The value 16392 splits into high 8 and low
        ' 64.
        address = 80
        high = HScrollBar8.Value Mod 256
        low = HScrollBar8.Value \ 256
        write_p()
    End Sub

    Private Sub HScrollBar9_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar9.Scroll
        ' Same mirror-and-send pattern as the other bars, to address 82.
        TextBox22.Text = HScrollBar9.Value
        address = 82
        high = HScrollBar9.Value Mod 256
        low = HScrollBar9.Value \ 256
        write_p()
    End Sub

    Private Sub HScrollBar10_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar10.Scroll
        TextBox23.Text = HScrollBar10.Value
        ' The text is compared with numbers by late-bound conversion, so each test sees the
        ' numeric value. The bands are two wide: 7 fails <= 6 and selects RadioButton9, every
        ' value from 19 to 4095 selects RadioButton15, and a larger value changes no button.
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
        ' The radio update comes before the write, and the write uses the bar's own value rather
        ' than the text.
        address = 84
        high = HScrollBar10.Value Mod 256
        low = HScrollBar10.Value \ 256
        write_p()
    End Sub

    Private Sub HScrollBar11_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar11.Scroll
        ' TextBox24 mirrors the bar, and the position goes to address 86.
        TextBox24.Text = HScrollBar11.Value
        address = 86
        high = HScrollBar11.Value Mod 256
        low = HScrollBar11.Value \ 256
        write_p()
    End Sub

    Private Sub HScrollBar12_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar12.Scroll
        ' TextBox25 mirrors the bar, and the position goes to address 88.
        TextBox25.Text = HScrollBar12.Value
        address = 88
        high = HScrollBar12.Value Mod 256
        low = HScrollBar12.Value \ 256
        write_p()
    End Sub

    Private Sub HScrollBar13_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar13.Scroll
        ' TextBox26 mirrors the bar, and the position goes to address 90.
        TextBox26.Text = HScrollBar13.Value
        address = 90
        high = HScrollBar13.Value Mod 256
        low = HScrollBar13.Value \ 256
        write_p()
    End Sub

    Private Sub HScrollBar14_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar14.Scroll
        ' TextBox27 mirrors the bar, and the position goes to address 92.
        TextBox27.Text = HScrollBar14.Value
        address = 92
        high = HScrollBar14.Value Mod 256
        low = HScrollBar14.Value \ 256
        write_p()
    End Sub

    Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        ' When opf is not 0 this handler does nothing, so the bar moves without updating
        ' HScrollBar3 or the text boxes.
        If opf = 0 Then
            ' Setting Value in code does not raise HScrollBar3's Scroll event. HScrollBar2's range,
            ' 819 to 4104, lies inside HScrollBar3's.
            HScrollBar3.Value = HScrollBar2.Value
            TextBox83.Text = HScrollBar2.Value
            ' TextBox84 shows the position as a whole percentage of 4095. A position of 2048 gives
            ' 50.01, which shows as 50, and the range 819 to 4104 shows as 20 to 100.
            TextBox84.Text = Math.Round((HScrollBar3.Value / 4095) * 100, 0)

            address = 100
            high = HScrollBar2.Value Mod 256
            low = HScrollBar2.Value \ 256

            address = 112
            high = 255
            low = 255
        End If
    End Sub

    Private Sub TrackBar5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll
        ' The bytes are worked out before Direction is updated but are sent only after it.
        TextBox75.Text = TrackBar5.Value
        address = 94
        high = TrackBar5.Value Mod 256
        low = TrackBar5.Value \ 256
        ' Direction is ticked only at position 0 and cleared at every other position.
        If TrackBar5.Value = 0 Then
            Direction.Checked = True
        Else
            Direction.Checked = False
        End If
        write_p()
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        address = 96
        ' CInt rounds a fractional entry, taking .5 to the even neighbour, and throws
        ' InvalidCastException for text that is not a number. An entry of 70000 gives high 112 and
        ' low 273, so low can go above 255.
        high = CInt(TextBox76.Text) Mod 256
        low = CInt(TextBox76.Text) \ 256
        write_p()
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        address = 98
        ' Same split as Button54, taking TextBox8 to address 98.
        high = CInt(TextBox8.Text) Mod 256
        low = CInt(TextBox8.Text) \ 256
        write_p()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' 3855 is 15 × 256 + 15, so the number shown matches the two bytes sent.
        TextBox28.Text = 3855
        address = 110
        high = 15
        low = 15
        write_p()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' 65535 is 255 × 256 + 255, which puts the largest byte in both fields.
        TextBox29.Text = 65535
        address = 112
        high = 255
        low = 255
        write_p()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Sends the same bytes as Button21 but to address 112, and sets TextBox29, the same box
        ' that Button20 sets.
        TextBox29.Text = 3855
        address = 112
        high = 15
        low = 15
        write_p()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' These fixed bytes are sent without updating any text box, so nothing on the form shows
        ' what went to address 114.
        address = 114
        high = 84
        low = 78
        write_p()
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        address = 0
        ' Only the high byte goes through CInt, while the division takes the text directly through
        ' late-bound conversion. A negative entry gives a negative high because Mod keeps the sign
        ' of the dividend: -1 gives high -1 and low 0.
        high = CInt(TextBox41.Text) Mod 256
        low = TextBox41.Text \ 256
        write_p()
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' Same split as Button30, taking TextBox40 to address 2.
        address = 2
        high = CInt(TextBox40.Text) Mod 256
        low = TextBox40.Text \ 256
        write_p()
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' Same split, taking TextBox39 to address 4.
        address = 4
        high = CInt(TextBox39.Text) Mod 256
        low = TextBox39.Text \ 256
        write_p()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' Same split, taking TextBox38 to address 6.
        address = 6
        high = CInt(TextBox38.Text) Mod 256
        low = TextBox38.Text \ 256
        write_p()
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' Same split, taking TextBox37 to address 8.
        address = 8
        high = CInt(TextBox37.Text) Mod 256
        low = TextBox37.Text \ 256
        write_p()
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' Same split, taking TextBox77 to address 204.
        address = 204
        high = CInt(TextBox77.Text) Mod 256
        low = TextBox77.Text \ 256
        write_p()
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        ' Same split, taking TextBox78 to address 206.
        address = 206
        high = CInt(TextBox78.Text) Mod 256
        low = TextBox78.Text \ 256
        write_p()
    End Sub

    Private Sub Read5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read5.Click
        ' All of the read work for this button happens inside Product_Resister.
        Product_Resister()
    End Sub

    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged
        ' Ticking or clearing the master sets all 24 listed boxes to the same state and overrides
        ' any boxes set one by one.
        If CheckBox33.Checked = True Then
            CheckBox8.Checked = True
            CheckBox34.Checked = True
            CheckBox35.Checked = True
            CheckBox36.Checked = True
            CheckBox37.Checked = True
            CheckBox38.Checked = True
            CheckBox39.Checked = True
            CheckBox19.Checked = True
            CheckBox20.Checked = True
            CheckBox21.Checked = True
            CheckBox22.Checked = True
            CheckBox23.Checked = True
            CheckBox24.Checked = True
            CheckBox25.Checked = True
            CheckBox26.Checked = True
            CheckBox27.Checked = True
            CheckBox28.Checked = True
            CheckBox29.Checked = True
            CheckBox30.Checked = True
            CheckBox31.Checked = True
            CheckBox32.Checked = True
            CheckBox146.Checked = True
            CheckBox147.Checked = True
            CheckBox152.Checked = True
        Else
            CheckBox8.Checked = False
            CheckBox34.Checked = False
            CheckBox35.Checked = False
            CheckBox36.Checked = False
            CheckBox37.Checked = False
            CheckBox38.Checked = False
            CheckBox39.Checked = False
            CheckBox19.Checked = False
            CheckBox20.Checked = False
            CheckBox21.Checked = False
            CheckBox22.Checked = False
            CheckBox23.Checked = False
            CheckBox24.Checked = False
            CheckBox25.Checked = False
            CheckBox26.Checked = False
            CheckBox27.Checked = False
            CheckBox28.Checked = False
            CheckBox29.Checked = False
            CheckBox30.Checked = False
            CheckBox31.Checked = False
            CheckBox32.Checked = False
            CheckBox146.Checked = False
            CheckBox147.Checked = False
            CheckBox152.Checked = False
        End If
    End Sub

    Private Sub CheckBox40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox40.CheckedChanged
        ' Sets all eight listed boxes to the master's state, in the same way as CheckBox33.
        If CheckBox40.Checked = True Then
            CheckBox171.Checked = True
            CheckBox45.Checked = True
            CheckBox44.Checked = True
            CheckBox43.Checked = True
            CheckBox42.Checked = True
            CheckBox41.Checked = True
            CheckBox148.Checked = True
            CheckBox149.Checked = True
        Else
            CheckBox171.Checked = False
            CheckBox45.Checked = False
            CheckBox44.Checked = False
            CheckBox43.Checked = False
            CheckBox42.Checked = False
            CheckBox41.Checked = False
            CheckBox148.Checked = False
            CheckBox149.Checked = False
        End If
    End Sub
    Public Sub Internal_Resister1()
        ' Reads run one ticked box at a time in address order, from 120 to 144. Each read takes
        ' its status from ok and its value from TextBox2 after read_return. A read that is not
        ' "OK" leaves its target box at its old value, but its label still shows ok. Because
        ' address is shared, it holds the last address read once this method returns.
        If CheckBox58.Checked = True Then
            address = 120
            Call read_return()
            If ok = "OK" Then
                TextBox54.Text = TextBox2.Text
            Else
            End If
            Label78.Text = ok
        End If
        If CheckBox57.Checked = True Then
            address = 122
            Call read_return()
            If ok = "OK" Then
                TextBox53.Text = TextBox2.Text
            Else
            End If
            Label77.Text = ok
        End If
        If CheckBox56.Checked = True Then
            address = 124
            Call read_return()
            If ok = "OK" Then
                TextBox52.Text = TextBox2.Text
            Else
            End If
            Label76.Text = ok
        End If
        If CheckBox55.Checked = True Then
            address = 126
            Call read_return()
            If ok = "OK" Then
                TextBox51.Text = TextBox2.Text
            Else
            End If
            Label75.Text = ok
        End If
        If CheckBox54.Checked = True Then
            address = 128
            Call read_return()
            If ok = "OK" Then
                TextBox50.Text = TextBox2.Text
            Else
            End If
            Label74.Text = ok
        End If
        If CheckBox53.Checked = True Then
            address = 130
            Call read_return()
            If ok = "OK" Then
                TextBox49.Text = TextBox2.Text
            Else
            End If
            Label73.Text = ok
        End If
        If CheckBox46.Checked = True Then

            address = 132
            Call read_return()
            If ok = "OK" Then

                ' Testing against the bar's own Minimum and Maximum keeps an out-of-range reading
                ' from throwing ArgumentOutOfRangeException when Value is set. Such a reading
                ' leaves both the text and the bar unchanged. Setting Value from code does not
                ' raise Scroll, so the reading is not written back.
                If CInt(TextBox2.Text) >= TrackBar6.Minimum And CInt(TextBox2.Text) <= TrackBar6.Maximum Then
                    TextBox42.Text = TextBox2.Text
                    TrackBar6.Value = CInt(TextBox42.Text)
                End If
            Else
            End If
            Label72.Text = ok
        End If
        If CheckBox47.Checked = True Then
            address = 134
            Call read_return()
            If ok = "OK" Then
                ' Same guarded copy as TrackBar6, checked against HScrollBar20's range.
                If CInt(TextBox2.Text) >= HScrollBar20.Minimum And CInt(TextBox2.Text) <= HScrollBar20.Maximum Then
                    TextBox43.Text = TextBox2.Text
                    HScrollBar20.Value = CInt(TextBox43.Text)
                End If
            Else
            End If
            Label71.Text = ok
        End If
        If CheckBox48.Checked = True Then
            address = 136
            Call read_return()
            If ok = "OK" Then
                ' TextBox44 has no bar behind it, so the reading is copied without a range check.
                TextBox44.Text = TextBox2.Text
            Else
            End If
            Label66.Text = ok
        End If
        If CheckBox49.Checked = True Then
            address = 138
            Call read_return()
            If ok = "OK" Then
                ' Same guarded copy, checked against HScrollBar16's range.
                If CInt(TextBox2.Text) >= HScrollBar16.Minimum And CInt(TextBox2.Text) <= HScrollBar16.Maximum Then
                    TextBox45.Text = TextBox2.Text
                    HScrollBar16.Value = CInt(TextBox45.Text)
                End If
            Else
            End If
            Label67.Text = ok
        End If
        If CheckBox50.Checked = True Then
            address = 140
            Call read_return()
            If ok = "OK" Then
                ' Same guarded copy, checked against HScrollBar17's range.
                If CInt(TextBox2.Text) >= HScrollBar17.Minimum And CInt(TextBox2.Text) <= HScrollBar17.Maximum Then
                    TextBox46.Text = TextBox2.Text
                    HScrollBar17.Value = CInt(TextBox46.Text)
                End If
            Else
            End If
            Label68.Text = ok
        End If
        If CheckBox51.Checked = True Then
            address = 142
            Call read_return()
            If ok = "OK" Then
                ' Same guarded copy, checked against HScrollBar18's range.
                If CInt(TextBox2.Text) >= HScrollBar18.Minimum And CInt(TextBox2.Text) <= HScrollBar18.Maximum Then
                    TextBox47.Text = TextBox2.Text
                    HScrollBar18.Value = CInt(TextBox47.Text)
                End If
            Else
            End If
            Label69.Text = ok
        End If
        If CheckBox52.Checked = True Then
            address = 144
            Call read_return()
            If ok = "OK" Then
                ' Same guarded copy, checked against HScrollBar19's range.
                If CInt(TextBox2.Text) >= HScrollBar19.Minimum And CInt(TextBox2.Text) <= HScrollBar19.Maximum Then
                    TextBox48.Text = TextBox2.Text
                    HScrollBar19.Value = CInt(TextBox48.Text)
                End If
            Else
            End If
            Label70.Text = ok
        End If
    End Sub
    Private Sub Read6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read6.Click
        ' Reads only the addresses whose boxes are ticked when the button is pressed.
        Call Internal_Resister1()
    End Sub

    Private Sub CheckBox59_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox59.CheckedChanged
        ' Ticks exactly the thirteen boxes that Internal_Resister1 tests, so ticking this and then
        ' pressing Read6 reads every address from 120 to 144.
        If CheckBox59.Checked = True Then
            CheckBox58.Checked = True
            CheckBox57.Checked = True
            CheckBox56.Checked = True
            CheckBox55.Checked = True
            CheckBox54.Checked = True
            CheckBox53.Checked = True
            CheckBox46.Checked = True
            CheckBox47.Checked = True
            CheckBox48.Checked = True
            CheckBox49.Checked = True
            CheckBox50.Checked = True
            CheckBox51.Checked = True
            CheckBox52.Checked = True

        Else
            CheckBox58.Checked = False
            CheckBox57.Checked = False
            CheckBox56.Checked = False
            CheckBox55.Checked = False
            CheckBox54.Checked = False
            CheckBox53.Checked = False
            CheckBox46.Checked = False
            CheckBox47.Checked = False
            CheckBox48.Checked = False
            CheckBox49.Checked = False
            CheckBox50.Checked = False
            CheckBox51.Checked = False
            CheckBox52.Checked = False
        End If
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' These buttons send back to the same addresses the reads fill: Button37 sends TextBox54
        ' to 120, and so on down to Button32, which sends TextBox49 to 130.
        address = 120
        high = CInt(TextBox54.Text) Mod 256
        low = TextBox54.Text \ 256
        write_p()
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ' Sends TextBox53 to address 122, the address read into it.
        address = 122
        high = CInt(TextBox53.Text) Mod 256
        low = TextBox53.Text \ 256
        write_p()
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' Sends TextBox52 to address 124, the address read into it.
        address = 124
        high = CInt(TextBox52.Text) Mod 256
        low = TextBox52.Text \ 256
        write_p()
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' Sends TextBox51 to address 126, the address read into it.
        address = 126
        high = CInt(TextBox51.Text) Mod 256
        low = TextBox51.Text \ 256
        write_p()
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ' Sends TextBox50 to address 128, the address read into it.
        address = 128
        high = CInt(TextBox50.Text) Mod 256
        low = TextBox50.Text \ 256
        write_p()
    End Sub


    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        ' Sends TextBox49 to address 130, the address read into it.
        address = 130
        high = CInt(TextBox49.Text) Mod 256
        low = TextBox49.Text \ 256
        write_p()
    End Sub

    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        ' Writes to address 132, the same address Internal_Resister1 reads into this bar. The text
        ' is updated between the split and the write.
        address = 132
        high = TrackBar6.Value Mod 256
        low = TrackBar6.Value \ 256
        TextBox42.Text = TrackBar6.Value
        write_p()
    End Sub

    Private Sub HScrollBar20_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar20.Scroll
        ' Writes to address 134, the address read into HScrollBar20, and mirrors the value into
        ' TextBox43.
        address = 134
        high = HScrollBar20.Value Mod 256
        low = HScrollBar20.Value \ 256
        TextBox43.Text = HScrollBar20.Value
        write_p()
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' Sends TextBox44 to address 136, the address read into it.
        address = 136
        high = CInt(TextBox44.Text) Mod 256
        low = TextBox44.Text \ 256
        write_p()
    End Sub

    Private Sub HScrollBar16_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar16.Scroll
        ' Writes to address 138, the address read into HScrollBar16.
        address = 138
        high = HScrollBar16.Value Mod 256
        low = HScrollBar16.Value \ 256
        TextBox45.Text = HScrollBar16.Value
        write_p()
    End Sub

    Private Sub HScrollBar17_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar17.Scroll
        ' Writes to address 140, the address read into HScrollBar17.
        address = 140
        high = HScrollBar17.Value Mod 256
        low = HScrollBar17.Value \ 256
        TextBox46.Text = HScrollBar17.Value
        write_p()
    End Sub

    Private Sub HScrollBar18_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar18.Scroll
        ' Writes to address 142, the address read into HScrollBar18.
        address = 142
        high = HScrollBar18.Value Mod 256
        low = HScrollBar18.Value \ 256
        TextBox47.Text = HScrollBar18.Value
        write_p()
    End Sub

    Private Sub HScrollBar19_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar19.Scroll
        ' Writes to address 144, the address read into HScrollBar19.
        address = 144
        high = HScrollBar19.Value Mod 256
        low = HScrollBar19.Value \ 256
        TextBox48.Text = HScrollBar19.Value
        write_p()
    End Sub

    Private Sub CheckBox81_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox81.CheckedChanged
        ' Sets all 23 listed boxes to the master's state and overrides any boxes set one by one.
        If CheckBox81.Checked = True Then


            CheckBox60.Checked = True
            CheckBox61.Checked = True
            CheckBox62.Checked = True
            CheckBox63.Checked = True
            CheckBox64.Checked = True
            CheckBox65.Checked = True
            CheckBox66.Checked = True
            CheckBox67.Checked = True
            CheckBox68.Checked = True
            CheckBox69.Checked = True
            CheckBox70.Checked = True
            CheckBox71.Checked = True
            CheckBox72.Checked = True
            CheckBox73.Checked = True
            CheckBox74.Checked = True
            CheckBox75.Checked = True
            CheckBox76.Checked = True
            CheckBox77.Checked = True
            CheckBox78.Checked = True
            CheckBox79.Checked = True
            CheckBox80.Checked = True
            CheckBox150.Checked = True
            CheckBox151.Checked = True

        Else


            CheckBox60.Checked = False
            CheckBox61.Checked = False
            CheckBox62.Checked = False
            CheckBox63.Checked = False
            CheckBox64.Checked = False
            CheckBox65.Checked = False
            CheckBox66.Checked = False
            CheckBox67.Checked = False
            CheckBox68.Checked = False
            CheckBox69.Checked = False
            CheckBox70.Checked = False
            CheckBox71.Checked = False
            CheckBox72.Checked = False
            CheckBox73.Checked = False
            CheckBox74.Checked = False
            CheckBox75.Checked = False
            CheckBox76.Checked = False
            CheckBox77.Checked = False
            CheckBox78.Checked = False
            CheckBox79.Checked = False
            CheckBox80.Checked = False
            CheckBox150.Checked = False
            CheckBox151.Checked = False
        End If
    End Sub


    Private Sub Read7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read7.Click
        ' All of the read work for this button happens inside Internal_Resister2.
        Call Internal_Resister2()
    End Sub


End Class
