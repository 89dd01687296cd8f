''' <summary>
''' Shows a new Form1 with the test settings and checks what its load writes into the labels. It
''' also checks the windows its buttons open and the message boxes of its menu items, read through
''' MessageOf. Dispose closes every window that a test left open.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly window As New Form1()

    Public Sub New()
        UseTestConfig()
        window.Show()
    End Sub

    <Fact>
    Public Sub LoadShowsVersionComputerNameAndInternetIndicator()
        ' The expected text comes from the assembly itself, so it tracks each build's version
        ' number.
        Assert.Equal("Version: " + GetType(Form1).Assembly.GetName().Version.ToString(), window.Label1.Text)
        ' The comparison ignores case, so the label may hold the machine name in a different case.
        Assert.Equal(Environment.MachineName, window.Label7.Text, ignoreCase:=True)
        Assert.Equal("Disconnected", window.Label6.Text)
        Assert.Equal(Color.Red, window.Label6.ForeColor)
    End Sub

    <Fact>
    Public Sub SvcNetworkOpensNetworkInformationOfThisMachine()
        window.Button2.PerformClick()
        Dim info = Application.OpenForms.OfType(Of NetworkInformationSVC).Single()
        ' NetworkInformationSVC builds its name label from SystemInformation.ComputerName.
        Assert.Contains(Environment.MachineName, info.Label1.Text, StringComparison.OrdinalIgnoreCase)
        Dim addresses = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces().
            SelectMany(Function(n) n.GetIPProperties().UnicastAddresses).Select(Function(a) a.Address.ToString())
        Assert.Contains(addresses, Function(a) info.Label4.Text.Contains(a))
    End Sub

    <Fact>
    Public Sub CamerasSaysNoneAssigned()
        Assert.Equal("No cameras assigned.", MessageOf(Sub() window.CamerasnotAvailableToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub PrinterPingRepliesFromThePrinterAddress()
        Assert.Equal("Ping reply: Success!", MessageOf(Sub() window.Printer192168280ToolStripMenuItem.PerformClick()))
        ' The ping target is read again on each click, so changing the setting turns the reply
        ' from Success into Fail.
        Global.Support_Center.My.MySettings.Default("PrinterAddress") = "203.0.113.1"
        Assert.Equal("Ping reply: Fail.", MessageOf(Sub() window.Printer192168280ToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub AboutOpensFromTheMenuAndItsExitClosesIt()
        window.AboutToolStripMenuItem.PerformClick()
        Dim about = Application.OpenForms.OfType(Of About).Single()
        Assert.Equal("About", about.Text)
        Assert.Equal({"Business Support Center - Harbourview Clinic", "Contoso Tech", "Business Solutions", "Northwind IT", "555-555-0199", "www.itprovider.example", "Harbor Animal Clinic"},
                     {about.Label1.Text, about.Label2.Text, about.Label3.Text, about.Label4.Text, about.Label5.Text, about.Label6.Text, about.Label7.Text})
        about.ExitToolStripMenuItem.PerformClick()
        Assert.True(about.IsDisposed)
        ' After Exit has disposed the first About window, a second click still brings up a visible
        ' one.
        window.AboutToolStripMenuItem.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of About).Single().Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
