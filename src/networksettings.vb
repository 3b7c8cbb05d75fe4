Public Class networksettings

    Private Sub networksettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Read each time the window loads, through the same calls as the start page.
        text_network.Text = "Connected: " & My.Computer.Network.IsAvailable.ToString & vbCrLf & "Ip Address: " & webbrowser.GetIPAddress() & vbCrLf & "Host Name: " & System.Net.Dns.GetHostName
    End Sub
End Class
