' Declares the controls and class-level working fields of a Windows Forms window. The controls
' include buttons for reading and writing parameters, an EPA group with a scroll bar and left,
' right and center buttons, a deadband scroll bar, open and save buttons, several timers, a menu
' strip and a serial port. No logic runs here. The fields act as state shared by the form's event
' handlers: they are set once when the form is created, and each handler reads whatever value the
' last handler wrote.
Imports System.ComponentModel
Imports System.Threading
Imports System.IO


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents rb_speed_50 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Each control field is declared WithEvents, so handler methods can attach to it with a
    ''' Handles clause. Assigning a different object to the field moves those handlers onto the new
    ''' object.
    ''' </summary>
    Friend WithEvents btn_write_all_param As System.Windows.Forms.Button
    Friend WithEvents btn_read_factory_param As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Factory_Para As System.Windows.Forms.RadioButton
    Friend WithEvents User_Para As System.Windows.Forms.RadioButton
    Friend WithEvents group_EPA As System.Windows.Forms.GroupBox
    Friend WithEvents btn_EPA_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_EPA_OK As System.Windows.Forms.Button
    Friend WithEvents lbl_EPA_Value As System.Windows.Forms.Label
    Friend WithEvents lbl_EPA_Left As System.Windows.Forms.Label
    Friend WithEvents lbl_EPA_Right As System.Windows.Forms.Label
    Friend WithEvents lbl_temp_value_on_param_grouop As System.Windows.Forms.Label
    Friend WithEvents btn_EPA_left_or_right As System.Windows.Forms.Button
    Friend WithEvents btn_epa_reset As System.Windows.Forms.Button
    Friend WithEvents btn_EPA_Center As System.Windows.Forms.Button
    Friend WithEvents chk_EPA_Setting As System.Windows.Forms.CheckBox
    Friend WithEvents HScrollBar_EPA As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread through the message loop. A Tick handler
    ''' can update controls directly, but the form cannot respond while that handler runs.
    ''' </summary>
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents High_re As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_EPA_FS_Position As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents group_OpenSave As System.Windows.Forms.GroupBox
    Friend WithEvents btn_OPEN As System.Windows.Forms.Button
    Friend WithEvents btn_SAVE As System.Windows.Forms.Button
    Friend WithEvents btn_program_reset As System.Windows.Forms.Button
    Friend WithEvents btn_Refresh As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents text_failsafe_info As System.Windows.Forms.TextBox
    Friend WithEvents panel_interface_connection As System.Windows.Forms.Panel
    Friend WithEvents lbl_connect_info As System.Windows.Forms.Label
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Manual2 As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Like the other Windows Forms timers, this one does not raise Tick until it is enabled. Its
    ''' handler runs between other UI events, never at the same time as them.
    ''' </summary>
    Friend WithEvents Timer_WriteParams As System.Windows.Forms.Timer
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_EPA_Center As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents StartConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HSB9XXXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HS57ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents btn_set_deadband As System.Windows.Forms.Button
    Friend WithEvents lbl_deadband_value As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents hs_deadband As System.Windows.Forms.HScrollBar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.IO.Ports.SerialPort raises DataReceived on a thread-pool thread, not on the UI
    ''' thread. Any handler that touches controls must marshal the call through Invoke or
    ''' BeginInvoke.
    ''' </summary>
    Friend WithEvents serialport As System.IO.Ports.SerialPort

    ''' <summary>
    ''' Integer fields start at zero and String, Object and array fields start as Nothing when the
    ''' form is constructed. Their values persist across event handlers rather than resetting on
    ''' each call.
    ''' </summary>
    Dim gNumDevices As Integer
    Dim cNumDevices As Integer
    Dim gDeviceNum As Integer
    ''' <summary>
    ''' Long is 64 bits wide in Visual Basic .NET, twice the width of Integer.
    ''' </summary>
    Dim gHandle As Long

    Dim buf1 As Long

    Dim buf2 As Integer

    Dim buf3 As Integer
    Dim buf31 As Integer
    Dim sstart As Integer
    ''' <summary>
    ''' Both arrays are Nothing until something assigns them, for example String.Split or ReDim.
    ''' Reading an element or Length before that throws a NullReferenceException.
    ''' </summary>
    Dim sbufArray() As String
    Dim TestArray() As String
    ''' <summary>
    ''' In Visual Basic .NET the As clause applies to every name in the list, so a, c, i and f are
    ''' all Integer. The same rule makes RPB and counter Integer, and pn, mamm and mimm Integer,
    ''' further down.
    ''' </summary>
    Dim a, c, i, f As Integer
    Dim a2 As Integer
    Dim a3 As Integer
    Dim a4 As Integer
    Dim epa_ref As Integer
    Dim epa_adc As Integer
    Dim st As Integer
    Dim SA As Integer
    Dim RC As Integer
    Dim t3 As Integer
    Dim ss As Integer
    Dim sss As Integer
    Dim ccr As Integer
    Dim ioffset_M As Integer
    Dim address As Integer
    Dim cmd As Integer
    Dim data As Integer
    Dim check_sum As Integer
    ''' <summary>
    ''' read_servo's loop counter; a field because read_servo sends address = cnt after its loops.
    ''' </summary>
    Dim cnt As Integer
    Dim high As Integer
    Dim low As Integer
    Dim RPB, counter As Integer
    Dim sm As Integer
    Dim dc As Integer
    Dim fc As Integer
    'String
    ' Object
    Dim wshshell As Object
    ' string
    Dim sp As String
    Dim sp2 As String
    ''' <summary>
    ''' Empty selects the USB link (SI_*); a port name would select serialport. Nothing sets it.
    ''' </summary>
    Dim s_com_port As String = ""
    Dim Model_namet As String
    Dim ok As String
    Dim dd As String

    ' Bool


    'this program is made to test the 5xxX 7xxx servos so I wont need a setup to run them
    Dim BW As BinaryWriter
    Dim BR As BinaryReader
    ''' <summary>
    ''' As a Const, this value is fixed at compile time and substituted at each use, so it cannot be
    ''' assigned at run time. Every reference reads 3.
    ''' </summary>
    Const Count_Send_Repeat As Integer = 3
    'this will be a check for repeat commands

    Dim pn, mamm, mimm As Integer
    Dim pos, length As Integer

End Class
