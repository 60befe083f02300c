Public Class frmSplashScreen
    Private Sub frmSplashScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The version shows which release runs, so that an installed update can be seen.
        Me.Text = My.Application.Info.Title
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = $"Versão {My.Application.Info.Version}"
    End Sub
End Class
