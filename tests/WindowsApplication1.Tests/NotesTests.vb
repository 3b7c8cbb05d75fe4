''' <summary>
''' Checks the note features: the quick-note box in the main menu, the three-page notes window, and
''' saving and loading in the source window. Files are fresh temporary paths from NewFile. Answer
''' types each path into the Open or Save dialog, or cancels the dialog when no name is given, and
''' returns the message boxes shown. WithLocked holds a file open without sharing so that a save or
''' open must fail. The tests then check that the failure is reported and that the window's text and
''' path are left as they were.
''' </summary>
Public Class NotesTests

    <Fact>
    Public Sub QuickNotesAreSavedAndLoadedFromTheNotesMenu()
        Dim file As String = NewFile()
        Using browser As webbrowser = StartBrowser()
            browser.ToolStripTextBox1.Text = "call back at noon"
            ' The dialog gets the path typed in, and the note text becomes the whole content of
            ' the file.
            Answer(AddressOf browser.SaveToolStripMenuItem1.PerformClick, file)
            Assert.Equal("call back at noon", IO.File.ReadAllText(file))
            browser.ToolStripTextBox1.Text = ""
            Answer(AddressOf browser.LoadToolStripMenuItem1.PerformClick, file)
            Assert.Equal("call back at noon", browser.ToolStripTextBox1.Text)
            ' While the file is locked, the save must report an error in a message box rather than
            ' throw.
            WithLocked(file, Sub() Assert.Contains("Save: Error", Answer(AddressOf browser.SaveToolStripMenuItem1.PerformClick, file)))
        End Using
    End Sub

    <Fact>
    Public Sub FullModeOpensTheNotesOnTheChosenPageAndNoneHidesThem()
        Using browser As webbrowser = StartBrowser()
            ' AllTabs opens the notes window; ThirdTab, FirstTab and NoTab then switch its page or
            ' hide it, acting on that same window instance.
            browser.AllTabsToolStripMenuItem.PerformClick()
            Dim window As notes = OpenForm(Of notes)()
            Assert.True(window.Visible)
            browser.ThirdTabToolStripMenuItem.PerformClick()
            Assert.Same(window.tab_3, window.tab_0.SelectedTab)
            ' The text box on page three must end above that page's button panel.
            Assert.True(window.text_3.Bottom <= window.Panel3.Top, "the third page's text ends above its buttons")
            browser.FirstTabToolStripMenuItem.PerformClick()
            Assert.Same(window.tab_1, window.tab_0.SelectedTab)
            browser.NoTabToolStripMenuItem.PerformClick()
            Assert.False(window.Visible)
            window.Close()
        End Using
    End Sub

    <Fact>
    Public Sub NotesPageSavesLoadsAndKeepsItsTextWhenLoadIsCancelled()
        Dim file As String = NewFile()
        Using browser As webbrowser = StartBrowser()
            browser.SecondTabToolStripMenuItem.PerformClick()
            Dim window As notes = OpenForm(Of notes)()
            window.text_2.Text = "page two"
            Answer(AddressOf window.btn_save_2.PerformClick, file)
            Assert.Equal("page two", IO.File.ReadAllText(file))
            ' After a save, the path box holds the chosen file name.
            Assert.Equal(file, window.text_name_2.Text)
            window.text_2.Text = "changed"
            Answer(AddressOf window.btn_load_2.PerformClick, file)
            Assert.Equal("page two", window.text_2.Text)
            window.text_2.Text = "kept"
            ' With no file name, the dialog is cancelled and the text must stay as typed.
            Answer(AddressOf window.btn_load_2.PerformClick)
            Assert.Equal("kept", window.text_2.Text)
            Dim locked As String = NewFile()
            WithLocked(locked,
                Sub()
                    ' Each page is selected before its controls are found by name; for example,
                    ' page 2 uses text_name_2 and btn_save_2.
                    For Each page As Integer In {1, 2, 3}
                        window.tab_0.SelectedIndex = page - 1
                        Dim pathBox As Control = window.Controls.Find("text_name_" & page, True)(0)
                        Dim before As String = pathBox.Text
                        Assert.Contains("Save: Error", Answer(AddressOf CType(window.Controls.Find("btn_save_" & page, True)(0), Button).PerformClick, locked))
                        ' A failed save must leave the page's path box unchanged.
                        Assert.Equal(before, pathBox.Text)
                    Next
                End Sub)
            window.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SourceWindowSavesAndLoadsTheSource()
        Dim file As String = NewFile()
        Using browser As webbrowser = StartBrowser()
            ' No page has been visited yet, so the source window shows the generated start page's
            ' text.
            browser.SourceToolStripMenuItem.PerformClick()
            Dim source As html = OpenForm(Of html)()
            Answer(AddressOf source.btn_save_s.PerformClick, file)
            Assert.Equal(Page(browser).DocumentText, IO.File.ReadAllText(file))
            IO.File.WriteAllText(file, "<p>edited</p>")
            Answer(AddressOf source.btn_load_s.PerformClick, file)
            Assert.Equal("<p>edited</p>", source.text_s.Text)
            Assert.Equal(file, source.text_name_s.Text)
            ' A cancelled save and a cancelled load must both keep the path from the last
            ' successful load.
            Answer(AddressOf source.btn_save_s.PerformClick)
            Answer(AddressOf source.btn_load_s.PerformClick)
            Assert.Equal(file, source.text_name_s.Text)
            Dim locked As String = NewFile()
            WithLocked(locked,
                Sub()
                    Assert.Contains("Save: Error", Answer(AddressOf source.btn_save_s.PerformClick, locked))
                    Assert.Contains("Open: Error", Answer(AddressOf source.btn_load_s.PerformClick, locked))
                End Sub)
            ' The failed save and open under the lock leave both the path and the text from the
            ' earlier load.
            Assert.Equal(file, source.text_name_s.Text)
            Assert.Equal("<p>edited</p>", source.text_s.Text)
            source.Close()
        End Using
    End Sub
End Class
