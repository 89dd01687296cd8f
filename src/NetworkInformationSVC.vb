Public Class NetworkInformationSVC
    ''' <summary>
    ''' Fills the labels with this machine's names, operating system and addresses.
    ''' </summary>
    Private Sub NetworkInformationSVC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = "Computer name: " + SystemInformation.ComputerName
        Label2.Text = "User name: " + SystemInformation.UserName
        Label3.Text = "Operating system: " + My.Computer.Info.OSFullName
        Label4.Text = "IP addresses: " + String.Join(Of System.Net.IPAddress)(", ", System.Net.Dns.GetHostAddresses(System.Net.Dns.GetHostName()))
    End Sub
End Class
