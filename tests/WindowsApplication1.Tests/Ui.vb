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

    Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ''' <summary>
    ''' Runs a click that opens a modal window and answers the first one that appears: a message
    ''' box is read and closed with OK (its caption and text are returned, one line each); an
    ''' Open or Save dialog gets fileName typed and accepted, or is cancelled when fileName is Nothing.
    ''' </summary>
    Function Answer(ByVal click As Action, Optional ByVal fileName As String = Nothing) As String
        Dim seen As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each shown As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim kind As String = shown.GetType().FullName
                    If kind.EndsWith("MessageBoxForm") Then
                        Dim text As Object = shown.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(shown)
                        seen = shown.Text & vbLf & CStr(text)
                        PressButton(shown, "OK")
                    ElseIf kind.EndsWith("DialogForm") Then
                        seen = shown.Text
                        If fileName Is Nothing Then
                            PressButton(shown, "Cancel")
                        Else
                            Controls(shown).OfType(Of ComboBox)().First().Text = fileName
                            PressButton(shown, "Save", "Open")
                        End If
                    Else
                        Continue For
                    End If
                    timer.Stop()
                    Exit For
                Next
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return seen
    End Function

    Private Sub PressButton(ByVal window As Form, ByVal ParamArray texts As String())
        Controls(window).OfType(Of Button)().First(Function(b) texts.Contains(b.Text)).PerformClick()
    End Sub

    Private Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function
End Module
