' Lists the remittance files received within the chosen date range, optionally limited to one
' payer, and binds them to the file picker. Each entry shows the file's processed date and carries
' its header key as the selected value, and the count label is refreshed to match.
Imports System.Text.RegularExpressions
Imports ClaimsManager.TorteDex
Imports ClaimsManager.ClaimsModel
Imports EDIdEv.FrameworkEDI.NET
Imports System.IO
Imports ClaimsManager.Utils
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports System.Data.Objects
Imports WeOnlyDo.Client
Imports WeOnlyDo.API

Partial Public Class frmRemits
    Inherits DevExpress.XtraEditors.XtraForm

#Region "REMIT PROCESSING"
    Private Sub PopulateProcessedClaims()
        Dim insName As String = ""
        insName = lstInsuranceCompany.Text
        Dim x As ObjectQuery(Of ProcessedClaims)
        ' Round-tripping through a short date string drops the time of day, so both bounds fall at
        ' midnight; the parse follows the current culture.
        Dim fromDate As Date = CDate(dtFromDate.DateTime.ToShortDateString)
        Dim toDate As Date = CDate(dtToDate.DateTime.ToShortDateString)

        ' Empty payer text means no payer filter.
        If insName.Length > 0 Then
            ' The query starts from service lines, so a header with no service lines never
            ' appears; grouping by header key, date and payer gives one row per header.
            ' TruncateTime makes the upper bound cover the whole day, so a range of 3/1 to 3/1
            ' still includes a header added at 5:45 PM on 3/1.
            x = From pl In Remitdata.RemitServiceLineDetails
              Where ((pl.RemitClaimDetail.RemitClaimHeader.RemitHeader.PayerName_1000A_N102 = insName) And
                  (EntityFunctions.TruncateTime(pl.RemitClaimDetail.RemitClaimHeader.RemitHeader.AddDate) >= fromDate) And
                  EntityFunctions.TruncateTime(pl.RemitClaimDetail.RemitClaimHeader.RemitHeader.AddDate) <= toDate)
              Group By pl.RemitClaimDetail.RemitClaimHeader.RemitHeader.AddDate, pl.RemitClaimDetail.RemitClaimHeader.RemitHeader.PayerName_1000A_N102, pl.RemitClaimDetail.RemitClaimHeader.RemitHeader.HeaderKey Into Group
              Order By AddDate Descending, PayerName_1000A_N102
              Select New ProcessedClaims With {.HeaderKey = CStr(HeaderKey), .InsName = PayerName_1000A_N102, .ProcessedDate = CStr(AddDate)}
        Else
            x = From pl In Remitdata.RemitServiceLineDetails
              Where ((EntityFunctions.TruncateTime(pl.RemitClaimDetail.RemitClaimHeader.RemitHeader.AddDate) >= fromDate) And
                  EntityFunctions.TruncateTime(pl.RemitClaimDetail.RemitClaimHeader.RemitHeader.AddDate) <= toDate)
              Group By pl.RemitClaimDetail.RemitClaimHeader.RemitHeader.AddDate, pl.RemitClaimDetail.RemitClaimHeader.RemitHeader.PayerName_1000A_N102, pl.RemitClaimDetail.RemitClaimHeader.RemitHeader.HeaderKey Into Group
              Order By AddDate Descending, PayerName_1000A_N102
              Select New ProcessedClaims With {.HeaderKey = CStr(HeaderKey), .InsName = PayerName_1000A_N102, .ProcessedDate = CStr(AddDate)}
        End If

        ' ToList runs the query against the database here.
        lstSelectFile.DataSource = x.ToList
        lstSelectFile.DisplayMember = "ProcessedDate"
        lstSelectFile.ValueMember = "HeaderKey"

        ' Exactly one file gets the singular wording.
        If lstSelectFile.Items.Count = 1 Then
            lblShowCount.Text = "(1 file found)"
        Else
            lblShowCount.Text = "(" + lstSelectFile.Items.Count.ToString + " files found)"
        End If

    End Sub
#End Region


End Class
