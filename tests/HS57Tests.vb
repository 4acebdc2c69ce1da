''' <summary>The HS-5/7 window (frmWin5xxx7xxx) against the stand-in servo: one test per job
''' through the window's own handlers, then the rules they rest on.</summary>
Public Class HS57Tests
    Implements IDisposable

    ''' <summary>
    ''' Text that lbl_connect_info shows once the connection has finished. Until compares against
    ''' it, so if that wording changes, every test that waits for a connection fails after 40
    ''' seconds.
    ''' </summary>
    Private Const Done As String = "Servo Connection is Complete."
    ''' <summary>
    ''' The log file in the test program's base directory. Dispose and the first test rewrite it to
    ''' line feed, 0, line feed.
    ''' </summary>
    Private ReadOnly log As String = AppDomain.CurrentDomain.BaseDirectory & "dpc11.log"

    ''' <summary>
    ''' Puts the log content back first and then calls CloseAll. A test that stops partway still
    ''' leaves the next test a fresh log, the device attached again and an empty Messages list.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.WriteAllText(log, vbLf & "0" & vbLf)
        CloseAll()
    End Sub

    ''' <summary>
    ''' Polls cond for up to 40 seconds, pumping the message loop 20 ms at a time so timers and
    ''' handlers can run. The last Assert.True checks cond again, so a timeout fails the test
    ''' instead of hanging it.
    ''' </summary>
    Private Shared Sub Until(ByVal cond As Func(Of Boolean))
        Dim t = DateTime.Now.AddSeconds(40)
        Do While Not cond() AndAlso DateTime.Now < t
            Pump(20)
        Loop
        Assert.True(cond())
    End Sub

    ''' <summary>Shows the window and waits for Load, Timer4's hand-shake and read_servo.</summary>
    Private Shared Function Connected() As MelreZo.frmWin5xxx7xxx
        Dim f As New MelreZo.frmWin5xxx7xxx
        f.Show()
        ' Returns only after the label reads Done, so every test built on Connected starts from a
        ' finished connection.
        Until(Function() f.lbl_connect_info.Text = Done)
        Return f
    End Function

    Private Shared Sub SetField(ByVal f As Object, ByVal name As String, ByVal value As Object)
        ' GetField returns Nothing for a misspelt or missing name, so SetValue then throws
        ' NullReferenceException instead of quietly skipping the value.
        f.GetType().GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(f, value)
    End Sub

    ''' <summary>Servo memory at address, read with the window's read_write_eep (cmd 97); the reply's
    ''' data byte is the fifth number read_write_eep shows in TextBox2.</summary>
    Private Shared Function Peek(ByVal f As MelreZo.frmWin5xxx7xxx, ByVal address As Integer) As Integer
        ' All three fields are set on every call, so nothing left from an earlier call reaches
        ' read_write_eep.
        SetField(f, "cmd", 97)
        SetField(f, "address", address)
        SetField(f, "data", 0)
        f.read_write_eep()
        ' Index 4 is the fifth comma-separated piece. A reply with fewer pieces throws
        ' IndexOutOfRangeException, and a piece that is not a number makes CInt throw.
        Return CInt(f.TextBox2.Text.Split(","c)(4))
    End Function

    ''' <summary>The servo's position, read by the service tab's Button8 (cmd 101) into TextBox9.</summary>
    Private Shared Function Position(ByVal f As MelreZo.frmWin5xxx7xxx) As Integer
        ' Run gets no arguments, so it supplies the form and EventArgs.Empty for the two-parameter
        ' handler.
        Run(f, "Button8_Click")
        Return CInt(f.TextBox9.Text)
    End Function

    <Fact>
    Public Sub Line2Of3OpensThisWindow_StartWindowBringsTheStartWindowBack()
        IO.File.WriteAllText(log, vbCr & "3")
        Dim s As New MelreZo.SplashScreen2
        s.Show()
        ' Single needs exactly one frmWin5xxx7xxx open right after Show returns, with no pumping
        ' in between, and throws otherwise.
        Dim f = Application.OpenForms.OfType(Of MelreZo.frmWin5xxx7xxx).Single()
        Until(Function() f.lbl_connect_info.Text = Done)
        ' By the time the connection has finished, the start window must be disposed, not just
        ' hidden.
        Assert.True(s.IsDisposed)
        IO.File.WriteAllText(log, vbLf & "0" & vbLf)
        ' Checking the toggle is enough and no click is simulated. After 100 ms this window must
        ' be disposed, with exactly one visible start window open.
        f.btn_start_window.Checked = True
        Pump(100)
        Assert.True(f.IsDisposed)
        Assert.Single(Application.OpenForms.OfType(Of MelreZo.SplashScreen2).Where(Function(x) x.Visible))
    End Sub

    <Fact>
    Public Sub LoadHandshakeFillsTheWindow_Timer6NoticesUnplug_ConnectRestarts()
        Dim f = Connected()
        Assert.Equal(Color.Green, f.panel_interface_connection.BackColor)
        ' Values the hand-shake fills in, compared as one array in this fixed order.
        Assert.Equal({"HS-7XXX", "35", "20", "1500", "500", "128"}, {f.Model_name.Text, f.Verdion_value.Text, f.kp_min.Text, f.sref.Text, f.ioffset.Text, f.apos.Text})
        Assert.True(f.rb_speed_100.Checked)
        ' Switching the attached state off must be noticed without any user action: the manual
        ' group disables and the panel turns red.
        SIStub_SetAttached(0)
        Until(Function() Not f.group_Manual.Enabled)
        Assert.Equal(Color.Red, f.panel_interface_connection.BackColor)
        ' Attaching again brings the window back to a finished connection without pressing any
        ' button.
        SIStub_SetAttached(1)
        Until(Function() f.lbl_connect_info.Text = Done)
        Assert.True(f.group_Manual.Enabled)
        ' The label still reads Done, so it is cleared first. Otherwise the next Until would pass
        ' at once and the reconnect would go unchecked.
        f.lbl_connect_info.Text = ""
        f.btn_Connect.Checked = False
        f.btn_Connect.Checked = True
        Until(Function() f.lbl_connect_info.Text = Done)
    End Sub

    <Fact>
    Public Sub ReadFactory_WriteAll_ProgramReset()
        Dim f = Connected()
        ' Address 6 is set to 30 first, so the factory read that follows can be told apart from
        ' what the servo holds.
        f.kv.Text = "30"
        f.kv_button.PerformClick()
        f.Direction.Checked = True
        f.Factory_Para.Checked = True
        ' With Factory_Para checked, Button17 changes only the window: kv shows 64 and Direction
        ' clears, while address 6 still holds 30.
        f.Button17.PerformClick()
        Assert.Equal("64", f.kv.Text)
        Assert.Equal(30, Peek(f, 6))
        Assert.False(f.Direction.Checked)
        ' Writing all parameters is what moves the window's 64 into address 6.
        f.btn_write_all_param.PerformClick()
        Assert.Equal(64, Peek(f, 6))
        f.kv.Text = "30"
        f.kv_button.PerformClick()
        ' Program reset brings address 6 back to 64, both on the servo and in kv, undoing the 30
        ' written just before.
        f.btn_program_reset.PerformClick()
        Assert.Equal(64, Peek(f, 6))
        Assert.Equal("64", f.kv.Text)
        Dim reconnect = "To apply the settings, re-connect the servo!!"
        ' Messages keeps the texts in the order the closer timer found them, so this checks both
        ' how many boxes appeared and their order.
        Assert.Equal({reconnect, reconnect, "completed!!", "completed!!", "completed!!"}, Messages)
    End Sub

    <Fact>
    Public Sub SaveThenOpenOfAnHhpFileRoundTrips()
        Dim f = Connected()
        Dim file = IO.Path.GetTempFileName()
        ' The dialog is never shown. FileName is set in advance and the FileOk handler is called
        ' directly through Run.
        f.SaveFileDialog1.FileName = file
        Run(f, "SaveFileDialog1_FileOk", f.SaveFileDialog1, New ComponentModel.CancelEventArgs())
        ' The saved file must be exactly 37 bytes, equal to servo addresses 0 to 36 read one at a
        ' time.
        Assert.Equal(Enumerable.Range(0, 37).Select(Function(a) CByte(Peek(f, a))), IO.File.ReadAllBytes(file))
        f.kv.Text = "30"
        f.kv_button.PerformClick()
        f.OpenFileDialog1.FileName = file
        ' Opening the file saved before kv was set to 30 must put address 6 back to 64.
        Run(f, "OpenFileDialog1_FileOk", f.OpenFileDialog1, New ComponentModel.CancelEventArgs())
        ' Waits up to 40 seconds for the completion message before reading the servo.
        Until(Function() Messages.Contains("Open completed.!!"))
        Assert.Equal(64, Peek(f, 6))
        Assert.Equal("64", f.kv.Text)
        ' The temp file is deleted only when every assertion above has passed.
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub AParameterButtonsWriteIsReadBackByRefresh()
        Dim f = Connected()
        f.sref.Text = "1520"
        f.sref_button.PerformClick()
        ' Clearing the field first shows that Refresh refills it from the servo, not that the old
        ' text survived.
        f.sref.Text = ""
        f.btn_Refresh.PerformClick()
        Assert.Equal("1520", f.sref.Text)
        f.aneg.Text = "100"
        f.aneg_button.PerformClick()
        f.btn_write_all_param.PerformClick()
        Assert.Equal(100, Peek(f, 20))
        ' After write-all, the bytes at addresses 0 to 28 add up to a multiple of 256.
        Assert.Equal(0, Enumerable.Range(0, 29).Sum(Function(a) Peek(f, a)) Mod 256)
        ' sref is changed only in the window, with no button, before fpos is written.
        f.sref.Text = "1502"
        f.fpos.Text = "1536"
        f.fpos_button.PerformClick()
        ' Addresses 25 and 26 form one value with 25 as the high byte. 6144 is 24 × 256 + 0, so
        ' address 25 holds 24 and address 26 holds 0.
        Assert.Equal(6144, Peek(f, 25) * 256 + Peek(f, 26))
        f.fs_time.Text = "1000"
        f.fs_time_button.PerformClick()
        ' A value of 1000 in fs_time is stored as 100 at address 151.
        Assert.Equal(100, Peek(f, 151))
    End Sub

    <Fact>
    Public Sub FailSafeDirectionAndResolutionWriteTheServo()
        Dim f = Connected()
        f.Fail_Sfae.Checked = True
        ' Check boxes write at once, with no button. Fail_Sfae and Direction share address 27: it
        ' reads 2 after Fail_Sfae, then 3 once Direction adds 1.
        Assert.Equal(2, Peek(f, 27))
        f.Direction.Checked = True
        Assert.Equal(3, Peek(f, 27))
        ' High_re changes two addresses: 34 becomes 1 and 19 becomes 255.
        f.High_re.Checked = True
        Assert.Equal(1, Peek(f, 34))
        Assert.Equal(255, Peek(f, 19))
        ' Exactly two reconnect messages are expected across the three changes.
        Assert.Equal(2, Messages.Where(Function(m) m = "To apply the settings, re-connect the servo!!").Count())
    End Sub

    <Fact>
    Public Sub PositionButtonsMoveTheServoThroughTimer1()
        Dim f = Connected()
        f.btn_pos_1800.PerformClick()
        Assert.Equal(1800, f.Manual2.Value)
        ' One button sets both sliders: Manual2 to 1800 and Manual to 6600.
        Assert.Equal(6600, f.Manual.Value)
        ' Label8 catches up with Manual only after the message loop has run, here for 300 ms.
        Pump(300)
        Assert.Equal("6600", f.Label8.Text)
        ' The position must be above 522, which is more than 10 above the 512 that the service
        ' button reads after connecting.
        Assert.True(Position(f) > 512 + 10)
    End Sub

    <Fact>
    Public Sub AutoSweepsAndStepsBetweenTheLimits_StopCentres()
        Dim f = Connected()
        f.HScrollBar_auto.Value = 100
        f.btn_auto_START.Checked = True
        Dim seen As New HashSet(Of Integer)
        ' Twenty samples taken 20 ms apart. More than five distinct values show the sweep is
        ' moving, and each must lie between Manual's own Minimum and Maximum.
        For k = 1 To 20
            Pump(20)
            seen.Add(f.Manual.Value)
        Next
        Assert.True(seen.Count > 5)
        Assert.True(seen.All(Function(v) v >= f.Manual.Minimum And v <= f.Manual.Maximum))
        f.btn_auto_START.Checked = False
        ' Stopping sets Manual to 6000 at once, without pumping.
        Assert.Equal(6000, f.Manual.Value)
        f.rb_auto_step.Checked = True
        f.btn_auto_START.Checked = True
        Pump(250)
        ' In step mode, after 250 ms Manual must sit on one of its two limits rather than between
        ' them.
        Assert.Contains(f.Manual.Value, {f.Manual.Minimum, f.Manual.Maximum})
        f.btn_auto_START.Checked = False
        Assert.Equal(6000, f.Manual.Value)
    End Sub

    <Fact>
    Public Sub FailSafeTest_Speed_OverloadProtection_DeadBand()
        Dim f = Connected()
        f.btn_pos_1800.PerformClick()
        Pump(300)
        Dim manual = Position(f)
        ' Starting the fail-safe test moves the servo to 512 at once. Unchecking it returns the
        ' servo, after 300 ms, to the position read before.
        f.chk_failsafe_test.Checked = True
        Assert.Equal(512, Position(f))
        f.chk_failsafe_test.Checked = False
        Pump(300)
        Assert.Equal(manual, Position(f))
        ' Radio buttons write as soon as they are checked: rb_speed_40 stores 21 at address 6, and
        ' rb_OLP_30 stores 30 at address 33.
        f.rb_speed_40.Checked = True
        Assert.Equal(21, Peek(f, 6))
        f.rb_OLP_30.Checked = True
        Assert.Equal(30, Peek(f, 33))
        ' The deadband label follows the scroll bar at once, and btn_set_deadband writes that
        ' value, 9, to address 2.
        f.hs_deadband.Value = 9
        Assert.Equal("9", f.lbl_deadband_value.Text)
        f.btn_set_deadband.PerformClick()
        Assert.Equal(9, Peek(f, 2))
    End Sub

    <Fact>
    Public Sub EpaSettingCentreSliderLeft_ThenCancel()
        Dim f = Connected()
        f.chk_EPA_Setting.Checked = True
        ' After 100 ms with the EPA setting on, the parameter group's label reads 512.
        Pump(100)
        Assert.Equal("512", f.lbl_temp_value_on_param_grouop.Text)
        f.btn_EPA_Center.PerformClick()
        Assert.True(f.lbl_EPA_Center.Visible)
        ' The scroll handler is called directly with a ThumbPosition event at 6750, which the
        ' window shows as 80.
        Run(f, "HScrollBar_EPA_Scroll", f.HScrollBar_EPA, New ScrollEventArgs(ScrollEventType.ThumbPosition, 6750))
        Assert.Equal("80", f.lbl_EPA_Value.Text)
        Pump(100)
        f.btn_EPA_left_or_right.PerformClick()
        ' btn_EPA_left_or_right writes 80 to address 20. Cancel then restores the 128 that address
        ' held and disables OK.
        Assert.Equal(80, Peek(f, 20))
        f.btn_EPA_Cancel.PerformClick()
        Assert.Equal(128, Peek(f, 20))
        Assert.False(f.btn_EPA_OK.Enabled)
        ' The whole EPA sequence must produce exactly these two messages, in this order.
        Assert.Equal({"Left is set", "CANCEL"}, Messages)
    End Sub

    <Fact>
    Public Sub TenClicksShowThePasswordBox_RcdAndValdania_ServiceControls()
        Dim f = Connected()
        For k = 1 To 10
            ' Run supplies the sender and EventArgs on each of the ten calls; only after all ten
            ' must the text box be visible.
            Run(f, "connected_Click")
        Next
        Assert.True(f.text_failsafe_info.Visible)
        ' The window reacts as soon as the text is set, with no pumping. This entry hides both the
        ' tab control and the text box.
        f.text_failsafe_info.Text = "rcd"
        Assert.False(f.TabControl1.Visible)
        Assert.False(f.text_failsafe_info.Visible)
        ' This entry shows the tab control and enables GroupBox16.
        f.text_failsafe_info.Text = "valdania"
        Assert.True(f.TabControl1.Visible)
        Assert.True(f.GroupBox16.Enabled)
        f.TabControl1.SelectedTab = f.TabPage2
        f.Button8.PerformClick()
        ' On the service tab, Button8 reads 512 into TextBox9 and Button1 shows 0 in TextBox6.
        Assert.Equal("512", f.TextBox9.Text)
        f.Button1.PerformClick()
        Assert.Equal("0", f.TextBox6.Text)
    End Sub

    <Theory>
    <InlineData("35", False, 7200, 4800, "1", True, False)>
    <InlineData("24", False, 7200, 4800, "2", True, False)>
    <InlineData("24", True, 8680, 3320, "3", False, True)>
    <InlineData("22", True, 8400, 3600, "4", False, False)>
    Public Sub VersionCheck_PicksTheManualRangeAndGroupsByVersionAndCheckBox1(ByVal version As String, ByVal cb1 As Boolean, ByVal max As Integer, ByVal min As Integer, ByVal branch As String, ByVal olp As Boolean, ByVal failsafe As Boolean)
        ' The form is never shown, so Load and the hand-shake do not run. Using disposes it, since
        ' CloseAll closes only forms listed in OpenForms.
        Using f As New MelreZo.frmWin5xxx7xxx
            f.Verdion_value.Text = version
            f.apos.Text = "128"
            f.aneg.Text = "128"
            f.sref.Text = "1500"
            f.CheckBox1.Checked = cb1
            Assert.Equal("", f.TextBox10.Text)
            ' start_open is set through reflection before version_check runs. TextBox10 starts
            ' empty, so its text afterwards names the branch taken.
            SetField(f, "start_open", True)
            f.version_check()
            ' For example, version 24 with CheckBox1 checked gives a range of 3320 to 8680, branch
            ' 3, OLP off and fail-safe on. Unchecked, it gives 4800 to 7200 and branch 2, so
            ' CheckBox1 alone changes the result.
            Assert.Equal({max, min}, {f.Manual.Maximum, f.Manual.Minimum})
            Assert.Equal(branch, f.TextBox10.Text)
            Assert.Equal({olp, failsafe}, {f.group_OLP.Enabled, f.group_FailSafe.Enabled})
        End Using
    End Sub

    <Fact>
    Public Sub Checksums_AFrameSummingTo256SendsZero_AndAddress28KeepsTheBlockAtZero()
        Dim f = Connected()
        f.kv.Text = "152"
        f.kv_button.PerformClick()
        Assert.Equal(152, Peek(f, 6))
        ' Writing 152 to address 6 must still leave addresses 0 to 28 summing to a multiple of
        ' 256.
        Assert.Equal(0, Enumerable.Range(0, 29).Sum(Function(a) Peek(f, a)) Mod 256)
        ' Address 157 is read before the next write so its change can be checked.
        Dim ram = Peek(f, 157)
        f.kv.Text = "153"
        f.kv_button.PerformClick()
        ' Raising kv by one lowers address 157 by one, modulo 256. Adding 255 keeps the expected
        ' value from going negative, so a reading of 0 expects 255.
        Assert.Equal((ram + 255) Mod 256, Peek(f, 157))
    End Sub

    <Fact>
    Public Sub SpeedButtons_ReadServoCheckingOneWritesNothing()
        Dim f = Connected()
        f.kv.Text = "30"
        f.kv_button.PerformClick()
        ' Refresh checks rb_speed_60 for the 30 read from address 6, and address 6 must still hold
        ' 30 afterwards.
        f.btn_Refresh.PerformClick()
        Assert.True(f.rb_speed_60.Checked)
        Assert.Equal(30, Peek(f, 6))
    End Sub

    <Fact>
    Public Sub EpaLeftOrRight_AboveTheMaximumWrites255()
        Dim f = Connected()
        f.chk_EPA_Setting.Checked = True
        Pump(100)
        f.btn_EPA_Center.PerformClick()
        Run(f, "HScrollBar_EPA_Scroll", f.HScrollBar_EPA, New ScrollEventArgs(ScrollEventType.ThumbPosition, 5250))
        ' The label is set by hand to 300 after the scroll. The button then puts 255 both into
        ' apos and at address 19.
        f.lbl_EPA_Value.Text = "300"
        Pump(100)
        f.btn_EPA_left_or_right.PerformClick()
        Assert.Equal("255", f.apos.Text)
        Assert.Equal(255, Peek(f, 19))
    End Sub

End Class
