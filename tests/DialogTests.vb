Imports System.IO.Compression

''' <summary>
''' Drives the dialogs that frmMain's toolbar opens, using WhenShown to reach each dialog after it
''' appears and close it, so the toolbar click can finish.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub CompressFilesWritesTheFolderTreeIntoAZip()
        Dim folder = NewTree()
        Dim zip = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".zip")
        Dim status As String = Nothing
        ' This is registered before the toolbar click. Once frmZip is open, it fills both paths,
        ' compresses and closes the dialog without a person.
        WhenShown(Of frmZip)(Sub(dialog)
                                 dialog.txtFolder.Text = folder
                                 dialog.txtZip.Text = zip
                                 dialog.btnCompress.PerformClick()
                                 status = dialog.lblStatus.Text
                                 dialog.Close()
                             End Sub)
        Using f As New frmMain
            f.Show()
            f.ToolStripButton2.PerformClick()
        End Using
        ' The status was read inside the callback right after compressing, before the dialog
        ' closed.
        Assert.Equal("Files successful compressed", status)
        Using archive = ZipFile.OpenRead(zip)
            ' Sorting the entry names makes the check independent of the order in which the
            ' archive wrote them.
            Assert.Equal({"a.txt", "sub/b.txt"}, archive.Entries.Select(Function(e) e.FullName).OrderBy(Function(n) n))
            Using reader As New StreamReader(archive.GetEntry("sub/b.txt").Open())
                Assert.Equal("b", reader.ReadToEnd())
            End Using
        End Using
        ' This second pass opens frmZip directly. The existing zip is deleted first, and the
        ' missing source folder then makes CreateFromDirectory throw, which the handler reports as
        ' "Compress failed: ".
        Using dialog As New frmZip
            dialog.Show()
            dialog.txtFolder.Text = Path.Combine(folder, "missing")
            dialog.txtZip.Text = zip
            dialog.btnCompress.PerformClick()
            Assert.StartsWith("Compress failed: ", dialog.lblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTitleVersionAndCopyrightAndOkClosesIt()
        Dim shown As String = Nothing
        Dim closedByOk As Boolean
        WhenShown(Of frmInfo)(Sub(dialog)
                                  shown = dialog.lblTitle.Text & "|" & dialog.lblVersion.Text & "|" & dialog.lblCopyright.Text
                                  dialog.btnOK.PerformClick()
                                  closedByOk = dialog.DialogResult = DialogResult.OK
                                  ' If OK did not close the dialog, it is closed anyway so the
                                  ' toolbar click can return and the assertion reports the
                                  ' failure.
                                  If Not closedByOk Then dialog.Close()
                              End Sub)
        Using f As New frmMain
            f.Show()
            f.ToolStripButton1.PerformClick()
        End Using
        Assert.Equal("synoRo - BackPack LE 2006|Version 1.0.0.0|synoRo'06", shown)
        Assert.True(closedByOk)
    End Sub

End Class
