Partial Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    Private buf4(39) As Byte
    Private mona(100) As Char
    Private buf5(10000) As Byte
    Private sbuf(10) As String
    Private write(200) As Byte
    Private read(5) As Byte
    Private return_p(50) As Byte
    Private bufRP(300) As String
    Private port_open As Boolean = False
    Private start_open As Boolean = False
    Private check_servo As Boolean = False
    Private fs_open As Boolean = False
    Private dr_servo As Boolean = False
    Private RF As Boolean = False
    Private RFT As Boolean = False
    Private g_reading As Boolean = False
    Private check_step As Integer = 0
    Private value(50) As Byte
    Private f_write_checksum As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'System.Windows.Forms.Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

End Class
