' Reads and packs servo parameters for a settings form. The save and open buttons first read
' address 178 through read_return and go on only when ok equals "OK"; otherwise they show a
' connection warning. Saving runs the register-read routines in a fixed order while advancing
' ProgressBar6, then packs 80 control values into bufRP before showing a save dialog for *.HDP
' files. Product_Resister reads each checked address, fills text boxes (split into low and high
' bytes for some addresses) and puts ok into a status label per item. TextBox82 toggles the tab
' control and export buttons, and PictureBox2 clicks count into ss.
Option Strict Off
Option Explicit On
Partial Public Class Form3
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Click counter raised by PictureBox2_Click while Servo_ID reads 625, and reset to 0 whenever
    ''' TextBox82 matches either keyword.
    ''' </summary>
    Dim ss As Integer
    ''' <summary>
    ''' Base folder put in front of the start directory of both file dialogs.
    ''' </summary>
    Dim sp As String

    Friend WithEvents tap As System.Windows.Forms.TabControl
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox

    Private Sub SAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVE.Click
        ' Reading address 178 first acts as a connection probe: the save goes on only if ok equals
        ' "OK" after the read, so nothing is packed or shown while the read fails.
        address = 178 '物理アドレス
        read_return() '読み込み

        ' Copies the probe result into TextBox4 before branching, so it shows even when the check
        ' fails.
        TextBox4.Text = TextBox2.Text
        If ok = "OK" Then
            sv = True
            ProgressBar6.Value = 10
            ' The read routines run before the packing because they refresh text boxes that the
            ' bufRP block reads. The progress values are fixed milestones, not measured work.
            Internal_Resister1() '内部レジスタ1の書き込み
            ProgressBar6.Value = 20
            Product_Resister() '製品情報の書き込み
            ProgressBar6.Value = 40
            Status_Resister() '状態量の書き込み
            ProgressBar6.Value = 60
            Config_Resister() 'コンフィグレーションの書き込み
            ProgressBar6.Value = 80
            Internal_Resister2() '内部レジスタ2の書き込み
            vabration()
            ProgressBar6.Value = 90
            ' bufRP slots are positional, so inserting or reordering a line shifts every later
            ' field. CInt throws InvalidCastException on empty or non-numeric text, which stops
            ' the save partway with bufRP partly filled.
            bufRP(0) = CInt(ComboBox3.Text)
            bufRP(1) = ComboBox2.SelectedIndex
            bufRP(2) = CInt(TextBox35.Text)
            bufRP(3) = CInt(TextBox34.Text)
            bufRP(4) = HScrollBar15.Value
            bufRP(5) = HScrollBar7.Value
            bufRP(6) = HScrollBar8.Value
            bufRP(7) = HScrollBar9.Value
            bufRP(8) = HScrollBar10.Value
            bufRP(9) = HScrollBar11.Value
            bufRP(10) = HScrollBar12.Value
            bufRP(11) = HScrollBar13.Value
            bufRP(12) = HScrollBar14.Value
            bufRP(13) = TrackBar5.Value
            bufRP(14) = CInt(TextBox76.Text)
            ' Slots 15 to 17 take no control value and are always zeroed.
            bufRP(15) = 0
            bufRP(16) = 0
            bufRP(17) = 0
            bufRP(18) = CInt(TextBox41.Text)
            bufRP(19) = CInt(TextBox40.Text)
            bufRP(20) = CInt(TextBox39.Text)
            bufRP(21) = CInt(TextBox38.Text)
            bufRP(22) = CInt(TextBox37.Text)
            bufRP(23) = CInt(TextBox77.Text)
            bufRP(24) = CInt(TextBox78.Text)
            bufRP(25) = CInt(TextBox54.Text)
            bufRP(26) = CInt(TextBox53.Text)
            bufRP(27) = CInt(TextBox52.Text)
            bufRP(28) = CInt(TextBox51.Text)
            bufRP(29) = CInt(TextBox50.Text)
            bufRP(30) = CInt(TextBox49.Text)
            bufRP(31) = CInt(TextBox42.Text)
            bufRP(32) = CInt(TextBox43.Text)
            bufRP(33) = CInt(TextBox44.Text)
            bufRP(34) = CInt(TextBox45.Text)
            bufRP(35) = CInt(TextBox46.Text)
            bufRP(36) = CInt(TextBox47.Text)
            bufRP(37) = CInt(TextBox48.Text)
            bufRP(38) = CInt(TextBox81.Text)
            bufRP(39) = CInt(TextBox55.Text)
            bufRP(40) = CInt(TextBox56.Text)
            bufRP(41) = CInt(TextBox57.Text)
            bufRP(42) = CInt(TextBox58.Text)
            bufRP(43) = CInt(TextBox59.Text)
            bufRP(44) = CInt(TextBox60.Text)
            bufRP(45) = CInt(TextBox61.Text)
            bufRP(46) = CInt(TextBox62.Text)
            bufRP(47) = CInt(TextBox63.Text)
            bufRP(48) = CInt(TextBox64.Text)
            bufRP(49) = CInt(TextBox65.Text)
            bufRP(50) = CInt(TextBox66.Text)
            bufRP(51) = CInt(TextBox67.Text)
            bufRP(52) = CInt(TextBox68.Text)
            bufRP(53) = CInt(TextBox69.Text)
            bufRP(54) = CInt(TextBox70.Text)
            bufRP(55) = CInt(TextBox79.Text)
            bufRP(56) = CInt(TextBox80.Text)
            bufRP(57) = CInt(TextBox71.Text)
            bufRP(58) = CInt(TextBox72.Text)
            bufRP(59) = CInt(TextBox73.Text)
            bufRP(60) = CInt(TextBox74.Text)
            bufRP(61) = CInt(TextBox85.Text)
            bufRP(62) = CInt(TextBox8.Text)
            bufRP(63) = CInt(TextBox9.Text)
            bufRP(64) = CInt(TextBox83.Text)
            bufRP(65) = CInt(TextBox89.Text)
            bufRP(66) = CInt(TextBox88.Text)
            bufRP(67) = CInt(TextBox87.Text)
            bufRP(68) = CInt(TextBox101.Text)
            bufRP(69) = CInt(TextBox102.Text)
            bufRP(70) = CInt(TextBox96.Text)
            bufRP(71) = CInt(TextBox92.Text)
            bufRP(72) = CInt(TextBox91.Text)
            bufRP(73) = CInt(TextBox90.Text)
            bufRP(74) = CInt(TextBox103.Text)
            bufRP(75) = CInt(TextBox104.Text)
            bufRP(76) = CInt(TextBox105.Text)
            bufRP(77) = CInt(TextBox106.Text)
            bufRP(78) = CInt(TextBox107.Text)
            ' Joins the byte pair that Product_Resister split. For example, TextBox111 "52" and
            ' TextBox110 "1" give 52 + 1 * 256 = 308.
            bufRP(79) = CInt(TextBox111.Text) + CInt(TextBox110.Text) * 256
            ' bufRP is complete before the dialog is set up, so the packed data is ready when the
            ' user picks a file.
            With Me.SaveFileDialog1
                .InitialDirectory = sp & "\DPC-11\D_Series"
                .Filter = "Text FIle|*.HDP"
                .FilterIndex = 1
                .Title = "Save an Text File"
                .RestoreDirectory = True '前回閉じたときのディレクトリを復元するようにする
            End With
            ProgressBar6.Value = 100

            SaveFileDialog1.ShowDialog()
        Else
            MessageBox.Show("Please check the servo connections!!", "Message")
        End If
    End Sub

    ''' <summary>
    ''' Runs the same address-178 connection probe as saving before letting the user pick a *.HDP
    ''' file; unlike saving, it reads no registers.
    ''' </summary>
    Private Sub OPEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPEN.Click
        bufRP(65) = CInt(TextBox83.Text)
        bufRP(66) = CInt(TextBox83.Text)
        address = 178 '物理アドレス
        read_return() '読み込み
        TextBox4.Text = TextBox2.Text
        If ok = "OK" Then
            With Me.OpenFileDialog1
                .InitialDirectory = sp & "\DPC-11\D_Series"
                .Filter = "Text FIle|*.HDP"
                .FilterIndex = 1
                .Title = "Open an Text File"
                .RestoreDirectory = True '前回閉じたときのディレクトリを復元するようにする
            End With

            OpenFileDialog1.ShowDialog()
        Else
            MessageBox.Show("Please check the servo connections!!", "Message")
        End If

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' CDbl throws if Servo_ID is not numeric, and ss climbs only while the ID reads exactly
        ' 625.
        If CDbl(Servo_ID.Text) = 625 Then
            ss = ss + 1
            If ss = 3 Then
            End If
        End If
    End Sub

    Private Sub TextBox82_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox82.TextChanged
        ' Needs an exact match on the whole text, so partial typing changes nothing. This keyword
        ' shows the tab control and both export buttons and resets Servo_ID and ss.
        If TextBox82.Text = "servo$" Then
            tap.Visible = True
            Parameter_export_bt.Visible = True
            Button97.Visible = True
            Servo_ID.Text = 0
            ss = 0
        End If
        ' This keyword hides the same controls plus TextBox82 itself, so no keyword can be typed
        ' on this form afterward.
        If TextBox82.Text = "rcd" Then
            tap.Visible = False
            TextBox82.Visible = False
            Parameter_export_bt.Visible = False
            Button97.Visible = False
            Servo_ID.Text = 0
            ss = 0
        End If
    End Sub

    ''' <summary>
    ''' Each checked box triggers one read at its address, and reads happen in the order below. On
    ''' success the value goes into the matching text box. The item's label gets ok either way, so a
    ''' failed read keeps the old text but shows the failure.
    ''' </summary>
    Public Sub Product_Resister()
        If CheckBox171.Checked = True Then
            address = 48 '物理アドレス
            read_return() '読み込み
            If ok = "OK" Then
                ' Splits the read word into bytes: 308 gives 52 here and 1 in TextBox110, which
                ' SAVE_Click joins again into bufRP(79).
                TextBox111.Text = CInt(TextBox2.Text) Mod 256
                TextBox110.Text = CInt(TextBox2.Text) \ 256
            Else
            End If
            Label10.Text = ok
        End If

        If CheckBox45.Checked = True Then
            address = 0 '物理アドレス
            read_return() '読み込み
            If ok = "OK" Then
                ' Only this low byte reaches bufRP(18) in SAVE_Click; the high byte in TextBox112
                ' is not packed.
                TextBox41.Text = CInt(TextBox2.Text) Mod 256
                TextBox112.Text = CInt(TextBox2.Text) \ 256

            Else
            End If
            Label64.Text = ok
        End If
        If CheckBox44.Checked = True Then
            address = 2 '物理アドレス
            read_return() '読み込み
            If ok = "OK" Then
                ' As with address 0, only the low byte reaches bufRP(19); TextBox113 is not
                ' packed.
                TextBox40.Text = CInt(TextBox2.Text) Mod 256
                TextBox113.Text = CInt(TextBox2.Text) \ 256


            Else
            End If
            Label63.Text = ok
        End If
        If CheckBox43.Checked = True Then
            address = 4 '物理アドレス
            read_return() '読み込み
            If ok = "OK" Then
                ' Addresses 4, 6 and 8 are copied whole rather than split, and feed bufRP(20) to
                ' bufRP(22).
                TextBox39.Text = TextBox2.Text
            Else
            End If
            Label62.Text = ok
        End If
        If CheckBox42.Checked = True Then
            address = 6 '物理アドレス
            read_return() '読み込み
            If ok = "OK" Then
                TextBox38.Text = TextBox2.Text
            Else
            End If
            Label61.Text = ok
        End If
        If CheckBox41.Checked = True Then
            address = 8 '物理アドレス
            read_return() '読み込み
            If ok = "OK" Then
                TextBox37.Text = TextBox2.Text
            Else
            End If
            Label60.Text = ok
        End If
        If CheckBox148.Checked = True Then
            ' Addresses 204 and 206 are also copied whole and feed bufRP(23) and bufRP(24).
            address = 204 '物理アドレス
            read_return() '読み込み
            If ok = "OK" Then
                TextBox77.Text = TextBox2.Text
            Else
            End If
            Label105.Text = ok
        End If
        If CheckBox149.Checked = True Then
            address = 206 '物理アドレス
            read_return() '読み込み
            If ok = "OK" Then
                TextBox78.Text = TextBox2.Text
            Else
            End If
            Label106.Text = ok
        End If
    End Sub

End Class
