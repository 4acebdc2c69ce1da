<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartWindowTests
    Implements IDisposable

    Private ReadOnly log As String = AppDomain.CurrentDomain.BaseDirectory & "dpc11.log"

    ''' <summary>
    ''' Puts the log back to its default content and closes every window, so the next test starts
    ''' from there.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.WriteAllText(log, vbLf & "0" & vbLf)
        CloseAll()
    End Sub

    <Fact>
    Public Sub StartWindowShowsOneButtonPerWindow()
        Dim s As New MelreZo.SplashScreen2
        s.Show()
        Pump(100)
        Assert.True(s.Visible)
        ' Only the start window's direct child controls count, and their texts must be exactly
        ' these two, in this order.
        Assert.Equal({"D-SERIES", "HS-5/7"}, s.Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray())
    End Sub

    <Fact>
    Public Sub StartWindowCheckBoxShowsTheStartWindowEvenWhenTheLogSkipsIt()
        ' With this log content the start window opens Form3 by itself, and Single needs exactly
        ' one.
        IO.File.WriteAllText(log, vbLf & "1" & vbLf)
        Dim s As New MelreZo.SplashScreen2
        s.Show()
        Pump(200)
        Dim f = Application.OpenForms.OfType(Of MelreZo.Form3).Single()
        ' Checking Button10 closes Form3 and leaves a visible start window.
        f.Button10.Checked = True
        Pump(200)
        Assert.Empty(Application.OpenForms.OfType(Of MelreZo.Form3))
        Assert.Contains(Application.OpenForms.OfType(Of MelreZo.SplashScreen2), Function(x) x.Visible)
    End Sub

End Class
