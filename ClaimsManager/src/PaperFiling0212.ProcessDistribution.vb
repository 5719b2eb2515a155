Imports TorteDex

Partial Public Class PaperFiling0212

    ''' <summary>
    ''' The form type this filing writes in PaperClaimHeader.PaperFormType: 107 is the 02/12 form,
    ''' 39 the 08/05 form (PaperFiling).
    ''' </summary>
    Protected Overridable ReadOnly Property FormType() As Integer
        Get
            ' PaperFiling overrides this with 39. CreateNewHeader runs from the constructor and
            ' still reads the override of the actual class, so each filing stamps its header with
            ' its own form type.
            Return 107
        End Get
    End Property

    ''' <summary>
    ''' A charge goes electronic only when both its insurer and its rendering provider bill
    ''' electronically; every other charge is filed on paper, on the form the insurer's HCFA type
    ''' names (107 = 02/12, anything else 08/05).
    ''' </summary>
    Friend Shared Function PaperFormTypeOf(ByVal distrb As FenneTor.InsuranceDistribution) As Integer
        ' The insurer and rendering provider are read from the distribution's policy and
        ' transaction. For example, insurer indicator 1 with provider indicator null gives
        ' GetValueOrDefault 0, so the charge goes to paper.
        Dim insr As FenneTor.InsuranceCompany = distrb.ClientInsurancePolicy.InsuranceCompany
        Dim prov As FenneTor.Provider = distrb.ClientTransaction.BillRenderingProvider
        ' A missing rendering provider does not block electronic billing; only the insurer's
        ' indicator decides then. Return value 0 matches neither 107 nor 39, so no paper filing
        ' takes that charge.
        If insr.InsrElectronicBillingInd.GetValueOrDefault = 1 AndAlso
           (prov Is Nothing OrElse prov.ProvElectronicBillingInd.GetValueOrDefault = 1) Then Return 0
        ' A null HCFA type reads as 0 and falls through to 39, the 08/05 form.
        If insr.insrHCFAType.GetValueOrDefault = 107 Then Return 107
        Return 39
    End Function

    ''' <summary>
    ''' Adds the charge as a box 24 service line to the open form of the same client, payer policy
    ''' and provider (six lines to a form), or starts a new form with its boxes 1-33 filled.
    ''' </summary>
    Public Overrides Sub ProcessDistribution(ByVal distrb As FenneTor.InsuranceDistribution)
        ' Every paper filing sees every distribution and keeps only those for its own form type.
        ' An 08/05 charge is skipped by the 02/12 filing, and the reverse.
        If PaperFormTypeOf(distrb) <> FormType Then Exit Sub

        Dim ctrn As FenneTor.ClientTransaction = distrb.ClientTransaction
        Dim pol As FenneTor.InsurancePolicy = distrb.ClientInsurancePolicy
        Dim insr As FenneTor.InsuranceCompany = pol.InsuranceCompany
        Dim clnt As FenneTor.Client = ctrn.Client
        Dim prov As FenneTor.Provider = ctrn.BillRenderingProvider
        ' The overrides are materialized once into a List because ProcessBox24JOverrideIsBlank,
        ' ApplyHCFAOverride and NewBilling all take a List.
        Dim hcfaoverrides As List(Of FenneTor.InsrHCFAOverride) = insr.HCFAOverrides.ToList

        ' The search runs over the header's in-memory billings, including those added earlier in
        ' this batch. The grouping key is client, destination policy and billing provider id, and
        ' only forms with fewer than six lines qualify. A seventh charge for the same key finds
        ' the first form full and starts a second one.
        Dim billing As PaperClaimBilling = (From b In header.PaperClaimBillings
                                            Where b.OTClntID = clnt.ClntId AndAlso b.OTDestPolID = pol.CPolId AndAlso
                                                  b.OTBillProvID = ctrn.ProvId AndAlso b.PaperClaimServiceLines.Count < 6).FirstOrDefault
        If billing Is Nothing Then
            billing = NewBilling(ctrn, pol, insr, clnt, prov, hcfaoverrides)
            ' The new billing is attached to the header at once so later charges with the same key
            ' can join it.
            header.PaperClaimBillings.Add(billing)
        End If

        Dim tran As FenneTor.TransactionCode = ctrn.TransactionCode
        Dim line As New PaperClaimServiceLine
        With line
            .OTDistID = distrb.CCDiId
            ' Each line covers one day: the from date and the to date are both the transaction
            ' date.
            .bx24FromDate = ctrn.CtrnDate
            .bx24ToDate = ctrn.CtrnDate
            ' The transaction's own place-of-service override wins over the transaction code's
            ' default. With neither present the box stays unset.
            If ctrn.PlaceOfServiceOverride IsNot Nothing Then
                .bx24PlaceOfSvc = ctrn.PlaceOfServiceOverride.PosyCode
            ElseIf tran IsNot Nothing AndAlso tran.PlaceOfService IsNot Nothing Then
                .bx24PlaceOfSvc = tran.PlaceOfService.PosyCode
            End If
            .bx24EMG = ctrn.CtrnEMG
            If tran IsNot Nothing Then
                If tran.ProcedureCode IsNot Nothing Then
                    .bx24CPT = tran.ProcedureCode.ProcCode
                    .bx24CPTMod = tran.ProcedureCode.ProcModifier
                End If
                ' The regular modifier fills in when there is no procedure code or when its
                ' modifier is empty.
                If String.IsNullOrEmpty(.bx24CPTMod) Then .bx24CPTMod = tran.TranRegularModifier
                ' A null day or unit count bills as one unit.
                .bx24Units = CInt(tran.TranDaysOrUnits.GetValueOrDefault(1))
                ' The transaction's supplemental text wins over the code's text.
                .bx24SupplementalInfo = If(ctrn.ctrn24Sup, tran.tran24Sup)
            End If
            ' The shared DiagPointers field is overwritten for each line. The pointer list is
            ' preferred, and the single pointer is used only when the list is null.
            DiagPointers = If(ctrn.CtrnDiagnosisPointers, CStr(ctrn.CtrnDiagnosisPointer))
            .bx24DiagPointer = DiagPointers
            .bx24EPSDT = ctrn.CtrnEPSDTFamilyPlan
            ' An additional provider id takes precedence over the rendering provider. If no
            ' provider has that id, FindOverrideNPI returns an empty string and the rendering
            ' provider's NPI is not used as a fallback.
            If ctrn.ProvIdAdditional.HasValue Then
                .bx24RendNPI = FindOverrideNPI(ctrn.ProvIdAdditional.Value)
            ElseIf prov IsNot Nothing Then
                .bx24RendNPI = prov.ProvRenderingNPI
            End If
            ' Blanking is checked after the NPI is chosen, so a leave-blank override always wins.
            ' The blank check matches the name "24j" and the override lookup matches "24J". Both
            ' comparisons are case-sensitive, so the two can match different override records.
            If ProcessBox24JOverrideIsBlank(hcfaoverrides) Then
                .bx24RendNPI = Nothing
            Else
                ApplyHCFAOverride(.bx24RendNPI, "24J", billing, hcfaoverrides)
            End If
            .ChargeAmount = ctrn.CtrnAmount
            .AmountDue = distrb.CCDiAmountDue
            ' Box29Amount can also set the batch's printBox29 flag as a side effect.
            .AmountPaid = Box29Amount(distrb, ctrn, insr)
        End With
        billing.PaperClaimServiceLines.Add(line)
        ' The distribution is recorded on the claim so that FinalizeFiling's result lists every
        ' charge placed on a form.
        pclaim.DistributionList.Add(distrb)
    End Sub

    ''' <summary>
    ''' Box 29 (amount paid) follows the insurer's Box29P option on a primary claim and its Box29S
    ''' option on a secondary one: the patient's payments, the other insurers' payments, both, or
    ''' blank. Any form that prints it turns Common.printBox29 on for the batch.
    ''' </summary>
    Private Function Box29Amount(ByVal distrb As FenneTor.InsuranceDistribution, ByVal ctrn As FenneTor.ClientTransaction,
                                 ByVal insr As FenneTor.InsuranceCompany) As Decimal?
        ' Patient payments are the sum over all client distributions of the transaction, with null
        ' amounts counting as 0.
        Dim patPaid As Decimal = (From d In ctrn.Distributions.OfType(Of FenneTor.ClientDistribution)() Select d.CCDiAmountPaid.GetValueOrDefault).Sum
        ' Only the distribution being filed is excluded. For example, if the patient paid 20,
        ' another insurer paid 50 and this insurer paid 10, then patPaid is 20 and insPaid is 50.
        Dim insPaid As Decimal = (From d In ctrn.Distributions.OfType(Of FenneTor.InsuranceDistribution)()
                                  Where d.CCDiId <> distrb.CCDiId Select d.CCDiAmountPaid.GetValueOrDefault).Sum
        Dim amount As Decimal?
        ' Only policy type "S" uses the secondary option. Every other type, including null, takes
        ' the primary path.
        If distrb.ClientInsurancePolicy.CPolType = "S" Then
            ' A null option reads as 0, which is PrintInsAndPatient. With the figures above that
            ' prints 70. LeaveBlank matches no case and leaves the amount null.
            Select Case CType(insr.InsrHCFABox29SOption.GetValueOrDefault, Box29S)
                Case Box29S.PrintInsAndPatient : amount = insPaid + patPaid
                Case Box29S.PrintIns : amount = insPaid
                Case Box29S.PrintPat : amount = patPaid
            End Select
        Else
            ' A null primary option is 0, which is PrintPat, so the patient's payments print
            ' unless the option is set to 1.
            If CType(insr.InsrHCFABox29POption.GetValueOrDefault, Box29P) = Box29P.PrintPat Then amount = patPaid
        End If
        ' InitFiling resets this flag, so it records whether any form in the current batch prints
        ' box 29.
        If amount.HasValue Then printBox29 = True
        Return amount
    End Function

    ''' <summary>
    ''' Null parts concatenate as empty strings. For example, "A", "B" and "" give "A, B", and three
    ''' empty parts trim to ",".
    ''' </summary>
    Private Function PersonName(ByVal last As String, ByVal first As String, ByVal mi As String) As String
        Return (last & ", " & first & " " & mi).Trim
    End Function

    Private Function NewBilling(ByVal ctrn As FenneTor.ClientTransaction, ByVal pol As FenneTor.InsurancePolicy,
                                ByVal insr As FenneTor.InsuranceCompany, ByVal clnt As FenneTor.Client,
                                ByVal prov As FenneTor.Provider, ByVal hcfaoverrides As List(Of FenneTor.InsrHCFAOverride)) As PaperClaimBilling
        Dim billing As New PaperClaimBilling
        ' A null party means the client is the subscriber, and the Else branch below covers that
        ' case.
        Dim party As FenneTor.ClientParty = pol.ClientParty
        ' the other insurer of box 9/11d: the client's other active policy
        Dim other As FenneTor.InsurancePolicy = (From p In clnt.InsurancePolicies
                                                 Where p.CPolId <> pol.CPolId AndAlso p.CPolActiveInd.GetValueOrDefault = 1).FirstOrDefault
        ' The chosen diagnosis record is the one with the latest from-date not after the service
        ' date. Records with no from-date also qualify.
        Dim diag As FenneTor.ClientDiagnosis = (From c In clnt.ClientDiagnosisList
                                                Where c.ClidFromDate Is Nothing OrElse c.ClidFromDate <= ctrn.CtrnDate
                                                Order By c.ClidFromDate Descending).FirstOrDefault
        With billing
            .OTClntID = clnt.ClntId
            .OTBillProvID = ctrn.ProvId
            .OTDestPolID = pol.CPolId
            ' The payer block is RTF text, with lines separated by \par. Address line two and its
            ' break are left out when that line is empty.
            .bxDestPayerInfo = "{\rtf1\ansi{\fonttbl{\f0 Courier New;}}\f0\fs20 " & insr.InsrName & "\par " & insr.InsrAddressOne & "\par " &
                               If(String.IsNullOrEmpty(insr.InsrAddressTwo), "", insr.InsrAddressTwo & "\par ") &
                               insr.InsrCity & ", " & insr.InsrState & " " & insr.InsrZipCode & "}"
            .bx1InsrType = GetLookUpName(insr.LookIdINST.GetValueOrDefault)
            .bx1aSubPolicyID = pol.CPolPolicy
            .bx2 = PersonName(clnt.ClntLastName, clnt.ClntFirstName, clnt.ClntMiddleInitial)
            .bx3DOB = clnt.ClntBirthDate
            .bx3Sex = clnt.ClntSex
            .bx5Address = clnt.ClntAddressOne
            .bx5City = clnt.ClntCity
            .bx5State = clnt.ClntState
            .bx5Zip = clnt.ClntZipCode
            .bx5Phone = RemoveNonNumeric(clnt.ClntHomePhone)
            If party IsNot Nothing Then
                .bx4 = PersonName(party.PartLastName, party.PartFirstName, party.PartMiddleInitial)
                If party.PartyRole IsNot Nothing Then .bx6 = party.PartyRole.RoleHCFARelationToInsured
                .bx7Address = party.PartAddressOne
                .bx7City = party.PartCity
                .bx7State = party.PartState
                .bx7Zip = party.PartZipCode
                .bx7Phone = RemoveNonNumeric(party.PartHomePhone)
                .bx11aDOB = party.PartBirthDate
                .bx11aSex = party.PartSex
                .bx11b = party.PartEmployer
            Else
                ' The subscriber boxes copy the patient boxes, which relies on bx2, bx3 and bx5
                ' having been set above.
                .bx4 = .bx2
                .bx6 = "SELF"
                .bx7Address = .bx5Address
                .bx7City = .bx5City
                .bx7State = .bx5State
                .bx7Zip = .bx5Zip
                .bx7Phone = .bx5Phone
                .bx11aDOB = .bx3DOB
                .bx11aSex = .bx3Sex
                .bx11b = clnt.ClntEmployer
            End If
            ' The IsNumeric guard protects the CInt conversion. A non-numeric or null marital
            ' lookup leaves box 8 unset.
            If IsNumeric(clnt.LookIdMARS) Then .bx8MaritalInd = GetLookUpName(CInt(clnt.LookIdMARS))
            ' Box 11d is "Y" only when the client has another active policy.
            If other IsNot Nothing Then
                If other.ClientParty IsNot Nothing Then
                    .bx9 = PersonName(other.ClientParty.PartLastName, other.ClientParty.PartFirstName, other.ClientParty.PartMiddleInitial)
                    .bx9bDOB = other.ClientParty.PartBirthDate
                    .bx9bSEX = other.ClientParty.PartSex
                Else
                    ' When the other policy has no party, the client is that policy's subscriber.
                    .bx9 = .bx2
                    .bx9bDOB = .bx3DOB
                    .bx9bSEX = .bx3Sex
                End If
                .bx9a = other.CPolPolicy
                .bx9d = other.InsuranceCompany.InsrName
                .bx11d = "Y"
            Else
                .bx11d = "N"
            End If
            ' Only indicator 1 gives "Y". A null or any other value gives "N".
            .bx10a = If(clnt.ClntWorkAccidentInd.GetValueOrDefault = 1, "Y", "N")
            .bx10b = If(clnt.ClntAutoAccidentInd.GetValueOrDefault = 1, "Y", "N")
            .bx10bState = clnt.ClntAutoAccidentState
            .bx10c = If(clnt.ClntOtherAccidentInd.GetValueOrDefault = 1, "Y", "N")
            .bx11 = pol.CPolGroup
            ' When the policy has no group name, the insurer's name is used.
            .bx11c = If(pol.CPolGroupName, insr.InsrName)
            If clnt.ClntSignatureInd.GetValueOrDefault = 1 Then
                .bx12PatSign = "SIGNATURE ON FILE"
                .bx12PatSignDate = clnt.ClntSignatureDate
            End If
            If clnt.ClntAssignBenefitsInd.GetValueOrDefault = 1 Then .bx13ProvSign = "SIGNATURE ON FILE"
            .bx14CurrentIllnessDate = clnt.ClntIllnessDate
            .bx14Qualifier = clnt.ClntDateIllnessQual
            .bx15FirstSymptomDate = clnt.ClntSameIllnessDate
            .bx15Qualifier = clnt.ClntDateOtherQual
            .bx16MissWorkFromDate = clnt.ClntUnableToWorkFromDate
            .bx16MissWorkToDate = clnt.ClntUnableToWorkToDate
            .bx17RefProvName = clnt.ClntReferringMDName
            .bx17RefQual = clnt.ClntReferralQual
            .bx17aRefProvSecID = clnt.ClntReferringMDSecID
            .bx17bRefProvNPI = clnt.ClntReferringMDNumber
            .bx18HospFromDate = clnt.ClntHospitalizationFromDate
            .bx18HospToDate = clnt.ClntHospitalizationToDate
            ' The precedence order is transaction, then policy, then client.
            .bx19AdditionalClaimInfo = If(ctrn.Ctrn19AdditionalClaimInfo, If(pol.CPolHCFABox19, clnt.ClntHCFABox19))
            .bx20LabInd = If(clnt.ClntOutsideLabInd.GetValueOrDefault = 1, "Y", "N")
            .bx20LabCharges = clnt.ClntOutsideLabCharges.GetValueOrDefault
            If diag IsNot Nothing Then
                ' With ICD-10, box 21 takes the twelve stored code strings. Otherwise it takes up
                ' to four codes from the linked diagnosis records, and missing links leave their
                ' slots empty.
                If isProcessedUsingICD10 Then
                    .bx21Diag1 = diag.diagicd101 : .bx21Diag2 = diag.diagicd102 : .bx21Diag3 = diag.diagicd103
                    .bx21Diag4 = diag.diagicd104 : .bx21Diag5 = diag.diagicd105 : .bx21Diag6 = diag.diagicd106
                    .bx21Diag7 = diag.diagicd107 : .bx21Diag8 = diag.diagicd108 : .bx21Diag9 = diag.diagicd109
                    .bx21Diag10 = diag.diagicd1010 : .bx21Diag11 = diag.diagicd1011 : .bx21Diag12 = diag.diagicd1012
                Else
                    If diag.ICD1 IsNot Nothing Then .bx21Diag1 = diag.ICD1.DiagCode
                    If diag.ICD2 IsNot Nothing Then .bx21Diag2 = diag.ICD2.DiagCode
                    If diag.ICD3 IsNot Nothing Then .bx21Diag3 = diag.ICD3.DiagCode
                    If diag.ICD4 IsNot Nothing Then .bx21Diag4 = diag.ICD4.DiagCode
                End If
            End If
            .bx22ResubCode = clnt.ClntMedicaidResubmissionCode
            .bx22ResubNo = clnt.ClntMedicaidResubmissionRefNo
            ' The account number is used when present. Otherwise the numeric client id is used as
            ' text.
            .bx26ClientID = If(clnt.ClntPatientAccountNumber, CStr(clnt.ClntId))
            ' The policy's setting wins. Otherwise the client's indicator becomes "Y" for 1 and
            ' "N" for anything else.
            .bx27AcceptAssign = If(pol.CPolAcceptAssign, If(clnt.ClntAcceptAssignmentInd.GetValueOrDefault = 1, "Y", "N"))
            ' Box 31 carries the run date, not the service date.
            .bx31Date = Today
            ' Each facility field takes the transaction's value first and falls back to the
            ' client's.
            .bx32FacilityName = If(ctrn.CtrnFacilityOne, clnt.ClntFacilityOne)
            .bx32FacilityAddr = If(ctrn.CtrnFacilityTwo, clnt.ClntFacilityTwo)
            .bx32FacilityCityStateZip = If(ctrn.CtrnFacilityThree, clnt.ClntFacilityThree)
            .bx32aFacilityNPI = If(ctrn.CtrnFacilityNPI, clnt.ClntFacilityLabNPI)
            If prov IsNot Nothing Then
                ' Only indicator 1 selects SSN. Otherwise an EIN is used, taking the HCFA federal
                ' tax id first and the tax id second.
                If prov.ProvHCFASSNInd.GetValueOrDefault = 1 Then
                    .bx25ProvTaxIDType = "SSN"
                    .bx25ProvTaxID = prov.ProvSSN
                Else
                    .bx25ProvTaxIDType = "EIN"
                    .bx25ProvTaxID = If(prov.ProvHCFAFedTaxId, prov.ProvTaxID)
                End If
                .bx31ProvSignature = (prov.ProvFirstName & " " & prov.ProvLastName).Trim
                Dim bill As NameAddressInfo
                ' The HCFA billing address is used when its first line is filled. Otherwise the
                ' practice address is used, with city, state and zip joined by "^" as the third
                ' line.
                If String.IsNullOrEmpty(prov.ProvHCFABillingAddressOne) Then
                    bill = Parse4LineAddress(If(prov.ProvHCFANameOne, .bx31ProvSignature), prov.ProvAddressOne, prov.ProvAddressTwo,
                                             prov.ProvCity & "^" & prov.ProvState & "^" & prov.ProvZipCode)
                Else
                    bill = Parse4LineAddress(If(prov.ProvHCFANameOne, .bx31ProvSignature), prov.ProvHCFABillingAddressOne,
                                             prov.ProvHCFABillingAddressTwo, prov.ProvHCFABillingAddressThree)
                End If
                .bx33BillName = bill.Name
                .bx33BillAddr = (bill.Address1 & " " & bill.Address2).Trim
                .bx33BillCityStateZip = bill.City & ", " & bill.State & " " & bill.Zip
                .bx33BillPhone = RemoveNonNumeric(If(prov.ProvHCFABillingPhone, prov.ProvPhone))
                ' The NPI precedence is organization NPI, then individual NPI, then rendering NPI.
                .bx33aBillNPI = If(prov.provNPIOrg, If(prov.provNPI, prov.ProvRenderingNPI))
            End If
            ' Overrides run after all boxes are filled, in the order 23, 9A, 26, 33. A copy-from
            ' therefore sees earlier overrides: box 26 copying from "9A" takes bx9a after its own
            ' override. Boxes 23 and 33b have no value until this point, so only override text or
            ' a copy-from can fill them.
            ApplyHCFAOverride(.bx23PriorAuthNo, "23", billing, hcfaoverrides)
            ApplyHCFAOverride(.bx9a, "9A", billing, hcfaoverrides)
            ApplyHCFAOverride(.bx26ClientID, "26", billing, hcfaoverrides)
            ApplyHCFAOverride(.bx33bBillSecID, "33 (PIN #)", billing, hcfaoverrides)
        End With
        Return billing
    End Function

End Class
