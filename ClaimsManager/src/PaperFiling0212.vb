' Builds a paper claim filing for one form type and prepares the validation messages used for
' claims that may be rejected. The constructor opens a paper-claim entity context and creates one
' header row in it, stamped with the batch time, form type and creating user. The HCFA override
' helpers decide, field by field, whether a printed value is replaced by override text, copied
' from a billing field, or blanked. FinalizeFiling saves the context only when the header has
' billings, then hands back the claim with the header key as its root ID.
Imports OTDataEntities
Imports ClaimsModel.Enums
Imports System.Windows.Forms

Partial Public Class PaperFiling0212
    Inherits Filing

    ''' <summary>
    ''' Claim object returned by FinalizeFiling, which sets its ClaimRootID after a save.
    ''' </summary>
    Private pclaim As PaperClaim0212
    ''' <summary>
    ''' Entity context that owns the header, so a single SaveChanges here writes the header together
    ''' with its billings.
    ''' </summary>
    Private pclaimdata As TorteDex.PaperClaimEntities
    ''' <summary>
    ''' Header created once per filing in the constructor; billings attached to it decide whether
    ''' FinalizeFiling saves anything.
    ''' </summary>
    Private header As TorteDex.PaperClaimHeader
    Private DiagPointers As String
    Private strucDiagnosis As sDiagnosisError
    Private strucNPI As sNPIError
    Private strucProviderName As sProviderNameError
    Private strucTaxID As sTaxIDError
    Private strucProviderAddress As sProviderAddressError
    Private strucZip As sZipError
    Private strucDOB As sDOBError
    Private strucIllnessDate As sIllnessDateError
    Private strucLookIdCFIC As sLookIdCFICError
    Private strucPolAcceptAssign As sPolAcceptAssignError


    Public Enum Box29P
        PrintPat
        LeaveBlank
    End Enum

    Public Enum Box29S
        PrintInsAndPatient
        LeaveBlank
        PrintIns
        PrintPat
    End Enum

    ''' <summary>
    ''' Every error structure below has the same shape: ErrorDefaults sets a message preamble and
    ''' clears bError, and ResetErrorFlags clears bError again while keeping the message.
    ''' </summary>
    Private Structure sDiagnosisError
        Dim strErrorMsg As String
        Dim bError As Boolean
        Dim bShow As Boolean
    End Structure

    Private Structure sNPIError
        Dim strErrorMsg As String
        Dim bError As Boolean
        Dim bShow As Boolean
    End Structure

    Private Structure sProviderNameError
        Dim strErrorMsg As String
        Dim bError As Boolean
        Dim bShow As Boolean
    End Structure

    Private Structure sTaxIDError
        Dim strErrorMsg As String
        Dim bError As Boolean
        Dim bShow As Boolean
    End Structure

    Private Structure sProviderAddressError
        Dim strErrorMsg As String
        Dim bError As Boolean
        Dim bShow As Boolean
    End Structure

    Private Structure sZipError
        Dim strErrorMsg As String
        Dim bError As Boolean
        Dim bShow As Boolean
    End Structure

    Private Structure sDOBError
        Dim strErrorMsg As String
        Dim bError As Boolean
        Dim bShow As Boolean
    End Structure

    Private Structure sIllnessDateError
        Dim strErrorMsg As String
        Dim bError As Boolean
        Dim bShow As Boolean
    End Structure

    Private Structure sLookIdCFICError
        Dim strErrorMsg As String
        Dim bError As Boolean
        Dim bShow As Boolean
    End Structure

    Private Structure sPolAcceptAssignError
        Dim strErrorMsg As String
        Dim bError As Boolean
        Dim bShow As Boolean
    End Structure


    'given the lProvId, looks up the provider and returns its renderingNPI, otherwise returns an empty string
    Public Function FindOverrideNPI(ByVal lProvID As Long) As String
        Dim strNPINumber As String = ""

        ' The query is deferred and runs only at FirstOrDefault, which takes the first provider
        ' whose ProvId matches.
        Dim prov = From o In otdata.Providers _
                   Where o.ProvId = lProvID _
                   Select o

        Dim provider As FenneTor.Provider = prov.FirstOrDefault

        ' With no matching provider the empty string is returned, but a matching provider with no
        ' rendering NPI yields whatever ProvRenderingNPI holds, possibly Nothing.
        If provider IsNot Nothing Then
            strNPINumber = provider.ProvRenderingNPI
        End If

        Return strNPINumber

    End Function

    Public Function ProcessBox24JOverrideIsBlank(ByVal desthcfaoverrides As List(Of FenneTor.InsrHCFAOverride)) As Boolean
        ' The field name match is exact and case-sensitive, so only an override named "24j" in
        ' lowercase is found here.
        Dim overrideBox24JIsBlank = From o In desthcfaoverrides _
                                    Where o.HCFAFieldDetails.HFldName = "24j" _
                                    Select o

        Dim hcfaoverride As FenneTor.InsrHCFAOverride = overrideBox24JIsBlank.FirstOrDefault()

        If hcfaoverride IsNot Nothing Then
            ' Any nonzero flag counts as blank, and a null flag reads as 0; for example, a flag of
            ' 2 returns True here, yet ApplyHCFAOverride would not blank a field for it because it
            ' requires exactly 1.
            If hcfaoverride.IHorLeaveBlankInd.GetValueOrDefault <> 0 Then
                Return True
            End If
        End If

        Return False
    End Function

    Public Sub ApplyHCFAOverride(ByRef [field] As Object, ByVal fldname As String, ByVal billing As TorteDex.PaperClaimBilling, _
                          ByVal desthcfaoverrides As List(Of FenneTor.InsrHCFAOverride))

        ' Only the first override for fldname is used, and the branches below set precedence:
        ' override text first, then copy-from field, then leave-blank. With no override the
        ' caller's value is left unchanged.
        Dim override = (From o In desthcfaoverrides Where o.HCFAFieldDetails.HFldName = fldname Select o).FirstOrDefault()
        If override IsNot Nothing Then
            If Not String.IsNullOrEmpty(override.IHorOverrideText) Then
                [field] = override.IHorOverrideText
            ElseIf override.HFldIdCopyFrom IsNot Nothing AndAlso override.HFldIdCopyFrom > 0 Then

                ' The copy source is chosen by the source field's name; a name not listed leaves
                ' the field untouched. For example, a copy-from field named "24J" puts the box 33a
                ' billing NPI into the target field.
                Dim hdrName As String = override.CopyFromFieldDetails.HFldName
                If hdrName = "24J" Then
                    field = billing.bx33aBillNPI
                ElseIf hdrName = "33 (PIN #)" Then
                    field = billing.bx33bBillSecID
                ElseIf hdrName = "23" Then
                    [field] = billing.bx23PriorAuthNo
                ElseIf hdrName = "9A" Then
                    [field] = billing.bx9a
                ElseIf hdrName = "26" Then
                    [field] = billing.bx26ClientID
                End If
            ElseIf override.IHorLeaveBlankInd.GetValueOrDefault = 1 Then
                ' Because field is passed ByRef, this clears the caller's own variable rather than
                ' a local copy.
                [field] = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears only the bError flags, so the message preambles set by ErrorDefaults stay available
    ''' for the next check.
    ''' </summary>
    Private Sub ResetErrorFlags()
        strucDiagnosis.bError = False
        strucNPI.bError = False
        strucProviderName.bError = False
        strucTaxID.bError = False
        strucProviderAddress.bError = False
        strucZip.bError = False
        strucDOB.bError = False
        strucIllnessDate.bError = False
        strucLookIdCFIC.bError = False
        strucPolAcceptAssign.bError = False
    End Sub

    Public Overrides Function FinalizeFiling() As Claim
        Dim filename As String = ""

        ' With no billings the header is never saved and ClaimRootID keeps its previous value, so
        ' an empty filing writes nothing to the store.
        If header.PaperClaimBillings.Count > 0 Then
            pclaimdata.SaveChanges()
            ' HeaderKey is read after SaveChanges so that a key assigned during the save is the
            ' one recorded on the claim.
            pclaim.ClaimRootID = header.HeaderKey
        End If

        Return pclaim
    End Function

    Public Sub New()
        pclaim = New PaperClaim0212()
        ' The context must exist before CreateNewHeader runs, because that method adds the new
        ' header to it.
        pclaimdata = New TorteDex.PaperClaimEntities(Common.GetPaperClaimEntityConnection())
        header = CreateNewHeader()

        ErrorDefaults()
    End Sub

    ''' <summary>
    ''' Each preamble ends with two line breaks so that a list of clients can be appended after a
    ''' blank line.
    ''' </summary>
    Public Sub ErrorDefaults()
        strucDiagnosis.bError = False
        strucDiagnosis.strErrorMsg = "A client must have an ICD diagnosis selected to submit an electronic claim.  " & _
                            "To view the diagnosis code in OfficeTherapy, open the Client Setup screen and select the " & _
                            "'Diagnosis' tab.  Please find below the list of clients whose claim may be rejected because " & _
                            "of the missing ICD diagnosis code." & Environment.NewLine & Environment.NewLine
        strucNPI.bError = False
        strucNPI.strErrorMsg = "The rendering provider NPI is required.  Please " & _
                            "find below the list of clients whose claim may be rejected because of the missing provider NPI." & Environment.NewLine & Environment.NewLine
        strucProviderName.bError = False
        strucProviderName.strErrorMsg = "The rendering provider name is required.  Please " & _
                            "find below the list of clients whose claim may be rejected because of the missing rendering provider name." & Environment.NewLine & Environment.NewLine
        strucTaxID.bError = False
        strucTaxID.strErrorMsg = "The rendering provider TaxID is required.  Please " & _
                            "find below the list of clients whose claim may be rejected because of the missing rendering provider TaxID." & Environment.NewLine & Environment.NewLine
        strucProviderAddress.bError = False
        strucProviderAddress.strErrorMsg = "The rendering provider address is required.  Please " & _
                            "find below the list of clients whose claim may be rejected because of the missing rendering provider address." & Environment.NewLine & Environment.NewLine
        strucZip.bError = False
        ' The zip rule here concerns the billing provider and asks for exactly 9 digits; a 5-digit
        ' zip falls under this message.
        strucZip.strErrorMsg = "The billing provider zip code must be 9 digits.  Please " & _
                            "find below the list of clients whose claim may be rejected because the billing provider zip code was not 9 digits." & Environment.NewLine & Environment.NewLine
        strucDOB.bError = False
        strucDOB.strErrorMsg = "The client/subscriber date of birth is recommended.  The claim may be rejected without this information.  " & _
                            "Please find below the list of clients who have a missing date of birth." & Environment.NewLine & Environment.NewLine

        strucIllnessDate.bError = False
        strucIllnessDate.strErrorMsg = "The illness onset date must be on or before the date of service.  Please " & _
                            "find below the list of clients whose claim may be rejected because of the illness onset date." & Environment.NewLine & Environment.NewLine
        strucLookIdCFIC.bError = False
        strucLookIdCFIC.strErrorMsg = "The claim filing indicator is required.  Please " & _
                            "find below the list of clients whose claim may be rejected because of the missing claim filing indicator." & Environment.NewLine & Environment.NewLine
        strucPolAcceptAssign.bError = False
        strucPolAcceptAssign.strErrorMsg = "The benefit assignment certification indicator is required.  Please " & _
                            "find below the list of clients whose claim may be rejected because of the missing benefit assignment certification indicator." & Environment.NewLine & Environment.NewLine
    End Sub

    Private Function CreateNewHeader() As TorteDex.PaperClaimHeader
        Dim hdr As New TorteDex.PaperClaimHeader()
        ' The batch date takes the current local time at the moment the filing is constructed.
        hdr.BatchDate = Now
        hdr.PaperFormType = FormType
        ' CInt throws if OTUser cannot be converted to an Integer, which would make the
        ' constructor fail.
        hdr.UserIdCreated = CInt(OTUser)
        pclaimdata.AddToPaperClaimHeaders(hdr)
        Return hdr
    End Function

    Public Overrides Sub InitFiling()
        ' Resets the box 29 printing flag at the start of each filing.
        printBox29 = False
    End Sub

End Class
