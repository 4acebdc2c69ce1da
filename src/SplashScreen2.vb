''' <summary>
''' The start window: one button per product window. Line 2 of dpc11.log beside the exe, written
''' by the "Start Window setting" menu, skips it: 1 opens Form3 (D-SERIES), 3 frmWin5xxx7xxx (HS-5/7).
''' </summary>
Public Class SplashScreen2

    Private Shared started As Boolean

    Private Sub SplashScreen2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only when the program starts, not when a window goes back to the start window.
        If started Then Exit Sub
        started = True
        ' A missing log, or one with fewer than two lines, shows the start window.
        Dim line As String = ""
        Try
            line = IO.File.ReadAllLines(AppDomain.CurrentDomain.BaseDirectory & "\dpc11.log")(1)
        Catch ex As Exception
        End Try
        If line = "1" Then
            btn_D_Series_Click(Nothing, Nothing)
        ElseIf line = "3" Then
            btn_HS_5_7_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btn_D_Series_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_D_Series.Click
        Dim f As New Form3
        f.Show()
        Me.Close()
    End Sub

    Private Sub btn_HS_5_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_HS_5_7.Click
        Dim f As New frmWin5xxx7xxx
        f.Show()
        Me.Close()
    End Sub

End Class
