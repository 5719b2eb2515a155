' Lets a user move appointments from one charge type to another: both lookups list the charge-type
' transaction codes, and the button sends the chosen old and new codes with a date range to a
' stored procedure and shows the count it reports.
Imports FenneTor

Partial Public Class frmAppts

    Dim otdata As New OTEntities(Common.GetOTEntityConnection())

    Public Sub New()
        InitializeComponent()
        FillDropdowns()
        AddHandler btnUpdateCodes.Click, AddressOf btnUpdateCodes_Click
    End Sub

    Private Sub FillDropdowns()
        Dim b = From p In otdata.TransactionCodes _
             Where p.TranType = "C" _
             Order By p.TranName _
             Select TranName = p.TranName, TranId = p.TranId

        bsAvailable.DataSource = b
        ' Both lists bind the same query, so they offer identical choices.
        bsCurrent.DataSource = b

    End Sub

    ''' <summary>
    ''' Moves the scheduled appointments of the current charge type within the dates to the new one.
    ''' </summary>
    Private Sub btnUpdateCodes_Click(ByVal sender As Object, ByVal e As EventArgs)
        If lueCurrent.EditValue Is Nothing OrElse lueAvailable.EditValue Is Nothing OrElse txtStartDate.EditValue Is Nothing OrElse txtEndDate.EditValue Is Nothing Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please select the current and the new charge type and the appointment dates.", "Update Appointment Charge Types")
            Exit Sub
        End If
        Try
            ' First throws if the procedure returns no row; the Catch below then shows the error.
            Dim r As sp_UpdateApptChargeType_Result = otdata.sp_UpdateApptChargeType(CInt(lueCurrent.EditValue), CInt(lueAvailable.EditValue), CDate(txtStartDate.EditValue), CDate(txtEndDate.EditValue)).First
            ' A null count is shown as 0.
            DevExpress.XtraEditors.XtraMessageBox.Show(r.lCount.GetValueOrDefault & " appointments have been updated.", "Update Appointment Charge Types")
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.ToString, "Error In Appointment Charge Update.")
        End Try
    End Sub

End Class
