Partial Public Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the servo to Manual.Value (cmd 102, quarter µs, high byte first) when it differs from
    ''' a3, the value last sent; Timer6 clears a3 so that a reconnected servo gets it again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Manual.Value <> a3 Then
            a3 = Manual.Value
            cmd = 102
            address = Manual.Value \ 256
            data = Manual.Value Mod 256
            read_write_eep()
            lbl_manual_pos.Text = Manual2.Value
            Label8.Text = Manual.Value
        End If
    End Sub

    Private Sub btn_pos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_pos_900.Click, btn_pos_1200.Click, btn_pos_1500.Click, btn_pos_1800.Click, btn_pos_2100.Click
        Manual2.Value = sender.Text
        mn2()
    End Sub

    Private Sub btn_auto_START_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_auto_START.CheckedChanged
        If btn_auto_START.Checked = True Then
            If rb_auto_sweep.Checked = True Then Timer2.Start()
            If rb_auto_step.Checked = True Then Timer3.Start()
        Else
            Timer2.Stop()
            Timer3.Stop()
            Manual2.Value = 1500
            mn2()
        End If
    End Sub

    ''' <summary>
    ''' Sweep: 40 ticks take Manual from Minimum to Maximum and back. The Fast/Slow slider (1 to
    ''' 2000) sets the tick, so a whole sweep takes about twice its value in ms, as a Step pair does.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Interval = HScrollBar_auto.Value \ 20 + 1
        counter = (counter + 1) Mod 40
        Manual.Value = Manual.Minimum + (Manual.Maximum - Manual.Minimum) * Math.Abs(counter - 20) \ 20
        Manual_Scroll(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Step: Manual jumps between Minimum and Maximum every HScrollBar_auto.Value ms.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Interval = HScrollBar_auto.Value
        If Manual.Value = Manual.Maximum Then Manual.Value = Manual.Minimum Else Manual.Value = Manual.Maximum
        Manual_Scroll(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' While checked, Timer1 is stopped and the servo holds the fail-safe position shown in
    ''' lbl_failsafe_test_value; unchecked, clearing a3 makes Timer1 send Manual.Value again.
    ''' </summary>
    Private Sub chk_failsafe_test_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_failsafe_test.CheckedChanged
        If chk_failsafe_test.Checked = True Then
            Timer1.Stop()
            cmd = 102
            address = CInt(lbl_failsafe_test_value.Text * 4) \ 256
            data = CInt(lbl_failsafe_test_value.Text * 4) Mod 256
            read_write_eep()
        Else
            a3 = 0
            Timer1.Start()
        End If
    End Sub

    ''' <summary>
    ''' Writes kv through kv_button with the value read_servo maps to the button that becomes
    ''' checked (rb_speed_10 → 1, 20 → 7, … 90 → 56, 100 → 64). Buttons read_servo checks while
    ''' g_reading write nothing.
    ''' </summary>
    Private Sub rb_speed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_speed_10.CheckedChanged, rb_speed_20.CheckedChanged, rb_speed_30.CheckedChanged, rb_speed_40.CheckedChanged, rb_speed_50.CheckedChanged, rb_speed_60.CheckedChanged, rb_speed_70.CheckedChanged, rb_speed_80.CheckedChanged, rb_speed_90.CheckedChanged, rb_speed_100.CheckedChanged
        If sender.Checked = True And g_reading = False Then
            If sender Is rb_speed_10 Then
                kv.Text = 1
            ElseIf sender Is rb_speed_20 Then
                kv.Text = 7
            ElseIf sender Is rb_speed_30 Then
                kv.Text = 14
            ElseIf sender Is rb_speed_40 Then
                kv.Text = 21
            ElseIf sender Is rb_speed_50 Then
                kv.Text = 28
            ElseIf sender Is rb_speed_60 Then
                kv.Text = 35
            ElseIf sender Is rb_speed_70 Then
                kv.Text = 42
            ElseIf sender Is rb_speed_80 Then
                kv.Text = 49
            ElseIf sender Is rb_speed_90 Then
                kv.Text = 56
            ElseIf sender Is rb_speed_100 Then
                kv.Text = 64
            End If
            kv_button_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Writes stell_limit through stell_limit_Button: 100 (off) or the percentage of the button
    ''' that becomes checked. Buttons read_servo checks while g_reading write nothing.
    ''' </summary>
    Private Sub rb_OLP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_OLP_off.CheckedChanged, rb_OLP_10.CheckedChanged, rb_OLP_20.CheckedChanged, rb_OLP_30.CheckedChanged, rb_OLP_40.CheckedChanged, rb_OLP_50.CheckedChanged
        If sender.Checked = True And g_reading = False Then
            If sender Is rb_OLP_off Then
                stell_limit.Text = 100
            ElseIf sender Is rb_OLP_10 Then
                stell_limit.Text = 10
            ElseIf sender Is rb_OLP_20 Then
                stell_limit.Text = 20
            ElseIf sender Is rb_OLP_30 Then
                stell_limit.Text = 30
            ElseIf sender Is rb_OLP_40 Then
                stell_limit.Text = 40
            ElseIf sender Is rb_OLP_50 Then
                stell_limit.Text = 50
            End If
            stell_limit_Button_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Enables the EPA controls that OK, CANCEL and EPA_Reset disable again, keeps the offset and
    ''' end points in buf5(207, 208, 219, 220) for CANCEL, and runs Timer5 while checked.
    ''' </summary>
    Private Sub chk_EPA_Setting_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_EPA_Setting.CheckedChanged
        If chk_EPA_Setting.Checked = True Then
            buf5(207) = buf5(7)
            buf5(208) = buf5(8)
            buf5(219) = buf5(19)
            buf5(220) = buf5(20)
            HScrollBar_EPA.Enabled = True
            btn_EPA_OK.Enabled = True
            btn_EPA_Center.Enabled = True
            btn_EPA_FS_Position.Enabled = True
            btn_EPA_left_or_right.Enabled = True
            btn_EPA_Cancel.Enabled = True
            btn_epa_reset.Enabled = True
            lbl_EPA_Left.Visible = True
            lbl_EPA_Right.Visible = True
            lbl_temp_value_on_param_grouop.Visible = True
            Timer5.Start()
        Else
            Timer5.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Shows the position (cmd 101); btn_EPA_left_or_right compares the same reply with epa_adc.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        cmd = 101
        address = 0
        data = 0
        read_write_eep()
        lbl_temp_value_on_param_grouop.Text = return_p(4) * 256 + return_p(5)
    End Sub

    Private Sub btn_EPA_Center_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_EPA_Center.Click
        epa_adc = lbl_temp_value_on_param_grouop.Text * 4
        lbl_EPA_Center.Visible = True
    End Sub

    ''' <summary>
    ''' Moves the servo to the slider and shows the end point that version_check turns into that
    ''' Manual limit: the distance from 6000 over ioffset_M / 256 × 0.4 (above version 30, or 22
    ''' and 24 with CheckBox1 clear) or × 670 / 750 (other versions above 22).
    ''' </summary>
    Private Sub HScrollBar_EPA_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar_EPA.Scroll
        cmd = 102
        address = e.NewValue \ 256
        data = e.NewValue Mod 256
        read_write_eep()
        Dim k As Double = 670 / 750
        If Verdion_value.Text > 30 Or (CheckBox1.Checked = False And (Verdion_value.Text = 22 Or Verdion_value.Text = 24)) Then k = 0.4
        lbl_EPA_Value.Text = CInt(Math.Abs(e.NewValue - 6000) / (ioffset_M / 256 * k))
    End Sub

End Class
