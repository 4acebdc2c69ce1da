''' <summary>
''' Drives the D-SERIES window, Form3, through its controls and private handlers, then checks the
''' register values, files and text it leaves behind. Open shows a window and by default checks
''' Connect. Most tests then change a control, run a handler by name, and read the result with Reg,
''' which sets Form3's private address field by reflection before calling read_return. PickFile and
''' OnModal are called before the action that opens a dialog. All tests share dpc11.log beside the
''' test binary and one temp folder, and Dispose rewrites the log and closes every window.
''' </summary>
Public Class Form3Tests
    Implements IDisposable

    ''' <summary>
    ''' This is the file SplashScreen2 reads at start; its second line picks the window that opens,
    ''' "1" for Form3.
    ''' </summary>
    Private ReadOnly log As String = AppDomain.CurrentDomain.BaseDirectory & "dpc11.log"
    ''' <summary>
    ''' The name is fixed, so every run writes the same files, and CreateDirectory in New does
    ''' nothing when the folder already exists.
    ''' </summary>
    Private ReadOnly tmp As String = IO.Path.Combine(IO.Path.GetTempPath(), "form3test")

    Public Sub New()
        IO.Directory.CreateDirectory(tmp)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The first line is empty and the second is 0, which matches neither "1" nor "3" in
        ' SplashScreen2, so the next launch shows the start window.
        IO.File.WriteAllText(log, vbLf & "0" & vbLf)
        CloseAll()
    End Sub

    ''' <summary>Opens the D-SERIES window and, when asked, checks Connect.</summary>
    Private Function Open(Optional ByVal connect As Boolean = True) As MelreZo.Form3
        Dim f As New MelreZo.Form3
        f.Show()
        Pump(100)
        ' Checking Connect is what reads the servo, so tests of the unconnected state pass False.
        If connect Then f.Connect.Checked = True
        Return f
    End Function

    ''' <summary>Reads a register through the window's own read_return.</summary>
    Private Function Reg(ByVal f As MelreZo.Form3, ByVal addr As Integer) As Integer
        ' address is a private instance field, so it is set by reflection. CInt then throws if
        ' TextBox2 does not hold a number after read_return.
        f.GetType().GetField("address", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(f, addr)
        f.read_return()
        Return CInt(f.TextBox2.Text)
    End Function

    ''' <summary>The user picks a file in the file dialog that opens next.</summary>
    Private Sub PickFile(ByVal f As MelreZo.Form3, ByVal dlg As FileDialog, ByVal handler As String, ByVal path As String)
        OnModal(Sub(m)
                    dlg.FileName = path
                    ' The handler gets the dialog as sender and a fresh CancelEventArgs, the same
                    ' arguments a FileOk event passes.
                    Run(f, handler, dlg, New CancelEventArgs)
                End Sub)
    End Sub

    <Fact>
    Public Sub ConnectReadsTheServoAndUncheckingDisconnects()
        SIStub_SetAttached(2)
        Dim f = Open(False)
        Assert.Equal(Color.Green, f.Panel1.BackColor)
        f.Connect.Checked = True
        Assert.Equal("Servo Connection is Complete.", f.connected.Text)
        Assert.Equal("D945", f.Label13.Text)
        Assert.Equal("40", f.TextBox39.Text)
        Assert.Equal("2012 / 2 / 14", f.TextBox11.Text)
        Assert.Equal("4", f.TextBox20.Text)
        f.Connect.Checked = False
        Assert.Equal("Please check your servo connection.", f.connected.Text)
        Assert.False(f.GroupBox1.Enabled)

        ' With no device attached, the pause gives the window time to turn the panel red and
        ' disable Connect.
        SIStub_SetAttached(0)
        Pump(200)
        Assert.Equal(Color.Red, f.Panel1.BackColor)
        Assert.False(f.Connect.Enabled)
        Dim c = f.connected.ForeColor
        ' Timer13_Tick is run directly to show that it changes the message colour while
        ' disconnected.
        Run(f, "Timer13_Tick")
        Assert.NotEqual(c, f.connected.ForeColor)
        SIStub_SetAttached(1)
        Pump(200)
        Assert.True(f.Connect.Enabled)
    End Sub

    <Fact>
    Public Sub ProgramGroupWritesTheServo()
        Dim f = Open()
        f.ComboBox1.Text = "7"
        f.Button15.PerformClick()
        Assert.Equal(7, Reg(f, 50))
        f.RadioButton2.Checked = True
        Assert.Equal(3, Reg(f, 96))
        f.RadioButton31.Checked = True
        Assert.Equal(8, Reg(f, 78))
        f.RadioButton17.Checked = True
        Assert.Equal(50, Reg(f, 156))
        f.CheckBox169.Checked = True
        Assert.Equal(0, Reg(f, 76))
        Run(f, "Button73_Click")
        Run(f, "Button71_Click_1")
        Assert.Equal(1843, Reg(f, 100))
    End Sub

    <Fact>
    Public Sub SaveThenOpenWritesEveryRegisterBack()
        Dim f = Open()
        Dim file = IO.Path.Combine(tmp, "d3.HDP")
        ' Distinct values go to registers 56 and 188 before saving, so that they can be told apart
        ' from the 5s written after.
        f.TextBox35.Text = "1000"
        Run(f, "Button23_Click")
        f.TextBox85.Text = "77"
        Run(f, "Button78_Click")
        PickFile(f, f.SaveFileDialog1, "SaveFileDialog1_FileOk", file)
        f.SAVE.PerformClick()
        Assert.Contains("Save completed.!!", Messages)
        ' 162 bytes is the size Save writes; ExportsWriteTextReports builds an .HDP of the same
        ' size by hand.
        Assert.Equal(162, New IO.FileInfo(file).Length)
        Dim baud = f.ComboBox2.SelectedIndex

        f.TextBox35.Text = "5"
        Run(f, "Button23_Click")
        Assert.Equal(5, Reg(f, 56))
        f.TextBox85.Text = "5"
        Run(f, "Button78_Click")
        ' The baud selection is also moved away from the saved one, so register 52 can only match
        ' baud if Open wrote it back.
        f.ComboBox2.SelectedIndex = (baud + 1) Mod f.ComboBox2.Items.Count
        PickFile(f, f.OpenFileDialog1, "OpenFileDialog1_FileOk", file)
        f.OPEN.PerformClick()
        ' The completion message is awaited for up to 20 seconds, so a stalled Open fails the
        ' asserts below instead of hanging the test.
        Dim t = DateTime.Now.AddSeconds(20)
        Do While Not Messages.Contains("Open completed.!!") AndAlso DateTime.Now < t
            Pump(100)
        Loop
        Assert.Equal(1000, Reg(f, 56))
        Assert.Equal(77, Reg(f, 188))
        Assert.Equal(baud, Reg(f, 52))
    End Sub

    <Fact>
    Public Sub ServiceTabsOpenReadAndWrite()
        Dim f = Open()
        f.Servo_ID.Text = "625"
        For i = 1 To 3
            Run(f, "Label13_Click")
        Next
        Assert.True(f.TextBox82.Visible)
        f.TextBox82.Text = "servo$"
        Assert.True(f.tap.Visible)
        Assert.Equal("0", f.Servo_ID.Text)

        Run(f, "Read1_Click")
        Assert.Equal("OK", f.Label23.Text)
        f.TextBox34.Text = "1234"
        Run(f, "Button22_Click")
        Assert.Equal(1234, Reg(f, 58))
        f.TextBox77.Text = "4321"
        Run(f, "Button55_Click")
        Assert.Equal(4321, Reg(f, 204))
        ' Two different values are tried, so a register left unchanged by the first pass cannot
        ' pass the second.
        For Each v In {7, 40}
            f.HScrollBar7.Value = v
            ' Setting Value does not raise Scroll, so the handler is run by hand with a matching
            ' ScrollEventArgs.
            Run(f, "HScrollBar7_Scroll", f.HScrollBar7, New ScrollEventArgs(ScrollEventType.ThumbPosition, v))
            Assert.Equal(v, Reg(f, 78))
        Next
    End Sub

    <Fact>
    Public Sub ExportsWriteTextReports()
        Dim f = Open()
        Dim report = IO.Path.Combine(tmp, "d5.txt")
        f.TextBox107.Text = "11"
        Run(f, "Button93_Click")
        f.TextBox106.Text = "22"
        Run(f, "Button92_Click")
        PickFile(f, f.SaveFileDialog2, "SaveFileDialog2_FileOk", report)
        Run(f, "Parameter_export_bt_Click")
        Assert.Contains("Serial No Sub               =  12045", IO.File.ReadAllText(report))
        Assert.Contains("P-gain                      =  11", IO.File.ReadAllText(report))

        Dim hdp = IO.Path.Combine(tmp, "d5.HDP")
        Dim bytes(161) As Byte
        ' The bytes are low byte first: 57 + 2 × 256 = 569, and word 21 starts at byte 42 because
        ' each word is two bytes.
        bytes(42) = 57 : bytes(43) = 2         ' word 21, the serial number: 569
        IO.File.WriteAllBytes(hdp, bytes)
        ' The earlier report is deleted, so the assert below can only see the new export.
        IO.File.Delete(report)
        ' Both dialogs are answered in order: first the .HDP to read, then the report file to
        ' write.
        OnModal(Sub(m)
                    f.OpenFileDialog3.FileName = hdp
                    Run(f, "OpenFileDialog3_FileOk", f.OpenFileDialog3, New CancelEventArgs)
                    PickFile(f, f.SaveFileDialog2, "SaveFileDialog2_FileOk", report)
                End Sub)
        Run(f, "Button97_Click")
        Assert.Contains("Serial No Sub               =  569", IO.File.ReadAllText(report))
    End Sub

    <Fact>
    Public Sub FirmwareUploadVerifies()
        Dim f = Open()
        Dim jex = IO.Path.Combine(tmp, "fw.jex")
        ' Byte i is i * 7 Mod 256 for i = 1 to 40, so the last one, at index 39, is 280 Mod 256 =
        ' 24, as in the verify line below.
        IO.File.WriteAllBytes(jex, Enumerable.Range(1, 40).Select(Function(i) CByte(i * 7 Mod 256)).ToArray())
        PickFile(f, f.OpenFileDialog2, "OpenFileDialog2_FileOk", jex)
        Run(f, "spet1_Click")
        Assert.Equal("40", f.TextBox94.Text)
        Run(f, "spet2_Click")
        Assert.Equal("success !!", f.ssd.Text)
        Assert.Contains("data39=24  /  file39=24", f.RichTextBox7.Text)

        ' An empty file must make the verify step report fail.
        IO.File.WriteAllBytes(jex, {})
        PickFile(f, f.OpenFileDialog2, "OpenFileDialog2_FileOk", jex)
        Run(f, "spet1_Click")
        Run(f, "spet2_Click")
        Assert.Equal("fail", f.ssd.Text)
    End Sub

    <Fact>
    Public Sub StartWindowMenuRewritesTheLog()
        Dim f = Open(False)
        f.DToolStripMenuItem_d.PerformClick()
        Assert.Equal("1", IO.File.ReadAllLines(log)(1))
        Assert.True(Open(False).DToolStripMenuItem_d.Checked)
        f.StartWindowToolStripMenuItem_d.PerformClick()
        Assert.Equal("0", IO.File.ReadAllLines(log)(1))
    End Sub

    <Fact>
    Public Sub ChecksumsPastA255SumWriteAndReadBack()
        Dim f = Open()
        Run(f, "Button68_Click")
        ' The last field equals the sum of the fields after the first, kept to its low byte: 0 +
        ' 110 + 2 + 255 + 255 = 622, and 622 Mod 256 = 110.
        Assert.Equal("150,0,110,2,255,255,110", f.Write_Packet.Text)
        Assert.Equal(65535, Reg(f, 110))
        Assert.Equal("105,0,110,2,255,255,110", f.Return_Packet.Text)
    End Sub

    <Fact>
    Public Sub ViewShowsTheStatusFlagBits()
        Dim f = Open()
        ' &H2005 sets bits 0, 2 and 13.
        f.TextBox18.Text = CStr(&H2005)
        f.TextBox1.Text = "0"
        Dim boxes As String = ""
        ' This runs inside the dialog and keeps the Text of each checked CheckBox, joined in
        ' control order.
        Dim readBoxes As Action(Of Form) = Sub(m) boxes = String.Join(",", m.Controls.OfType(Of CheckBox).Where(Function(c) c.Checked).Select(Function(c) c.Text))
        OnModal(readBoxes)
        Run(f, "Button17_Click")
        Assert.Equal("bit 0,bit 2,bit 13", boxes)
        ' &H45 sets bits 0, 2 and 6, and bit 6 has no box, so only bits 0 and 2 show.
        f.TextBox18.Text = CStr(&H45)
        OnModal(readBoxes)
        Run(f, "Button17_Click")
        Assert.Equal("bit 0,bit 2", boxes)
    End Sub

    <Fact>
    Public Sub BitFieldPanelsEncodeWhatTheyDecode()
        Dim f = Open()
        ' 8197 is &H2005, bits 0, 2 and 13. Checking CheckBox16 spreads them over its boxes, and
        ' unchecking packs them back into TextBox32 and register 72.
        f.TextBox32.Text = "8197"
        f.CheckBox16.Checked = True
        Assert.True(f.CheckBox114.Checked And f.CheckBox129.Checked And f.CheckBox115.Checked)
        Assert.False(f.CheckBox119.Checked)
        f.CheckBox16.Checked = False
        Assert.Equal("8197", f.TextBox32.Text)
        Assert.Equal(8197, Reg(f, 72))
        ' 65 is bits 0 and 6, which must come back unchanged as well.
        f.TextBox32.Text = "65"
        f.CheckBox16.Checked = True
        f.CheckBox16.Checked = False
        Assert.Equal(65, Reg(f, 72))

        ' &H13 is bits 0, 1 and 4.
        f.TextBox33.Text = CStr(&H13)
        f.CheckBox17.Checked = True
        Assert.False(f.CheckBox103.Checked)
        f.CheckBox17.Checked = False
        Assert.Equal(&H13, Reg(f, 70))

        f.TextBox31.Text = "2"
        f.CheckBox15.Checked = True
        Assert.True(f.CheckBox134.Checked)
        Assert.False(f.CheckBox131.Checked)
        f.CheckBox15.Checked = False
        Assert.Equal(2, Reg(f, 74))
    End Sub

    <Fact>
    Public Sub OpenWithoutAnAnsweringServoSaysSo()
        Dim f = Open()
        ' Clearing Messages keeps earlier tests' messages from satisfying the assert.
        Messages.Clear()
        SIStub_SetAttached(0)
        f.OPEN.PerformClick()
        Assert.Contains("Please check the servo connections!!", Messages)
    End Sub

End Class
