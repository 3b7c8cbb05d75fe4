''' <summary>
''' Checks the main window's secondary windows and menu settings. This covers the info and network
''' windows, each reachable from two menu items, and the information items that report this machine
''' in message boxes. It also covers the window-state and exit items and the items that hide or show
''' groups of menu entries. Expected values are computed the same way the program reads them,
''' through Dns.GetHostName, GetIPAddress and ComputerInfo, so the tests hold on any machine.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub InfoShowsTheProductInformationFromBothMenus()
        Using browser As webbrowser = StartBrowser()
            ' Both menu items must open the same kind of window with the same product lines; each
            ' window is closed before the next click so that OpenForm finds the new one.
            For Each item As ToolStripMenuItem In {browser.InfoToolStripMenuItem1, browser.InfoToolStripMenuItem}
                item.PerformClick()
                Dim window As Info = OpenForm(Of Info)()
                Assert.Contains("Application: MitaTec (Example Software Browser)", window.text_info.Text)
                Assert.Contains("Version: 2.02.08", window.text_info.Text)
                Assert.Contains("Company: Example Software", window.text_info.Text)
                Assert.Contains("Programmer(s): Jane Doe", window.text_info.Text)
                window.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NetworkSettingsShowsThisMachineFromBothMenus()
        Using browser As webbrowser = StartBrowser()
            For Each item As ToolStripMenuItem In {browser.ToolStripMenuItem5, browser.NetworkSettingsToolStripMenuItem}
                item.PerformClick()
                Dim window As networksettings = OpenForm(Of networksettings)()
                Assert.Equal("Network Settings", window.Text)
                ' The IP line is expected from the same shared GetIPAddress the window calls, so
                ' no address is written into the test.
                Assert.Contains("Ip Address: " & webbrowser.GetIPAddress(), window.text_network.Text)
                Assert.Contains("Host Name: " & System.Net.Dns.GetHostName(), window.text_network.Text)
                window.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub InformationItemsShowThisMachineInMessageBoxes()
        Using browser As webbrowser = StartBrowser()
            ' Answer returns each message box's caption and text as separate lines, so the
            ' computer report starts with its caption and then the full OS name.
            Dim computer As String = Answer(AddressOf browser.ComputerInformationToolStripMenuItem.PerformClick)
            Assert.StartsWith("Operating System: Information" & vbLf & New Devices.ComputerInfo().OSFullName & ": ", computer)
            Assert.EndsWith("Computer Name: " & Environment.MachineName, computer)
            ' The Other item must show exactly the same message as the computer item.
            Assert.Equal(computer, Answer(AddressOf browser.OtherToolStripMenuItem.PerformClick))
            Assert.Equal("Host: Information" & vbLf & "Host Name: " & System.Net.Dns.GetHostName(), Answer(AddressOf browser.HostNameToolStripMenuItem.PerformClick))
            Assert.Equal("Ip: Information" & vbLf & "Ip Address: " & webbrowser.GetIPAddress(), Answer(AddressOf browser.NetInformationToolStripMenuItem.PerformClick))
            ' Only the help box's caption is fixed; its body is not checked.
            Assert.StartsWith("Help: Information" & vbLf, Answer(AddressOf browser.HelpToolStripMenuItem.PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub WindowItemsSetTheWindowState()
        ' Not shown yet, the window keeps the state it is given; once shown, Mono reads it back from
        ' the window manager, which under Xvfb does not tell.
        Using browser As New webbrowser()
            ' Maximize, minimize, normal is an order in which each click changes the state, so
            ' each assertion proves that its own item acted.
            browser.MaximizeToolStripMenuItem.PerformClick()
            Assert.Equal(FormWindowState.Maximized, browser.WindowState)
            browser.MinimizeToolStripMenuItem.PerformClick()
            Assert.Equal(FormWindowState.Minimized, browser.WindowState)
            browser.NormalToolStripMenuItem.PerformClick()
            Assert.Equal(FormWindowState.Normal, browser.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub ExitFromEitherFileMenuClosesTheMainWindow()
        ' Each exit item is tried on its own new window, since the first exit disposes the window
        ' it closes.
        For Each pick As Func(Of webbrowser, ToolStripMenuItem) In {Function(b As webbrowser) b.ExitToolStripMenuItem, Function(b As webbrowser) b.ExitToolStripMenuItem2}
            Dim browser As webbrowser = StartBrowser()
            pick(browser).PerformClick()
            ' Exit must dispose the form, not just hide it.
            Assert.True(browser.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub MenuSettingsHideAndShowTheBrowserFunctionsAndTheNotes()
        Using browser As webbrowser = StartBrowser()
            Dim functions As ToolStripItem() = {browser.GoToolStripMenuItem, browser.StopToolStripMenuItem, browser.RefreshToolStripMenuItem, browser.BackToolStripMenuItem, browser.ForwardToolStripMenuItem, browser.ShowMenuToolStripMenuItem}
            Dim quickNotes As ToolStripItem() = {browser.notesToolStripMenuItem, browser.ToolStripTextBox1}
            ' Disable hides all six browser-function items but must leave the quick-note items
            ' available, and the second Disable and Enable pair does the same for the quick notes
            ' alone.
            browser.DisableToolStripMenuItem.PerformClick()
            Assert.All(functions, Sub(item) Assert.False(item.Available, item.Text))
            Assert.All(quickNotes, Sub(item) Assert.True(item.Available, item.Name))
            browser.EnableToolStripMenuItem.PerformClick()
            Assert.All(functions, Sub(item) Assert.True(item.Available, item.Text))
            browser.DisableToolStripMenuItem1.PerformClick()
            Assert.All(quickNotes, Sub(item) Assert.False(item.Available, item.Name))
            browser.EnableToolStripMenuItem1.PerformClick()
            Assert.All(quickNotes, Sub(item) Assert.True(item.Available, item.Name))
        End Using
    End Sub
End Class
