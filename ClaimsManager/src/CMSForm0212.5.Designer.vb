Partial Public Class CMSForm0212
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
