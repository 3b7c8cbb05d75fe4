''' <summary>
''' Checks the main browser window end to end. Each test opens the window through StartBrowser and
''' drives its address box, buttons and menus with PerformClick. Because page loads finish
''' asynchronously, the tests then wait, with WaitFor pumping messages, on the window title or on
''' Site's request counts. Pages come from the local server in Site, whose Hits let a test prove
''' whether a request was made. The second class covers history, refresh and stop, and viewing the
''' source of the second embedded browser.
''' </summary>
Public Class BrowsingTests

    <Fact>
    Public Sub OpensOnTheGeneratedStartPage()
        Using browser As webbrowser = StartBrowser()
            ' The embedded control named Browser holds the generated start page, so its section
            ' legends and the host name are checked as plain text.
            Dim text As String = Page(browser).DocumentText
            Assert.Contains("<legend>Network Information</legend>", text)
            Assert.Contains("<legend>System Information</legend>", text)
            Assert.Contains("<legend>Product Information</legend>", text)
            Assert.Contains(System.Net.Dns.GetHostName(), text)
        End Using
    End Sub

    <Fact>
    Public Sub GoLoadsAnAddressTypedWithoutHttp()
        Using browser As webbrowser = StartBrowser()
            Dim whileLoading As String = Nothing
            AddHandler Page(browser).Navigating, Sub() whileLoading = browser.Navbar.Text
            Visit(browser, Site.Address & "a.html", "Page A")
            Assert.Equal("http://" & Site.Address & "a.html", whileLoading)
            Assert.Equal("http://" & Site.Address & "a.html", browser.Navbar.Text)
            Assert.Contains("Text of a.html", Page(browser).DocumentText)
            ' The status, encryption and protocol labels are compared word for word, including
            ' their leading space and spelling.
            Assert.Equal("Status: Done", browser.StatusLabel.Text)
            Assert.Equal(" Encryption Level: Insecure", browser.EncryptionLevelLabel.Text)
            Assert.Equal(" Protocal: http", browser.ProtocolLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LastViewedShiftsOnEachGoAndOpensEntryOne()
        Using browser As webbrowser = StartBrowser()
            ' Remove(0, 3) drops the "1: " prefix, so the start entry can be expected again under
            ' number 3 after two visits.
            Dim start As String = browser.LastViewedEntry1.Text.Remove(0, 3)
            Visit(browser, Site.Address & "a.html", "Page A")
            Visit(browser, Site.Address & "b.html", "Page B")
            ' Each Go puts the new address into entry 1 and moves the older ones down one slot.
            Assert.Equal("1: http://" & Site.Address & "b.html", browser.LastViewedEntry1.Text)
            Assert.Equal("2: http://" & Site.Address & "a.html", browser.LastViewedEntry2.Text)
            Assert.Equal("3: " & start, browser.LastViewedEntry3.Text)

            Dim hits As Integer = Site.Hits("b.html")
            ' Putting other text in the address box proves that the click copies the entry's
            ' address back into it.
            browser.Navbar.Text = "elsewhere"
            browser.LastViewedEntry1.PerformClick()
            Assert.Equal("http://" & Site.Address & "b.html", browser.Navbar.Text)
            ' The hit count, not the title, shows that entry 1 fetched b.html again, since the
            ' title already reads Page B.
            WaitFor(Function() Site.Hits("b.html") = hits + 1, "entry 1 to load")
        End Using
    End Sub

    <Fact>
    Public Sub AboutBlankAndGoBringsBackTheStartPage()
        Using browser As webbrowser = StartBrowser()
            Visit(browser, Site.Address & "a.html", "Page A")
            ' Going to about:blank brings back the generated start page, whose title Visit waits
            ' on, instead of an empty page.
            Visit(browser, "about:blank", "Example Software")
            Assert.Equal("1: about:blank", browser.LastViewedEntry1.Text)
            Assert.Contains("<legend>System Information</legend>", Page(browser).DocumentText)
        End Using
    End Sub

    <Fact>
    Public Sub HtmlSourceShowsTheCurrentPage()
        Using browser As webbrowser = StartBrowser()
            Visit(browser, Site.Address & "a.html", "Page A")
            browser.SourceToolStripMenuItem.PerformClick()
            ' The source window is found among the open forms, because the click opens it without
            ' handing it back.
            Dim source As html = OpenForm(Of html)()
            Assert.Equal(Page(browser).DocumentText, source.text_s.Text)
            Assert.Contains("Text of a.html", source.text_s.Text)
            Assert.Equal("Page A", source.text_name_s.Text)
            Assert.Equal("Html Source: Page A", source.Text)
            source.Close()
        End Using
    End Sub
End Class

''' <summary>
''' Covers the history buttons and menu items, refresh and stop, and the second embedded browser
''' named PrimaryBrowser.
''' </summary>
Public Class NavigationTests

    <Fact>
    Public Sub BackForwardRefreshStopAndGoActOnTheLoadedPages()
        Using browser As webbrowser = StartBrowser()
            Visit(browser, Site.Address & "a.html", "Page A")
            Visit(browser, Site.Address & "b.html", "Page B")
            ' Back and Forward each come from both a toolbar button and a View menu item, and each
            ' one is checked by waiting on the title.
            browser.BackToolStripMenuItem.PerformClick()
            WaitFor(Function() browser.Text = "MitaTec: Page A", "Back")
            browser.btn_goforward.PerformClick()
            WaitFor(Function() browser.Text = "MitaTec: Page B", "the Forward button")
            browser.BackToolStripMenuItem.PerformClick()
            WaitFor(Function() browser.Text = "MitaTec: Page A", "Back")
            browser.ForwardToolStripMenuItem.PerformClick()
            WaitFor(Function() browser.Text = "MitaTec: Page B", "View, Forward")

            ' Refresh must reach the server again, so success shows as a rising hit count for
            ' b.html rather than a changed title.
            Dim hits As Integer = Site.Hits("b.html")
            browser.btn_refreshpage.PerformClick()
            WaitFor(Function() Site.Hits("b.html") = hits + 1, "the Refresh button")
            browser.RefreshToolStripMenuItem.PerformClick()
            WaitFor(Function() Site.Hits("b.html") = hits + 2, "View, Refresh")

            hits = Site.Hits("a.html")
            ' Both stop controls are tried: a Go on a.html is stopped at once, and after a
            ' one-second pause a.html must not have been requested and b.html must still be shown.
            For Each stopItem As ToolStripItem In {browser.btn_stoppage, browser.StopToolStripMenuItem}
                browser.Navbar.Text = Site.Address & "a.html"
                browser.GoToolStripMenuItem.PerformClick()
                stopItem.PerformClick()
                ' WaitFor serves as a pumped sleep, so pending messages still run during the
                ' pause.
                Dim settled As Date = Date.Now.AddSeconds(1)
                WaitFor(Function() Date.Now > settled, "a second")
                Assert.Equal(hits, Site.Hits("a.html"))
                Assert.Contains("Text of b.html", Page(browser).DocumentText)
            Next
            ' The address box still holds a.html from the loop, so View, Go loads it without
            ' retyping.
            browser.GoToolStripMenuItem.PerformClick()
            WaitFor(Function() browser.Text = "MitaTec: Page A", "View, Go")
        End Using
    End Sub

    <Fact>
    Public Sub ViewSourceTab2ShowsTheSecondBrowsersPage()
        Using browser As webbrowser = StartBrowser()
            ' The second control is found by name on the form and is driven directly through
            ' Navigate with an address that has no scheme.
            Dim second As System.Windows.Forms.WebBrowser = CType(browser.Controls("PrimaryBrowser"), System.Windows.Forms.WebBrowser)
            second.Navigate(Site.Address & "b.html")
            WaitFor(Function() second.DocumentText.Contains("Text of b.html"), "the second browser's page")
            browser.Tab2ToolStripMenuItem.PerformClick()
            Dim source As html = OpenForm(Of html)()
            Assert.Equal(second.DocumentText, source.text_s.Text)
            Assert.Equal("Html Source: Page B", source.Text)
            source.Close()
        End Using
    End Sub
End Class
