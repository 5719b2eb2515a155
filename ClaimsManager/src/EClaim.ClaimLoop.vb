Imports Edidev.FrameworkEDI
Imports TorteDex

Partial Public Class EClaim

    ''' <summary>
    ''' Writes one claim: the 2300 claim loop (CLM, its dates, references and diagnoses), the 2310
    ''' referring, rendering, facility and supervising providers, the 2320/2330 other payer, then one
    ''' 2400 service line loop (LX, SV1, DTP*472, REF*6R with the charge distribution's ID) per
    ''' service. Diagnoses are sent as ICD-10 (ABK/ABF) when the first service is on or after
    ''' 10/1/2015, else as ICD-9 (BK/BF).
    ''' </summary>
    Friend Shared Sub ProcessClaimLoop(ByVal ts As ediTransactionSet, ByVal claim As ClaimDetail, ByVal billing As BillingInfo, ByVal payerName As String)
        ' seg is reused for every segment: each ediDataSegment.Set points it at the segment just
        ' created, so the DataElementValue writes that follow a Set fill only that segment.
        Dim seg As ediDataSegment = Nothing
        ' Services are ordered by date and then by key, which fixes both the LX line numbers and
        ' which service decides the diagnosis code set.
        Dim services As List(Of ServiceInfo) = (From s In claim.ServiceInfoes Order By s.ServiceDate, s.ServiceInfokey Select s).ToList
        ' Null amounts count as zero: lines of 100.00, 25.50 and one with no amount total 125.50,
        ' written as "125.50" in CLM02.
        Dim total As Decimal = (From s In services Select s.ServiceAmount.GetValueOrDefault).Sum
        ' With no services the current date stands in, so the code set follows today; a first
        ' service with no date gives Date.MinValue, which selects ICD-9.
        Dim firstDate As Date = If(services.Count > 0, services(0).ServiceDate.GetValueOrDefault, Today)
        ' The comparison is inclusive, so a first service on the cutoff day itself is sent as
        ' ICD-10 and one on the day before as ICD-9.
        Dim icd10 As Boolean = firstDate >= New Date(2015, 10, 1)

        ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\CLM"))
        seg.DataElementValue(1) = claim.PatientAccountNo
        seg.DataElementValue(2) = total.ToString("0.00")
        ' Element 5 is composite: place of service, the fixed "B" and the frequency code go into
        ' its sub-elements 1 to 3.
        seg.DataElementValue(5, 1) = claim.PlaceOfServiceCode
        seg.DataElementValue(5, 2) = "B"
        seg.DataElementValue(5, 3) = claim.ClaimFreqCode
        seg.DataElementValue(6) = "Y"
        seg.DataElementValue(7) = claim.ProviderAssignmentCode
        seg.DataElementValue(8) = claim.BenefitAssignmentCode
        seg.DataElementValue(9) = claim.ReleaseOfInfoCode
        ' The patient signature source is sent only when benefits are not assigned.
        If claim.BenefitAssignmentCode = "N" Then seg.DataElementValue(10) = claim.PatSignSourceCode
        ' The accident state is written only together with the accident code.
        If Not claim.AccidentIndCode Is Nothing Then
            seg.DataElementValue(11, 1) = claim.AccidentIndCode
            seg.DataElementValue(11, 4) = claim.AccidentState
        End If
        seg.DataElementValue(12) = claim.SpecialProgramCode

        ' Each WriteDate call writes a claim-level DTP only when its date has a value, so an
        ' absent date leaves no segment.
        WriteDate(ts, "431", claim.CurrentIllnessDate)
        WriteDate(ts, "304", claim.LastSeenDate)
        WriteDate(ts, "435", claim.AdmissionDate)
        WriteDate(ts, "096", claim.DischargeDate)

        ' PWK and CN1 are created only when their codes are present.
        If Not claim.ClaimSupplementalInfoCode Is Nothing Then
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\PWK"))
            seg.DataElementValue(1) = claim.ClaimSupplementalInfoCode
            seg.DataElementValue(2) = "AA"
        End If
        If Not claim.ContractInfoCode Is Nothing Then
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\CN1"))
            seg.DataElementValue(1) = claim.ContractInfoCode
        End If

        ' WriteRef writes nothing when the qualifier or the value is empty, so unset references
        ' simply drop out.
        WriteRef(ts, "HL\CLM\REF", "4N", claim.ServAuthExcpCode)
        WriteRef(ts, "HL\CLM\REF", "G1", claim.PriorAuthNumber)
        ' The payer's claim number goes only with a replacement or void claim.
        If claim.ClaimFreqCode <> "1" Then WriteRef(ts, "HL\CLM\REF", "F8", claim.ClaimRefNumber)
        WriteRef(ts, "HL\CLM\REF", "X4", claim.CLIAReference)

        ' The twelve diagnosis slots feed at most twelve HI composites.
        Dim diags As String() = {claim.DiagnosisCode1, claim.DiagnosisCode2, claim.DiagnosisCode3, claim.DiagnosisCode4,
                                 claim.DiagnosisCode5, claim.DiagnosisCode6, claim.DiagnosisCode7, claim.DiagnosisCode8,
                                 claim.DiagnosisCode9, claim.DiagnosisCode10, claim.DiagnosisCode11, claim.DiagnosisCode12}
        ' hiPos counts only non-empty codes, so gaps close up: codes in slots 1, 3 and 7 land in
        ' HI01, HI02 and HI03, the first with the BK or ABK qualifier and the others with BF or
        ' ABF.
        Dim hiPos As Integer = 0
        For Each diag As String In diags
            If String.IsNullOrEmpty(diag) Then Continue For
            ' The HI segment is created on the first non-empty code, so a claim with no codes gets
            ' no HI at all.
            If hiPos = 0 Then ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\HI"))
            hiPos += 1
            If hiPos = 1 Then
                seg.DataElementValue(hiPos, 1) = If(icd10, "ABK", "BK")
            Else
                seg.DataElementValue(hiPos, 1) = If(icd10, "ABF", "BF")
            End If
            seg.DataElementValue(hiPos, 2) = diag
        Next

        '2310A referring provider
        If Not claim.ReferringNPI Is Nothing Or Not claim.ReferringName Is Nothing Then
            ' The name is split on commas: "Last, First" gives last name "Last" and first name
            ' "First"; a name with no comma fills only the last name, parts after the second are
            ' dropped, and with only an NPI the last name is written empty.
            Dim names() As String = Split(If(claim.ReferringName, ""), ",")
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\NM1\NM1"))
            ' The entity code defaults to "DN" when ReferringType is Nothing.
            seg.DataElementValue(1) = If(claim.ReferringType, "DN")
            seg.DataElementValue(2) = "1"
            seg.DataElementValue(3) = Trim(names(0))
            If names.Length > 1 Then seg.DataElementValue(4) = Trim(names(1))
            If Not claim.ReferringNPI Is Nothing Then
                seg.DataElementValue(8) = "XX"
                seg.DataElementValue(9) = claim.ReferringNPI
            End If
            WriteRef(ts, "HL\CLM\NM1\REF", claim.ReferringSecIDType, claim.ReferringSecID)
        End If

        '2310B rendering provider, left out when the billing provider renders
        If claim.ExcludRendering.GetValueOrDefault <> 1 And Not claim.RenderingNPI Is Nothing Then
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\NM1\NM1"))
            seg.DataElementValue(1) = "82"
            seg.DataElementValue(2) = "1"
            seg.DataElementValue(3) = claim.RenderingLastname
            seg.DataElementValue(4) = claim.RenderingFirstname
            seg.DataElementValue(8) = "XX"
            seg.DataElementValue(9) = claim.RenderingNPI
            ' PRV goes out only with a taxonomy that is not excluded; the secondary IDs below have
            ' their own exclusion flag.
            If Not claim.RenderingTaxonomy Is Nothing And claim.ExcludRendTaxonomy.GetValueOrDefault <> 1 Then
                ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\NM1\PRV"))
                seg.DataElementValue(1) = "PE"
                seg.DataElementValue(2) = "PXC"
                seg.DataElementValue(3) = claim.RenderingTaxonomy
            End If
            ' RenderingSecIDValues holds qualifier,value pairs split by "|"; for example
            ' "Q1,A|Q2,B" gives two REF segments.
            If claim.ExcludRendSecID.GetValueOrDefault <> 1 Then WriteIdPairs(ts, "HL\CLM\NM1\REF", claim.RenderingSecIDValues)
        End If

        '2310C service facility
        If Not claim.FacilityName Is Nothing Then
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\NM1\NM1"))
            seg.DataElementValue(1) = "77"
            seg.DataElementValue(2) = "2"
            seg.DataElementValue(3) = claim.FacilityName
            If Not claim.FacilityNPI Is Nothing Then
                seg.DataElementValue(8) = "XX"
                seg.DataElementValue(9) = claim.FacilityNPI
            End If
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\NM1\N3"))
            seg.DataElementValue(1) = claim.FacilityAddr1
            seg.DataElementValue(2) = claim.FacilityAddr2
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\NM1\N4"))
            seg.DataElementValue(1) = claim.FacilityCity
            seg.DataElementValue(2) = claim.FacilityState
            seg.DataElementValue(3) = claim.FacilityZip
            WriteRef(ts, "HL\CLM\NM1\REF", claim.FacilitySecIDType, claim.FacilitySecID)
        End If

        '2310D supervising provider
        If Not claim.SupvProvLastName Is Nothing Then
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\NM1\NM1"))
            seg.DataElementValue(1) = "DQ"
            seg.DataElementValue(2) = "1"
            seg.DataElementValue(3) = claim.SupvProvLastName
            seg.DataElementValue(4) = claim.SupvProvFirstName
            seg.DataElementValue(5) = claim.SupvProvMiddle
            If Not claim.SupvProvNPI Is Nothing Then
                seg.DataElementValue(8) = "XX"
                seg.DataElementValue(9) = claim.SupvProvNPI
            End If
            WriteRef(ts, "HL\CLM\NM1\REF", claim.SupvProvSecIDType, claim.SupvProvSecID)
        End If

        '2320 other subscriber, 2330A other subscriber name, 2330B other payer
        If Not claim.OtherPayerName Is Nothing Then
            ' The claim-level amount paid by the other payer is the sum of the line amounts with
            ' nulls as zero; for example 40.00 plus a null gives "40.00".
            Dim otherPaid As Decimal = (From s In services Select s.OtherPayerAmountPaid.GetValueOrDefault).Sum
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\SBR\SBR"))
            seg.DataElementValue(1) = claim.OtherPolType
            seg.DataElementValue(2) = claim.PatRelToOtherSubscriber
            seg.DataElementValue(3) = claim.OtherPolGroupNo
            ' The group name is sent only when there is no group number.
            If claim.OtherPolGroupNo Is Nothing Then seg.DataElementValue(4) = claim.OtherPolGroupName
            seg.DataElementValue(5) = claim.OtherPolMedicareTypeCode
            seg.DataElementValue(9) = claim.OtherPolClaimFilingInd
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\SBR\AMT"))
            seg.DataElementValue(1) = "D"
            seg.DataElementValue(2) = otherPaid.ToString("0.00")
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\SBR\OI"))
            seg.DataElementValue(3) = claim.OtherBenefitAssignmentCode
            seg.DataElementValue(4) = claim.OtherPatSignSourceCode
            seg.DataElementValue(6) = claim.OtherReleaseOfInfoCode

            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\SBR\NM1\NM1"))
            seg.DataElementValue(1) = "IL"
            seg.DataElementValue(2) = "1"
            seg.DataElementValue(3) = claim.OtherSubLastName
            seg.DataElementValue(4) = claim.OtherSubFirstName
            seg.DataElementValue(5) = claim.OtherSubMiddle
            seg.DataElementValue(7) = claim.OtherSubSuffix
            seg.DataElementValue(8) = "MI"
            seg.DataElementValue(9) = claim.OtherPolMemberID
            ' The subscriber's N3 and N4 depend only on the first address line.
            If Not claim.OtherSubAddress1 Is Nothing Then
                ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\SBR\NM1\N3"))
                seg.DataElementValue(1) = claim.OtherSubAddress1
                seg.DataElementValue(2) = claim.OtherSubAddress2
                ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\SBR\NM1\N4"))
                seg.DataElementValue(1) = claim.OtherSubCity
                seg.DataElementValue(2) = claim.OtherSubState
                seg.DataElementValue(3) = claim.OtherSubZip
            End If

            ' The (2) in the path makes a second NM1 loop under the same SBR, keeping the payer's
            ' name apart from the subscriber's NM1 loop above.
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\SBR\NM1(2)\NM1"))
            seg.DataElementValue(1) = "PR"
            seg.DataElementValue(2) = "2"
            seg.DataElementValue(3) = claim.OtherPayerName
            seg.DataElementValue(8) = "PI"
            seg.DataElementValue(9) = claim.OtherNationalPayerID
            ' The remit date DTP is written only when that date is set.
            If claim.OtherPayerRemitDate.HasValue Then
                ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\SBR\NM1(2)\DTP"))
                seg.DataElementValue(1) = "573"
                seg.DataElementValue(2) = "D8"
                seg.DataElementValue(3) = claim.OtherPayerRemitDate.Value.ToString("yyyyMMdd")
            End If
        End If

        '2400 service lines
        Dim lineNo As Integer = 0
        For Each service As ServiceInfo In services
            lineNo += 1
            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\LX\LX"))
            seg.DataElementValue(1) = lineNo.ToString

            ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\LX\SV1"))
            seg.DataElementValue(1, 1) = "HC"
            seg.DataElementValue(1, 2) = service.ProcedureCode
            seg.DataElementValue(1, 3) = service.ProcedureModifier
            seg.DataElementValue(2) = service.ServiceAmount.GetValueOrDefault.ToString("0.00")
            seg.DataElementValue(3) = "UN"
            ' Units default to "1" when none are stored, both here and in SVD05.
            seg.DataElementValue(4) = If(service.ServiceUnits, "1")
            ' The place of service is repeated on a line only when it differs from the claim's.
            If service.PlaceOfService <> claim.PlaceOfServiceCode Then seg.DataElementValue(5) = service.PlaceOfService
            ' Pointers close up the same way diagnosis codes do: "1", "" and "3" go to SV107
            ' sub-elements 1 and 2 as "1" and "3".
            Dim pointers() As String = {service.DiagCodePointer1, service.DiagCodePointer2, service.DiagCodePointer3, service.DiagCodePointer4}
            Dim ptrPos As Integer = 0
            For Each ptr As String In pointers
                If String.IsNullOrEmpty(ptr) Then Continue For
                ptrPos += 1
                seg.DataElementValue(7, ptrPos) = ptr
            Next
            If service.EmergencyInd = "Y" Then seg.DataElementValue(9) = "Y"
            If service.EPSDTInd = "Y" Then seg.DataElementValue(11) = "Y"

            ' The service date goes into the line loop's DTP through the path override; a line
            ' with no date gets no DTP.
            WriteDate(ts, "472", service.ServiceDate, "HL\CLM\LX\DTP")
            WriteRef(ts, "HL\CLM\LX\REF", "G1", service.PriorAuthNumber)
            If service.OTDistID.HasValue Then WriteRef(ts, "HL\CLM\LX\REF", "6R", service.OTDistID.Value.ToString)

            '2430 what the other payer paid on the line
            If Not claim.OtherPayerName Is Nothing And service.OtherPayerAmountPaid.HasValue Then
                ediDataSegment.Set(seg, ts.CreateDataSegment("HL\CLM\LX\SVD\SVD"))
                seg.DataElementValue(1) = claim.OtherNationalPayerID
                seg.DataElementValue(2) = service.OtherPayerAmountPaid.Value.ToString("0.00")
                seg.DataElementValue(3, 1) = "HC"
                seg.DataElementValue(3, 2) = service.ProcedureCode
                seg.DataElementValue(3, 3) = service.ProcedureModifier
                seg.DataElementValue(5) = If(service.ServiceUnits, "1")
                ' The claim's remit date is used first, with the line's service date as the
                ' fallback; if both are null, no DTP is written.
                WriteDate(ts, "573", If(claim.OtherPayerRemitDate, service.ServiceDate), "HL\CLM\LX\SVD\DTP")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the qualifier, D8 and the yyyyMMdd date; the path defaults to the claim-level DTP.
    ''' </summary>
    Private Shared Sub WriteDate(ByVal ts As ediTransactionSet, ByVal qualifier As String, ByVal value As Nullable(Of Date), Optional ByVal path As String = "HL\CLM\DTP")
        If Not value.HasValue Then Return
        Dim seg As ediDataSegment = Nothing
        ediDataSegment.Set(seg, ts.CreateDataSegment(path))
        seg.DataElementValue(1) = qualifier
        seg.DataElementValue(2) = "D8"
        seg.DataElementValue(3) = value.Value.ToString("yyyyMMdd")
    End Sub

    ''' <summary>
    ''' Both parts are required, so a secondary ID without its type, or a type without an ID, writes
    ''' nothing.
    ''' </summary>
    Private Shared Sub WriteRef(ByVal ts As ediTransactionSet, ByVal path As String, ByVal qualifier As String, ByVal value As String)
        If String.IsNullOrEmpty(qualifier) Or String.IsNullOrEmpty(value) Then Return
        Dim seg As ediDataSegment = Nothing
        ediDataSegment.Set(seg, ts.CreateDataSegment(path))
        seg.DataElementValue(1) = qualifier
        seg.DataElementValue(2) = value
    End Sub

    ''' <summary>
    ''' One REF per "qualifier,value" pair of a "|"-separated list.
    ''' </summary>
    Private Shared Sub WriteIdPairs(ByVal ts As ediTransactionSet, ByVal path As String, ByVal pairs As String)
        ' Pairs are neither trimmed nor checked beyond their length: "Q1,A" writes a REF, "Q1"
        ' alone is skipped, "Q1,A,X" drops X, and "Q1, A" keeps the leading space in " A".
        If String.IsNullOrEmpty(pairs) Then Return
        For Each pair As String In Split(pairs, "|")
            Dim values() As String = Split(pair, ",")
            If values.Length > 1 Then WriteRef(ts, path, values(0), values(1))
        Next
    End Sub

End Class
