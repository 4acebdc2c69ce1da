''' <summary>
''' Edits five limits held in public fields (two temperatures, two times and an output rate) and
''' converts them to and from the numbers shown in the controls. Temperatures are stored as raw
''' readings and shown as an index into DB961_TEMP, which get_deg_from_dsPIC_DB961_temper computes
''' and proc_dsPIC_DB961 reverses. A checkbox drives a timer that polls DB961_temper_raw_value and
''' mirrors its state into DB961_temper_reading. DB961_TEMP is filled only inside
''' get_deg_from_dsPIC_DB961_temper, so saving through proc_dsPIC_DB961 needs at least one earlier
''' conversion call.
''' </summary>
Public Class frmLimit

    ''' <summary>
    ''' Set True only by OK and False by Cancel, so a caller can read it after the form closes to
    ''' learn whether the edits were accepted.
    ''' </summary>
    Public ok As Boolean = False

    ''' <summary>
    ''' Turns polling off before either button closes the form. Unchecking the box also fires its
    ''' CheckedChanged handler, which sets the same two values again.
    ''' </summary>
    Public Sub Close_Func()
        Me.timer_read_dsPIC_DB961_Temper.Enabled = False
        Me.chk_dsPIC_DB961_Read_Temper.Checked = False
        DB961_temper_reading = False
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Call Close_Func()
        ok = True
        Me.Close()
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Call Close_Func()
        ok = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Holds 129 entries at indices 0 to 128. Entries 0 to 127 fall strictly from 3024 to 216, and
    ''' entry 128 is 0 as a floor.
    ''' </summary>
    Dim DB961_TEMP(128) As Integer
    Public Function get_deg_from_dsPIC_DB961_temper(ByVal v As Integer) As Integer
        ' The table is rewritten on every call, and every entry is 0 until the first call.
        DB961_TEMP(0) = 3024
        DB961_TEMP(1) = 2988
        DB961_TEMP(2) = 2952
        DB961_TEMP(3) = 2915
        DB961_TEMP(4) = 2877
        DB961_TEMP(5) = 2839
        DB961_TEMP(6) = 2801
        DB961_TEMP(7) = 2763
        DB961_TEMP(8) = 2724
        DB961_TEMP(9) = 2685
        DB961_TEMP(10) = 2645
        DB961_TEMP(11) = 2606
        DB961_TEMP(12) = 2566
        DB961_TEMP(13) = 2526
        DB961_TEMP(14) = 2486
        DB961_TEMP(15) = 2446
        DB961_TEMP(16) = 2406
        DB961_TEMP(17) = 2365
        DB961_TEMP(18) = 2325
        DB961_TEMP(19) = 2285
        DB961_TEMP(20) = 2245
        DB961_TEMP(21) = 2206
        DB961_TEMP(22) = 2166
        DB961_TEMP(23) = 2126
        DB961_TEMP(24) = 2087
        DB961_TEMP(25) = 2048
        DB961_TEMP(26) = 2009
        DB961_TEMP(27) = 1971
        DB961_TEMP(28) = 1932
        DB961_TEMP(29) = 1895
        DB961_TEMP(30) = 1857
        DB961_TEMP(31) = 1820
        DB961_TEMP(32) = 1783
        DB961_TEMP(33) = 1747
        DB961_TEMP(34) = 1711
        DB961_TEMP(35) = 1675
        DB961_TEMP(36) = 1640
        DB961_TEMP(37) = 1606
        DB961_TEMP(38) = 1572
        DB961_TEMP(39) = 1538
        DB961_TEMP(40) = 1505
        DB961_TEMP(41) = 1473
        DB961_TEMP(42) = 1441
        DB961_TEMP(43) = 1409
        DB961_TEMP(44) = 1378
        DB961_TEMP(45) = 1348
        DB961_TEMP(46) = 1318
        DB961_TEMP(47) = 1288
        DB961_TEMP(48) = 1259
        DB961_TEMP(49) = 1231
        DB961_TEMP(50) = 1203
        DB961_TEMP(51) = 1176
        DB961_TEMP(52) = 1149
        DB961_TEMP(53) = 1123
        DB961_TEMP(54) = 1098
        DB961_TEMP(55) = 1073
        DB961_TEMP(56) = 1048
        DB961_TEMP(57) = 1024
        DB961_TEMP(58) = 1000
        DB961_TEMP(59) = 977
        DB961_TEMP(60) = 955
        DB961_TEMP(61) = 933
        DB961_TEMP(62) = 911
        DB961_TEMP(63) = 890
        DB961_TEMP(64) = 869
        DB961_TEMP(65) = 849
        DB961_TEMP(66) = 830
        DB961_TEMP(67) = 810
        DB961_TEMP(68) = 792
        DB961_TEMP(69) = 773
        DB961_TEMP(70) = 755
        DB961_TEMP(71) = 738
        DB961_TEMP(72) = 721
        DB961_TEMP(73) = 704
        DB961_TEMP(74) = 688
        DB961_TEMP(75) = 672
        DB961_TEMP(76) = 657
        DB961_TEMP(77) = 642
        DB961_TEMP(78) = 627
        DB961_TEMP(79) = 612
        DB961_TEMP(80) = 598
        DB961_TEMP(81) = 585
        DB961_TEMP(82) = 571
        DB961_TEMP(83) = 558
        DB961_TEMP(84) = 546
        DB961_TEMP(85) = 533
        DB961_TEMP(86) = 521
        DB961_TEMP(87) = 509
        DB961_TEMP(88) = 498
        DB961_TEMP(89) = 487
        DB961_TEMP(90) = 476
        DB961_TEMP(91) = 465
        DB961_TEMP(92) = 455
        DB961_TEMP(93) = 445
        DB961_TEMP(94) = 435
        DB961_TEMP(95) = 425
        DB961_TEMP(96) = 416
        DB961_TEMP(97) = 407
        DB961_TEMP(98) = 398
        DB961_TEMP(99) = 389
        DB961_TEMP(100) = 381
        DB961_TEMP(101) = 372
        DB961_TEMP(102) = 364
        DB961_TEMP(103) = 356
        DB961_TEMP(104) = 349
        DB961_TEMP(105) = 341
        DB961_TEMP(106) = 334
        DB961_TEMP(107) = 327
        DB961_TEMP(108) = 320
        DB961_TEMP(109) = 313
        DB961_TEMP(110) = 306
        DB961_TEMP(111) = 300
        DB961_TEMP(112) = 294
        DB961_TEMP(113) = 288
        DB961_TEMP(114) = 282
        DB961_TEMP(115) = 276
        DB961_TEMP(116) = 270
        DB961_TEMP(117) = 264
        DB961_TEMP(118) = 259
        DB961_TEMP(119) = 254
        DB961_TEMP(120) = 249
        DB961_TEMP(121) = 244
        DB961_TEMP(122) = 239
        DB961_TEMP(123) = 234
        DB961_TEMP(124) = 229
        DB961_TEMP(125) = 225
        DB961_TEMP(126) = 220
        DB961_TEMP(127) = 216
        DB961_TEMP(128) = 0

        ' 横面方向に検索
        ' Small to Big
        For i As Integer = 128 To 0 Step -1
            ' A reading above DB961_TEMP(1), such as 3024, gives 0, and so does one above
            ' DB961_TEMP(0). A reading of 0 or less gives 128.
            If v <= DB961_TEMP(i) Then
                ' Returns the largest index whose entry is at least v, so a value between two
                ' entries takes the lower index. For example, v = 2500 fails at 14 (2486) and
                ' stops at 13 (2526).
                Return i
            End If
        Next


        Return 0
    End Function

    Public Sub proc_dsPIC_DB961(ByVal f_load As Boolean)
        If f_load Then
            ' Load direction: raw temperatures become table indices, and stored times are shown
            ' multiplied by 10, so an OHP_In_Time of 3 shows as 30.
            num_ohp_in_temper.Value = get_deg_from_dsPIC_DB961_temper(Me.OHP_In_Temper)
            num_ohp_out_temper.Value = get_deg_from_dsPIC_DB961_temper(Me.OHP_Out_Temper)
            num_ohp_in_time.Value = Me.OHP_In_Time * 10
            num_ohp_out_time.Value = Me.OHP_Out_Time * 10
            num_ohp_output_rate.Value = Me.OHP_Output_Rate
            Return
        End If
        Dim raw_value_in As Integer = 0
        Dim raw_value_out As Integer = 0

        ' Save direction: a shown index goes back as that entry's raw value, so a raw 2500 that
        ' loaded as 13 is saved as 2526.
        raw_value_in = CInt(num_ohp_in_temper.Value)
        raw_value_out = CInt(num_ohp_out_temper.Value)

        ' overflow
        If raw_value_in < 0 Then raw_value_in = 0
        ' With the neighbouring clamps, this keeps both indices inside DB961_TEMP's 0 to 128
        ' bounds, so the lookups below stay in range.
        If raw_value_in > 128 Then raw_value_in = 128
        If raw_value_out < 0 Then raw_value_out = 0
        If raw_value_out > 128 Then raw_value_out = 128

        OHP_In_Temper = DB961_TEMP(raw_value_in)
        OHP_Out_Temper = DB961_TEMP(raw_value_out)

        ' CInt rounds halves to even, so a shown 25 saves as 2 and 35 saves as 4. A time that is
        ' not a multiple of 10 changes after a save and reload.
        OHP_In_Time = CInt(num_ohp_in_time.Value / 10)
        OHP_Out_Time = CInt(num_ohp_out_time.Value / 10)
        OHP_Output_Rate = CInt(num_ohp_output_rate.Value)

    End Sub
    ''' <summary>
    ''' Temperatures are stored as raw table entries, and times as the shown value divided by 10.
    ''' </summary>
    Public OHP_In_Temper As Integer
    Public OHP_Out_Temper As Integer
    Public OHP_In_Time As Integer
    Public OHP_Out_Time As Integer

    Public OHP_Output_Rate As Integer
    Private Sub num_ohp_output_rate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_ohp_output_rate.TextChanged
        ' Shows the rate as a share of 4095 to one decimal place, so 2048 gives "to 50.0 %". The
        ' ValueChanged handler builds the same text.
        Me.label_ohp_output_rate_percent.Text = "to " & (Me.num_ohp_output_rate.Value * 100 / 4095).ToString("N1") & " %"
    End Sub

    Private Sub num_ohp_output_rate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_ohp_output_rate.ValueChanged
        Me.label_ohp_output_rate_percent.Text = "to " & (Me.num_ohp_output_rate.Value * 100 / 4095).ToString("N1") & " %"
    End Sub

    Private Sub chk_dsPIC_DB961_Read_Temper_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_dsPIC_DB961_Read_Temper.CheckedChanged
        ' The timer follows the checkbox and DB961_temper_reading follows the timer, so all three
        ' switch together.
        Me.timer_read_dsPIC_DB961_Temper.Enabled = Me.chk_dsPIC_DB961_Read_Temper.Checked
        DB961_temper_reading = Me.timer_read_dsPIC_DB961_Temper.Enabled
    End Sub
    Private Sub timer_read_dsPIC_DB961_Temper_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_read_dsPIC_DB961_Temper.Tick
        ' The timer stays off while a tick runs, so ticks cannot pile up. It resumes only if the
        ' box is still checked, so unchecking during a tick stops polling.
        Me.timer_read_dsPIC_DB961_Temper.Enabled = False

        Dim tempval As Integer = DB961_temper_raw_value

        ' A negative raw value counts as a failed read and shows 0 on red. Any other value shows
        ' its table index on blue.
        If tempval >= 0 Then
            Me.num_dsPIC_DB961_Temper.Value = get_deg_from_dsPIC_DB961_temper(tempval)
            Me.num_dsPIC_DB961_Temper.ForeColor = Color.White
            Me.num_dsPIC_DB961_Temper.BackColor = Color.Blue
        Else
            Me.num_dsPIC_DB961_Temper.Value = 0
            Me.num_dsPIC_DB961_Temper.ForeColor = Color.White
            Me.num_dsPIC_DB961_Temper.BackColor = Color.Red
        End If

        Me.timer_read_dsPIC_DB961_Temper.Enabled = Me.chk_dsPIC_DB961_Read_Temper.Checked
    End Sub

End Class
