Public Class LoadingSVC
    ''' <summary>
    ''' Fires once, 2000 ms after start (the designer creates LoadSVCMain already enabled): it opens
    ''' the main window and closes the splash.
    ''' </summary>
    Private Sub LoadSVCMain_Tick(sender As Object, e As EventArgs) Handles LoadSVCMain.Tick
        LoadSVCMain.Enabled = False
        Try
            Form1.Show()
            Me.Close()

        Catch
            MsgBox("Error FO005: Unable to open SVC profile. Please contact administrator.)")
        End Try
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
End Class
