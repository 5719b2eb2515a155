Partial Class CMSForm
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
