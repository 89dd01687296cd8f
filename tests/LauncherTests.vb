''' <summary>
''' Checks that the launchers of Form1 and of the AVImark window start their programs. The first
''' test runs from the stubs folder and expects one line in launched.log for each of the eleven
''' clicks. The second runs from an empty folder, where each launch fails with its own error
''' message. Dispose restores the working directory and closes every window.
''' </summary>
Public Class LauncherTests
    Implements IDisposable

    ''' <summary>
    ''' Resolved four levels up from the test output folder, independent of the current directory.
    ''' </summary>
    Private ReadOnly stubs As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
    ''' <summary>
    ''' Both tests change the current directory, so Dispose puts this value back for the tests that
    ''' follow.
    ''' </summary>
    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    Private ReadOnly main As New Form1()
    Private ReadOnly avimark As New AVImark()

    Public Sub New()
        UseTestConfig()
        main.Show()
        avimark.Show()
    End Sub

    <Fact>
    Public Sub EachLauncherStartsItsProgram()
        Environment.CurrentDirectory = stubs
        ' Deleting the old log means only this run's lines are counted; File.Delete does not throw
        ' when the file is absent.
        IO.File.Delete("launched.log")
        ' MessageOf returns Nothing when no message box appeared, so a single Null check covers
        ' every click.
        Dim noMessage = MessageOf(
            Sub()
                Raise(main.PictureBox1, "OnClick", EventArgs.Empty)
                Raise(main.PictureBox3, "OnClick", EventArgs.Empty)
                main.RepairToolStripMenuItem.PerformClick()
                main.UpdateToolStripMenuItem.PerformClick()
                main.ResetToolStripMenuItem.PerformClick()
                main.SDIlocalToolStripMenuItem.PerformClick()
                main.CrystalDiskInfoToolStripMenuItem.PerformClick()
                main.CCleanerToolStripMenuItem.PerformClick()
                main.EmptySoftwareDistributionToolStripMenuItem1.PerformClick()
                avimark.Button1.PerformClick()
                avimark.KillAVImarkexeToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Null(noMessage)
        ' Sorting and trimming make the lines comparable whatever order the programs finish in; an
        ' absent file counts as no launches.
        Dim launched = Function() If(IO.File.Exists("launched.log"), IO.File.ReadAllLines("launched.log").Select(Function(l) l.Trim()).OrderBy(Function(l) l).ToArray(), {})
        ' The started programs write their lines later, so this waits up to the default ten
        ' seconds.
        WaitFor(Function() launched().Length >= 11)
        ' cmd_internet.bat appears twice because two of the clicks start the same script.
        Assert.Equal({"AVImark.lnk", "CCleaner.exe", "cdi.exe", "cmd_internet.bat", "cmd_internet.bat", "cmd_restart.bat", "sdi.exe", "softdist.exe", "Taskkill /IM AVImark.exe /F", "tvqs.exe", "Update.exe"}.OrderBy(Function(l) l), launched())
        Assert.Equal("Status: Idle", avimark.Label4.Text)
    End Sub

    <Fact>
    Public Sub AMissingProgramShowsItsErrorCodeAndTheWindowsGoOn()
        ' A new, empty folder with a random name contains none of the launched files.
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Assert.Equal("Error F003: Unable to load file.", MessageOf(Sub() Raise(main.PictureBox1, "OnClick", EventArgs.Empty)))
        Assert.Equal("Error F008: Unable to load file.", MessageOf(Sub() main.ResetToolStripMenuItem.PerformClick()))
        Assert.True(main.Visible)

        ' The message names a fixed folder rather than the working directory.
        Assert.Equal("Error: Could not open 'Avimark.lnk' in C:\", MessageOf(Sub() avimark.Button1.PerformClick()))
        Assert.Equal("Loading...", avimark.Label4.Text)
        ' Right after the failure the label still reads Loading..., and it returns to idle within
        ' three seconds without any further click.
        Assert.True(WaitFor(Function() avimark.Label4.Text = "Status: Idle", 3))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = startFolder
        CloseAll()
    End Sub
End Class
