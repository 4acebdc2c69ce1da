''' <summary>
''' Drives the frmLimit dialog the way a caller would. ShowLimit loads raw values into the dialog's
''' properties and turns them into the displayed controls with proc_dsPIC_DB961(True). It then arms
''' OnModal so the test's actions run once the modal dialog is up, and blocks in ShowDialog until
''' the dialog closes. Only when ok is set does it convert the controls back with
''' proc_dsPIC_DB961(False). The tests cover that round trip, cancelling, the edges of the
''' temperature conversion, and live readings passed in through Module1's shared fields.
''' </summary>
Public Class LimitTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' CloseAll closes any dialog left open by a failed test and empties Messages before the
        ' next test.
        CloseAll()
    End Sub

    ''' <summary>The README's example: values in, the dialog shown while the user acts, and on ok
    ''' the values read back.</summary>
    Private Function ShowLimit(ByVal user As Action(Of MelreZo.frmLimit)) As MelreZo.frmLimit
        Dim dlg As New MelreZo.frmLimit
        dlg.num_voltage_min.Value = 4.8D
        dlg.num_voltage_max.Value = 8.4D
        ' Raw values go in through properties, and proc_dsPIC_DB961(True) turns them into the
        ' numeric controls the user sees.
        dlg.OHP_In_Temper = 1500
        dlg.OHP_Out_Temper = 2048
        dlg.OHP_In_Time = 25
        dlg.OHP_Out_Time = 65535
        dlg.OHP_Output_Rate = 2048
        dlg.proc_dsPIC_DB961(True)
        dlg.panel_dsPIC_DB961_OHP.Visible = True
        ' OnModal must be armed before ShowDialog, which blocks until the dialog closes. Its timer
        ' finds the dialog, runs user on dlg itself and then closes it.
        OnModal(Sub(m) user(dlg))
        dlg.ShowDialog()
        ' Values are converted back only after ok, so a cancelled dialog keeps the raw values it
        ' was given.
        If dlg.ok Then dlg.proc_dsPIC_DB961(False)
        Return dlg
    End Function

    <Fact>
    Public Sub ValuesGoInAndComeBackOnOk()
        Dim dlg = ShowLimit(Sub(d)
                                ' The raw inputs show as follows: 1500 as 40, 2048 as 25, 25 as
                                ' 250, and 65535 as 655350.
                                Assert.Equal(40D, d.num_ohp_in_temper.Value)
                                Assert.Equal(25D, d.num_ohp_out_temper.Value)
                                Assert.Equal(250D, d.num_ohp_in_time.Value)
                                Assert.Equal(655350D, d.num_ohp_out_time.Value)
                                Assert.Equal("to 50.0 %", d.label_ohp_output_rate_percent.Text)
                                d.num_ohp_in_temper.Value = 41
                                d.num_ohp_in_time.Value = 255
                                d.num_voltage_max.Value = 7.4D
                                d.btn_ok.PerformClick()
                            End Sub)
        Assert.True(dlg.ok)
        Assert.Equal(7.4D, dlg.num_voltage_max.Value)
        ' Entering 41 gives back 1473, and 255 gives back 26. Values the user left alone come back
        ' as they went in.
        Assert.Equal(1473, dlg.OHP_In_Temper)
        Assert.Equal(2048, dlg.OHP_Out_Temper)
        Assert.Equal(26, dlg.OHP_In_Time)
        Assert.Equal(65535, dlg.OHP_Out_Time)
        Assert.Equal(2048, dlg.OHP_Output_Rate)
    End Sub

    <Fact>
    Public Sub Cancel_GivesNothingBack()
        Dim dlg = ShowLimit(Sub(d)
                                d.num_ohp_in_temper.Value = 60
                                d.btn_cancel.PerformClick()
                            End Sub)
        Assert.False(dlg.ok)
        ' The 60 typed before cancelling never reaches OHP_In_Temper.
        Assert.Equal(1500, dlg.OHP_In_Temper)
    End Sub

    <Fact>
    Public Sub TemperatureTable_Edges()
        Dim dlg As New MelreZo.frmLimit
        ' The result changes from 1 to 0 between raw 2988 and 2989, and raw 0 gives 128.
        Assert.Equal(1, dlg.get_deg_from_dsPIC_DB961_temper(2988))
        Assert.Equal(0, dlg.get_deg_from_dsPIC_DB961_temper(2989))
        Assert.Equal(128, dlg.get_deg_from_dsPIC_DB961_temper(0))
    End Sub

    <Fact>
    Public Sub ReadTemper_ShowsTheCallersRawValueLive()
        Dim blue, red As Decimal
        Dim dlg = ShowLimit(Sub(d)
                                ' The raw value is set in Module1 before the box is checked, and
                                ' checking it sets DB961_temper_reading at once.
                                MelreZo.Module1.DB961_temper_raw_value = 2009
                                d.chk_dsPIC_DB961_Read_Temper.Checked = True
                                Assert.True(MelreZo.Module1.DB961_temper_reading)
                                ' 1200 ms of pumping lets the reading reach the control: 2009
                                ' shows as 26 on blue, and -5 as 0 on red.
                                Pump(1200)
                                Assert.Equal(Color.Blue, d.num_dsPIC_DB961_Temper.BackColor)
                                blue = d.num_dsPIC_DB961_Temper.Value
                                MelreZo.Module1.DB961_temper_raw_value = -5
                                Pump(1200)
                                Assert.Equal(Color.Red, d.num_dsPIC_DB961_Temper.BackColor)
                                red = d.num_dsPIC_DB961_Temper.Value
                                d.btn_ok.PerformClick()
                            End Sub)
        Assert.Equal(26D, blue)
        Assert.Equal(0D, red)
        ' Closing with ok turns DB961_temper_reading off again.
        Assert.False(MelreZo.Module1.DB961_temper_reading)
    End Sub
End Class
