' Lists charge transaction codes in two lookups, then passes the selected current and new codes to
' a stored procedure and reports the flag it returns.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports DevExpress.XtraEditors
Imports FenneTor
Public Class frmStdCharges
    ''' <summary>
    ''' One context for each form, shared by the list query and the update call.
    ''' </summary>
    Dim otdata As New OTEntities(GetOTEntityConnection)

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        FillDropdowns()
        AddHandler btnUpdateCodes.Click, AddressOf btnUpdateCodes_Click
    End Sub

    Private Sub FillDropdowns()
        ' Both lookups bind to this one query, so the current and new choices come from the same
        ' set of TranType "C" codes, sorted by name.
        Dim q As IOrderedQueryable(Of TransactionCode) = otdata.TransactionCodes.Where(Function(p) p.TranType = "C").OrderBy(Function(p) p.TranName)
        bsAvailable.DataSource = q.Select(Function(p) New With {p.TranName, p.TranId})
        bsCurrent.DataSource = q.Select(Function(p) New With {p.TranName, p.TranId})

    End Sub

    ''' <summary>
    ''' Moves every client whose standard charge is the current charge type to the new one.
    ''' </summary>
    Private Sub btnUpdateCodes_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Both selections are needed before the procedure runs.
        If lueCurrent.EditValue Is Nothing OrElse lueAvailable.EditValue Is Nothing Then
            XtraMessageBox.Show("Please select the current and the new charge type.", "Update Standard Charges")
            Exit Sub
        End If
        Try
            ' First throws if the procedure returns no row, and the Catch below then shows that
            ' error.
            Dim r As sp_UpdateStandardCharges_Result = otdata.sp_UpdateStandardCharges(CStr(lueCurrent.EditValue), CStr(lueAvailable.EditValue)).First
            If r.UpdatedFlag = 1 Then
                XtraMessageBox.Show("The standard charges have been updated.", "Update Standard Charges")
            Else
                XtraMessageBox.Show("No standard charges were updated.", "Update Standard Charges")
            End If
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "Error In Standard Charge Update.")
        End Try
    End Sub

End Class
