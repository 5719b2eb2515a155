Imports DevExpress.XtraReports.UI

''' <summary>
''' Box 24 of the CMS-1500 (08/05) form: one row per service line of the claim whose BillingKey is
''' passed in BillID (CMSForm sets it and the DataSource for each claim).
''' </summary>
Public Class TestSubReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub bx24F_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx24F.BeforePrint
        bx24F.Text = bx24F.Text.Replace(".", " ")
    End Sub

End Class
