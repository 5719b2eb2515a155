Partial Class frmFileClaims
    Inherits DevExpress.XtraEditors.XtraForm

End Class
