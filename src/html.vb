Imports System.IO


''' <summary>
''' Saves the text_s box to a file chosen in a dialog, or replaces it with a file's contents.
''' text_name_s gets the chosen path only after the file operation succeeds. Cancelling a dialog
''' leaves everything unchanged, and any exception is shown in a message box.
''' </summary>
Public Class html


    Private Sub btn_save_s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save_s.Click

        Dim saveFileDialog As New SaveFileDialog()

        saveFileDialog.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        ' The dialog refuses a name whose folder does not exist, so the write is not attempted on
        ' a missing directory.
        saveFileDialog.CheckPathExists = True
        saveFileDialog.Title = "Save"
        If saveFileDialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        Try
            ' CreateText overwrites an existing file; a failure is reported below and the name
            ' box is left as is.
            Using sw As StreamWriter = File.CreateText(saveFileDialog.FileName)
                sw.Write(Me.text_s.Text)
                sw.Flush()
            End Using
            ' Set only after the Using block has closed the file, so the box shows a path whose
            ' write finished.
            Me.text_name_s.Text = saveFileDialog.FileName
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save: Error")
        End Try
    End Sub

    Private Sub btn_load_s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_load_s.Click
        Dim openFileDialog As New OpenFileDialog()

        openFileDialog.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        openFileDialog.CheckFileExists = True
        openFileDialog.Title = "Open"
        If openFileDialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        Try
            ' Opening first makes an unreadable selection throw before the text box is replaced.
            openFileDialog.OpenFile().Close()
            ' OpenText reads UTF-8 unless a byte-order mark says otherwise, matching the UTF-8
            ' that CreateText writes when saving.
            Using sr As StreamReader = File.OpenText(openFileDialog.FileName)
                Me.text_s.Text = sr.ReadToEnd()
            End Using
            Me.text_name_s.Text = openFileDialog.FileName

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Open: Error")
        End Try

    End Sub
End Class
