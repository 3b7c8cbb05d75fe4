' Provides three independent text panes, each with its own pair of load and save buttons. Loading
' reads a whole chosen file into the pane and shows its path in the matching name box. Saving
' writes the pane's text to a chosen file, replacing any existing content. The handlers share no
' state beyond their own controls, and any error is shown in a message box, leaving the name box
' unchanged.
Imports System.IO
Public Class notes

    Private Sub btn_load_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_load_1.Click

        Dim opendlg As New OpenFileDialog
        opendlg.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        opendlg.CheckFileExists = True
        opendlg.Title = "Open"
        ' Cancelling or closing the dialog leaves the pane and name box untouched.
        If opendlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        Try
            ' Opens the chosen file read-only and closes it at once, so an unreadable file throws
            ' here before the pane is changed.
            opendlg.OpenFile().Close()
            Using sr As StreamReader = File.OpenText(opendlg.FileName)

                ' File.OpenText decodes as UTF-8 unless a byte order mark says otherwise, and
                ' ReadToEnd loads the entire file, replacing the pane's text.
                text_1.Text = sr.ReadToEnd()
            End Using
            ' Set only after the read succeeds, so on failure the name box keeps the previous
            ' path.
            text_name_1.Text = opendlg.FileName
        Catch ex As Exception
            ' Any exception is caught and shown, with no retry.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Open: Error")
        End Try

    End Sub

    Private Sub btn_save_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save_1.Click
        Dim savedlg As New SaveFileDialog
        savedlg.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        savedlg.CheckPathExists = True
        savedlg.Title = "Save"
        If savedlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        Try

            ' File.CreateText creates the file, or truncates it if it exists, and writes UTF-8
            ' without a byte order mark.
            Using sw As StreamWriter = File.CreateText(savedlg.FileName)
                sw.Write(text_1.Text)
                sw.Flush()
            End Using
            ' Reached only if the write and close succeed.
            text_name_1.Text = savedlg.FileName
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save: Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the first load handler, but for the second pane.
    ''' </summary>
    Private Sub btn_load_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_load_2.Click
        Dim opendlg As New OpenFileDialog
        opendlg.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        opendlg.CheckFileExists = True
        opendlg.Title = "Open"
        If opendlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        Try
            opendlg.OpenFile().Close()
            Using sr As StreamReader = File.OpenText(opendlg.FileName)

                text_2.Text = sr.ReadToEnd()
            End Using
            text_name_2.Text = opendlg.FileName
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Open: Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the first save handler, but for the second pane.
    ''' </summary>
    Private Sub btn_save_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save_2.Click
        Dim savedlg As New SaveFileDialog
        savedlg.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        savedlg.CheckPathExists = True
        savedlg.Title = "Save"
        If savedlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        Try

            Using sw As StreamWriter = File.CreateText(savedlg.FileName)
                sw.Write(text_2.Text)
                sw.Flush()
            End Using
            text_name_2.Text = savedlg.FileName
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save: Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the first load handler, but for the third pane.
    ''' </summary>
    Private Sub btn_load_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_load_3.Click
        Dim opendlg As New OpenFileDialog
        opendlg.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        opendlg.CheckFileExists = True
        opendlg.Title = "Open"
        If opendlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        Try
            opendlg.OpenFile().Close()
            Using sr As StreamReader = File.OpenText(opendlg.FileName)

                text_3.Text = sr.ReadToEnd()
            End Using
            text_name_3.Text = opendlg.FileName
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Open: Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the first save handler, but for the third pane.
    ''' </summary>
    Private Sub btn_save_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save_3.Click
        Dim savedlg As New SaveFileDialog
        savedlg.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        savedlg.CheckPathExists = True
        savedlg.Title = "Save"
        If savedlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        Try

            Using sw As StreamWriter = File.CreateText(savedlg.FileName)
                sw.Write(text_3.Text)
                sw.Flush()
            End Using
            text_name_3.Text = savedlg.FileName
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save: Error")
        End Try
    End Sub

End Class
