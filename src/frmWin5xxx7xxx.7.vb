' Partial form code that, when start_open is True, picks one of four rules from the version text
' and CheckBox1 to set the Manual control's Maximum and Minimum. Each rule writes its branch
' number to TextBox10 and enables either the OLP group, the FailSafe group or neither. A deadband
' scroll bar keeps its label current. Its set button pauses Timer1 while the value is written
' through read_write_eep twice.
Partial Public Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    Public Sub version_check()


        If start_open = True Then

            If CDbl(Verdion_value.Text) > 30 Then
                ' ioffset is the big-endian word in buf5(7) and buf5(8), divided by 4; bytes 4 and
                ' 0 give 1024 / 4 = 256.
                ioffset.Text = CStr(((CInt(buf5(7)) * 256 + CInt(buf5(8))) / 4))
                ' The terms (sref - ioffset) and (512 - (sref - ioffset)) sum to 512, so ioffset_M
                ' comes to 512 * 11.71875 = 6000 for any sref and ioffset.
                ioffset_M = CInt(((CDbl(sref.Text) - CDbl(ioffset.Text) + (512 - (CDbl(sref.Text) - CDbl(ioffset.Text)))) * 11.71875))
                Manual.Maximum = CInt(((ioffset_M / 256) * (CDbl(apos.Text) / 2) + 6000))
                ' With ioffset_M 6000 and apos 512, the first step gives 12000 and this step gives
                ' (12000 - 6000) / 750 * 600 + 6000 = 10800.
                Manual.Maximum = CInt(((((Manual.Maximum - ioffset_M) / 750 * 600)) + 6000))
                Manual.Minimum = CInt(((((ioffset_M - 12000) / 256 * (CDbl(aneg.Text) / 2)) + 6000)))
                ' With aneg 512, the previous step gives 0, so Minimum becomes 6000 - 6000 / 750 *
                ' 600 = 1200.
                Manual.Minimum = CInt(((6000 - (((ioffset_M - Manual.Minimum) / 750 * 600)))))
                TextBox10.Text = CStr(1)
                group_OLP.Enabled = True
                group_FailSafe.Enabled = False
            ElseIf CheckBox1.Checked = False And (CDbl(Verdion_value.Text) = 22 Or CDbl(Verdion_value.Text) = 24) Then
                ioffset.Text = CStr(((CInt(buf5(7)) * 256 + CInt(buf5(8))) / 4))
                ioffset_M = CInt(((CDbl(sref.Text) - CDbl(ioffset.Text) + (512 - (CDbl(sref.Text) - CDbl(ioffset.Text)))) * 11.71875))
                Manual.Maximum = CInt(((ioffset_M / 256) * (CDbl(apos.Text) / 1) + 6000))
                Manual.Maximum = CInt(((((Manual.Maximum - ioffset_M) / 1500 * 600)) + 6000))
                Manual.Minimum = CInt(((((ioffset_M - 12000) / 256 * (CDbl(aneg.Text) / 1)) + 6000)))
                Manual.Minimum = CInt(((6000 - ((ioffset_M - Manual.Minimum) / 1500 * 600))))
                TextBox10.Text = CStr(2)
                group_OLP.Enabled = True
                group_FailSafe.Enabled = False
            ElseIf CDbl(Verdion_value.Text) > 22 Then
                ioffset.Text = CStr(((CInt(buf5(7)) * 256 + CInt(buf5(8))) / 4))
                ioffset_M = CInt(((CDbl(sref.Text) - CDbl(ioffset.Text) + (512 - (CDbl(sref.Text) - CDbl(ioffset.Text)))) * 11.71875))
                Manual.Maximum = CInt(((ioffset_M / 256) * (CDbl(apos.Text) / 1) + 6000))
                Manual.Maximum = CInt(((((Manual.Maximum - ioffset_M) / 750 * 670)) + 6000))
                Manual.Minimum = CInt(((((ioffset_M - 12000) / 256 * (CDbl(aneg.Text) / 1)) + 6000)))
                Manual.Minimum = CInt(((6000 - (((ioffset_M - Manual.Minimum) / 750 * 670)))))
                TextBox10.Text = CStr(3)
                group_OLP.Enabled = False
                group_FailSafe.Enabled = True
            Else
                ' All other versions, including 22 with CheckBox1 checked, get fixed bounds 3600
                ' to 8400 around 6000.
                Manual.Maximum = 8400
                Manual.Minimum = 3600
                TextBox10.Text = CStr(4)
                group_OLP.Enabled = False
                group_FailSafe.Enabled = False
            End If
        End If

    End Sub


    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' The checkbox takes part in branch selection, so the bounds are recomputed.
        version_check()
    End Sub

    Private Sub GroupBox16_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox16.Enter

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_EPA_Right.Click

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_EPA_Value.Click

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_EPA_Left.Click

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_temp_value_on_param_grouop.Click

    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles group_FailSafe.Enter

    End Sub

    Private Sub hs_deadband_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hs_deadband.Scroll
        lbl_deadband_value.Text = hs_deadband.Value.ToString
    End Sub

    Private Sub hs_deadband_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hs_deadband.ValueChanged
        ' Label is also updated here, so value changes made without scrolling still show.
        lbl_deadband_value.Text = hs_deadband.Value.ToString
    End Sub


    Private Sub btn_set_deadband_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_set_deadband.Click
        ' Shared fields cmd, address and data are set before each read_write_eep call, and Timer1
        ' stays off until both writes finish.
        Timer1.Enabled = False
        cmd = 98                             'DB update
        address = 2
        kpj.Text = hs_deadband.Value.ToString
        data = CInt(kpj.Text)
        ' CByte raises an OverflowException for values outside 0 to 255.
        buf5(address) = CByte(data)
        read_write_eep()
        ' The same deadband value is written a second time, to buf5 index 131 under cmd 100.
        cmd = 100
        address = 131
        data = CInt(kpj.Text)
        buf5(address) = CByte(data)
        read_write_eep()

        Timer1.Enabled = True

    End Sub

End Class
