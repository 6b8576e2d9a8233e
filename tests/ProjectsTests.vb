Imports System.Reflection

Public Class ProjectsTests

    <Fact>
    Public Sub ProjectsHoldsBackPacksHidesToTrayAndReturnsToASingleWindow()
        Dim main As New frmMain
        main.Show()
        ' ToolStripButton3 opens exactly one frmContainer and hides the single window.
        main.ToolStripButton3.PerformClick()
        Dim projects = Application.OpenForms.OfType(Of frmContainer)().Single()
        Assert.False(main.Visible)
        Assert.Equal("Frostline BackPack - Projects", projects.Text)

        ' ToolStripButton1 adds a frmMain as an MDI child with its exit and projects buttons
        ' disabled.
        projects.ToolStripButton1.PerformClick()
        Dim child = DirectCast(projects.MdiChildren.Single(), frmMain)
        Assert.False(child.btnExit.Enabled Or child.ToolStripButton3.Enabled)
        ' btnExitAll must close every child.
        projects.btnExitAll.PerformClick()
        Assert.Empty(projects.MdiChildren)

        projects.ToolStripButton4.PerformClick()
        Assert.False(projects.Visible)
        Assert.True(projects.nIcon.Visible)
        ' nIcon_MouseDoubleClick is private, so reflection calls it with a two-click argument to
        ' bring back the hidden container.
        GetType(frmContainer).GetMethod("nIcon_MouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(projects, {projects.nIcon, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
        Assert.True(projects.Visible)

        ' Returning disposes the container and leaves exactly one visible frmMain. The test closes
        ' both that window and the original hidden one.
        projects.btnReturnSingle.PerformClick()
        Assert.True(projects.IsDisposed)
        Dim singleWindow = Application.OpenForms.OfType(Of frmMain)().Single(Function(m) m.Visible)
        singleWindow.Close()
        main.Close()
    End Sub

End Class
