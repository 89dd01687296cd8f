Public Class LoadingSVC
    ''' <summary>
    ''' Fires every 2000 ms; the designer creates LoadSVCMain already enabled.
    ''' </summary>
    Private Sub LoadSVCMain_Tick(sender As Object, e As EventArgs) Handles LoadSVCMain.Tick
        Try
            Form1.Show()

        Catch
            MsgBox("Error FO005: Unable to open SVC profile. Please contact administrator.)")
        End Try
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
End Class
