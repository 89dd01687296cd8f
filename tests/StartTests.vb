Public Class StartTests
    Implements IDisposable

    <Fact>
    Public Sub StartShowsTheSplashAndItsTimerOpensTheMainWindowOnce()
        Dim splashSeen = False
        Dim mainWindowsClosed = 0
        Dim giveUp = DateTime.Now.AddSeconds(15)
        Dim watcher As New Timer With {.Interval = 100}
        AddHandler watcher.Tick,
            Sub()
                splashSeen = splashSeen OrElse Application.OpenForms.OfType(Of LoadingSVC).Any(Function(f) f.Visible)
                Dim main = Application.OpenForms.OfType(Of Form1).FirstOrDefault(Function(f) f.Visible)
                If main IsNot Nothing Then
                    mainWindowsClosed += 1
                    main.Close()
                End If
                If DateTime.Now > giveUp Then CloseAll()
            End Sub
        watcher.Start()
        Global.Support_Center.My.MyProject.Application.Run(New String() {})
        watcher.Dispose()
        ' The run ends when its last window closes: the splash closed itself when it opened the
        ' main window, and closing that main window ended the run without its coming back.
        Assert.True(splashSeen)
        Assert.Equal(1, mainWindowsClosed)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
