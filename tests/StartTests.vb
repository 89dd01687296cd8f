Public Class StartTests
    Implements IDisposable

    <Fact>
    Public Sub StartShowsTheSplashAndItsTimerOpensTheMainWindow()
        Dim splash As LoadingSVC = Nothing
        Dim giveUp = DateTime.Now.AddSeconds(15)
        Dim watcher As New Timer With {.Interval = 100}
        AddHandler watcher.Tick,
            Sub()
                If Application.OpenForms.OfType(Of Form1).Any(Function(f) f.Visible) Then
                    watcher.Stop()
                    splash = Application.OpenForms.OfType(Of LoadingSVC).Single()
                    splash.Close()
                ElseIf DateTime.Now > giveUp Then
                    watcher.Stop()
                    CloseAll()
                End If
            End Sub
        watcher.Start()
        Global.Support_Center.My.MyProject.Application.Run(New String() {})
        ' The run ends when its main form closes: closing the splash ended it.
        Assert.NotNull(splash)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
