' Declares the window's controls and the form-level variables that its event handlers share, as
' one part of the partial Form1 class. The constructor runs InitializeComponent first, so that the
' control fields hold instances before any handler reads them. Dispose releases the designer's
' components container only when disposing is True, and always passes the call on to the base
' Form. Every plain field below is instance state that lives as long as the form and starts at its
' default: zero, Nothing, False, or a zero-filled array.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Timers
Imports System.IO.Ports
Imports System.Security.Cryptography

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent is what assigns the control fields. Until it has run they are Nothing,
    ''' so any code placed before this call must not touch a control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Form's Dispose still runs if disposing the container
        ' throws, so the window handle and base resources are released either way.
        Try
            ' A False disposing means the call comes from finalization, where managed objects such
            ' as the container must be left alone. The Nothing check covers a form for which no
            ' container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on these fields receive the controls' events.
    ''' If a field is assigned a new object, those handlers move to the new object.
    ''' </summary>
    Friend WithEvents stell_limit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents START As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Step1 As System.Windows.Forms.RadioButton
    Friend WithEvents Sweep As System.Windows.Forms.RadioButton
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    ''' <summary>
    ''' These timers are fully qualified because both System.Timers and System.Threading, imported
    ''' above, also define a Timer type. Being Windows Forms timers, their Tick events run on the UI
    ''' thread and can touch controls directly.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar6 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Fail_Sfae As System.Windows.Forms.CheckBox
    Friend WithEvents Direction As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Factory_Para As System.Windows.Forms.RadioButton
    Friend WithEvents User_Para As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Setting As System.Windows.Forms.CheckBox
    Friend WithEvents EPA As System.Windows.Forms.HScrollBar
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents High_re As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents OPEN As System.Windows.Forms.Button
    Friend WithEvents SAVE As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents connected As System.Windows.Forms.Label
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
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents StartConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HSB9XXXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HS57ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox

    'Device List
    Private gNumDevices As Integer          'The number of DPC11 found during the last Device Scan
    ''' <summary>
    ''' Two separate counters let the result of the last finished scan stay readable while a new
    ''' scan is still counting.
    ''' </summary>
    Private cNumDevices As Integer          'The number of DPC11 found during the current Device Scan
    ''' <summary>
    ''' Because the index is zero based, it ranges from 0 to gNumDevices - 1 when devices are
    ''' present. It has no valid value when the count is zero.
    ''' </summary>
    Private gDeviceNum As Integer           'The Zero based index of the device that is currently open

    'USB handle
    Private gHandle As Long

    ''' <summary>
    ''' In VB.NET Long is 64 bits wide, the same width as gHandle.
    ''' </summary>
    Dim buf1 As Long

    Dim buf2 As Integer

    ''' <summary>
    ''' A VB array size is its upper bound, so buf4(36) holds 37 bytes with indices 0 through 36.
    ''' </summary>
    Dim buf4(36) As Byte

    Dim buf3 As Integer

    Dim buf31 As Integer

    ''' <summary>
    ''' Like the byte buffers, this holds one more element than the number written: 101 Chars,
    ''' indices 0 to 100.
    ''' </summary>
    Dim mona(100) As Char

    ''' <summary>
    ''' Holds 10001 bytes, indices 0 to 10000, all zero until written.
    ''' </summary>
    Dim buf5(10000) As Byte

    Dim sstart As Integer

    ''' <summary>
    ''' Eleven strings, indices 0 to 10. Each is Nothing until assigned, not an empty string.
    ''' </summary>
    Dim sbuf(10) As String

    ''' <summary>
    ''' Declared with no bounds, so this is Nothing until an array is assigned, for example from
    ''' String.Split. Reading its Length or an element before that throws NullReferenceException.
    ''' </summary>
    Dim sbufArray() As String

    Dim TestArray() As String

    ''' <summary>
    ''' Holds 201 bytes, indices 0 to 200.
    ''' </summary>
    Dim write(200) As Byte

    ''' <summary>
    ''' These short-named counters are form fields rather than locals. Their values persist between
    ''' calls, and any handler that uses one changes it for every other handler.
    ''' </summary>
    Dim a As Integer

    Dim c As Integer

    Dim i As Integer

    Dim f As Integer

    Dim a2 As Integer

    Dim a3 As Integer

    Dim a4 As Integer

    Dim epa_ref As Integer

    Dim epa_adc As Integer

    Dim st As Integer

    Dim SA As Integer      'Stick_analog

    Dim RC As Integer     'Receive_counter

    Dim t3 As Integer    'Rec_package_Timeout

    Dim ss As Integer

    Dim sss As Integer

    Dim ccr As Integer

    Dim ioffset_M As Integer

    ''' <summary>
    ''' Holds six bytes, indices 0 to 5.
    ''' </summary>
    Dim read(5) As Byte

    ''' <summary>
    ''' Holds 51 bytes, indices 0 to 50.
    ''' </summary>
    Dim return_p(50) As Byte

    Dim address As Integer

    Dim cmd As Integer

    Dim data As Integer

    Dim high As Integer

    Dim low As Integer

    Dim RPB As Integer

    Dim counter As Integer

    Dim sm As Integer

    Dim dc As Integer

    Dim fc As Integer

    ''' <summary>
    ''' Holds 301 strings, indices 0 to 300, each Nothing until assigned.
    ''' </summary>
    Dim bufRP(300) As String

    ''' <summary>
    ''' Declared as Object, so member calls on it are late bound and resolved at run time. That
    ''' compiles only with Option Strict Off, and a misspelled member fails at run time rather than
    ''' at compile time.
    ''' </summary>
    Dim wshshell As Object

    Dim sp As String

    Dim sp2 As String

    Dim Model_namet As String

    Dim ok As String

    Dim dd As String

    ''' <summary>
    ''' The explicit False is the same as the Boolean default, so each of these flags starts cleared
    ''' every time a new Form1 is created.
    ''' </summary>
    Dim port_open As Boolean = False

    Dim start_open As Boolean = False

    Dim check_servo As Boolean = False

    Dim fs_open As Boolean = False

    Dim dr_servo As Boolean = False

    Dim RF As Boolean = False

    Dim RFT As Boolean = False

    ''' <summary>
    ''' Both start as Nothing and must be built over an open stream before use. Closing either one
    ''' also closes the stream it wraps.
    ''' </summary>
    Dim BW As System.IO.BinaryWriter

    Dim BR As System.IO.BinaryReader

    Dim pn As Integer

    Dim mamm As Integer

    Dim mimm As Integer

    Dim pos As Integer

    Dim length As Integer

    ''' <summary>
    ''' Holds 51 bytes, indices 0 to 50. Like every array field here, it keeps its contents between
    ''' calls until it is overwritten or reallocated.
    ''' </summary>
    Dim value(50) As Byte

End Class
