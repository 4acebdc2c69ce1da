' Sets the limits of the Manual control from a version value and from the fields buf5, sref, apos
' and aneg, and chooses which of GroupBox11 and GroupBox5 is enabled. version_check does all of
' this work. The CheckBox1 handler reruns it because CheckBox1 affects which branch is chosen. The
' other handlers have empty bodies.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Sub version_check()
        ' Nothing changes until start_open is True, so calls made before then leave Manual's
        ' limits as they were.
        If start_open = True Then
            'version controler
            If Verdion_value.Text > 30 Then
                'check default sref.Text => position 5 & 6 * 5 = 512
                'check default software.Text => position 7 & 8
                ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
                ' ioffset.Text is the big-endian 16-bit value in buf5(7) and buf5(8), divided by
                ' 4. Here the sref and ioffset terms cancel, so ioffset_M comes to 512 * 11.71875
                ' = 6000, the centre of each range.
                ioffset_M = ((sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875)

                ' Together with the rescale below, this gives Maximum = 6000 + 9.375 * apos; for
                ' example, apos 100 gives 6937.5. Minimum mirrors it as 6000 - 9.375 * aneg.
                Manual.Maximum = (ioffset_M / 256) * (apos.Text / 2) + 6000

                'check ioffset.Text => bigger than 3000
                Manual.Maximum = ((Manual.Maximum - ioffset_M) / 750 * 600) + 6000

                'check eaef2h.Text (EAEF2H needs to add 000) = aneg.Text
                Manual.Minimum = ((ioffset_M - 12000) / 256) * (aneg.Text / 2) + 6000
                'check ioffset.Text=> bigger than 3000
                Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 750 * 600)

                ' TextBox10 records which branch ran, numbered 1 to 4.
                TextBox10.Text = 1
                GroupBox11.Enabled = True
                GroupBox5.Enabled = False

            ElseIf CheckBox1.Checked = False And (Verdion_value.Text = 22 Or Verdion_value.Text = 24) Then
                'check sref.Text => position 5 & 6 * 5 = 512
                'check software.Text => position 7 & 8
                ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
                ' This branch is tested before the ">22" branch, so version 24 with CheckBox1
                ' cleared lands here. The halving is dropped but the scale becomes 600/1500, so
                ' the slope is still 9.375.
                ioffset_M = ((sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875)

                Manual.Maximum = (ioffset_M / 256) * (apos.Text / 1) + 6000

                'check ioffset.Text => bigger than 3000
                Manual.Maximum = ((Manual.Maximum - ioffset_M) / 1500 * 600) + 6000

                'check eaef2h.Text (EAEF2H needs to add 000) = aneg.Text
                Manual.Minimum = ((ioffset_M - 12000) / 256) * (aneg.Text / 1) + 6000
                'check ioffset.Text=> bigger than 3000
                Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 1500 * 600)

                TextBox10.Text = 2
                GroupBox11.Enabled = True
                GroupBox5.Enabled = False

            ElseIf Verdion_value.Text > 22 Then
                'check version
                ioffset.Text = (buf5(7) * 256 + buf5(8)) / 4
                ' The slope here is 23.4375 * 670/750 = 20.9375, so apos 100 gives a Maximum of
                ' 8093.75.
                ioffset_M = ((sref.Text - ioffset.Text + (512 - (sref.Text - ioffset.Text))) * 11.71875)

                Manual.Maximum = (ioffset_M / 256) * (apos.Text / 1) + 6000

                'check ioffset.Text => bigger than 3000
                Manual.Maximum = ((Manual.Maximum - ioffset_M) / 750 * 670) + 6000

                'check eaef2h.Text (EAEF2H needs to add 000) = aneg.Text
                Manual.Minimum = ((ioffset_M - 12000) / 256) * (aneg.Text / 1) + 6000
                'check ioffset.Text=> bigger than 3000
                Manual.Minimum = 6000 - ((ioffset_M - Manual.Minimum) / 750 * 670)

                TextBox10.Text = 3
                GroupBox11.Enabled = False
                GroupBox5.Enabled = True
            Else
                ' Version 22 with CheckBox1 set, and lower versions, reach this branch, which
                ' fixes the range at 6000 ± 2400.
                Manual.Maximum = 8400
                Manual.Minimum = 3600
                TextBox10.Text = 4
                GroupBox11.Enabled = False
                GroupBox5.Enabled = False
            End If
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Recomputes the limits whenever the CheckBox1 state changes.
        version_check()

    End Sub

    Private Sub GroupBox16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter


    End Sub

End Class
