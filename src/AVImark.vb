''' <summary>
''' A Windows form that opens a shortcut, shows whether two network hosts answer a ping, and can
''' force-close a process. The two host checks run the same way on load, on each timer tick while
''' CheckBox1 is checked, and when LinkLabel1 is clicked. Each check writes green or red text to
''' Label2 and Label3. Label4 shows the launch status, and the StatusReset timer sets it back to
''' idle after a failed launch.
''' </summary>
Public Class AVImark

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Label4.Text = "Loading..."
            ' The relative shortcut name is resolved against the process's working directory. The
            ' call returns without waiting for the launched program, so the next line runs at
            ' once.
            Process.Start("AVImark.lnk")
            ' Reached only when Process.Start did not throw.
            Label4.Text = "Status: Idle"
        Catch
            MsgBox("Error: Could not open 'Avimark.lnk' in C:\")
            ' This leaves "Loading..." showing, and the StatusReset timer resets it to idle after
            ' its 1000 ms interval.
            StatusReset.Enabled = True
        End Try
    End Sub

    'Allows you to exit program
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    'Checkbox Link Label
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub AVImark_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '\\Server Network Test
        Try
            ' Ping returns False when there is no reply. Throwing here sends that case to the same
            ' red branch as a ping exception, such as a name that cannot be resolved. The ping
            ' blocks the UI thread until a reply or a timeout.
            If Not My.Computer.Network.Ping("Server") Then Throw New Exception("No reply")
            Label2.ForeColor = Color.Green
            Label2.Text = "Available (\\Server)"
        Catch
            Label2.ForeColor = Color.Red
            Label2.Text = "Unavailable (\\Server)"
        End Try
        '192.168.2.40
        Try
            ' The host to ping comes from the AVImarkServerAddress setting, but the label text
            ' below is a fixed literal that does not read that setting.
            If Not My.Computer.Network.Ping(My.Settings.AVImarkServerAddress) Then Throw New Exception("No reply")
            Label3.ForeColor = Color.Green
            Label3.Text = "Available (192.168.2.40)"
        Catch
            Label3.ForeColor = Color.Red
            Label3.Text = "Unavailable (192.168.2.40)"
        End Try
    End Sub
    'Automatic Network Test
    Private Sub AVImarkConnectionTest_Tick(sender As Object, e As EventArgs) Handles AVImarkConnectionTest.Tick
        ' The timer keeps ticking while the box is unchecked and the tick does nothing then. The
        ' Indeterminate state also skips the check.
        If CheckBox1.CheckState = CheckState.Checked Then
            '\\Server Network Test
            Try
                If Not My.Computer.Network.Ping("Server") Then Throw New Exception("No reply")
                Label2.ForeColor = Color.Green
                Label2.Text = "Available (\\Server)"
            Catch
                Label2.ForeColor = Color.Red
                Label2.Text = "Unavailable (\\Server)"
            End Try
            '192.168.2.40
            Try
                If Not My.Computer.Network.Ping(My.Settings.AVImarkServerAddress) Then Throw New Exception("No reply")
                Label3.ForeColor = Color.Green
                Label3.Text = "Available (192.168.2.40)"
            Catch
                Label3.ForeColor = Color.Red
                Label3.Text = "Unavailable (192.168.2.40)"
            End Try
        End If
    End Sub

    Private Sub KillAVImarkexeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KillAVImarkexeToolStripMenuItem.Click
        'Kills all avimark.exe tasks
        Try
            ' Shell starts taskkill and returns without waiting for it. The Catch therefore runs
            ' only if taskkill cannot be started, not if no matching process exists. /F forces the
            ' process to end.
            Shell("Taskkill /IM AVImark.exe /F", AppWinStyle.MinimizedFocus)
        Catch
            MsgBox("Error TK001: Could not end task AVImark.exe")
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs)
        '\\Server Network Test
        Try
            My.Computer.Network.Ping("\\Server")
            Label2.ForeColor = Color.Green
            Label2.Text = "Available (\\Server)"
        Catch
            Label2.ForeColor = Color.Red
            Label2.Text = "Unavailable (\\Server)"
        End Try
        '192.168.2.40
        Try
            My.Computer.Network.Ping("\\192.168.2.40")
            Label3.ForeColor = Color.Green
            Label3.Text = "Available (192.168.2.40)"
        Catch
            Label3.ForeColor = Color.Red
            Label3.Text = "Unavailable (192.168.2.40)"
        End Try
    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)
        'Don't remove this.
    End Sub
    'Opens Network Drive
    Private Sub OpenAVINetworkToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            ' Process.Start passes the UNC path to the shell, which opens it as a folder if the
            ' share is reachable.
            Process.Start("\\Server\\")
        Catch
            MsgBox("Error: Could not open 'Avimark.exe' in C:\")
        End Try
    End Sub

    ''' <summary>
    ''' This is the handler wired to LinkLabel1. It repeats the load-time checks so the user can
    ''' refresh on demand.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_2(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        '\\Server Network Test
        Try
            If Not My.Computer.Network.Ping("Server") Then Throw New Exception("No reply")
            Label2.ForeColor = Color.Green
            Label2.Text = "Available (\\Server)"
        Catch
            Label2.ForeColor = Color.Red
            Label2.Text = "Unavailable (\\Server)"
        End Try
        '192.168.2.40
        Try
            If Not My.Computer.Network.Ping(My.Settings.AVImarkServerAddress) Then Throw New Exception("No reply")
            Label3.ForeColor = Color.Green
            Label3.Text = "Available (192.168.2.40)"
        Catch
            Label3.ForeColor = Color.Red
            Label3.Text = "Unavailable (192.168.2.40)"
        End Try
    End Sub

    Private Sub StatusReset_Tick(sender As Object, e As EventArgs)

    End Sub

    Private Sub StatusReset_Tick_1(sender As Object, e As EventArgs) Handles StatusReset.Tick
        ' Turning the timer off inside its own tick makes it fire once each time the failed-launch
        ' path enables it.
        Label4.Text = "Status: Idle"
        StatusReset.Enabled = False
    End Sub
End Class
