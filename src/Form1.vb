''' <summary>
''' Serves as the main window of a support launcher. Its menu items, picture boxes and buttons each
''' start a program or script through Process.Start, open another form, or load a page into the
''' embedded browser. Nearly every launch is wrapped in Try, and a failure shows a fixed coded
''' message box instead of leaving the handler. Form1_Load fills the computer-name and version
''' labels and sets the connection label once, and the InternetConnectionTest timer then repeats the
''' same ping check to keep that label current. Most executable paths are relative, so the helper
''' files must be reachable from where the launcher runs.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Try
            ' Navigate only starts the load. A page that fails to arrive is shown by the browser
            ' rather than raised into this Catch, so the message box covers only failures of the
            ' call itself.
            WebBrowser1.Navigate("https://helpdesk.example/portal")
            WebBrowser1.Navigate("https://helpdesk.example/portal")

        Catch ex As Exception
            MsgBox("Error WB001: Could not access ticket submission system.")
        Finally
        End Try

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Load TVQS
        Try
            ' A bare file name depends on the working directory and search path. If the file is
            ' missing, Process.Start throws, and the Catch turns that into the F003 message.
            Process.Start("tvqs.exe")
        Catch ex As Exception
            MsgBox("Error F003: Unable to load file.")
        Finally
        End Try

    End Sub


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'show computer name
        Try

            ' SystemInformation.ComputerName returns the machine's NetBIOS name. On failure,
            ' Label7 keeps its designer text and S001 is shown.
            Label7.Text = SystemInformation.ComputerName
        Catch ex As Exception
            MsgBox("Error S001: Could not obtain username.")
        End Try

        'show version
        Label1.Text = "Version: " + System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()

        'internet connection indicator
        Try
            ' Ping returns False when no reply comes and throws on failures such as an
            ' unresolvable name. Turning False into an exception sends both outcomes to the one
            ' Catch that paints the label red. The call is synchronous, so loading waits for the
            ' reply or timeout.
            If Not My.Computer.Network.Ping("www.google.com") Then Throw New Exception("No reply")

            Label6.ForeColor = Color.Green
            Label6.Text = "Connected"

        Catch
            Label6.ForeColor = Color.Red
            Label6.Text = "Disconnected"

        Finally
        End Try

    End Sub


    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

        ' This loads the same page as Button1_Click but has no Try around it, so the two entry
        ' points share one destination.
        WebBrowser1.Navigate("https://helpdesk.example/portal")
        WebBrowser1.Navigate("https://helpdesk.example/portal")
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Try
            ' RepairToolStripMenuItem_Click runs the same script and reports the same F001 code,
            ' so the code alone does not tell which entry point was used.
            Process.Start("cmd_internet.bat")
        Catch ex As Exception
            MsgBox("Error F001: Unable to load file.")
        Finally
        End Try

    End Sub

    Private Sub EmptySoftwareDistributionToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click

        ' About.Show goes through the default instance VB keeps for a form class, so clicks while
        ' it is open reuse that window. Show returns at once, leaving both forms usable.
        Try
            ' Open About
            About.Show()
        Catch ex As Exception
            MsgBox("Error FO002: Could not open About.")

            'Code that runs during unhandled exception
        Finally
            'Code that runs after try block or after catch block regardless of exception
        End Try
    End Sub

    Private Sub UtilitiesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UtilitiesToolStripMenuItem.Click

    End Sub

    Private Sub RestartPCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestartPCToolStripMenuItem.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub UpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateToolStripMenuItem.Click
        ' Update Launch
        Try
            ' The updater is started and left to run on its own; this handler does not wait for it
            ' or check its exit code.
            Process.Start("Update.exe")

        Catch ex As Exception
            MsgBox("Error F007: Unable to run updater. Please contact administrator if problem persists.")
        Finally
        End Try
    End Sub

    Private Sub ResetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetToolStripMenuItem.Click
        Try
            ' Process is fully qualified here, but it is the same class used by the other launch
            ' handlers.
            System.Diagnostics.Process.Start("cmd_restart.bat")
        Catch ex As Exception
            MsgBox("Error F008: Unable to load file.")
        End Try
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub AviMarkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AviMarkToolStripMenuItem.Click
        ' This uses the same default-instance pattern as the About handler, so the AVImark form is
        ' reused while open and shown modelessly.
        Try
            ' Open AVImark
            AVImark.Show()

        Catch ex As Exception
            MsgBox("Error FO001: Could not open AVImark.)")

            'Code that runs during unhandled exception
        Finally
            'Code that runs after try block or after catch block regardless of exception
        End Try
    End Sub

    ''' <summary>
    ''' WinForms timer ticks run on the UI thread at the designer's Interval. While the network is
    ''' down, each tick waits out the ping timeout before the label turns red again.
    ''' </summary>
    Private Sub InternetConnectionTest_Tick(sender As Object, e As EventArgs) Handles InternetConnectionTest.Tick
        'internet connection indicator
        Try
            If Not My.Computer.Network.Ping("www.google.com") Then Throw New Exception("No reply")

            Label6.ForeColor = Color.Green
            Label6.Text = "Connected"

        Catch
            Label6.ForeColor = Color.Red
            Label6.Text = "Disconnected"

        Finally
        End Try
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Printer192168280ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Printer192168280ToolStripMenuItem.Click
        Try
            ' The target comes from My.Settings.PrinterAddress, so changing that setting retargets
            ' the check regardless of the menu item's name. A False reply is turned into an
            ' exception so both failure kinds give "Fail."
            If Not My.Computer.Network.Ping(My.Settings.PrinterAddress) Then Throw New Exception("No reply")

            MsgBox("Ping reply: Success!")
        Catch
            MsgBox("Ping reply: Fail.")
        Finally
        End Try
    End Sub

    Private Sub DorsaToToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DorsaToToolStripMenuItem.Click
        ' This replaces whatever page the embedded browser was showing.
        WebBrowser1.Navigate("www.itprovider.example")
        WebBrowser1.Navigate("www.itprovider.example")
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub

    Private Sub SDIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SDIToolStripMenuItem.Click
        ' This opens a download page in the embedded browser, while
        ' SDIlocalToolStripMenuItem_Click runs a local copy instead.
        WebBrowser1.Navigate("https://sdi-tool.org/download/")
    End Sub

    Private Sub CrystalDiskInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CrystalDiskInfoToolStripMenuItem.Click
        Try
            ' The path includes a subfolder, so the cdi folder must sit under the directory the
            ' relative path resolves against.
            Process.Start("cdi\cdi.exe")
        Catch ex As Exception
            MsgBox("Error F004: Unable to load file.")
        Finally
        End Try

    End Sub

    Private Sub TestToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DiagnosticsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiagnosticsToolStripMenuItem.Click

    End Sub

    Private Sub SDIlocalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SDIlocalToolStripMenuItem.Click
        Try
            Process.Start("sdi.exe")
        Catch ex As Exception
            MsgBox("Error F005: Unable to load file.")
        Finally
        End Try
    End Sub

    Private Sub RepairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RepairToolStripMenuItem.Click

        Try
            ' This is the same script and error code as PictureBox3_Click, giving the repair
            ' action two entry points.
            Process.Start("cmd_internet.bat")
        Catch ex As Exception
            MsgBox("Error F001: Unable to load file.")
        Finally
        End Try
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' Open Network and System Information
            NetworkInformationSVC.Show()

        Catch ex As Exception
            MsgBox("Error FO004: Could not open System Information.)")

            'Code that runs during unhandled exception
        Finally
            'Code that runs after try block or after catch block regardless of exception
        End Try

    End Sub


    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub EventViewerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EventViewerToolStripMenuItem.Click
        Try
            ' An .msc file is a console document, not an executable, so this relies on
            ' Process.Start handing it to the shell's file association.
            Process.Start("C:\Windows\System32\eventvwr.msc")
        Catch ex As Exception
            MsgBox("Error F006: Unable to load file.")
        Finally
        End Try
    End Sub

    Private Sub CCleanerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CCleanerToolStripMenuItem.Click
        ' Cleaner

        Try
            Process.Start("cc\CCleaner.exe")
        Catch ex As Exception
            ' F007 is also the updater's code, so only the message text tells these two failures
            ' apart.
            MsgBox("Error F007: Unable to load file.")

        Finally

        End Try
    End Sub

    Private Sub CamerasnotAvailableToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CamerasnotAvailableToolStripMenuItem.Click
        ' This shows a fixed message and attempts no launch.
        MsgBox("No cameras assigned.")
    End Sub

    Private Sub EmptySoftwareDistributionToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles EmptySoftwareDistributionToolStripMenuItem1.Click

        Try
            ' Like the other relative launches, this fails into the F002 message if softdist.exe
            ' cannot be found from the working directory.
            Process.Start("softdist.exe")
        Catch ex As Exception
            MsgBox("Error F002: Unable to load file.")

        Finally
        End Try

    End Sub

    Private Sub TestToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles TestToolStripMenuItem.Click

    End Sub
End Class
