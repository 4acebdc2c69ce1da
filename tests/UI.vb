''' <summary>Helpers the tests share: pumping the message loop, closing the MessageBoxes that
''' handlers open, calling a form's private handlers, and the stand-in's two test hooks.</summary>
Module UI

    Public Declare Sub SIStub_Reset Lib "SiUSBXp.dll" ()
    Public Declare Sub SIStub_SetAttached Lib "SiUSBXp.dll" (ByVal attached As Integer)

    ''' <summary>Texts of the MessageBoxes closed since the last CloseAll.</summary>
    Public ReadOnly Messages As New List(Of String)

    Private WithEvents closer As New Timer With {.Interval = 50, .Enabled = True}

    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Runs the message loop for ms milliseconds, so timers tick and forms paint.</summary>
    Public Sub Pump(ByVal ms As Integer)
        Dim t = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While DateTime.Now < t
    End Sub

    ''' <summary>Does what the user does in the next modal window (a file dialog, Dialog2), then closes it.</summary>
    Public Sub OnModal(ByVal act As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim m = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal AndAlso x.GetType().Name <> "MessageBoxForm")
                               If m Is Nothing Then Return
                               t.Stop()
                               act(m)
                               m.Close()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Calls a private method of obj by name, as its event would.</summary>
    Public Function Run(ByVal obj As Object, ByVal name As String, ParamArray args() As Object) As Object
        Dim m = obj.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        If args.Length = 0 AndAlso m.GetParameters().Length = 2 Then args = {obj, EventArgs.Empty}
        Return m.Invoke(obj, args)
    End Function

    ''' <summary>Closes every window a test left open, powers the stand-in servo up anew, and lets the
    ''' next start window be the program's first again; Messages starts empty.</summary>
    Public Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Pump(50)
        SIStub_SetAttached(1)
        SIStub_Reset()
        Messages.Clear()
        GetType(MelreZo.SplashScreen2).GetField("started", BindingFlags.Static Or BindingFlags.NonPublic).SetValue(Nothing, False)
    End Sub

End Module
