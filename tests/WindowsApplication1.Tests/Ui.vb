Imports System.Net
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user would: pumps the message loop while the page engine
''' works, and answers the modal dialogs and message boxes that a click opens.
''' </summary>
Friend Module Ui

    Sub WaitFor(ByVal condition As Func(Of Boolean), ByVal what As String)
        Dim deadline As Date = Date.Now.AddSeconds(15)
        While Not condition()
            If Date.Now > deadline Then Throw New Xunit.Sdk.XunitException("Timed out waiting for " & what)
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Opens the main window and waits for its generated start page.</summary>
    Function StartBrowser() As webbrowser
        Dim browser As New webbrowser()
        browser.Show()
        WaitFor(Function() browser.Text = "MitaTec: Example Software" AndAlso browser.Navbar.Text = "about:blank", "the start page")
        Return browser
    End Function

    Function Page(ByVal browser As webbrowser) As System.Windows.Forms.WebBrowser
        Return CType(browser.Controls("Browser"), System.Windows.Forms.WebBrowser)
    End Function

    ''' <summary>Types an address into the address box, presses GO and waits for the page's title.</summary>
    Sub Visit(ByVal browser As webbrowser, ByVal address As String, ByVal title As String)
        browser.Navbar.Text = address
        browser.btn_go.PerformClick()
        WaitFor(Function() browser.Text = "MitaTec: " & title, title)
    End Sub

    ''' <summary>A path in the temporary folder where no file is yet.</summary>
    Function NewFile() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
    End Function

    Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ''' <summary>
    ''' Runs a click and answers each modal window that it opens: a message box is read and closed
    ''' with OK or Yes (its caption and text are returned, one line each, after those of the windows
    ''' before it); an Open or Save dialog gets fileName typed and accepted, or is cancelled when
    ''' fileName is Nothing.
    ''' </summary>
    Function Answer(ByVal click As Action, Optional ByVal fileName As String = Nothing) As String
        Dim seen As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each shown As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim kind As String = shown.GetType().FullName
                    If Not answered.Add(shown) Then
                        Continue For
                    ElseIf kind.EndsWith("MessageBoxForm") Then
                        Dim text As Object = shown.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(shown)
                        seen.Add(shown.Text & vbLf & CStr(text))
                        PressButton(shown, "OK", "Yes")
                    ElseIf kind.EndsWith("DialogForm") Then
                        seen.Add(shown.Text)
                        If fileName Is Nothing Then
                            PressButton(shown, "Cancel")
                        Else
                            Controls(shown).OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                            PressButton(shown, "Save", "Open")
                        End If
                    End If
                Next
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return String.Join(vbLf, seen)
    End Function

    ''' <summary>Keeps path open, and so closed to every other use, while work runs.</summary>
    Sub WithLocked(ByVal path As String, ByVal work As Action)
        Using held As New IO.FileStream(path, IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite, IO.FileShare.None)
            work()
        End Using
    End Sub

    Private Sub PressButton(ByVal window As Form, ByVal ParamArray texts As String())
        ' Pressed after this tick ends, so that a window the press opens is answered by a later tick.
        window.BeginInvoke(New MethodInvoker(AddressOf Controls(window).OfType(Of Button)().First(Function(b) texts.Contains(b.Text)).PerformClick))
    End Sub

    Private Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function
End Module

''' <summary>Serves the pages a.html and b.html on 127.0.0.1 and counts the requests for each.</summary>
Friend Module Site
    Friend ReadOnly Hits As New Concurrent.ConcurrentDictionary(Of String, Integer)
    Friend ReadOnly Address As String = Serve()

    Private Function Serve() As String
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim thread As New Threading.Thread(
            Sub()
                While True
                    Dim context As HttpListenerContext = listener.GetContext()
                    Dim name As String = context.Request.Url.AbsolutePath.Trim("/"c)
                    Hits.AddOrUpdate(name, 1, Function(key, n) n + 1)
                    Dim body As Byte() = Text.Encoding.UTF8.GetBytes("<html><head><title>Page " & name.ToUpper()(0) & "</title></head><body>Text of " & name & "</body></html>")
                    context.Response.OutputStream.Write(body, 0, body.Length)
                    context.Response.Close()
                End While
            End Sub) With {.IsBackground = True}
        thread.Start()
        Return "127.0.0.1:" & port & "/"
    End Function
End Module
