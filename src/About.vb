Public Class About
    ''' <summary>
    ''' Close disposes a modeless window; after ShowDialog, the caller disposes it.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' there's currently no reason for this to be nested in a MenuStrip. It's more of a toolbutton thing.
        Me.Close()
    End Sub
End Class
