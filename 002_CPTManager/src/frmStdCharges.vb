Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports DevExpress.XtraEditors
Imports FenneTor
Public Class frmStdCharges
    Dim otdata As New OTEntities(GetOTEntityConnection)

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        FillDropdowns()
        AddHandler btnUpdateCodes.Click, AddressOf btnUpdateCodes_Click
    End Sub

    Private Sub FillDropdowns()
        ' Both lists offer the same codes: only type "C" charge codes, sorted by name.
        Dim q As IOrderedQueryable(Of TransactionCode) = otdata.TransactionCodes.Where(Function(p) p.TranType = "C").OrderBy(Function(p) p.TranName)
        ' Each list gets its own projection, so the lists share no binding source or position; the
        ' selected value is TranId.
        bsAvailable.DataSource = q.Select(Function(p) New With {p.TranName, p.TranId})
        bsCurrent.DataSource = q.Select(Function(p) New With {p.TranName, p.TranId})

    End Sub


End Class
