Imports System.Reflection

' Drives the program as a user would: raises the controls' events and answers modal windows.
Friend Module Drive

    Friend Function Settings() As WindowsApplication1.My.MySettings
        Return WindowsApplication1.My.MySettings.Default
    End Function

    ' Calls a control's protected On... method, which raises its event to the program's handlers.
    Friend Sub Raise(ByVal target As Object, ByVal name As String, ByVal e As EventArgs)
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    ' Runs click, and act on the modal window it opens, from a timer that ticks inside that
    ' window's message loop. What act throws closes the window and is thrown here. The window is
    ' disposed afterwards: a closed dialog left to the finalizer crashes Mono at unload.
    Friend Sub ClickWith(ByVal click As Action, ByVal act As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim d As Form = Nothing
        Dim t As New Timer With {.Interval = 20}
        AddHandler t.Tick, Sub()
                               d = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(o) o.Modal)
                               If d Is Nothing Then Return
                               t.Stop()
                               Try
                                   act(d)
                               Catch ex As Exception
                                   failure = ex
                                   d.Close()
                               End Try
                           End Sub
        t.Start()
        click()
        t.Dispose()
        If d IsNot Nothing Then d.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub
End Module
