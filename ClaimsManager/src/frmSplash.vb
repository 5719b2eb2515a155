Public Class frmSplash



    Private Sub frmSplash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblAppName.Text = My.Application.Info.ProductName
        lblVersion.Text = String.Concat("Version: ", My.Application.Info.Version.ToString)
        lblCopyright.Text = My.Application.Info.Copyright

    End Sub

End Class
