' Drives the main browser window, which holds a WebBrowser control named Browser, an address box
' (Navbar), a three-entry recently-viewed list, a notes text box, and menus that open other forms.
' Pressing Go navigates to the typed address. For about:blank it instead writes a generated page
' of network, system and product details straight into the control. Browser events then feed back
' into the form: Navigating copies the target address into the box, DocumentCompleted normalises
' it, records it as history entry 1 and shows the final URL, and Navigated and
' DocumentTitleChanged refresh the caption and status labels. The notes text can be saved to and
' loaded from text files.
Imports System.IO

Partial Public Class webbrowser
    Inherits System.Windows.Forms.Form

    Private Sub webbrowser_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub webbrowser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AcceptButton makes Enter in the address box press Go. Assigning empty DocumentText loads
        ' an empty document, which DocumentCompleted treats as the cue to write in the information
        ' page.
        Me.AcceptButton = btn_go
        Browser.DocumentText = ""
    End Sub

    Private Sub web_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Browser.DocumentCompleted
        Me.AcceptButton = btn_go
        ' Empty document text triggers the generated page. Assigning DocumentText starts another
        ' load and raises this handler a second time, but the text is then non-empty, so the
        ' branch runs once per empty document.
        If Browser.DocumentText.Equals("") Then
            ' The page embeds values read at the moment it is built: network availability,
            ' GetIPAddress, the DNS host name, the OS version, platform and full name, and the
            ' machine name.
            Browser.DocumentText = ("<HTML><HEAD><TITLE>Example Software</TITLE></HEAD><BODY><font color = ""#336699""<!-- Begin Middle --!><fontcolor=""336699""><!-- Begin Network Infomation --!><form method=""post""><fieldset><legend>Network Information</legend><table><tr><td><b>Connected:</b></td><td>" & My.Computer.Network.IsAvailable.ToString & "</td></tr><tr><td><b>Ip Address:</b></td><td>" & GetIPAddress() & "</td></tr><tr><td><b>Host Name:</b></td><td>" & System.Net.Dns.GetHostName & "</td></tr></table></fieldset></form><!-- End Network Information --!><!-- Begin System Infomation --!><form method=""post""><fieldset><legend>System Information</legend><table><tr><td><b>Operating System</b></td><td>" & My.Computer.Info.OSVersion & "</td></tr><tr><td><b>OS Version:</font></b></td><td>" & My.Computer.Info.OSPlatform & "</td></tr><tr><td><b>File System:</b></td><td>" & My.Computer.Info.OSFullName & "</td></tr><tr><td><b>System Name:</b></td><td>" & My.Computer.Name & "</td></tr></table></fieldset></form><!-- End System Information --!><!-- Begin Product Infomation --!><form method=""post""><fieldset><legend>Product Information</legend><table><tr><td><b>Application:</b></td><td>MitaTec (Example Software Browser)</td></tr><tr><td><b>Version:</b></td><td>2.02.08</td></tr><tr><td><b>Company:</b></td><td>Example Software</td></tr><tr><td><b>Programmer(s):</b></td><td>Jane Doe</td></tr></table></fieldset></form><!-- End Product Information --!><!-- End Middle --!></font></BODY></HTML>")
        Else
        End If
        Dim sTitle As String = Browser.DocumentTitle
        Me.Text = "MitaTec: " + sTitle
        ' Both flags are set again after every completed load, so links keep working and dropped
        ' items can open in the control.
        Browser.AllowNavigation = True
        Browser.AllowWebBrowserDrop = True
        Dim start As String = "http://"
        Dim word As String = Navbar.Text
        If Not Uri.TryCreate(word, UriKind.Absolute, Nothing) Then
            Navbar.Text = start & word

            If Navbar.Text = start Then
                Navbar.Text = start & "www.examplesoftware.example"
            End If
        Else
        End If
        StatusLabel.Text = "Status: " + Browser.StatusText
        ' History entry 1 takes the normalised box text, which the Navigating handler set to the
        ' target URL. The three-character "1: " prefix is what btn_go_Click and
        ' LastViewedEntry1_Click strip with Remove(0, 3).
        LastViewedEntry1.Text = "1: " + Navbar.Text
        ' The box finally shows the URL actually loaded, replacing the normalised text used for
        ' history.
        Navbar.Text = Browser.Url.ToString
    End Sub

    Private Sub ConfigurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        notes.Show()
    End Sub

    Private Sub MaximizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaximizeToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MinimizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub btn_goto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Browser.Navigate(Navbar.Text)

    End Sub

    ''' <summary>
    ''' Shows the navigation menu items. DisableToolStripMenuItem_Click hides the same set, so an
    ''' item added to one handler belongs in the other too.
    ''' </summary>
    Private Sub EnableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableToolStripMenuItem.Click
        ToolStripMenuItem2.Visible = True
        GoToolStripMenuItem.Visible = True
        StopToolStripMenuItem.Visible = True
        RefreshToolStripMenuItem.Visible = True
        BackToolStripMenuItem.Visible = True
        ForwardToolStripMenuItem.Visible = True
        ToolStripMenuItem2.Visible = True
        ShowMenuToolStripMenuItem.Visible = True
    End Sub

    Private Sub DisableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisableToolStripMenuItem.Click
        ToolStripMenuItem2.Visible = False
        GoToolStripMenuItem.Visible = False
        StopToolStripMenuItem.Visible = False
        RefreshToolStripMenuItem.Visible = False
        BackToolStripMenuItem.Visible = False
        ForwardToolStripMenuItem.Visible = False
        ToolStripMenuItem2.Visible = False
        ShowMenuToolStripMenuItem.Visible = False
    End Sub

    Private Sub EnableToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableToolStripMenuItem1.Click
        ' Shows the notes menu and notes text box. DisableToolStripMenuItem1_Click hides them, and
        ' ToolStripSeparator20_Click shows them the same way.
        notesToolStripMenuItem.Visible = True
        ToolStripTextBox1.Visible = True
    End Sub

    Private Sub DisableToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisableToolStripMenuItem1.Click
        notesToolStripMenuItem.Visible = False
        ToolStripTextBox1.Visible = False
    End Sub

    Private Sub ComputerInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputerInformationToolStripMenuItem.Click, OtherToolStripMenuItem.Click
        'Computer Information
        Dim OS As String = My.Computer.Info.OSVersion
        ' Handles both the ComputerInformation and Other menu items. The message puts the full OS
        ' name first, then the version and platform, and the computer name on a following line.
        Dim OSP As String = My.Computer.Info.OSPlatform
        Dim NetName As String = My.Computer.Info.OSFullName
        Dim CompName As String = My.Computer.Name

        'Scanning Computer Information
        MsgBox(NetName & ": " & OS & ", " & OSP & vbLf & vbCr & "Computer Name: " & CompName, MsgBoxStyle.Information, "Operating System: Information")
    End Sub

    'IP Function

    Public Shared Function GetIPAddress() As String
        ' Resolves the local host name through DNS and returns the first address in the list, in
        ' the order the resolver supplies, so the result may be IPv6 or IPv4. It is Shared so the
        ' Shared menu handlers below can call it, and both generated info pages call it as well.
        Dim strHostName As String = System.Net.Dns.GetHostName
        Dim iphe As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(strHostName)
        Return iphe.AddressList(0).ToString

    End Function

    Public Shared Sub NetInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetInformationToolStripMenuItem.Click
        'IP
        MsgBox("Ip Address: " & GetIPAddress, MsgBoxStyle.Information, "Ip: Information")
    End Sub
    Public Shared Sub HostNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HostNameToolStripMenuItem.Click
        'HostName
        Dim DnsH As String = System.Net.Dns.GetHostName

        MsgBox("Host Name: " & DnsH, MsgBoxStyle.Information, "Host: Information")

    End Sub

    Private Sub SaveToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem1.Click
        ' Writes the notes text box to a file chosen in the dialog. Cancelling exits before any
        ' file is touched.
        Dim saveFile As New SaveFileDialog()
        saveFile.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        saveFile.CheckPathExists = True
        saveFile.Title = "Save"
        If saveFile.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        Try
            ' File.CreateText creates the file or overwrites an existing one. The Using block
            ' closes it even when Write throws.
            Using Writeto As StreamWriter = File.CreateText(saveFile.FileName)
                Writeto.Write(ToolStripTextBox1.Text)
                Writeto.Flush()
            End Using

        Catch ex As Exception
            ' Any I/O failure, such as a denied path, is reported in a message box and not
            ' rethrown, so the form stays usable.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save: Error")
        End Try
    End Sub

    Private Sub LoadToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadToolStripMenuItem1.Click
        Dim openFile As New OpenFileDialog()
        openFile.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        ' CheckFileExists keeps the dialog from accepting a name that does not exist.
        openFile.CheckFileExists = True
        openFile.Title = "Open"
        If openFile.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        Try
            ' This opens and immediately closes the chosen file, so an unreadable file throws
            ' here. The Catch then leaves the notes box unchanged.
            openFile.OpenFile().Close()

            ' The whole file replaces the notes text. File.OpenText reads it as UTF-8 text.
            Using Importfrom As StreamReader = File.OpenText(openFile.FileName)
                ToolStripTextBox1.Text = Importfrom.ReadToEnd
            End Using

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Open: Error")
        End Try
    End Sub

    Private Sub GoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToolStripMenuItem.Click
        ' Display the title.
        Dim sTitle As String = Browser.DocumentTitle
        Me.Text = "MitaTec: " + sTitle
        Browser.Navigate(Navbar.Text)

        Dim start As String = "http://"
        Dim word As String = Navbar.Text
        If Not Uri.TryCreate(word, UriKind.Absolute, Nothing) Then
            Navbar.Text = start & word
        Else
        End If
    End Sub

    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem.Click, btn_stoppage.Click
        ' Shared by the Stop menu item and the stop button, as Refresh and Forward below are
        ' shared with their buttons.
        Browser.Stop()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click, btn_refreshpage.Click
        Browser.Refresh()
    End Sub

    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        Browser.GoBack()
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click, btn_goforward.Click
        Browser.GoForward()
    End Sub

    Private Sub popupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupToolStripMenuItem.Click, AllTabsToolStripMenuItem.Click
        notes.Show()
    End Sub

    Private Sub SourceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SourceToolStripMenuItem.Click, Tab1ToolStripMenuItem.Click, Tab2ToolStripMenuItem.Click, Tab3ToolStripMenuItem.Click
        ' Tab 2 shows the source of PrimaryBrowser, Tab 3 that of SecondaryBrowser, the others that of Browser.
        Dim tab As System.Windows.Forms.WebBrowser = Browser
        If sender Is Tab2ToolStripMenuItem Then tab = PrimaryBrowser
        If sender Is Tab3ToolStripMenuItem Then tab = SecondaryBrowser
        ' The html form's text_s gets the chosen control's current source and text_name_s its
        ' title. Show is modeless, so the source window can stay open beside the browser.
        html.text_s.Text = tab.DocumentText()
        html.text_name_s.Text = tab.DocumentTitle()
        html.Text = "Html Source: " + tab.DocumentTitle()
        html.Show()
    End Sub

    Private Sub FirstTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstTabToolStripMenuItem.Click, SecondTabToolStripMenuItem.Click, ThirdTabToolStripMenuItem.Click
        ' Array.IndexOf maps the clicked item to 0, 1 or 2, which selects the matching page of the
        ' notes form's tab_0 before the form is shown.
        notes.tab_0.SelectedIndex = Array.IndexOf(New Object() {FirstTabToolStripMenuItem, SecondTabToolStripMenuItem, ThirdTabToolStripMenuItem}, sender)
        notes.Show()
    End Sub

    Private Sub NoTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoTabToolStripMenuItem.Click
        ' Hide, unlike Close, keeps the notes form instance, so a later Show brings it back as it
        ' was.
        notes.Hide()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, ExitToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        MsgBox("To browse, type an address in the Address box and press GO.", MsgBoxStyle.Information, "Help: Information")
    End Sub

    Private Sub InfoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem1.Click, InfoToolStripMenuItem.Click
        Info.Show()
    End Sub

    Private Sub btn_go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_go.Click
        ' about:blank is answered by writing the information page directly instead of navigating
        ' to it.
        If Navbar.Text = "about:blank" Then
            Browser.DocumentText = ("<HTML><HEAD><TITLE>Example Software</TITLE></HEAD><BODY><!-- Begin Middle --!><fontcolor=""336699""><!-- Begin Network Infomation --!><form method=""post""><fieldset><legend>Network Information</legend><table><tr><td><b>Connected:</b></td><td>" & My.Computer.Network.IsAvailable.ToString & "</td></tr><tr><td><b>Ip Address:</b></td><td>" & GetIPAddress() & "</td></tr><tr><td><b>Host Name:</b></td><td>" & System.Net.Dns.GetHostName & "</td></tr></table></fieldset></form><!-- End Network Information --!><!-- Begin System Infomation --!><form method=""post""><fieldset><legend>System Information</legend><table><tr><td><b>Operating System</b></td><td>" & My.Computer.Info.OSVersion & "</td></tr><tr><td><b>OS Version:</font></b></td><td>" & My.Computer.Info.OSPlatform & "</td></tr><tr><td><b>File System:</b></td><td>" & My.Computer.Info.OSFullName & "</td></tr><tr><td><b>System Name:</b></td><td>" & My.Computer.Name & "</td></tr></table></fieldset></form><!-- End System Information --!><!-- Begin Product Infomation --!><form method=""post""><fieldset><legend>Product Information</legend><table><tr><td><b>Application:</b></td><td>MitaTec (Example Software Browser)</td></tr><tr><td><b>Version:</b></td><td>2.02.08</td></tr><tr><td><b>Company:</b></td><td>Example Software</td></tr><tr><td><b>Programmer(s):</b></td><td>Jane Doe</td></tr></table></fieldset></form><!-- End Product Information --!><!-- End Middle --!></font></BODY></HTML>")
        Else
            Browser.Navigate(Navbar.Text)
        End If
        ' History shifts down by one. Entry 2 takes entry 1's address and entry 3 takes entry 2's,
        ' and the old entry 3 is dropped. For example, "1: a", "2: b", "3: c" become "2: a", "3:
        ' b", and DocumentCompleted later writes the new entry 1. Both old values are read before
        ' either label changes, so entry 2's address is not overwritten first. Each label must
        ' hold at least three characters, which its prefix supplies.
        Dim lv1tR As String = LastViewedEntry1.Text.Remove(0, 3)

        Dim lv2tR As String = LastViewedEntry2.Text.Remove(0, 3)

        LastViewedEntry2.Text = "2: " & lv1tR
        LastViewedEntry3.Text = "3: " & lv2tR
    End Sub

    Private Sub web_DocumentTitleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browser.DocumentTitleChanged
        Dim sTitle As String = Browser.DocumentTitle
        Me.Text = "MitaTec: " + sTitle
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click, NetworkSettingsToolStripMenuItem.Click
        networksettings.Show()
    End Sub

    Private Sub web_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles Browser.Navigated
        StatusLabel.Text = "Status: " + Browser.StatusText
        ' Unlike DocumentTitleChanged, this caption also carries the loaded URL as originally
        ' written.
        Me.Text = "MitaTec: " + Browser.DocumentTitle + " - " + Browser.Url.OriginalString
        EncryptionLevelLabel.Text = " Encryption Level: " + Browser.EncryptionLevel.ToString
        ' Url.Scheme gives the scheme alone, such as http or https, without the colon.
        ProtocolLabel.Text = " Protocal: " + Browser.Url.Scheme
    End Sub

    Private Sub web_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles Browser.Navigating
        StatusLabel.Text = "Status: " + Browser.StatusText
        ' The box follows every navigation, including link clicks, so DocumentCompleted later
        ' reads the target URL from it.
        Navbar.Text = e.Url.OriginalString
    End Sub

    Private Sub ToolStripSeparator20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSeparator20.Click
        notesToolStripMenuItem.Visible = True
        ToolStripTextBox1.Visible = True
    End Sub

    Private Sub Navbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Navbar.Click
        ' The first click on the box selects the whole address so typing replaces it. While the
        ' box is already selected, clicks are left alone so the caret can be placed.
        If Not Navbar.Selected Then
            Navbar.SelectAll()
        Else

        End If
    End Sub

    Private Sub LastViewedEntry1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastViewedEntry1.Click, LastViewedToolStripMenuItem.Click
        ' Remove(0, 3) strips the "1: " prefix, leaving the address DocumentCompleted recorded.
        ' The same stripped text is then put back into the address box.
        Browser.Navigate(LastViewedEntry1.Text.Remove(0, 3))

        Navbar.Text = LastViewedEntry1.Text.Remove(0, 3)
    End Sub
End Class
