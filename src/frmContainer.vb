''' <summary>
''' Hosts frmMain windows as MDI children, opening a new one on each toolbar click. It can hide
''' behind the tray icon nIcon and return on a double-click, and closing it opens a separate
''' frmMain.
''' </summary>
Public Class frmContainer

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim MainWindow As New frmMain
        MainWindow.MdiParent = Me
        MainWindow.MinimizeBox = True
        MainWindow.Show()
    End Sub

    Private Sub frmContainer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This makes a new frmMain visible rather than any existing child, so closing the
        ' container leaves a standalone window.
        Dim main As New frmMain
        main.Visible = True
    End Sub

    Private Sub btnExitAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitAll.Click
        ' Settings are saved before the children close, and the container itself stays open.
        My.Settings.Save()


        Dim child As Form
        For Each child In MdiChildren
            child.Close()
        Next
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Me.Hide()
        ' The tray icon's double-click handler brings the hidden form back.
        nIcon.Visible = True
    End Sub

    Private Sub nIcon_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles nIcon.MouseDoubleClick
        Me.Show()
        nIcon.Visible = False
    End Sub

    Private Sub btnReturnSingle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturnSingle.Click
        Me.Close()
    End Sub

End Class
