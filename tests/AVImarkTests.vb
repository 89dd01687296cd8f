''' <summary>
''' Exercises the AVImark window as it opens from the main window's menu. The constructor loads the
''' test settings, shows a Form1, clicks its AVImark menu item and keeps the one AVImark form that
''' this opens. The tests read the availability labels after load, after raising the connection
''' timer's tick and after a link click. Dispose closes every window, so the next test's constructor
''' again finds exactly one AVImark form.
''' </summary>
Public Class AVImarkTests
    Implements IDisposable

    Private ReadOnly main As New Form1()
    Private ReadOnly window As AVImark

    Public Sub New()
        ' Must run before the click, because the window's load tests the server address that the
        ' settings hold.
        UseTestConfig()
        main.Show()
        main.AviMarkToolStripMenuItem.PerformClick()
        ' Single throws on zero or on two AVImark forms, so a window left over from an earlier
        ' test would fail here.
        window = Application.OpenForms.OfType(Of AVImark).Single()
    End Sub

    <Fact>
    Public Sub LoadTestsServerAndAVImarkServer()
        Assert.Equal("Unavailable (\\Server)", window.Label2.Text)
        Assert.Equal(Color.Red, window.Label2.ForeColor)
        Assert.Equal("Available (192.168.2.40)", window.Label3.Text)
        Assert.Equal(Color.Green, window.Label3.ForeColor)

        window.Close()
        ' The label keeps its fixed address text below while reporting Unavailable, so only the
        ' check, not the text, follows this setting.
        Global.Support_Center.My.MySettings.Default("AVImarkServerAddress") = "203.0.113.1"
        main.AviMarkToolStripMenuItem.PerformClick()
        Dim reopened = Application.OpenForms.OfType(Of AVImark).Single()
        Assert.Equal("Unavailable (192.168.2.40)", reopened.Label3.Text)
        Assert.Equal(Color.Red, reopened.Label3.ForeColor)
    End Sub

    <Fact>
    Public Sub TickTestsOnlyWhileAutomaticTestIsCheckedAndRefreshTestsAlways()
        ' A placeholder text makes an unchanged label prove that no connection test ran.
        window.Label3.Text = "Testing Connection..."
        ' Raising OnTick directly avoids waiting for the timer's interval.
        Raise(window.AVImarkConnectionTest, "OnTick", EventArgs.Empty)
        Assert.Equal("Testing Connection...", window.Label3.Text)

        window.CheckBox1.Checked = True
        Raise(window.AVImarkConnectionTest, "OnTick", EventArgs.Empty)
        Assert.Equal("Available (192.168.2.40)", window.Label3.Text)

        window.CheckBox1.Checked = False
        window.Label3.Text = "Testing Connection..."
        ' The checkbox was just cleared, so this shows that the link tests regardless of it.
        Raise(window.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(window.LinkLabel1.Links(0)))
        Assert.Equal("Available (192.168.2.40)", window.Label3.Text)

        Global.Support_Center.My.MySettings.Default("AVImarkServerAddress") = "203.0.113.1"
        Raise(window.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(window.LinkLabel1.Links(0)))
        Assert.Equal("Unavailable (192.168.2.40)", window.Label3.Text)
        window.CheckBox1.Checked = True
        window.Label3.Text = "Testing Connection..."
        Raise(window.AVImarkConnectionTest, "OnTick", EventArgs.Empty)
        Assert.Equal("Unavailable (192.168.2.40)", window.Label3.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        window.ExitToolStripMenuItem.PerformClick()
        ' Closing a form shown without ShowDialog disposes it.
        Assert.True(window.IsDisposed)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
