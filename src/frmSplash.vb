''' <summary>
''' Shows the application's title and a "Version " line built from the assembly information when the
''' form loads.
''' </summary>
Public Class frmSplash

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

End Class
