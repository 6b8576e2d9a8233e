''' <summary>
''' Collects a source folder and a target zip path, through a folder browser and a save dialog or by
''' typing into the text boxes, then packs the whole folder into that zip when Compress is clicked.
''' Both text boxes must be non-empty, otherwise a message box asks for them. Any existing file at
''' the target path is deleted before the archive is created. The status label then shows either the
''' success text or "Compress failed: " followed by the exception message.
''' </summary>
Public Class frmZip

    Private Sub btnFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolder.Click
        If Folder.ShowDialog() = DialogResult.OK Then
            txtFolder.Text = Folder.SelectedPath
        End If
    End Sub
    Private Sub btnZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZip.Click
        If SaveZip.ShowDialog() = DialogResult.OK Then
            txtZip.Text = SaveZip.FileName
        End If
    End Sub
    Private Sub btnCompress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompress.Click
        If txtFolder.Text.Length > 0 And txtZip.Text.Length > 0 Then
            ' ZipFile writes no file that exists already, so the chosen one is replaced.
            Try
                IO.File.Delete(txtZip.Text)
                IO.Compression.ZipFile.CreateFromDirectory(txtFolder.Text, txtZip.Text)
                lblStatus.Text = "Files successful compressed"
            Catch ex As Exception
                lblStatus.Text = "Compress failed: " & ex.Message
            End Try
        Else : MsgBox("Please select the folder and the zip file")
        End If
    End Sub

End Class
