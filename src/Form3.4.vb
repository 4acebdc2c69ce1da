' Drives a connected device from a settings form by loading the shared fields address, high and
' low and then calling write_p, or by setting address and calling read_return, whose outcome shows
' up in ok and TextBox2. Every 16-bit value is split the same way: high takes value Mod 256 and
' low takes value \ 256, so 300 gives high 44 and low 1. The EPA controls work as a sequence:
' Button7 records a point and can unlock Button8, which finishes the setting, while Button13 or a
' declined reset runs EPA_cc to write back the values held in TextBox4 to TextBox6. The finishing
' paths re-enable the group boxes and clear sv and sv2. Every device call and Thread.Sleep runs on
' the thread that handles the click, so the form stays frozen until each handler returns.
Imports System.Threading

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents EPA As System.Windows.Forms.HScrollBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Step state for Button7: a value of 1 moves to 2, and any other value moves to 3 and enables
    ''' Button8, so from its default 0 the first successful click goes straight to 3.
    ''' </summary>
    Dim EPA_c As Integer
    ''' <summary>
    ''' dbb picks the preset that ddb applies; lp counts failed reads in Button11 and is reset to 0
    ''' whenever that loop exits, so it carries over only if the handler throws.
    ''' </summary>
    Dim dbb, lp As Integer
    ''' <summary>
    ''' Reads the device at &amp;HC, then derives a value from the reading, sends it to &amp;HB0 and
    ''' advances EPA_c; sv stays True through all the read attempts.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        sv = True
        address = &HC
        read_return()
        ' read_return gives up with "FAIL" after its own retries. Nine more reads follow; if they
        ' all fail, the click ends without writing.
        Dim tries As Integer
        Do Until ok = "OK" Or tries = 9
            read_return()
            tries = tries + 1
        Loop
        sv = False
        If ok <> "OK" Then Exit Sub
        ' Label5 shows the scroll bar's offset from its minimum, so Minimum 0 and Value 120
        ' display 120.
        Label5.Text = EPA.Value - EPA.Minimum
        address = &HB0
        ' TextBox69 first takes the value just read; the formula scales its distance from
        ' TextBox79 by TextBox9*2/2400 and adds TextBox79 back. Example: 2000, 800 and 600 give
        ' 1200/2400*1200+800 = 1400, so high 120 and low 5.
        TextBox69.Text = TextBox2.Text
        high = CInt(((TextBox69.Text - TextBox79.Text) / 2400) * (TextBox9.Text * 2) + TextBox79.Text) Mod 256
        low = CInt(((TextBox69.Text - TextBox79.Text) / 2400) * (TextBox9.Text * 2) + TextBox79.Text) \ 256
        write_p()

        ' Recombines the two bytes so TextBox69 shows the rounded result that was sent (1400 in
        ' the example), not the raw reading.
        TextBox69.Text = (low * 256 + high)

        If EPA_c = 1 Then
            EPA_c = 2
        Else
            EPA_c = 3
            Button8.Enabled = True
        End If
        MessageBox.Show("Right is set", "Message")
    End Sub

    ''' <summary>
    ''' Runs only when both Servo_ID and ComboBox1 read 0; And evaluates both sides, and each text
    ''' is converted to a number, so non-numeric text throws InvalidCastException.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If Servo_ID.Text = 0 And ComboBox1.Text = 0 Then
            If MessageBox.Show("Do you want to continue?", "Message", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ProgressBar6.Value = 0
                address = &H1E
                high = &HB8
                low = &HB

                write_p()

                ProgressBar6.Value = 20

                Thread.Sleep(1000)

                address = &H6E
                high = &HF
                low = &HF
                write_p()
                ProgressBar6.Value = 30
                Thread.Sleep(1000)

                address = &H32
                ' Inside this branch ComboBox1 is 0, so both bytes sent here are 0.
                high = CInt(ComboBox1.Text) Mod 256
                low = CInt(ComboBox1.Text) \ 256
                write_p()

                ' Reads &HB2, &HC2 and &HB0 into TextBox4, TextBox5 and TextBox6 before the writes
                ' below; those boxes are sent back later in this sequence and are also what EPA_cc
                ' writes if a later reset is declined.
                address = &HB2

                sv = True
                read_return()
                sv = False

                ProgressBar6.Value = 40

                TextBox4.Text = TextBox2.Text
                address = &HC2
                sv = True
                read_return()
                sv = False
                ProgressBar6.Value = 50
                TextBox5.Text = TextBox2.Text
                address = &HB0
                sv = True
                read_return()
                sv = False
                ProgressBar6.Value = 60
                TextBox6.Text = TextBox2.Text

                address = &H46
                high = 1
                low = 0
                write_p()
                ProgressBar6.Value = 70
                Thread.Sleep(1000)
                address = &HB2
                high = CInt(TextBox4.Text) Mod 256
                low = CInt(TextBox4.Text) \ 256
                write_p()
                address = &HC2
                high = CInt(TextBox5.Text) Mod 256
                low = CInt(TextBox5.Text) \ 256
                write_p()
                address = &H54
                ' Multiplying by 1 turns TextBox23's text into a number before the split; "300"
                ' gives high 44 and low 1.
                high = (TextBox23.Text * 1) Mod 256
                low = (TextBox23.Text * 1) \ 256
                write_p()

                address = &H56
                high = &HFF
                low = &HF
                write_p()

                address = &HB0
                high = CInt(TextBox6.Text) Mod 256
                low = CInt(TextBox6.Text) \ 256
                write_p()
                ProgressBar6.Value = 80
                address = &H70
                high = &HFF
                low = &HFF
                write_p()

                address = &H46
                high = 1
                low = 0
                write_p()
                Thread.Sleep(1000)
                ProgressBar6.Value = 90
                address = &H22
                high = &HFF
                low = &HF
                write_p()

                address = &H1E
                high = &HB8
                low = &HB
                write_p()
                Thread.Sleep(1000)
                ' Locks every EPA control, so the sequence can't be started again until the form
                ' state is rebuilt elsewhere.
                EPA.Enabled = False : Button6.Enabled = False : Button7.Enabled = False : Button9.Enabled = False
                Button12.Enabled = False : Button8.Enabled = False : Button13.Enabled = False
                Label6.Visible = False : Label5.Visible = False : Label17.Visible = False
                Setting.Enabled = True
                GroupBox1.Enabled = True
                GroupBox2.Enabled = True
                GroupBox3.Enabled = True
                GroupBox4.Enabled = True
                GroupBox5.Enabled = True
                GroupBox6.Enabled = True
                GroupBox7.Enabled = True
                GroupBox8.Enabled = True
                GroupBox9.Enabled = True
                GroupBox11.Enabled = True
                GroupBox10.Enabled = True
                ' GroupBox12 is enabled only when TextBox39 exceeds 35 and GroupBox13 only when
                ' RadioButton22 is checked; Button8, EPA_cc, Button15 and the Servo_ID handler use
                ' the same rule.
                If CInt(TextBox39.Text) > 35 Then
                    GroupBox12.Enabled = True
                End If
                GroupBox10.Enabled = True
                If RadioButton22.Checked = True Then
                    GroupBox13.Enabled = True
                End If

                Servo_ID.Enabled = True
                ProgressBar6.Value = 100

                sv2 = False
                sv = False
                MessageBox.Show("EPA Reset", "Message")
                Setting.Checked = False
            Else
                ' Declining runs EPA_cc, which sends TextBox4 to TextBox6 as they stand: values
                ' from an earlier capture, Button11's read for TextBox4, or whatever was typed
                ' there.
                EPA_cc()
            End If
        Else
            MessageBox.Show("When ID is '0', EPA will Reset.", "Message")
        End If

    End Sub
    ''' <summary>
    ''' Handles ValueChanged, so it runs on changes made in code as well as by the user. Values 1 to
    ''' 5 select RadioButton29 to 33, 6 to 9 select RadioButton24 to 27, and anything up to 1 or
    ''' from 10 up is clamped to the end buttons.
    ''' </summary>
    Private Sub TrackBar3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.ValueChanged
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
    End Sub
    ''' <summary>
    ''' Applies the same value-to-button mapping as the TrackBar3 handler, for callers that need it
    ''' without an event.
    ''' </summary>
    Public Sub ddbb()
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
    End Sub
    ''' <summary>
    ''' Writes a preset chosen by dbb: one base value to &amp;H4E and two offsets from it to
    ''' &amp;H66 and &amp;H68, followed by the same closing writes used after other settings here.
    ''' </summary>
    Public Sub ddb()
        ProgressBar6.Value = 0
        address = &H72
        high = &H54
        low = &H4E
        write_p()

        ' Preset 1 maps to 1; any other preset maps to (dbb-1)*4, so dbb 3 gives 8, TextBox96 12
        ' and TextBox92 18. HScrollBar7 must accept the result, or the assignment throws.
        If dbb = 1 Then
            HScrollBar7.Value = dbb
            TextBox20.Text = dbb
            ' With a string and a number, + converts the text and adds numerically, so "8" + 4
            ' gives 12, not "84".
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10
        Else
            HScrollBar7.Value = (dbb - 1) * 4
            TextBox20.Text = (dbb - 1) * 4
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10
        End If


        address = &H4E
        high = (HScrollBar7.Value) Mod 256
        low = (HScrollBar7.Value) \ 256
        write_p()

        address = &H66
        high = CInt(TextBox96.Text) Mod 256
        low = (TextBox96.Text) \ 256
        write_p()


        address = &H68
        high = CInt(TextBox92.Text) Mod 256
        low = (TextBox92.Text) \ 256
        write_p()

        ProgressBar6.Value = 50

        address = &H70
        high = &HFF
        low = &HFF
        write_p()

        Thread.Sleep(500)


        ' The last pair is sent only after a one-second pause.
        address = &H46
        high = 1
        low = 0
        ProgressBar6.Value = 100
        Thread.Sleep(1000)
        If ProgressBar6.Value = 100 Then
            write_p()
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires when a button is cleared as well as when it is set, so switching
    ''' between RadioButton1 to 5 also runs the handler of the button being cleared. Each handler
    ''' sends its own value to &amp;H60 and then the &amp;HFF/&amp;HFF pair to &amp;H70.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        address = &H60
        high = 1
        low = 0
        write_p()

        address = &H70
        high = &HFF
        low = &HFF
        write_p()

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        address = &H60
        high = 3
        low = 0
        write_p()

        address = &H70
        high = &HFF
        low = &HFF
        write_p()

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        address = &H60
        high = 6
        low = 0
        write_p()

        address = &H70
        high = &HFF
        low = &HFF
        write_p()
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        address = &H60
        high = 8
        low = 0
        write_p()

        address = &H70
        high = &HFF
        low = &HFF
        write_p()
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        address = &H60
        high = &H64
        low = 0
        write_p()

        address = &H70
        high = &HFF
        low = &HFF
        write_p()
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click

    End Sub


    ''' <summary>
    ''' Completes the EPA setting after Button7 has enabled it. The ten increments of 10 take
    ''' ProgressBar6 from 0 to 100.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        ProgressBar6.Value = 0
        EPA.Enabled = False : Button6.Enabled = False : Button7.Enabled = False : Button9.Enabled = False
        Button12.Enabled = False : Button8.Enabled = False : Button13.Enabled = False

        ProgressBar6.Value += 10
        address = &H54
        high = (TextBox23.Text * 1) Mod 256
        low = (TextBox23.Text * 1) \ 256
        write_p()

        address = &H56
        high = &HFF
        low = &HF
        write_p()
        ProgressBar6.Value += 10
        address = &H70
        high = &HFF
        low = &HFF
        write_p()
        ProgressBar6.Value += 10

        address = &H46
        high = 1
        low = 0
        write_p()
        Thread.Sleep(1000)
        ProgressBar6.Value += 10
        Thread.Sleep(1000)
        ProgressBar6.Value += 10

        ' &H54 is given 5 for the middle of the sequence, and TextBox23's value is sent again once
        ' the pauses are over.
        address = &H54
        high = 5
        low = 0
        write_p()

        ProgressBar6.Value += 10

        address = &H22
        high = &HFF
        low = &HF
        write_p()

        ProgressBar6.Value += 10

        address = &H1E
        high = &HB8
        low = &HB
        write_p()

        ProgressBar6.Value += 10

        ' The pause scales with the respons box: "5" gives 5*200 = 1000 ms, followed by a fixed
        ' second. The later waits use respons as plain milliseconds.
        Thread.Sleep(respons.Text * 200)
        Thread.Sleep(1000)

        address = &H54
        high = (CInt(TextBox23.Text) * 1) Mod 256
        low = (CInt(TextBox23.Text) * 1) \ 256
        write_p()
        Thread.Sleep(respons.Text * 1)
        address = &H56
        high = &HFF
        low = &HF
        write_p()

        Thread.Sleep(respons.Text * 1)
        Setting.Checked = False
        Setting.Enabled = True
        ProgressBar6.Value += 10

        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
        GroupBox3.Enabled = True
        GroupBox4.Enabled = True
        GroupBox5.Enabled = True
        GroupBox6.Enabled = True
        GroupBox7.Enabled = True
        GroupBox8.Enabled = True
        GroupBox9.Enabled = True
        GroupBox11.Enabled = True
        GroupBox10.Enabled = True
        If CInt(TextBox39.Text) > 35 Then
            GroupBox12.Enabled = True
        End If
        GroupBox10.Enabled = True
        If RadioButton22.Checked = True Then
            GroupBox13.Enabled = True
        End If

        Servo_ID.Enabled = True
        Label6.Visible = False : Label5.Visible = False : Label17.Visible = False
        sv = False
        sv2 = False
        ProgressBar6.Value += 10
        MessageBox.Show("EPA setting completed", "Message")
    End Sub

    ''' <summary>
    ''' Cancels an EPA change: it locks the EPA controls, writes TextBox4 to TextBox6 back to
    ''' &amp;HB2, &amp;HC2 and &amp;HB0, runs the closing writes, restores the form and shows
    ''' "CANCEL". Both Button13 and a declined Button12 reset come here.
    ''' </summary>
    Public Sub EPA_cc()

        EPA.Enabled = False : Button6.Enabled = False : Button7.Enabled = False : Button9.Enabled = False
        Button12.Enabled = False : Button8.Enabled = False : Button13.Enabled = False

        address = &HB2
        high = CInt(TextBox4.Text) Mod 256
        low = CInt(TextBox4.Text) \ 256
        write_p()
        address = &HC2
        high = CInt(TextBox5.Text) Mod 256
        low = CInt(TextBox5.Text) \ 256
        write_p()
        address = &HB0
        high = CInt(TextBox6.Text) Mod 256
        low = CInt(TextBox6.Text) \ 256
        write_p()

        address = &H56
        high = &HFF
        low = &HF
        write_p()
        address = &H70
        high = &HFF
        low = &HFF
        write_p()
        ' The &H70 pair is sent twice in a row at this point.
        write_p()

        address = &H46
        high = 1
        low = 0
        write_p()
        Thread.Sleep(1000)

        address = &H22
        high = &HFF
        low = &HF
        write_p()
        address = &H1E
        high = &HB8
        low = &HB
        write_p()
        ' Same respons-scaled pause as in Button8, before &H54 gets TextBox23's value again.
        Thread.Sleep(respons.Text * 200)
        address = &H54
        high = (TextBox23.Text * 1) Mod 256
        low = (TextBox23.Text * 1) \ 256
        write_p()
        address = &H70
        high = &HFF
        low = &HFF
        write_p()

        Setting.Checked = False
        Setting.Enabled = True
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
        GroupBox3.Enabled = True
        GroupBox4.Enabled = True
        GroupBox5.Enabled = True
        GroupBox6.Enabled = True
        GroupBox7.Enabled = True
        GroupBox8.Enabled = True
        GroupBox9.Enabled = True
        GroupBox11.Enabled = True
        GroupBox10.Enabled = True
        If CInt(TextBox39.Text) > 35 Then
            GroupBox12.Enabled = True
        End If
        GroupBox10.Enabled = True
        If RadioButton22.Checked = True Then
            GroupBox13.Enabled = True
        End If

        Servo_ID.Enabled = True
        Label6.Visible = False : Label5.Visible = False : Label17.Visible = False
        sv2 = False
        sv = False

        MessageBox.Show("CANCEL", "Message")
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        EPA_cc()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Sends the ID chosen in ComboBox1 to &amp;H32 and then unlocks or locks the form depending on
    ''' whether Servo_ID still matches it.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' The text is compared as a number; values from 255 upward are rejected, and nothing here
        ' checks a lower bound.
        If ComboBox1.Text > 254 Then
            MessageBox.Show("ID set value is out of range", "Message")
        Else
            address = &H32
            high = CInt(ComboBox1.Text) Mod 256
            low = CInt(ComboBox1.Text) \ 256
            write_p()
            ' ComboBox3 mirrors the ID that was just sent.
            ComboBox3.Text = ComboBox1.Text
            address = &H70
            high = &HFF
            low = &HFF
            write_p()


            address = &H46
            high = 1
            low = 0
            write_p()
            Thread.Sleep(1000)

            address = &H22
            high = 0
            low = &H10
            write_p()

            ' Controls open when Servo_ID is 0 or equals the new ID. GroupBox9 is enabled in this
            ' branch but not disabled in the other one.
            If Servo_ID.Text = 0 Or Servo_ID.Text = ComboBox1.Text Then
                ComboBox1.Enabled = True
                Button15.Enabled = True

                GroupBox1.Enabled = True
                GroupBox2.Enabled = True
                GroupBox3.Enabled = True
                GroupBox4.Enabled = True
                GroupBox5.Enabled = True
                GroupBox6.Enabled = True
                GroupBox7.Enabled = True
                GroupBox8.Enabled = True
                GroupBox9.Enabled = True
                GroupBox11.Enabled = True

                GroupBox10.Enabled = True
                If CInt(TextBox39.Text) > 35 Then
                    GroupBox12.Enabled = True
                End If
                GroupBox10.Enabled = True
                If RadioButton22.Checked = True Then
                    GroupBox13.Enabled = True
                End If
            Else
                ComboBox1.Enabled = False
                Button15.Enabled = False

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
                GroupBox12.Enabled = False
                GroupBox10.Enabled = False
                GroupBox13.Enabled = False
            End If
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens or locks the settings groups when the chosen ID changes, using the same test as
    ''' Button15, and reports the result in the connected label; GroupBox9 is not touched here.
    ''' </summary>
    Private Sub Servo_ID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Servo_ID.SelectedIndexChanged
        If Servo_ID.Text = 0 Or Servo_ID.Text = ComboBox1.Text Then
            ComboBox1.Enabled = True
            Button15.Enabled = True

            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            GroupBox3.Enabled = True
            GroupBox4.Enabled = True
            GroupBox5.Enabled = True
            GroupBox6.Enabled = True
            GroupBox7.Enabled = True
            GroupBox8.Enabled = True

            GroupBox11.Enabled = True
            ' An empty TextBox39 becomes "0" first, because CInt("") throws at the comparison
            ' below.
            If TextBox39.Text = "" Then
                TextBox39.Text = 0
            End If
            If CInt(TextBox39.Text) > 35 Then
                GroupBox12.Enabled = True
            End If

            GroupBox10.Enabled = True
            If RadioButton22.Checked = True Then
                GroupBox13.Enabled = True
            End If
            connected.Text = "Servo Connection is Complete."
        Else
            ComboBox1.Enabled = False
            Button15.Enabled = False

            GroupBox1.Enabled = False
            GroupBox2.Enabled = False
            GroupBox3.Enabled = False
            GroupBox4.Enabled = False
            GroupBox5.Enabled = False
            GroupBox6.Enabled = False
            GroupBox7.Enabled = False
            GroupBox8.Enabled = False

            GroupBox11.Enabled = False
            If TextBox39.Text = "" Then
                TextBox39.Text = 0
            End If
            GroupBox12.Enabled = False

            GroupBox10.Enabled = False

            GroupBox13.Enabled = False
            connected.Text = "Please, Check the servo ID"
        End If
    End Sub

    ''' <summary>
    ''' Polls &amp;HB2 until a read succeeds, then writes a fixed setup, sets Servo_ID to 0 and
    ''' calls Conn.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        address = &HB2
        Do
            read_return()
            TextBox4.Text = TextBox2.Text
            If ok = "OK" Then
                Timer13.Stop()
                Servo_ID.Text = 0
                ' TextBox28 shows 3855, the same value sent to &H6E just below as high &HF and low
                ' &HF (15 + 15*256).
                TextBox28.Text = &HF0F
                address = &H6E
                high = &HF
                low = &HF
                write_p()
                address = &H98
                high = &HC8
                low = 0
                write_p()
                address = &H9A
                high = &H3
                low = 0
                write_p()
                address = &H70
                high = &HFF
                low = &HFF
                write_p()

                address = &H46
                high = 1
                low = 0
                write_p()
                Thread.Sleep(1000)
                address = &H22
                high = 0
                low = &H10
                write_p()
                ProgressBar6.Value = 0
                ' refl and sv are raised before Conn; sv is lowered afterwards, while refl stays
                ' True.
                refl = True
                sv = True
                Conn()
                sv = False

                lp = 0
                Exit Do
            ElseIf lp > 5 Then
                MessageBox.Show("Please check the servo connections!!", "Message")
                lp = 0
                Exit Do
            End If
            lp += 1
        Loop
    End Sub
End Class
