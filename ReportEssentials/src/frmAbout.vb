Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtTitle.Text = My.Application.Info.Title()
        txtCompany.Text = My.Application.Info.CompanyName()
        txtProduct.Text = My.Application.Info.ProductName()
        txtCopyright.Text = My.Application.Info.Copyright()
        txtVersion.Text = My.Application.Info.Version().ToString()

        ' Focusing OK lets a single keypress dismiss the dialog.
        btnOK.Focus()

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
