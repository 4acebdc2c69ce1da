' These Form3 event handlers send 16-bit settings through write_p() and read them back through
' read_return(), passing arguments in the shared fields address, high and low. Before each write
' the value is split: high gets the value Mod 256 and low gets the value \ 256. Preset buttons set
' a step (TrackBar3 and dbb) and a level (HScrollBar3), write both, and derive TextBox96 and
' TextBox92 from the step. Per-field buttons each write one text box to one address. The radio
' buttons run fixed read-then-write sequences, and iconoff, raised during presets, keeps the
' RadioButton29–31 handlers from calling ddb().
Imports System.IO.Ports
Imports System.Threading


Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region "Write  "
    ''' <summary>
    ''' Button72 preset: step 2 with level 1843. iconoff stays at 1 for the whole handler, so any
    ''' RadioButton29–31 CheckedChanged raised along the way skips ddb(). It returns to 0 at the
    ''' end.
    ''' </summary>
    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        iconoff = 1
        TrackBar3.Value = 2
        dbb = 2
        ' ddbb() runs with dbb already set to the new step. The step is read again from dbb
        ' afterwards, in the If below write_p().
        ddbb()
        HScrollBar3.Value = 1843
        ' Maps the step to the value written at address 78. Step 1 gives 1 and any other step
        ' gives (step − 1) × 4, so step 2 gives 4 here.
        If (TrackBar3.Value = 1) Then
            HScrollBar7.Value = TrackBar3.Value
            TextBox20.Text = TrackBar3.Value
        Else
            HScrollBar7.Value = (TrackBar3.Value - 1) * 4
            TextBox20.Text = (TrackBar3.Value - 1) * 4
        End If
        address = 78
        ' high takes the lower byte and low takes the upper byte, so 4 is sent as high 4, low 0.
        high = HScrollBar7.Value Mod 256
        low = HScrollBar7.Value \ 256
        write_p()
        ' Recomputes the display from dbb as it stands after ddbb() and write_p(). TextBox20.Text
        ' + 4 adds numerically because the other operand is numeric. Step 2 gives TextBox20 4,
        ' TextBox96 8 and TextBox92 14; step 1 gives 1, 5 and 11.
        If (dbb = 1) Then
            HScrollBar7.Value = dbb
            TextBox20.Text = dbb
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10
        Else
            HScrollBar7.Value = (dbb - 1) * 4
            TextBox20.Text = (dbb - 1) * 4
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10

        End If

        ' Timer8 is stopped before the level is mirrored into HScrollBar2 and written.
        Timer8.Enabled = False
        HScrollBar2.Value = HScrollBar3.Value
        TextBox83.Text = HScrollBar2.Value
        ' Shows the level as a rounded percentage of the 0–4095 range: 1843 / 4095 × 100 = 45.0…,
        ' shown as 45.
        TextBox84.Text = Math.Round((HScrollBar3.Value / 4095) * 100, 0)
        address = 100
        ' 1843 splits into high 51 (1843 − 7 × 256) and low 7 before the write to address 100.
        high = HScrollBar3.Value Mod 256
        low = HScrollBar3.Value \ 256
        write_p()

        'Cwmg

        address = 112
        high = 255
        low = 255

        address = 70
        high = 1
        low = 0
        ' Clearing iconoff lets the RadioButton29–31 handlers call ddb() again.
        iconoff = 0

    End Sub

    ''' <summary>
    ''' Button73 preset: step 1 with full level 4095, otherwise the same sequence as Button72.
    ''' Button74, Button75 and Button77 repeat it unchanged.
    ''' </summary>
    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        iconoff = 1
        TrackBar3.Value = 1
        dbb = 1
        ddbb()
        HScrollBar3.Value = 4095
        If (TrackBar3.Value = 1) Then
            HScrollBar7.Value = TrackBar3.Value
            TextBox20.Text = TrackBar3.Value
        Else
            HScrollBar7.Value = (TrackBar3.Value - 1) * 4
            TextBox20.Text = (TrackBar3.Value - 1) * 4
        End If
        ' Step 1 maps to 1, which is written as high 1, low 0.
        address = 78
        high = HScrollBar7.Value Mod 256
        low = HScrollBar7.Value \ 256
        write_p()
        If (dbb = 1) Then
            HScrollBar7.Value = dbb
            TextBox20.Text = dbb
            TextBox96.Text = TextBox20.Text + 4
            ' With dbb 1, TextBox20 is 1, so TextBox96 becomes 5 and TextBox92 becomes 11.
            TextBox92.Text = TextBox20.Text + 10
        Else
            HScrollBar7.Value = (dbb - 1) * 4
            TextBox20.Text = (dbb - 1) * 4
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10

        End If

        Timer8.Enabled = False
        HScrollBar2.Value = HScrollBar3.Value
        TextBox83.Text = HScrollBar2.Value
        TextBox84.Text = Math.Round((HScrollBar3.Value / 4095) * 100, 0)
        address = 100
        ' 4095 splits into high 255, low 15, and TextBox84 shows 100.
        high = HScrollBar3.Value Mod 256
        low = HScrollBar3.Value \ 256
        write_p()

        'Cwmg

        address = 112
        high = 255
        low = 255

        address = 70
        high = 1
        low = 0
        iconoff = 0

    End Sub

    ''' <summary>
    ''' Same step-1, level-4095 preset as Button73.
    ''' </summary>
    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        iconoff = 1
        TrackBar3.Value = 1
        dbb = 1
        ddbb()
        HScrollBar3.Value = 4095
        If (TrackBar3.Value = 1) Then
            HScrollBar7.Value = TrackBar3.Value
            TextBox20.Text = TrackBar3.Value
        Else
            HScrollBar7.Value = (TrackBar3.Value - 1) * 4
            TextBox20.Text = (TrackBar3.Value - 1) * 4
        End If
        address = 78
        high = HScrollBar7.Value Mod 256
        low = HScrollBar7.Value \ 256
        write_p()
        If (dbb = 1) Then
            HScrollBar7.Value = dbb
            TextBox20.Text = dbb
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10
        Else
            HScrollBar7.Value = (dbb - 1) * 4
            TextBox20.Text = (dbb - 1) * 4
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10

        End If

        Timer8.Enabled = False
        HScrollBar2.Value = HScrollBar3.Value
        TextBox83.Text = HScrollBar2.Value
        TextBox84.Text = Math.Round((HScrollBar3.Value / 4095) * 100, 0)
        address = 100
        high = HScrollBar3.Value Mod 256
        low = HScrollBar3.Value \ 256
        write_p()

        'Cwmg

        address = 112
        high = 255
        low = 255

        address = 70
        high = 1
        low = 0
        iconoff = 0

    End Sub

    ''' <summary>
    ''' Same step-1, level-4095 preset as Button73.
    ''' </summary>
    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        iconoff = 1
        TrackBar3.Value = 1
        dbb = 1
        ddbb()
        HScrollBar3.Value = 4095
        If (TrackBar3.Value = 1) Then
            HScrollBar7.Value = TrackBar3.Value
            TextBox20.Text = TrackBar3.Value
        Else
            HScrollBar7.Value = (TrackBar3.Value - 1) * 4
            TextBox20.Text = (TrackBar3.Value - 1) * 4
        End If
        address = 78
        high = HScrollBar7.Value Mod 256
        low = HScrollBar7.Value \ 256
        write_p()
        If (dbb = 1) Then
            HScrollBar7.Value = dbb
            TextBox20.Text = dbb
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10
        Else
            HScrollBar7.Value = (dbb - 1) * 4
            TextBox20.Text = (dbb - 1) * 4
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10

        End If

        Timer8.Enabled = False
        HScrollBar2.Value = HScrollBar3.Value
        TextBox83.Text = HScrollBar2.Value
        TextBox84.Text = Math.Round((HScrollBar3.Value / 4095) * 100, 0)
        address = 100
        high = HScrollBar3.Value Mod 256
        low = HScrollBar3.Value \ 256
        write_p()

        'Cwmg

        address = 112
        high = 255
        low = 255

        address = 70
        high = 1
        low = 0
        iconoff = 0
    End Sub

    ''' <summary>
    ''' Same step-1, level-4095 preset as Button73.
    ''' </summary>
    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        iconoff = 1
        TrackBar3.Value = 1
        dbb = 1
        ddbb()
        HScrollBar3.Value = 4095
        If (TrackBar3.Value = 1) Then
            HScrollBar7.Value = TrackBar3.Value
            TextBox20.Text = TrackBar3.Value
        Else
            HScrollBar7.Value = (TrackBar3.Value - 1) * 4
            TextBox20.Text = (TrackBar3.Value - 1) * 4
        End If
        address = 78
        high = HScrollBar7.Value Mod 256
        low = HScrollBar7.Value \ 256
        write_p()
        If (dbb = 1) Then
            HScrollBar7.Value = dbb
            TextBox20.Text = dbb
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10
        Else
            HScrollBar7.Value = (dbb - 1) * 4
            TextBox20.Text = (dbb - 1) * 4
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10

        End If

        Timer8.Enabled = False
        HScrollBar2.Value = HScrollBar3.Value
        TextBox83.Text = HScrollBar2.Value
        TextBox84.Text = Math.Round((HScrollBar3.Value / 4095) * 100, 0)
        address = 100
        high = HScrollBar3.Value Mod 256
        low = HScrollBar3.Value \ 256
        write_p()

        'Cwmg

        address = 112
        high = 255
        low = 255

        address = 70
        high = 1
        low = 0
        iconoff = 0
    End Sub

    ''' <summary>
    ''' Repeats Button72 exactly: step 2, level 1843, address 78 written as 4 and address 100 as
    ''' 51/7.
    ''' </summary>
    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        iconoff = 1
        TrackBar3.Value = 2
        dbb = 2
        ddbb()
        HScrollBar3.Value = 1843
        If (TrackBar3.Value = 1) Then
            HScrollBar7.Value = TrackBar3.Value
            TextBox20.Text = TrackBar3.Value
        Else
            HScrollBar7.Value = (TrackBar3.Value - 1) * 4
            TextBox20.Text = (TrackBar3.Value - 1) * 4
        End If
        address = 78
        high = HScrollBar7.Value Mod 256
        low = HScrollBar7.Value \ 256
        write_p()
        If (dbb = 1) Then
            HScrollBar7.Value = dbb
            TextBox20.Text = dbb
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10
        Else
            HScrollBar7.Value = (dbb - 1) * 4
            TextBox20.Text = (dbb - 1) * 4
            TextBox96.Text = TextBox20.Text + 4
            TextBox92.Text = TextBox20.Text + 10

        End If

        Timer8.Enabled = False
        HScrollBar2.Value = HScrollBar3.Value
        TextBox83.Text = HScrollBar2.Value
        TextBox84.Text = Math.Round((HScrollBar3.Value / 4095) * 100, 0)
        address = 100
        high = HScrollBar3.Value Mod 256
        low = HScrollBar3.Value \ 256
        write_p()

        'Cwmg

        address = 112
        high = 255
        low = 255

        address = 70
        high = 1
        low = 0
        iconoff = 0
    End Sub

    ''' <summary>
    ''' Writes TextBox96 to address 102; after a preset that box holds TextBox20 + 4. For example, 8
    ''' is sent as high 8, low 0. CInt throws on empty or non-numeric text, so nothing is written in
    ''' that case.
    ''' </summary>
    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        address = 102
        high = CInt(TextBox96.Text) Mod 256
        low = TextBox96.Text \ 256
        write_p()

    End Sub

    ''' <summary>
    ''' Writes TextBox92 to address 104; after a preset it holds TextBox20 + 10.
    ''' </summary>
    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        address = 104
        high = CInt(TextBox92.Text) Mod 256
        low = TextBox92.Text \ 256
        write_p()


    End Sub

    ''' <summary>
    ''' Writes TextBox91 to address 106, the address vabration() reads back into the same box.
    ''' </summary>
    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        address = 106
        high = CInt(TextBox91.Text) Mod 256
        low = TextBox91.Text \ 256
        write_p()
    End Sub

    ''' <summary>
    ''' Writes TextBox90 to address 108.
    ''' </summary>
    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        address = 108
        high = CInt(TextBox90.Text) Mod 256
        low = TextBox90.Text \ 256
        write_p()

    End Sub

    ''' <summary>
    ''' Writes TextBox89 to address 60; for example, 300 is sent as high 44, low 1.
    ''' </summary>
    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        address = 60
        high = CInt(TextBox89.Text) Mod 256
        low = TextBox89.Text \ 256
        write_p()
    End Sub

    ''' <summary>
    ''' Writes TextBox88 to address 62.
    ''' </summary>
    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        address = 62
        high = CInt(TextBox88.Text) Mod 256
        low = TextBox88.Text \ 256
        write_p()
    End Sub

    ''' <summary>
    ''' Writes TextBox87 to address 64.
    ''' </summary>
    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        address = 64
        high = CInt(TextBox87.Text) Mod 256
        low = TextBox87.Text \ 256
        write_p()

    End Sub

    ''' <summary>
    ''' CheckBox161 acts as select-all for the seven read boxes 154–160 only; CheckBox162–168 are
    ''' not tied to it.
    ''' </summary>
    Private Sub CheckBox161_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox161.CheckedChanged
        If CheckBox161.Checked = True Then
            CheckBox160.Checked = True
            CheckBox159.Checked = True
            CheckBox158.Checked = True
            CheckBox157.Checked = True
            CheckBox156.Checked = True
            CheckBox155.Checked = True
            CheckBox154.Checked = True
        Else
            CheckBox160.Checked = False
            CheckBox159.Checked = False
            CheckBox158.Checked = False
            CheckBox157.Checked = False
            CheckBox156.Checked = False
            CheckBox155.Checked = False
            CheckBox154.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the fixed pair 84/78 to address 114 before reading. The radio-button sequences send
    ''' the same pair ahead of their reads. vabration() then refreshes every ticked field.
    ''' </summary>
    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        address = 114
        high = 84
        low = 78
        write_p()
        vabration()


    End Sub

    ''' <summary>
    ''' For each ticked check box, issues one read_return() for its address and copies the result
    ''' into the matching text box only when ok equals "OK". The box's label shows ok either way, so
    ''' after a failed read the old value stays beside whatever status ok holds. Reads run in the
    ''' fixed order 102, 104, 106, 108, 60, 62, 64, 66, 68, 206, 208, 210, 212, 214. The copy
    ''' depends on read_return() leaving its status in ok and the value in TextBox2.
    ''' </summary>
    Sub vabration()
        If CheckBox160.Checked = True Then
            address = 102
            read_return()
            If ok = "OK" Then
                TextBox96.Text = TextBox2.Text
            Else

            End If
            Label118.Text = ok
        End If
        If CheckBox159.Checked = True Then
            address = 104
            read_return()
            If ok = "OK" Then
                TextBox92.Text = TextBox2.Text
            Else

            End If
            Label117.Text = ok
        End If
        If CheckBox158.Checked = True Then
            address = 106
            read_return()
            If ok = "OK" Then
                TextBox91.Text = TextBox2.Text
            Else

            End If
            Label116.Text = ok
        End If
        If CheckBox157.Checked = True Then
            address = 108
            read_return()
            If ok = "OK" Then
                TextBox90.Text = TextBox2.Text
            Else

            End If
            Label115.Text = ok
        End If
        If CheckBox156.Checked = True Then
            address = 60
            read_return()
            If ok = "OK" Then
                TextBox89.Text = TextBox2.Text
            Else

            End If
            Label114.Text = ok
        End If
        If CheckBox155.Checked = True Then
            address = 62
            read_return()
            If ok = "OK" Then
                TextBox88.Text = TextBox2.Text
            Else

            End If
            Label113.Text = ok
        End If
        If CheckBox154.Checked = True Then
            address = 64
            read_return()
            If ok = "OK" Then
                TextBox87.Text = TextBox2.Text
            Else

            End If
            Label112.Text = ok
        End If
        If CheckBox162.Checked = True Then
            address = 66
            read_return()
            If ok = "OK" Then
                TextBox101.Text = TextBox2.Text
            Else

            End If
            Label120.Text = ok
        End If
        If CheckBox163.Checked = True Then
            address = 68
            read_return()
            If ok = "OK" Then
                TextBox102.Text = TextBox2.Text
            Else

            End If
            Label121.Text = ok
        End If
        If CheckBox164.Checked = True Then
            address = 206
            read_return()
            If ok = "OK" Then
                TextBox103.Text = TextBox2.Text
            Else

            End If
            Label122.Text = ok
        End If
        If CheckBox165.Checked = True Then
            address = 208
            read_return()
            If ok = "OK" Then
                TextBox104.Text = TextBox2.Text
            Else

            End If
            Label123.Text = ok
        End If
        If CheckBox166.Checked = True Then
            address = 210
            read_return()
            If ok = "OK" Then
                TextBox105.Text = TextBox2.Text
            Else

            End If
            Label124.Text = ok
        End If
        ' CheckBox168 pairs with 212/TextBox107 and CheckBox167 with 214/TextBox106, so the box
        ' numbering here runs opposite to the addresses.
        If CheckBox168.Checked = True Then
            address = 212
            read_return()
            If ok = "OK" Then
                TextBox107.Text = TextBox2.Text
            Else

            End If
            Label126.Text = ok
        End If
        If CheckBox167.Checked = True Then
            address = 214
            read_return()
            If ok = "OK" Then
                TextBox106.Text = TextBox2.Text
            Else

            End If
            Label125.Text = ok
        End If

    End Sub

    ''' <summary>
    ''' Button87 through Button91 write TextBox101–105 to addresses 66, 68, 206, 208 and 210, using
    ''' the same byte split.
    ''' </summary>
    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        address = 66
        high = CInt(TextBox101.Text) Mod 256
        low = TextBox101.Text \ 256
        write_p()
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        address = 68
        high = CInt(TextBox102.Text) Mod 256
        low = TextBox102.Text \ 256
        write_p()
    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        address = 206
        high = CInt(TextBox103.Text) Mod 256
        low = TextBox103.Text \ 256
        write_p()

    End Sub

    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        address = 208
        high = CInt(TextBox104.Text) Mod 256
        low = TextBox104.Text \ 256
        write_p()
    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        address = 210
        high = CInt(TextBox105.Text) Mod 256
        low = TextBox105.Text \ 256
        write_p()

    End Sub

    ''' <summary>
    ''' Acts only when the button becomes checked; unchecking does nothing. Reads addresses 138 and
    ''' 140, writes those values to 108 and 68, then sends 255/255 to 112 and 1/0 to 70, stepping
    ''' ProgressBar6 from 0 to 100. The Thread.Sleep calls total 1200 ms on the UI thread, so the
    ''' form does not respond meanwhile.
    ''' </summary>
    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        If RadioButton22.Checked = True Then
            ProgressBar6.Value = 0

            address = 114
            high = 84
            low = 78
            write_p()

            address = 138     'duration

            read_return()
            If ok = "OK" Then
                TextBox45.Text = TextBox2.Text
                ' Assigning the text converts it to a number. A value outside HScrollBar16's
                ' Minimum–Maximum throws.
                HScrollBar16.Value = TextBox45.Text
            Else

            End If
            ProgressBar6.Value = 20
            address = 140   'running time
            read_return()
            If ok = "OK" Then
                TextBox46.Text = TextBox2.Text
                HScrollBar17.Value = TextBox46.Text
            Else

            End If
            ' If either read failed, TextBox45 and TextBox46 keep their previous contents, and
            ' those are what get written.
            Thread.Sleep(50)
            address = 108
            ' The duration is split the same way, so 300 becomes high 44, low 1.
            high = CInt(TextBox45.Text) Mod 256
            low = CInt(TextBox45.Text) \ 256
            write_p()
            ProgressBar6.Value = 30
            Thread.Sleep(50)
            address = 68   ' cw
            high = CInt(TextBox46.Text) Mod 256
            low = CInt(TextBox46.Text) \ 256
            write_p()
            'Cwmg
            ProgressBar6.Value = 40
            Thread.Sleep(100)
            ' Unlike in the preset buttons, this 255/255 pair is actually sent with write_p().
            address = 112
            high = 255
            low = 255
            ProgressBar6.Value = 60
            write_p()
            ' Reads back address 68 into TextBox102 to show what it now returns. The read of 108
            ' that follows updates no text box here.
            address = 68
            read_return()
            If ok = "OK" Then
                TextBox102.Text = TextBox2.Text
            Else
            End If
            address = 108
            read_return()
            ProgressBar6.Value = 80
            ' The final 1/0 write to address 70 comes after both read-backs.
            address = 70
            high = 1
            low = 0
            write_p()
            Thread.Sleep(1000)
            ProgressBar6.Value = 100
        End If
    End Sub

    ''' <summary>
    ''' When checked, forces the level to 4095 and writes it to address 100 (high 255, low 15). It
    ''' then runs the same sequence as RadioButton22, taking its values from addresses 212 and 214
    ''' instead of 138 and 140.
    ''' </summary>
    Private Sub RadioButton23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.CheckedChanged
        If RadioButton23.Checked = True Then
            ProgressBar6.Value = 0
            HScrollBar3.Value = 4095
            HScrollBar2.Value = 4095

            TextBox84.Text = 100
            address = 100
            high = HScrollBar3.Value Mod 256
            low = HScrollBar3.Value \ 256
            write_p()
            Thread.Sleep(50)
            ProgressBar6.Value = 10
            ' GroupBox12 is disabled when TextBox39 is below 35 and re-enabled on uncheck only
            ' when it is above 35, so exactly 35 changes neither state. CInt throws if TextBox39
            ' is not numeric.
            If CInt(TextBox39.Text) < 35 Then
                GroupBox12.Enabled = False
            End If
            If RadioButton22.Checked = False Then
                GroupBox13.Enabled = False
            End If


            address = 114
            high = 84
            low = 78
            write_p()

            ' ProgressBar6 reaches 20 only if this read succeeds; otherwise it jumps from 10
            ' straight to 30.
            address = 212
            read_return()
            If ok = "OK" Then
                TextBox107.Text = TextBox2.Text
                ProgressBar6.Value = 20
            Else

            End If
            address = 214
            read_return()
            If ok = "OK" Then
                TextBox106.Text = TextBox2.Text
            Else

            End If
            Thread.Sleep(50)
            ProgressBar6.Value = 30
            ' TextBox107 (read from 212) goes to 108 and TextBox106 (read from 214) goes to 68,
            ' mirroring RadioButton22's 138→108 and 140→68.
            address = 108
            high = CInt(TextBox107.Text) Mod 256
            low = CInt(TextBox107.Text) \ 256
            write_p()
            Thread.Sleep(50)
            address = 68
            high = CInt(TextBox106.Text) Mod 256
            low = CInt(TextBox106.Text) \ 256
            ProgressBar6.Value = 40
            write_p()
            'Cwmg
            Thread.Sleep(100)
            address = 112
            high = 255
            low = 255
            ProgressBar6.Value = 60
            write_p()
            address = 68
            read_return()
            If ok = "OK" Then
                TextBox102.Text = TextBox2.Text
            Else
            End If
            address = 108
            read_return()
            ProgressBar6.Value = 80
            address = 70
            high = 1
            low = 0
            write_p()
            Thread.Sleep(1000)
            ProgressBar6.Value = 100
        Else
            ' On uncheck, both group boxes are restored only under their own conditions, not
            ' simply re-enabled.
            If CInt(TextBox39.Text) > 35 Then
                GroupBox12.Enabled = True
            End If
            If RadioButton22.Checked = True Then
                GroupBox13.Enabled = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Writes TextBox106 back to 214, one of the two source addresses RadioButton23 copies from.
    ''' </summary>
    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        address = 214
        high = CInt(TextBox106.Text) Mod 256
        low = TextBox106.Text \ 256
        write_p()
    End Sub

    ''' <summary>
    ''' Writes TextBox107 back to 212, the other source address RadioButton23 copies from.
    ''' </summary>
    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        address = 212
        high = CInt(TextBox107.Text) Mod 256
        low = TextBox107.Text \ 256
        write_p()
    End Sub

    ''' <summary>
    ''' Sets the step dbb to 1. ddb() runs only while iconoff is 0, so a change raised while a
    ''' preset holds iconoff at 1 updates dbb without calling ddb().
    ''' </summary>
    Private Sub RadioButton29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton29.CheckedChanged
        If RadioButton29.Checked = True Then
            dbb = 1
            If iconoff = 0 Then
                ddb()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets dbb to 2 under the same iconoff guard.
    ''' </summary>
    Private Sub RadioButton30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton30.CheckedChanged
        If RadioButton30.Checked = True Then
            dbb = 2
            If iconoff = 0 Then
                ddb()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets dbb to 3 under the same iconoff guard; the preset buttons themselves only use steps 1
    ''' and 2.
    ''' </summary>
    Private Sub RadioButton31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton31.CheckedChanged
        If RadioButton31.Checked = True Then
            dbb = 3
            If iconoff = 0 Then
                ddb()
            End If
        End If

    End Sub
#End Region

End Class
