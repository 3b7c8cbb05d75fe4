Public Class WindowTests

    <Fact>
    Public Sub InfoShowsTheProductInformation()
        Using browser As New webbrowser()
            browser.Show()
            browser.InfoToolStripMenuItem1.PerformClick()
            Dim text As String = OpenForm(Of Info)().text_info.Text
            Assert.Contains("Application: MitaTec (Example Software Browser)", text)
            Assert.Contains("Version: 2.02.08", text)
            Assert.Contains("Company: Example Software", text)
            Assert.Contains("Programmer(s): Jane Doe", text)
            OpenForm(Of Info)().Close()
        End Using
    End Sub

    <Fact>
    Public Sub NetworkSettingsShowsThisMachine()
        Using browser As New webbrowser()
            browser.Show()
            browser.ToolStripMenuItem5.PerformClick()
            Dim window As networksettings = OpenForm(Of networksettings)()
            Assert.Equal("Network Settings", window.Text)
            Assert.Contains("Ip Address: " & webbrowser.GetIPAddress(), window.text_network.Text)
            Assert.Contains("Host Name: " & System.Net.Dns.GetHostName(), window.text_network.Text)
            window.Close()
        End Using
    End Sub
End Class
