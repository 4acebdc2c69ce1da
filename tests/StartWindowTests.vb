<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartWindowTests
    Implements IDisposable

    Private ReadOnly log As String = AppDomain.CurrentDomain.BaseDirectory & "dpc11.log"

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.WriteAllText(log, vbLf & "0" & vbLf)
        CloseAll()
    End Sub

    <Fact>
    Public Sub S1_StartWindowShowsOneButtonPerWindow()
        Dim s As New MelreZo.SplashScreen2
        s.Show()
        Pump(100)
        Assert.True(s.Visible)
        Assert.Equal({"D-SERIES", "HS-5/7"}, s.Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray())
    End Sub

End Class
