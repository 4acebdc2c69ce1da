' Declares one partial form's fixed-size byte, integer, char and string buffers and its boolean
' flags as instance fields, which every member of the class shares. It also gives the form's
' constructor and its disposal.
Imports System.Math
Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.ComponentModel

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Bounds are upper indices, so each array holds one more element: buf4 has 40 bytes, 0 to 39.
    ''' </summary>
    Dim buf4(39) As Byte
    Dim buf5(10000) As Byte
    Dim sbuf(10) As String
    Dim bui(16000) As Integer '----------------{16000}
    Dim bus(32000) As Byte
    Dim bub(32000) As Byte
    Dim write(200) As Byte
    Dim bu(300) As Char
    Dim read(5) As Byte
    Dim return_p(65535) As Byte
    Dim bufRP(500) As Integer
    Dim bufbn(500) As Integer
    Dim start_open As Boolean = False
    Dim sv As Boolean = False
    Dim sv2 As Boolean = False
    Dim refl As Boolean = False
    Dim prore As Boolean = False

    ''' <summary>
    ''' Controls exist only after InitializeComponent runs, so any setup that touches them must come
    ''' after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, managed objects are left alone, and components may be
            ' Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this is in Finally, the base form is disposed even if components.Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
