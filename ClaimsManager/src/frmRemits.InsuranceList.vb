' Fills the insurance company list with each distinct payer name and national ID pair from the
' remittance headers, sorted by name.
Imports DevExpress.XtraEditors
Imports EDIdEv.EDI_ParseBase
Partial Public Class frmRemits
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"
#End Region

#Region "Form Functions"

    Private Sub PopulateInsuranceList()
        ' A payer name seen with two different IDs gives two list entries.
        Dim q As System.Data.Objects.ObjectQuery(Of InsInfoGroup) = From pa In Remitdata.RemitHeaders
           Group pa By pa.PayerName_1000A_N102, pa.PayerNationalID_1000A_N104 Into Group
           Order By PayerName_1000A_N102
           Select New InsInfoGroup With {.InsName = PayerName_1000A_N102, .NationalID = PayerNationalID_1000A_N104}

        ' Each entry shows InsName, and NationalID is the selected value.
        lstInsuranceCompany.DataSource = q.ToList
        lstInsuranceCompany.DisplayMember = "InsName"
        lstInsuranceCompany.ValueMember = "NationalID"

    End Sub

#End Region

End Class
