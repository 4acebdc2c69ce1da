' Reads a block of parameters, either after a device read or from a binary .HDP file, then prints
' every value as a labelled listing and offers a save dialog. A separate button writes one
' high/low pair. Button97_Click sets two slots of bufRP, calls read_return and, only if ok is
' "OK", shows an open dialog. That dialog's FileOk handler refills bufRP from the file before the
' listing is built. bufRP, bufbn, address, ok, high and low are shared across these handlers and
' the routines they call, so the order of assignments before each call matters.
Imports System.IO

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Created fresh for each file chosen in OpenFileDialog3_FileOk and closed in its Finally
    ''' block, so it never stays open between clicks.
    ''' </summary>
    Dim BR As BinaryReader
    ''' <summary>
    ''' Byte count of the last file opened, narrowed from the stream's Long length to Integer when
    ''' assigned.
    ''' </summary>
    Dim length As Integer

    Friend WithEvents Direction As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Its text becomes the header line of the listing built in Button97_Click.
    ''' </summary>
    Friend WithEvents Label13 As System.Windows.Forms.Label

    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        ' Slots 65 and 66 both take the same text box value before read_return runs, and both are
        ' printed again near the end of the listing. The text is converted implicitly, so
        ' non-numeric input fails here before anything is read.
        bufRP(65) = TextBox83.Text
        bufRP(66) = TextBox83.Text
        ' address is set immediately before read_return and used as given.
        address = 178
        read_return()
        ' Copies TextBox2 into TextBox4 after the read, whatever the value of ok.
        TextBox4.Text = TextBox2.Text
        ' When ok is anything but "OK", the empty Else branch skips the file step, and the listing
        ' shows bufRP as it already stands.
        If ok = "OK" Then
            With OpenFileDialog3
                .InitialDirectory = sp & "\DPC-11\D_Series"
                .Filter = "Text FIle|*.HDP"
                .FilterIndex = 1
                .Title = "Open an Text File"
                .RestoreDirectory = True
            End With
            ' ShowDialog is modal, and FileOk fires before it returns. So when the user picks a
            ' file, bufRP already holds that file's values when the listing below is built. On
            ' cancel, bufRP is left unchanged.
            OpenFileDialog3.ShowDialog()
        Else

        End If
        ' Assigning rather than appending clears the previous listing. Every later line appends
        ' one "name = value" entry ending in vbCr. Str puts a leading space before non-negative
        ' numbers, so values line up one column after the equals sign.
        RichTextBox8.Text = Label13.Text & " Parameter" & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "ID                          = " & Str(bufRP(0)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Baud Rate                   = " & Str(bufRP(1)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Simple Return Delay         = " & Str(bufRP(2)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Normal Return Delay         = " & Str(bufRP(3)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Position Fail Safe          = " & Str(bufRP(4)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Dead Band                   = " & Str(bufRP(5)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Position Max                = " & Str(bufRP(6)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Position Min                = " & Str(bufRP(7)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Velocity max                = " & Str(bufRP(8)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Torque max                  = " & Str(bufRP(9)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Voltage max                 = " & Str(bufRP(10)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Voltage Min                 = " & Str(bufRP(11)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Temperature Max             = " & Str(bufRP(12)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "CCW/CW                      = " & Str(bufRP(13)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Soft Start Speed            = " & Str(bufRP(14)) & vbCr
        ' Indices are not printed in numeric order. 62 and 64 follow 14, and slots 15 to 17 are
        ' never printed.
        RichTextBox8.Text = RichTextBox8.Text & "Power Down time(s)          = " & Str(bufRP(62)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Position slope              = " & Str(bufRP(64)) & vbCr

        RichTextBox8.Text = RichTextBox8.Text & "Product No                  = " & Str(bufRP(18)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Product Version             = " & Str(bufRP(19)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Firmware Version            = " & Str(bufRP(20)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Serial No Sub               = " & Str(bufRP(21)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Serial No Main              = " & Str(bufRP(22)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "IC Serial No Sub            = " & Str(bufRP(23)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "IC Serial No Main           = " & Str(bufRP(24)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Firmware Upgrade            = " & Str(bufRP(25)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "RX Byte Interval            = " & Str(bufRP(26)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Simple Return Limit Time    = " & Str(bufRP(27)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PWM Ext. Delay Time         = " & Str(bufRP(28)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PWM Normal ACK Min          = " & Str(bufRP(29)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PWM Normal Hold Limit       = " & Str(bufRP(30)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Motor Turn Direction        = " & Str(bufRP(31)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Motor PWM Period            = " & Str(bufRP(32)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Motor Deadtime              = " & Str(bufRP(33)) & vbCr

        RichTextBox8.Text = RichTextBox8.Text & "PID Pos.P Gain              = " & Str(bufRP(34)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PID Pos.D Gain              = " & Str(bufRP(35)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PID Pos.I Gain              = " & Str(bufRP(36)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PID Pos. Deadband           = " & Str(bufRP(37)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. Min/Max margine        = " & Str(bufRP(38)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. 4095                   = " & Str(bufRP(39)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. 0                      = " & Str(bufRP(40)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. Lock limit             = " & Str(bufRP(41)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. Lock Time              = " & Str(bufRP(42)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. Lock Torque ratio      = " & Str(bufRP(43)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Torque Lock Time " & vbTab & "          = " & Str(bufRP(44)) & vbCr

        RichTextBox8.Text = RichTextBox8.Text & "Temper. Lock limit          = " & Str(bufRP(45)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Temper. Lock Time           = " & Str(bufRP(46)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PID Pos. Sampling           = " & Str(bufRP(47)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Velocity Sampling           = " & Str(bufRP(48)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Hermite Sampling            = " & Str(bufRP(49)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "ADC Sampling                = " & Str(bufRP(50)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Temper. 25 Deg              = " & Str(bufRP(51)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Temper. 50 Deg              = " & Str(bufRP(52)) & vbCr

        RichTextBox8.Text = RichTextBox8.Text & "Pos. PWM 2400               = " & Str(bufRP(53)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. PWM 600                = " & Str(bufRP(54)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. PWM 1500               = " & Str(bufRP(55)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PWM_IN_SIGNAL_RANGE         = " & Str(bufRP(63)) & vbCr
        ' The order is 63, 61, 57 and so on, with 56 printed on its own further down. Any layout
        ' change must keep each label paired with its index.
        RichTextBox8.Text = RichTextBox8.Text & "I_comp_max                  = " & Str(bufRP(61)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. Virtual Bit            = " & Str(bufRP(57)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Pos. Oversampling Bit       = " & Str(bufRP(58)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "PID Pos. Para P Gain        = " & Str(bufRP(59)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Motor. Deadband Offset      = " & Str(bufRP(60)) & vbCr

        RichTextBox8.Text = RichTextBox8.Text & "Motor PSC                   = " & Str(bufRP(56)) & vbCr

        RichTextBox8.Text = RichTextBox8.Text & "Vib sign Ghange Margine     = " & Str(bufRP(65)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vib Min/Max Margine         = " & Str(bufRP(66)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vip Good Check No" & vbTab & "          = " & Str(bufRP(67)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vip Speed check No          = " & Str(bufRP(68)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vip D Gain Min              = " & Str(bufRP(69)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vabration Deadband Min      = " & Str(bufRP(70)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vabration Deadband Max      = " & Str(bufRP(71)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vabration Deadband Delay    = " & Str(bufRP(72)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vabration Deadband P Gain   = " & Str(bufRP(73)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vabration Check Max No      = " & Str(bufRP(74)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vib PWM In Deadband         = " & Str(bufRP(75)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "Vib PWM In Good No          = " & Str(bufRP(76)) & vbCr
        ' P-gain reads slot 78 and D-gain slot 77, so the two print in reverse index order.
        RichTextBox8.Text = RichTextBox8.Text & "P-gain                      = " & Str(bufRP(78)) & vbCr
        RichTextBox8.Text = RichTextBox8.Text & "D-gain                      = " & Str(bufRP(77)) & vbCr

        With SaveFileDialog2
            .InitialDirectory = sp & "\DPC-11\D_Series"
            .Filter = "Text FIle|*.txt"
            .FilterIndex = 1
            .Title = "Save an Text File"
            .RestoreDirectory = True
        End With
        ' The result of ShowDialog is not inspected in this handler.
        SaveFileDialog2.ShowDialog()
    End Sub

    Private Sub OpenFileDialog3_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog3.FileOk
        Dim bi As Integer
        ' File.OpenRead opens the file for reading only. Closing the BinaryReader also closes this
        ' stream.
        BR = New BinaryReader(File.OpenRead(OpenFileDialog3.FileName))
        Try
        bi = 0

        length = BR.BaseStream.Length

        ' Each byte is kept in bufbn at its own index. At every odd index, that byte and the one
        ' before it are combined into one bufRP entry. An empty file runs no passes, and a
        ' trailing odd byte reaches bufbn but is never combined.
        For bi = 0 To (length - 1)
            bufbn(bi) = BR.ReadByte
            If bi Mod 2 = 1 Then
                ' bi / 2 is a floating division, and subtracting 0.5 gives the exact integer (bi -
                ' 1) / 2, so no rounding occurs on conversion. The low byte comes first. For
                ' example, bytes &H34 at index 4 and &H12 at index 5 give bi = 5, slot 2, and the
                ' value &H34 + &H12 * &H100 = &H1234 = 4660.
                bufRP(bi / 2 - 0.5) = bufbn(bi - 1) + bufbn(bi) * &H100
            End If
        Next
        Finally
            ' Runs even if ReadByte or an array index throws partway through, so the file handle
            ' is released. bufRP may then hold a mix of old and new values.
            BR.Close()
        End Try
    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        ' write_p is called only after address, high (from TextBox111) and low (from TextBox110)
        ' are all set. Those three shared values are what it receives.
        address = 48
        high = TextBox111.Text
        low = TextBox110.Text
        write_p()
    End Sub

End Class
