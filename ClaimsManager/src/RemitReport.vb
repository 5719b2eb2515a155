Imports DevExpress.XtraReports.UI

''' <summary>
''' The ERA report ("View ERA Report"): the remit's payer and payment in the header, then one row
''' per service line with its claim's patient and the charged, paid and adjusted amounts.
''' </summary>
Public Class RemitReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Builds the printable report for one remit header. The constructor flattens that header's
    ''' claim headers, claims and service lines into RemitReportLine rows and uses the list as the
    ''' DataSource. It then builds a header band and a detail band in code. Both bands place their
    ''' labels left to right by ColumnWidth, so each caption sits above its bound column. Detail
    ''' labels bind by property name, so the field names must match RemitReportLine's properties.
    ''' </summary>
    Private Class RemitReportLine
        Property PatientName As String
        Property ClaimNo As String
        Property ServiceDate As Date?
        Property ProcedureCode As String
        Property ChargeAmount As Decimal
        Property PaidAmount As Decimal
        Property AdjustedAmount As Decimal
        Property Adjustments As String
    End Class

    Public Sub New(ByVal HeaderKey As Integer)
        Dim remitdata As New TorteDex.RemitsEntities(Common.GetEntityConnection("RemitsEntities"))
        ' First throws if no header has this HeaderKey.
        Dim remitheader As TorteDex.RemitHeader = (From h In remitdata.RemitHeaders Where h.HeaderKey = HeaderKey).First
        Dim lines As New List(Of RemitReportLine)
        For Each claimheader As TorteDex.RemitClaimHeader In remitheader.RemitClaimHeaders
            For Each claim As TorteDex.RemitClaimDetail In claimheader.RemitClaimDetails
                For Each line As TorteDex.RemitServiceLineDetail In claim.RemitServiceLineDetails
                    ' ServiceDate falls back from the single date to the start date to the claim
                    ' start date. Missing amounts become 0. Two adjustments of 12.50 ("CO", "45")
                    ' and 7.50 ("PR", "2") give AdjustedAmount 20.00 and Adjustments "CO-45 PR-2".
                    lines.Add(New RemitReportLine With {
                        .PatientName = claim.PatLastName_2100_NM103 & ", " & claim.PatFirstName_2100_NM104,
                        .ClaimNo = claim.PatControlNum_2100_CLP01,
                        .ServiceDate = If(line.ServiceSingleDate_2110_DTM02, If(line.ServiceStartDate_2110_DTM02, claim.ClaimStartDate_2100_DTM02)),
                        .ProcedureCode = line.ProcedureCode_2110_SVC01,
                        .ChargeAmount = line.LineChargeAmount_2110_SVC02.GetValueOrDefault,
                        .PaidAmount = line.LinePaymentAmount_2110_SVC03.GetValueOrDefault,
                        .AdjustedAmount = line.RemitServiceLineAdjustments.Sum(Function(a) a.AdjAmount_2110_CAS03.GetValueOrDefault),
                        .Adjustments = String.Join(" ", (From a In line.RemitServiceLineAdjustments
                                                         Select a.AdjCode_2110_CAS01 & "-" & a.AdjReasonCode_2110_CAS02).ToArray)})
                Next
            Next
        Next

        Dim header As New ReportHeaderBand
        header.HeightF = 90
        header.Controls.AddRange(New XRControl() {NewLabel(remitheader.PayerName_1000A_N102, 0, 0, 500, True)})
        header.Controls.AddRange(New XRControl() {NewLabel("Payee: " & remitheader.PayeeName_1000B_N1021, 0, 20, 500, False)})
        ' A missing payment amount prints as 0.00. A missing payment date formats as empty text.
        header.Controls.AddRange(New XRControl() {NewLabel(String.Format("Payment {0:n2} on {1:MM/dd/yyyy}, check/EFT {2}", remitheader.ProvPmtAmt_BPR02.GetValueOrDefault,
                                                   remitheader.PmtDate_BPR16, remitheader.PmtRefNum_TRN02), 0, 40, 650, False)})
        ' x accumulates column widths: Patient starts at 0, Claim at 160, and Adjustments at 160 +
        ' 6 × 80 = 640, so the row spans 770.
        Dim x As Single = 0
        For Each caption As String In New String() {"Patient", "Claim", "Service", "Procedure", "Charged", "Paid", "Adjusted", "Adjustments"}
            header.Controls.AddRange(New XRControl() {NewLabel(caption, x, 70, ColumnWidth(caption), True)})
            x += ColumnWidth(caption)
        Next

        Dim detail As New DetailBand
        detail.HeightF = 18
        x = 0
        ' This order and these names must match the caption list above for the columns to line up.
        For Each field As String In New String() {"PatientName", "ClaimNo", "ServiceDate", "ProcedureCode", "ChargeAmount", "PaidAmount", "AdjustedAmount", "Adjustments"}
            Dim format As String = Nothing
            If field = "ServiceDate" Then format = "{0:MM/dd/yyyy}"
            ' This matches ChargeAmount, PaidAmount and AdjustedAmount, but not "Adjustments",
            ' which stays unformatted.
            If field.EndsWith("Amount") Then format = "{0:n2}"
            Dim label As XRLabel = NewLabel(Nothing, x, 0, ColumnWidth(field), False)
            ' With no data source given, the binding reads from the report's DataSource, which is
            ' assigned at the end of the constructor.
            label.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, field, format)})
            detail.Controls.AddRange(New XRControl() {label})
            x += ColumnWidth(field)
        Next

        Me.Bands.AddRange(New Band() {header, detail})
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.DataSource = lines
    End Sub

    ''' <summary>
    ''' Both the caption "Patient" and the field "PatientName" map to 160, so header and detail
    ''' widths agree. Any unlisted name gets 80.
    ''' </summary>
    Private Function ColumnWidth(ByVal name As String) As Single
        Select Case name
            Case "Patient", "PatientName" : Return 160
            Case "Adjustments" : Return 130
            Case Else : Return 80
        End Select
    End Function

    Private Function NewLabel(ByVal text As String, ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal bold As Boolean) As XRLabel
        Dim label As New XRLabel
        label.Text = text
        label.LocationFloat = New DevExpress.Utils.PointFloat(x, y)
        ' The fixed height of 18 matches the detail band's HeightF.
        label.SizeF = New System.Drawing.SizeF(width, 18)
        If bold Then label.Font = New System.Drawing.Font("Tahoma", 9, System.Drawing.FontStyle.Bold)
        Return label
    End Function

End Class
