Imports System.IO


Public Class html


    Private Sub btn_save_s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save_s.Click

        Dim fileName As StreamWriter
        Dim saveFileDialog As New SaveFileDialog()

        saveFileDialog.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        saveFileDialog.CheckPathExists = True
        saveFileDialog.Title = "Save"
        saveFileDialog.ShowDialog(Me)

        Try
            ' CreateText overwrites an existing file; any failure is swallowed below and the text
            ' box is left as is.
            fileName = File.CreateText(saveFileDialog.FileName)
            fileName.Write(Me.text_s.Text)
            fileName.Flush()
            fileName.Close()
        Catch ex As Exception

        End Try

        ' Runs even when the dialog was cancelled or the write failed, so the path shown may not
        ' be a saved file.
        Me.text_name_s.Text = saveFileDialog.FileName
    End Sub

    Private Sub btn_load_s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_load_s.Click
        Dim fileName As StreamReader
        Dim openFileDialog As New OpenFileDialog()

        openFileDialog.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        openFileDialog.CheckFileExists = True
        openFileDialog.Title = "Open"
        openFileDialog.ShowDialog(Me)

        Try
            ' Opening first makes an unreadable selection throw before the text box is replaced.
            openFileDialog.OpenFile().Close()
            fileName = File.OpenText(openFileDialog.FileName)
            Me.text_s.Text = fileName.ReadToEnd()
            fileName.Close()

        Catch ex As Exception

        End Try

        Me.text_name_s.Text = openFileDialog.FileName

    End Sub
End Class
