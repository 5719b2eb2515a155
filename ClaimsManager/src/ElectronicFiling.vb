Option Strict On
Option Explicit On
Option Infer On
Imports System.Data.Objects
Imports System.Data.Objects.SqlClient
Imports TorteDex
''' <summary>
''' Builds one electronic filing: a header with its functional group and interchange, the saved
''' claim data and the warnings shown to staff. InitFiling must run before FinalizeFiling, because
''' FinalizeFiling reads header without a null check.
''' </summary>
Public Class ElectronicFiling

    Inherits Filing
#Region "Header/HeaderRecords"
    ''' <summary>
    ''' Created by InitFiling and read without a null check by ProcessDistribution as well as
    ''' FinalizeFiling, so InitFiling also has to run before the first distribution. Every billing
    ''' group, subscriber, dependent, claim and service line is added below this header and reaches
    ''' the database through it.
    ''' </summary>
    Dim header As Header
#End Region


    ''' <summary>
    ''' Written to the interchange usage indicator as the enum member's name, so renaming a
    ''' ClaimMode member changes the value filed.
    ''' </summary>
    Private _mode As ClaimMode
    ''' <summary>
    ''' Read by NewClaim each time it creates a claim. A value of 0 is replaced by
    ''' ClaimFreqTypeCode.Original, and the result is stored as its numeric text. Changing it
    ''' partway through a filing affects only claims created afterwards.
    ''' </summary>
    Private _claimfreqtypecode As ClaimFreqTypeCode
    Private _submissionno As String
    ''' <summary>
    ''' Copied onto each new claim by NewClaim, trimmed, with a blank value becoming Nothing.
    ''' </summary>
    Private _claimrefnumber As String
    ''' <summary>
    ''' One context per filing. The header, group and interchange are only queued here and are
    ''' written by the SaveChanges call in FinalizeFiling.
    ''' </summary>
    Dim eclaimsdata As New ElectronicClaimEntities(Common.GetElecClaimEntityConnection)
    ''' <summary>
    ''' The object FinalizeFiling returns. Every distribution that ProcessDistribution does not skip
    ''' as paper is appended to its DistributionList. ClaimRootID is set only when the header has
    ''' billing info to save.
    ''' </summary>
    Dim eclaim As New EClaim
    ''' <summary>
    ''' One field per warning kind. ErrorDefaults fills in the message texts, ProcessDistribution
    ''' sets the flags and appends client names, and FinalizeFiling reads them to show and publish
    ''' the warnings.
    ''' </summary>
    Dim strucDiagnosis As sDiagnosisError
    Dim strucNPI As sNPIError
    Dim strucProviderName As sProviderNameError
    Dim strucTaxID As sTaxIDError
    Dim strucProviderAddress As sProviderAddressError
    Dim strucZip As sZipError
    Dim strucDOB As sDOBError
    Dim strucIllnessDate As sIllnessDateError
    Dim strucLookIdCFIC As sLookIdCFICError
    Dim strucPolAcceptAssign As sPolAcceptAssignError
    ''' <summary>
    ''' Every warning has the same shape. bShow decides whether the warning is displayed, and bError
    ''' is tracked separately.
    ''' </summary>
    Private Structure sDiagnosisError
        ''' <summary>
        ''' Base text from ErrorDefaults, followed by one "Last, First" line for each client listed
        ''' by ListClient.
        ''' </summary>
        Public strErrorMsg As String
        ''' <summary>
        ''' Describes only the distribution being processed, because ResetErrorFlags clears it at
        ''' the start of each ProcessDistribution call.
        ''' </summary>
        Public bError As Boolean
        ''' <summary>
        ''' Stays set for the whole filing. ListClient only ever sets it to True, so one affected
        ''' distribution is enough for FinalizeFiling to show the warning.
        ''' </summary>
        Public bShow As Boolean
    End Structure
    ''' <summary>
    ''' The nine structures from here on repeat the same three fields. Because they are separate
    ''' types, ListClient and FinalizeFiling receive them field by field rather than as one shared
    ''' type.
    ''' </summary>
    Private Structure sNPIError
        Public strErrorMsg As String
        Public bError As Boolean
        Public bShow As Boolean
    End Structure
    Private Structure sProviderNameError
        Public strErrorMsg As String
        Public bError As Boolean
        Public bShow As Boolean
    End Structure
    Private Structure sTaxIDError
        Public strErrorMsg As String
        Public bError As Boolean
        Public bShow As Boolean
    End Structure
    Private Structure sProviderAddressError
        Public strErrorMsg As String
        Public bError As Boolean
        Public bShow As Boolean
    End Structure
    Private Structure sZipError
        Public strErrorMsg As String
        Public bError As Boolean
        Public bShow As Boolean
    End Structure
    Private Structure sDOBError
        Public strErrorMsg As String
        Public bError As Boolean
        Public bShow As Boolean
    End Structure
    Private Structure sIllnessDateError
        Public strErrorMsg As String
        Public bError As Boolean
        Public bShow As Boolean
    End Structure
    Private Structure sLookIdCFICError
        Public strErrorMsg As String
        Public bError As Boolean
        Public bShow As Boolean
    End Structure
    Private Structure sPolAcceptAssignError
        Public strErrorMsg As String
        Public bError As Boolean
        Public bShow As Boolean
    End Structure

    ''' <summary>
    ''' The messages must be set before any ProcessDistribution call, because ListClient calls
    ''' Contains on each message and appends to it.
    ''' </summary>
    Public Sub New()
        ErrorDefaults()
    End Sub

    ''' <summary>
    ''' Each message ends with a blank line so a client list can follow it. bShow is not set here,
    ''' so it keeps its default of False.
    ''' </summary>
    Public Sub ErrorDefaults()
        ' Calling this again later replaces each message with its base text and drops every client
        ' already listed. bShow keeps the value it got from earlier distributions.
        strucDiagnosis.bError = False
        ' The trailing vbCrLf pair also serves ListClient's duplicate search. The first client
        ' name is then preceded by vbCrLf, so searching for vbCrLf, name, vbCrLf finds a name
        ' anywhere in the list, the first one included.
        strucDiagnosis.strErrorMsg = "A client must have an ICD diagnosis set up and selected to submit an electronic claim.  To view the diagnosis code in OfficeTherapy, open the Client Setup screen and select the 'Diagnosis' tab. " & vbCrLf & vbCrLf & _
            "To view the diagnosis pointer, open the Client Ledger screen and modify the charge, and select the 'HCFA Details' tab and enter a Diagnosis pointer." & vbCrLf & vbCrLf & _
            "Please find below the list of clients whose claim may be rejected because of the missing ICD diagnosis code." & vbCrLf & vbCrLf

        strucNPI.bError = False
        strucNPI.strErrorMsg = "The rendering provider NPI is required.  Please find below the list of clients whose claim may be rejected because of the missing provider NPI." & vbCrLf & vbCrLf

        strucProviderName.bError = False
        strucProviderName.strErrorMsg = "The rendering provider name is required.  Please find below the list of clients whose claim may be rejected because of the missing rendering provider name." & vbCrLf & vbCrLf

        strucTaxID.bError = False
        strucTaxID.strErrorMsg = "The rendering provider TaxID is required.  Please find below the list of clients whose claim may be rejected because of the missing rendering provider TaxID." & vbCrLf & vbCrLf

        strucProviderAddress.bError = False
        strucProviderAddress.strErrorMsg = "The rendering provider address is required.  Please find below the list of clients whose claim may be rejected because of the missing rendering provider address." & vbCrLf & vbCrLf

        strucZip.bError = False
        strucZip.strErrorMsg = "The billing provider zip code must be 9 digits.  Please find below the list of clients whose claim may be rejected because the billing provider zip code was not 9 digits." & vbCrLf & vbCrLf

        strucDOB.bError = False
        strucDOB.strErrorMsg = "The client/subscriber date of birth is recommended.  The claim may be rejected without this information.  Please find below the list of clients who have a missing date of birth." & vbCrLf & vbCrLf

        strucIllnessDate.bError = False
        strucIllnessDate.strErrorMsg = "The illness onset date must be on or before the date of service.  Please find below the list of clients whose claim may be rejected because of the illness onset date." & vbCrLf & vbCrLf

        strucLookIdCFIC.bError = False
        strucLookIdCFIC.strErrorMsg = "The claim filing indicator is required.  Please find below the list of clients whose claim may be rejected because of the missing claim filing indicator." & vbCrLf & vbCrLf

        strucPolAcceptAssign.bError = False
        strucPolAcceptAssign.strErrorMsg = "The benefit assignment certification indicator is required.  Please find below the list of clients whose claim may be rejected because of the missing benefit assignment certification indicator." & vbCrLf & vbCrLf
    End Sub

    Public Overrides Sub InitFiling()
        ' Each call builds a new header and queues another header, group and interchange in
        ' eclaimsdata. An earlier set stays queued and is saved too, while the header field points
        ' only at the newest.
        header = CreateNewHeader()
    End Sub

    Public Property ClaimFreqTypeCode() As ClaimFreqTypeCode
        Get
            Return _claimfreqtypecode
        End Get
        Set(ByVal Value As ClaimFreqTypeCode)
            _claimfreqtypecode = Value
        End Set
    End Property
    Public Property ClaimRefNumber() As String
        Get
            Return _claimrefnumber
        End Get
        Set(ByVal Value As String)
            _claimrefnumber = Value
        End Set
    End Property
    Public Property Mode() As ClaimMode
        Get
            Return _mode
        End Get
        Set(ByVal value As ClaimMode)
            _mode = value
        End Set
    End Property
    Public Property Submissionno() As String
        Get
            Return _submissionno
        End Get
        Set(ByVal Value As String)
            _submissionno = Value
        End Set
    End Property

    ''' <summary>
    ''' Reads the first company row and turns its stored ISA and GS records into an interchange and
    ''' a functional group, or uses the company's individual EDI columns when a record is Nothing.
    ''' It then links the header to the group and the group to the interchange. FinalizeFiling
    ''' relies on that chain to reach the interchange key.
    ''' </summary>
    Private Function CreateNewHeader() As Header
        ' First throws if there is no Company row, so a practice must be set up before filing.
        Dim comp As FenneTor.Company = otdata.Companies.First
        ' Joins two numbers as text rather than adding them. With Today.ToOADate = 45000 at
        ' 10:30:15, this gives "7000" & "37815" = "700037815". The seconds are not padded, so
        ' 00:00:05 gives "70005". The interchange and the group share this value.
        Dim ctrlno As String = (Today.ToOADate - 38000) & (Hour(TimeOfDay) * 3600 + Minute(TimeOfDay) * 60 + Second(TimeOfDay))
        Dim newInterchng As New Interchange
        With newInterchng
            .DateCreated = Now
            ' CInt raises InvalidCastException when the current user value cannot be converted to
            ' an integer.
            .UserIdCreated = CInt(Common.OTUser)
            ' The stored ISA record is pipe-separated and must have at least nine fields. Fewer
            ' fields throw IndexOutOfRangeException. The control number and usage indicator always
            ' come from this run, never from the stored record.
            If comp.CompCompleteISARec IsNot Nothing Then
                ' String.Split keeps empty fields, so "a||c" yields three fields with an empty
                ' middle one. Values are copied untrimmed, and any fields after the ninth are
                ' ignored.
                Dim splitVals() As String = comp.CompCompleteISARec.Split("|".ToCharArray)
                .AuthQlfr = splitVals(0)
                .AuthInfo = splitVals(1)
                .SecurQlfr = splitVals(2)
                .SecurInfo = splitVals(3)
                .SenderQlfr = splitVals(4)
                .SenderID = splitVals(5)
                .ReceiverQlfr = splitVals(6)
                .ReceiverID = splitVals(7)
                .ControlNo = ctrlno
                ' The acknowledgment flag comes from the ninth field here, while the branch
                ' without a stored record always files "0".
                .AckReq = splitVals(8)
                ' The usage indicator is the enum member name of Mode.
                .UsageInd = Mode.ToString
            Else
                ' Without a stored ISA record, AuthInfo stays unset and each other value comes
                ' from its own company column.
                .AuthQlfr = "00"
                ' In a single-line If, both statements after Else belong to Else. SecurInfo is set
                ' only when a password exists.
                If String.IsNullOrEmpty(comp.CompNSFPassword) Then .SecurQlfr = "00" Else .SecurQlfr = "01" : .SecurInfo = comp.CompNSFPassword
                .SenderQlfr = comp.CompIntrchgSndrIDType
                .SenderID = comp.CompIntrchgSndrID
                .ReceiverQlfr = comp.CompIntrchgRcvrIDType
                ' An empty submission type falls back to "FMIXED", here and in the group below.
                If String.IsNullOrEmpty(comp.CompNSFSubmissionType) Then .ReceiverID = "FMIXED" Else .ReceiverID = comp.CompNSFSubmissionType
                .ControlNo = ctrlno
                .UsageInd = Mode.ToString
                .AckReq = "0"
            End If
        End With

        Dim newFG As New FuncGroup
        ' The stored GS record needs at least two pipe-separated fields. The function ID is always
        ' "HC" on both branches.
        If comp.CompCompleteGSRec IsNot Nothing Then
            Dim splitVals() As String = comp.CompCompleteGSRec.Split("|".ToCharArray)
            newFG.FuncID = "HC"
            newFG.SenderCode = splitVals(0)
            ' The receiver code falls back to "FMIXED" when the second field is empty, as in the
            ' other branch. The sender code is copied even when it is empty.
            If String.IsNullOrEmpty(splitVals(1)) Then newFG.ReceiverCode = "FMIXED" Else newFG.ReceiverCode = splitVals(1)
            newFG.ControlNo = ctrlno
        Else
            newFG.FuncID = "HC"
            newFG.SenderCode = comp.CompNSFSubId
            If String.IsNullOrEmpty(comp.CompNSFSubmissionType) Then newFG.ReceiverCode = "FMIXED" Else newFG.ReceiverCode = comp.CompNSFSubmissionType
            newFG.ControlNo = ctrlno
        End If
        ' Together with .FuncGroup below, this link lets FinalizeFiling walk from header to group
        ' to interchange to read the saved key.
        newFG.Interchange = newInterchng
        Dim newHeader As New Header
        With newHeader
            ' Header values are copied from the company row exactly as stored, with no trimming or
            ' defaults.
            .ReceiverCode = comp.CompReceiverID
            .ReceiverCompanyName = comp.CompReceiverName
            .SubmitterCode = comp.CompEDINumber
            .SubmitterCompanyName = comp.CompName
            .SubmitterContactName = comp.CompEDIContactName
            .SubmitterContactQual = comp.CompEDIContactType
            ' For a "TE" contact, only digits are kept. The first ten become the number and any
            ' further digits become the extension, so 12 digits give a 10-digit number and a
            ' 2-digit extension. Other contact types keep the value as entered.
            If comp.CompEDIContactType = "TE" Then
                Dim contactNo As String = comp.CompEDIContactNbr.RemoveNonNumeric
                If Len(contactNo) > 0 Then .SubmitterContactNumber = Left(contactNo, 10)
                If Len(contactNo) > 10 Then .SubmitterContactExt = contactNo.Substring(10)
            Else
                .SubmitterContactNumber = comp.CompEDIContactNbr
            End If
            .FuncGroup = newFG

        End With
        eclaimsdata.AddToHeaders(newHeader)
        eclaimsdata.AddToFuncGroups(newFG)
        eclaimsdata.AddToInterchanges(newInterchng)
        Return newHeader
    End Function

    ''' <summary>
    ''' Clears only bError. bShow and the message texts stay as they are.
    ''' </summary>
    Private Sub ResetErrorFlags()
        ' Runs first in every ProcessDistribution call that gets past the paper check, so the
        ' checks start from all False. Paper distributions return before it and leave the flags as
        ' they were.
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

    ''' <summary>
    ''' Adds one charge distribution to the header when the charge is filed electronically: the
    ''' billing provider (one per billing provider and payer), the subscriber (one per policy), the
    ''' patient when the patient is not the subscriber, the claim (one per rendering provider, up to
    ''' 50 lines) and the service line. Each value a payer needs that is missing sets its warning and
    ''' adds the client to that warning's list; the claim is built all the same.
    ''' </summary>
    Public Overrides Sub ProcessDistribution(ByVal distrb As FenneTor.InsuranceDistribution)
        ' Only distributions whose paper form type is 0 are filed here. Any other value returns at
        ' once, before any flags, entities or DistributionList entries are touched.
        If PaperFiling0212.PaperFormTypeOf(distrb) <> 0 Then Exit Sub

        ResetErrorFlags()
        Dim details As New DistributionDetails(distrb)
        Dim comp As FenneTor.Company = otdata.Companies.First
        Dim charge As FenneTor.ClientTransaction = details.Charge
        Dim client As FenneTor.Client = details.Client
        Dim pol As FenneTor.InsurancePolicy = details.DestPayerPol
        Dim insr As FenneTor.InsuranceCompany = details.DestPayer
        Dim billprov As FenneTor.Provider = details.BillProv
        Dim rendprov As FenneTor.Provider = details.RendProv
        Dim prefs As FenneTor.ProvInsrSetting = details.BillProvDestPayerPrefs
        ' This text is written to every warning list and is also ListClient's duplicate key, so
        ' two clients with the same last and first name appear only once per warning.
        Dim clientName As String = client.ClntLastName & ", " & client.ClntFirstName
        ' A charge without a date gives Date.MinValue here. That makes any recorded illness date
        ' fail the onset check below and sends DiagnosisCodes to the ICD-9 fields.
        Dim dos As Date = charge.CtrnDate.GetValueOrDefault
        ' The rendering-specific NPI wins over the general one. When both are blank the result is
        ' Nothing, which sets the NPI warning and groups such lines together when claims are
        ' matched below.
        Dim rendNPI As String = FirstOf(rendprov.ProvRenderingNPI, rendprov.provNPI)

        ' Billing groups are keyed by billing provider and destination payer only, and
        ' GetValueOrDefault turns stored null IDs into 0. The rendering provider is not part of
        ' the key, so OTRendProvID keeps the value from the distribution that created the group.
        Dim billing As BillingInfo = (From b In header.BillingInfoes
                                      Where b.OTBillProvID.GetValueOrDefault = billprov.ProvId AndAlso b.OTDestPayerID.GetValueOrDefault = insr.InsrId).FirstOrDefault
        If billing Is Nothing Then
            billing = NewBilling(comp, billprov, rendprov, insr, prefs)
            ' Adding the group to the header's collection is what lets later distributions with
            ' the same provider and payer find it.
            header.BillingInfoes.Add(billing)
        End If
        ' These checks run for every distribution, including those that reuse an existing group,
        ' so each affected client is listed. Len of Nothing is 0. A stored nine-digit zip passes,
        ' while a five-digit zip has length 5 and warns.
        If Len(billing.BillTaxID) = 0 Then strucTaxID.bError = True
        If Len(billing.BillAddress1) = 0 OrElse Len(billing.BillCity) = 0 Then strucProviderAddress.bError = True
        If Len(billing.BillZip) <> 9 Then strucZip.bError = True

        'subscriber: the policy holder, or the client when the policy names no party
        Dim relation As String = RelationCode(pol)
        ' Subscribers are keyed by policy within one billing group, so the same policy billed
        ' under another provider or payer gets its own subscriber record.
        Dim subscriber As SubscriberInfo = (From s In billing.SubscriberInfoes Where s.OTDestPolID.GetValueOrDefault = pol.CPolId).FirstOrDefault
        If subscriber Is Nothing Then
            subscriber = New SubscriberInfo
            With subscriber
                .OTDestPolID = pol.CPolId
                .PatRelToSubscriber = relation
                ' With "18", the client's own demographics fill the subscriber. Any other code
                ' means RelationCode found both a party and a role, so pol.ClientParty below is
                ' not Nothing.
                If relation = "18" Then
                    .SubLastName = client.ClntLastName
                    .SubFirstName = client.ClntFirstName
                    .SubMiddle = Blank(client.ClntMiddleInitial)
                    .SubSuffix = Blank(client.ClntSuffix)
                    .SubAddress1 = client.ClntAddressOne
                    .SubAddress2 = Blank(client.ClntAddressTwo)
                    .SubCity = client.ClntCity
                    .SubState = client.ClntState
                    .SubZip = client.ClntZipCode.RemoveNonNumeric
                    .SubDOB = client.ClntBirthDate
                    .SubGender = GenderCode(client.ClntSex)
                    .SubSSN = Blank(client.ClntSSN)
                Else
                    Dim party As FenneTor.ClientParty = pol.ClientParty
                    .SubLastName = party.PartLastName
                    .SubFirstName = party.PartFirstName
                    .SubMiddle = Blank(party.PartMiddleInitial)
                    .SubSuffix = Blank(party.PartSuffix)
                    .SubAddress1 = party.PartAddressOne
                    .SubAddress2 = Blank(party.PartAddressTwo)
                    .SubCity = party.PartCity
                    .SubState = party.PartState
                    .SubZip = party.PartZipCode.RemoveNonNumeric
                    .SubDOB = party.PartBirthDate
                    .SubGender = GenderCode(party.PartSex)
                    .SubSSN = Blank(party.PartSSN)
                End If
                .PayerName = insr.InsrName
                .PayerAddr1 = insr.InsrAddressOne
                .PayerAddr2 = Blank(insr.InsrAddressTwo)
                .PayerCity = insr.InsrCity
                .PayerState = insr.InsrState
                .PayerZip = insr.InsrZipCode.RemoveNonNumeric
                .NationalPayerID = insr.InsrEDICode
                ' Secondary IDs are stored as "type,id" and only when both parts are non-empty.
                ' The billing provider's numbers from prefs on the next line follow the same rule.
                If Len(insr.insrSecIDType) > 0 AndAlso Len(insr.insrSecID) > 0 Then .PayerSecIDValues = insr.insrSecIDType & "," & insr.insrSecID
                If prefs IsNot Nothing AndAlso Len(prefs.PrinNumType) > 0 AndAlso Len(prefs.PrinNum) > 0 Then .BillProvSecIDValues = prefs.PrinNumType & "," & prefs.PrinNum
                ' A blank policy type becomes "P", and only types other than "P" carry the
                ' Medicare type code.
                .PolType = FirstOf(pol.CPolType, "P")
                .PolGroupNo = Blank(pol.CPolGroup)
                .PolGroupName = Blank(pol.CPolGroupName)
                If .PolType <> "P" Then .PolMedicareTypeCode = Blank(pol.CPolMedicareCode)
                .PolClaimFilingInd = ClaimFilingCode(pol)
                .PolMemberID = pol.CPolPolicy
                .PolSecIDType = Blank(pol.CPolPolicy2Type)
                .PolSecID = Blank(pol.CPolPolicy2)
                .PropCasClaimNum = Blank(pol.CPolPropertyClaim)
            End With
            billing.SubscriberInfoes.Add(subscriber)
        End If
        ' Like the billing checks, these run on every distribution, even when the subscriber
        ' already existed. A missing birth date on either the subscriber or the client sets the
        ' warning.
        If Not subscriber.SubDOB.HasValue OrElse Not client.ClntBirthDate.HasValue Then strucDOB.bError = True
        If subscriber.PolClaimFilingInd Is Nothing Then strucLookIdCFIC.bError = True

        'patient, when not the subscriber
        Dim dependent As DependentInfo = Nothing
        ' A patient who is their own subscriber gets no dependent level, so their claims attach
        ' directly to the subscriber.
        If relation <> "18" Then
            ' Dependents are keyed by client ID under one subscriber, so two children on one
            ' policy get separate dependent records and separate claims.
            dependent = (From d In subscriber.DependentInfoes Where d.LanmeNiaID.GetValueOrDefault = client.ClntId).FirstOrDefault
            If dependent Is Nothing Then
                dependent = New DependentInfo
                With dependent
                    .LanmeNiaID = client.ClntId
                    .PatRelToSubscriber = relation
                    .DepLastName = client.ClntLastName
                    .DepFirstName = client.ClntFirstName
                    .DepMiddle = Blank(client.ClntMiddleInitial)
                    .DepAddress1 = client.ClntAddressOne
                    .DepAddress2 = Blank(client.ClntAddressTwo)
                    .DepCity = client.ClntCity
                    .DepState = client.ClntState
                    .DepZip = client.ClntZipCode.RemoveNonNumeric
                    .DepDOB = client.ClntBirthDate
                    .DepGender = GenderCode(client.ClntSex)
                    .DepSSN = Blank(client.ClntSSN)
                End With
                subscriber.DependentInfoes.Add(dependent)
            End If
        End If

        'claim: one per patient and rendering provider
        Dim claims As Data.Objects.DataClasses.EntityCollection(Of ClaimDetail) = If(dependent Is Nothing, subscriber.ClaimDetails, dependent.ClaimDetails)
        ' An existing claim is reused when its rendering NPI matches and it has fewer than 50
        ' lines, so the 51st matching line starts a new claim. VB string equality treats Nothing
        ' and "" alike, so lines with no NPI share a claim. Claim-level data such as diagnoses and
        ' place of service stay as set by the charge that created the claim.
        Dim claim As ClaimDetail = (From c In claims Where c.RenderingNPI = rendNPI AndAlso c.ServiceInfoes.Count < 50).FirstOrDefault
        If claim Is Nothing Then
            claim = NewClaim(details, comp, rendNPI)
            claims.Add(claim)
        End If
        If Len(rendNPI) = 0 Then strucNPI.bError = True
        If Len(rendprov.ProvLastName) = 0 Then strucProviderName.bError = True
        ' Only a recorded onset date later than the service date warns. An onset date equal to the
        ' service date passes.
        If client.ClntIllnessDate.HasValue AndAlso client.ClntIllnessDate.Value > dos Then strucIllnessDate.bError = True
        ' BenefitAssignmentCode is Nothing when the policy's accept-assignment value is not a
        ' recognised yes or no (see YesNo).
        If claim.BenefitAssignmentCode Is Nothing Then strucPolAcceptAssign.bError = True

        'service line
        Dim tran As FenneTor.TransactionCode = charge.TransactionCode
        Dim svc As New ServiceInfo
        With svc
            .OTDistID = distrb.CCDiId
            .ServiceDate = charge.CtrnDate
            .ServiceAmount = charge.CtrnAmount
            If tran IsNot Nothing Then
                ' A missing unit count is filed as "1".
                .ServiceUnits = tran.TranDaysOrUnits.GetValueOrDefault(1).ToString
                If tran.ProcedureCode IsNot Nothing Then
                    .ProcedureCode = tran.ProcedureCode.ProcCode
                    .ProcedureModifier = Blank(tran.ProcedureCode.ProcModifier)
                End If
                ' The transaction's own modifier is the fallback when the procedure code has no
                ' modifier or there is no procedure code.
                If .ProcedureModifier Is Nothing Then .ProcedureModifier = Blank(tran.TranRegularModifier)
            End If
            ' Lines copy the claim's place of service, so every line on a claim carries the code
            ' of the charge that created the claim.
            .PlaceOfService = claim.PlaceOfServiceCode
            ' A charge-level override wins over the transaction's type of service. With neither,
            ' the field stays unset.
            If charge.TypeOfServiceOverride IsNot Nothing Then
                .TypeOfService = charge.TypeOfServiceOverride.TosyCode
            ElseIf tran IsNot Nothing AndAlso tran.TypeOfService IsNot Nothing Then
                .TypeOfService = tran.TypeOfService.TosyCode
            End If
            Dim pointers As List(Of String) = DiagPointers(charge)
            ' When the charge has no pointer but the claim has a first diagnosis, the line gets
            ' pointer "1" by default. With neither, the diagnosis warning is set.
            If pointers.Count = 0 AndAlso claim.DiagnosisCode1 IsNot Nothing Then pointers.Add("1")
            If pointers.Count = 0 Then strucDiagnosis.bError = True
            For Each p As String In pointers
                ' Each pointer is also checked against the client's diagnosis record by
                ' IsDiagPointerValid. A rejected pointer sets the warning but is still filed.
                If Not IsDiagPointerValid(p, details.ClientDiag) Then strucDiagnosis.bError = True
            Next
            ' DiagPointers returns at most four entries, matching the four pointer fields.
            If pointers.Count > 0 Then .DiagCodePointer1 = pointers(0)
            If pointers.Count > 1 Then .DiagCodePointer2 = pointers(1)
            If pointers.Count > 2 Then .DiagCodePointer3 = pointers(2)
            If pointers.Count > 3 Then .DiagCodePointer4 = pointers(3)
            .EmergencyInd = Blank(charge.CtrnEMG)
            .EPSDTInd = Blank(charge.CtrnEPSDTFamilyPlan)
            ' Amounts from the other payer's and the client's distributions of the same charge are
            ' copied only when those distributions exist.
            If details.OtherPayerDis IsNot Nothing Then
                .OtherPayerAmountPaid = details.OtherPayerDis.CCDiAmountPaid
                .OtherPayerNetDue = details.OtherPayerDis.CCDiNetDue
            End If
            If details.ClientDis IsNot Nothing Then
                .PatAmountPaid = details.ClientDis.CCDiAmountPaid
                .PatNetDue = details.ClientDis.CCDiNetDue
            End If
        End With
        claim.ServiceInfoes.Add(svc)
        ' A claim without a first diagnosis code warns even when the charge had pointers.
        If claim.DiagnosisCode1 Is Nothing Then strucDiagnosis.bError = True

        ' The flag and message are passed ByRef, so ListClient updates these structure fields in
        ' place. The order of these calls does not affect display order, which FinalizeFiling
        ' fixes.
        ListClient(strucDiagnosis.bError, strucDiagnosis.bShow, strucDiagnosis.strErrorMsg, clientName)
        ListClient(strucNPI.bError, strucNPI.bShow, strucNPI.strErrorMsg, clientName)
        ListClient(strucProviderName.bError, strucProviderName.bShow, strucProviderName.strErrorMsg, clientName)
        ListClient(strucTaxID.bError, strucTaxID.bShow, strucTaxID.strErrorMsg, clientName)
        ListClient(strucProviderAddress.bError, strucProviderAddress.bShow, strucProviderAddress.strErrorMsg, clientName)
        ListClient(strucZip.bError, strucZip.bShow, strucZip.strErrorMsg, clientName)
        ListClient(strucDOB.bError, strucDOB.bShow, strucDOB.strErrorMsg, clientName)
        ListClient(strucIllnessDate.bError, strucIllnessDate.bShow, strucIllnessDate.strErrorMsg, clientName)
        ListClient(strucLookIdCFIC.bError, strucLookIdCFIC.bShow, strucLookIdCFIC.strErrorMsg, clientName)
        ListClient(strucPolAcceptAssign.bError, strucPolAcceptAssign.bShow, strucPolAcceptAssign.strErrorMsg, clientName)

        ' Recorded regardless of the warnings set above.
        eclaim.DistributionList.Add(distrb)
    End Sub

    ''' <summary>
    ''' The billing provider loop. The billing provider's settings for the payer choose where the
    ''' name, NPI, tax ID and address come from: "C" the company, "O" the other values kept in the
    ''' settings, anything else the provider.
    ''' </summary>
    Private Function NewBilling(ByVal comp As FenneTor.Company, ByVal billprov As FenneTor.Provider, ByVal rendprov As FenneTor.Provider,
                                ByVal insr As FenneTor.InsuranceCompany, ByVal prefs As FenneTor.ProvInsrSetting) As BillingInfo
        Dim billing As New BillingInfo
        ' Each setting starts as "P" and keeps that value when there are no prefs or the
        ' preference is blank, which leads to the provider's own values in each Select below. "O"
        ' can only come from prefs, so prefs is set whenever an "O" branch reads it.
        Dim nameSet As String = "P", npiSet As String = "P", taxSet As String = "P", addrSet As String = "P"
        If prefs IsNot Nothing Then
            nameSet = FirstOf(prefs.ProvBillNameSetting, "P")
            npiSet = FirstOf(prefs.ProvBillNPISetting, "P")
            taxSet = FirstOf(prefs.ProvBillTaxIDSetting, "P")
            addrSet = FirstOf(prefs.ProvBillAddrSetting, "P")
        End If
        ' Only "1" or "Y" mark an organization. Any other value, including blank or a lowercase
        ' "y", is treated as a person.
        Dim isOrg As Boolean = billprov.ProvTypeOrganization = "1" OrElse billprov.ProvTypeOrganization = "Y"
        With billing
            .OTBillProvID = billprov.ProvId
            .OTRendProvID = rendprov.ProvId
            .OTDestPayerID = insr.InsrId
            ' Qualifier "2" files an organization name: the company's name for "C", or the
            ' provider's organization name when any setting other than "O" meets an organization
            ' provider. Otherwise qualifier "1" files a person's last and first name. For "O"
            ' these come from prefs, even when the provider is an organization.
            If nameSet = "C" OrElse (nameSet <> "O" AndAlso isOrg) Then
                .BillQlfr = "2"
                .BillCompanyName = If(nameSet = "C", comp.CompName, billprov.ProvOrganizationName)
            Else
                .BillQlfr = "1"
                .BillProvLastName = If(nameSet = "O", prefs.ProvBillOtherLName, billprov.ProvLastName)
                .BillProvFirstName = If(nameSet = "O", prefs.ProvBillOtherFName, billprov.ProvFirstName)
            End If
            Select Case npiSet
                Case "C" : .BillNPI = comp.CompOrgNPI
                Case "O" : .BillNPI = prefs.ProvBillOtherNPI
                ' Fallback order is the organization NPI for organizations, then the provider NPI,
                ' then the rendering NPI. The first non-blank one is used, trimmed.
                Case Else : .BillNPI = FirstOf(If(isOrg, billprov.provNPIOrg, Nothing), billprov.provNPI, billprov.ProvRenderingNPI)
            End Select
            Select Case taxSet
                Case "C"
                    ' For the company's tax ID, the service tax ID is preferred over the general
                    ' one, and a blank type defaults to "EI".
                    .BillTaxIDType = FirstOf(comp.CompServiceTaxIDType, "EI")
                    .BillTaxID = FirstOf(comp.CompServiceTaxID, comp.CompTaxId).RemoveNonNumeric
                Case "O"
                    ' A stored other-type of 1 means "SY". Anything else, including no value,
                    ' means "EI".
                    .BillTaxIDType = If(prefs.ProvBillOtherTaxIDType.GetValueOrDefault = 1, "SY", "EI")
                    .BillTaxID = prefs.ProvBillOtherTaxID.RemoveNonNumeric
                Case Else
                    ' With the SSN indicator at 1, the provider's SSN is filed as "SY". Otherwise
                    ' the HCFA federal tax ID, or failing that the general tax ID, is filed as
                    ' "EI".
                    If billprov.ProvHCFASSNInd.GetValueOrDefault = 1 Then
                        .BillTaxIDType = "SY"
                        .BillTaxID = billprov.ProvSSN.RemoveNonNumeric
                    Else
                        .BillTaxIDType = "EI"
                        .BillTaxID = FirstOf(billprov.ProvHCFAFedTaxId, billprov.ProvTaxID).RemoveNonNumeric
                    End If
            End Select
            Select Case addrSet
                Case "C"
                    .BillAddress1 = comp.CompAddressOne
                    .BillAddress2 = Blank(comp.CompAddressTwo)
                    .BillCity = comp.CompCity
                    .BillState = comp.CompState
                    .BillZip = comp.CompZIpCode.RemoveNonNumeric
                Case "O"
                    .BillAddress1 = prefs.ProvBillOtherAddr1
                    .BillAddress2 = Blank(prefs.ProvBillOtherAddr2)
                    .BillCity = prefs.ProvBillOtherCity
                    .BillState = prefs.ProvBillOtherState
                    .BillZip = prefs.ProvBillOtherZip.RemoveNonNumeric
                Case Else
                    ' When the provider has no city but has a second HCFA billing line, the four
                    ' HCFA lines are parsed into street, city, state and zip instead of using the
                    ' structured address.
                    If Len(billprov.ProvCity) = 0 AndAlso Len(billprov.ProvHCFABillingAddressTwo) > 0 Then
                        Dim addr As NameAddressInfo = Parse4LineAddress(billprov.ProvHCFABillingAddressOne, billprov.ProvHCFABillingAddressTwo,
                                                                        billprov.ProvHCFABillingAddressThree, billprov.ProvHCFABillingAddressFour)
                        .BillAddress1 = addr.Address1
                        .BillAddress2 = Blank(addr.Address2)
                        .BillCity = addr.City
                        .BillState = addr.State
                        .BillZip = addr.Zip.RemoveNonNumeric
                    Else
                        .BillAddress1 = billprov.ProvAddressOne
                        .BillAddress2 = Blank(billprov.ProvAddressTwo)
                        .BillCity = billprov.ProvCity
                        .BillState = billprov.ProvState
                        .BillZip = billprov.ProvZipCode.RemoveNonNumeric
                    End If
            End Select
            ' A separate pay-to address is filed only when prefs select "O" and supply a first
            ' line.
            If prefs IsNot Nothing AndAlso prefs.ProvPayToAddrSetting = "O" AndAlso Len(prefs.ProvPayToAddr1) > 0 Then
                .PayToAddress1 = prefs.ProvPayToAddr1
                .PayToAddress2 = Blank(prefs.ProvPayToAddr2)
                .PayToCity = prefs.ProvPayToCity
                .PayToState = prefs.ProvPayToState
                .PayToZip = prefs.ProvPayToZip.RemoveNonNumeric
            End If
            ' Taxonomy comes from the company only when the payer's flag is 1. Otherwise
            ' BillTaxonomy stays unset.
            If insr.InsrUseCompTaxonomyInd.GetValueOrDefault = 1 Then .BillTaxonomy = Blank(comp.CompOrgTaxonomy)
        End With
        Return billing
    End Function

    ''' <summary>
    ''' The claim loop: claim codes from the policy and the client, the diagnoses of the service
    ''' date (ICD-10 from 10/1/2015, ICD-9 before), the referring, rendering, facility and
    ''' supervising providers, and the other payer of the charge, if any.
    ''' </summary>
    Private Function NewClaim(ByVal details As DistributionDetails, ByVal comp As FenneTor.Company, ByVal rendNPI As String) As ClaimDetail
        Dim charge As FenneTor.ClientTransaction = details.Charge
        Dim client As FenneTor.Client = details.Client
        Dim pol As FenneTor.InsurancePolicy = details.DestPayerPol
        Dim insr As FenneTor.InsuranceCompany = details.DestPayer
        Dim rendprov As FenneTor.Provider = details.RendProv
        Dim dos As Date = charge.CtrnDate.GetValueOrDefault
        Dim claim As New ClaimDetail
        With claim
            ' Falls back to the client ID as text when no account number is recorded.
            .PatientAccountNo = FirstOf(client.ClntPatientAccountNumber, client.ClntId.ToString)
            ' Place of service comes from the charge override, then from the transaction code's
            ' default. With neither, it stays unset, and so do the service lines that copy it.
            If charge.PlaceOfServiceOverride IsNot Nothing Then
                .PlaceOfServiceCode = charge.PlaceOfServiceOverride.PosyCode
            ElseIf charge.TransactionCode IsNot Nothing AndAlso charge.TransactionCode.PlaceOfService IsNot Nothing Then
                .PlaceOfServiceCode = charge.TransactionCode.PlaceOfService.PosyCode
            End If
            ' An unset frequency type (0) is filed as Original, otherwise the set value is filed.
            ' Both are written as the enum's number in text.
            .ClaimFreqCode = CInt(If(ClaimFreqTypeCode = 0, ClaimFreqTypeCode.Original, ClaimFreqTypeCode)).ToString
            .ClaimRefNumber = Blank(ClaimRefNumber)
            ' Provider assignment is "C" only for an explicit no and "A" otherwise, including
            ' blank. Release of information likewise becomes "I" only for an explicit no.
            .ProviderAssignmentCode = If(YesNo(pol.CPolMedicareAssign) = "N", "C", "A")
            ' Left as Nothing when the policy value is not a recognised yes or no, which sets the
            ' benefit assignment warning in ProcessDistribution.
            .BenefitAssignmentCode = YesNo(pol.CPolAcceptAssign)
            .ReleaseOfInfoCode = If(YesNo(pol.cPolRelOfInfo) = "N", "I", "Y")
            .PatSignSourceCode = Blank(client.ClntSignatureSource)
            ' Only one accident type is filed, checked in the order auto, work, other. Only an
            ' auto accident carries a state.
            If client.ClntAutoAccidentInd.GetValueOrDefault = 1 Then
                .AccidentIndCode = "AA"
                .AccidentState = Blank(client.ClntAutoAccidentState)
            ElseIf client.ClntWorkAccidentInd.GetValueOrDefault = 1 Then
                .AccidentIndCode = "EM"
            ElseIf client.ClntOtherAccidentInd.GetValueOrDefault = 1 Then
                .AccidentIndCode = "OA"
            End If
            .SpecialProgramCode = Blank(client.ClntSpecialProgramCode)
            .LastSeenDate = client.ClntRefMDLastSeenDate
            .CurrentIllnessDate = client.ClntIllnessDate
            .AdmissionDate = client.ClntAdmissionDate
            .DischargeDate = client.ClntDischargeDate
            .ClaimSupplementalInfoCode = Blank(pol.CPol2300PWK01)
            .ContractInfoCode = Blank(pol.CPol2300CN104)
            .ServAuthExcpCode = Blank(charge.CtrnServExceptionCode)
            ' The first active managed-care contract covering the service date supplies the prior
            ' authorization. A missing from or to date is treated as the service date itself, so
            ' it never excludes the contract. With no match, the number stays Nothing.
            .PriorAuthNumber = (From m In pol.ManagedCareContracts
                                Where m.CareActiveInd.GetValueOrDefault = 1 AndAlso m.CareFromDate.GetValueOrDefault(dos) <= dos AndAlso m.CareToDate.GetValueOrDefault(dos) >= dos
                                Select Blank(m.CareAuthorizationNumber)).FirstOrDefault

            ' DiagnosisCodes always returns twelve slots, so these indexes cannot fall outside the
            ' array.
            Dim diags As String() = DiagnosisCodes(details.ClientDiag, dos)
            .DiagnosisCode1 = diags(0) : .DiagnosisCode2 = diags(1) : .DiagnosisCode3 = diags(2) : .DiagnosisCode4 = diags(3)
            .DiagnosisCode5 = diags(4) : .DiagnosisCode6 = diags(5) : .DiagnosisCode7 = diags(6) : .DiagnosisCode8 = diags(7)
            .DiagnosisCode9 = diags(8) : .DiagnosisCode10 = diags(9) : .DiagnosisCode11 = diags(10) : .DiagnosisCode12 = diags(11)

            ' A referring provider is filed only when a name is present, and its type is always
            ' "DN".
            If Len(client.ClntReferringMDName) > 0 Then
                .ReferringType = "DN"
                .ReferringName = client.ClntReferringMDName
                .ReferringNPI = Blank(client.ClntReferringMDNumber)
            End If
            .RenderingLastname = rendprov.ProvLastName
            .RenderingFirstname = rendprov.ProvFirstName
            .RenderingNPI = rendNPI
            ' The rendering loop is marked for exclusion when the rendering provider is the
            ' billing provider.
            If rendprov.ProvId = details.BillProv.ProvId Then .ExcludRendering = 1
            If YesNo(insr.InsrExclud2310BPRV) = "Y" Then .ExcludRendTaxonomy = 1
            If YesNo(insr.InsrExclud2310BREF) = "Y" Then .ExcludRendSecID = 1

            Dim fac As NameAddressInfo
            ' The charge's facility wins when its first line is present. Otherwise the client's
            ' facility and its lab NPI are used.
            If Len(charge.CtrnFacilityOne) > 0 Then
                fac = Parse4LineAddress(charge.CtrnFacilityOne, charge.CtrnFacilityTwo, charge.CtrnFacilityThree, charge.CtrnFacilityFour)
                .FacilityNPI = Blank(charge.CtrnFacilityNPI)
            Else
                fac = Parse4LineAddress(client.ClntFacilityOne, client.ClntFacilityTwo, client.ClntFacilityThree, client.ClntFacilityFour)
                .FacilityNPI = Blank(client.ClntFacilityLabNPI)
            End If
            ' Facility fields are filled only when parsing produced a name. The secondary ID
            ' fields always come from the client, even for a charge facility.
            If Len(fac.Name) > 0 Then
                .FacilityName = fac.Name
                .FacilityAddr1 = fac.Address1
                .FacilityAddr2 = Blank(fac.Address2)
                .FacilityCity = fac.City
                .FacilityState = fac.State
                ' The If turns a Nothing zip into an empty string before it is stripped.
                .FacilityZip = If(fac.Zip, "").RemoveNonNumeric
                .FacilitySecIDType = Blank(client.clntFacilityOtherIDType)
                .FacilitySecID = Blank(client.clntFacilityOtherID)
            End If

            If Len(client.ClntSupvProvLastName) > 0 Then
                .SupvProvLastName = client.ClntSupvProvLastName
                .SupvProvFirstName = client.ClntSupvProvFirstName
                .SupvProvMiddle = Blank(client.ClntSupvProvMI)
                .SupvProvNPI = Blank(client.ClntSupvProvNPI)
                .SupvProvSecIDType = Blank(client.ClntSupvProvSecIDType)
                .SupvProvSecID = Blank(client.ClntSupvProvSecID)
            End If

            ' Other-payer data is filled only when the charge has another paying policy. Its
            ' subscriber is the client or the policy's party, chosen by RelationCode as for the
            ' destination payer.
            Dim otherPol As FenneTor.InsurancePolicy = details.OtherPayerPol
            If otherPol IsNot Nothing Then
                Dim other As FenneTor.InsuranceCompany = details.OtherPayer
                .OTOtherPolID = otherPol.CPolId
                .PatRelToOtherSubscriber = RelationCode(otherPol)
                If .PatRelToOtherSubscriber = "18" Then
                    .OtherSubLastName = client.ClntLastName
                    .OtherSubFirstName = client.ClntFirstName
                    .OtherSubMiddle = Blank(client.ClntMiddleInitial)
                    .OtherSubAddress1 = client.ClntAddressOne
                    .OtherSubCity = client.ClntCity
                    .OtherSubState = client.ClntState
                    .OtherSubZip = client.ClntZipCode.RemoveNonNumeric
                Else
                    .OtherSubLastName = otherPol.ClientParty.PartLastName
                    .OtherSubFirstName = otherPol.ClientParty.PartFirstName
                    .OtherSubMiddle = Blank(otherPol.ClientParty.PartMiddleInitial)
                    .OtherSubAddress1 = otherPol.ClientParty.PartAddressOne
                    .OtherSubCity = otherPol.ClientParty.PartCity
                    .OtherSubState = otherPol.ClientParty.PartState
                    .OtherSubZip = otherPol.ClientParty.PartZipCode.RemoveNonNumeric
                End If
                .OtherPayerName = other.InsrName
                .OtherNationalPayerID = other.InsrEDICode
                .OtherPolType = FirstOf(otherPol.CPolType, "P")
                .OtherPolGroupNo = Blank(otherPol.CPolGroup)
                .OtherPolGroupName = Blank(otherPol.CPolGroupName)
                .OtherPolClaimFilingInd = ClaimFilingCode(otherPol)
                .OtherPolMemberID = otherPol.CPolPolicy
                ' An unrecognised accept-assignment value on the other policy defaults to "Y"
                ' here, whereas on the destination claim it stays Nothing.
                .OtherBenefitAssignmentCode = FirstOf(YesNo(otherPol.CPolAcceptAssign), "Y")
                .OtherReleaseOfInfoCode = If(YesNo(otherPol.cPolRelOfInfo) = "N", "I", "Y")
                If details.OtherPayerPaymentList IsNot Nothing AndAlso details.OtherPayerPaymentList.Count > 0 Then
                    ' The remittance date is the latest payment date. Max over nullable dates
                    ' skips nulls and gives Nothing when all of them are null.
                    .OtherPayerRemitDate = (From p In details.OtherPayerPaymentList Select p.CtrnDate).Max
                End If
            End If
        End With
        Return claim
    End Function

    ''' <summary>
    ''' Twelve diagnosis codes without their dots (Nothing where none is set).
    ''' </summary>
    Private Function DiagnosisCodes(ByVal diag As FenneTor.ClientDiagnosis, ByVal dos As Date) As String()
        ' codes(11) declares twelve elements, 0 to 11, all Nothing. A missing diagnosis record
        ' returns them unchanged.
        Dim codes(11) As String
        If diag Is Nothing Then Return codes
        Dim list As String()
        ' The service date selects the ICD-10 or ICD-9 fields. A charge without a date arrives as
        ' Date.MinValue and takes the ICD-9 path.
        If dos >= New Date(2015, 10, 1) Then
            list = {diag.diagicd101, diag.diagicd102, diag.diagicd103, diag.diagicd104, diag.diagicd105, diag.diagicd106,
                    diag.diagicd107, diag.diagicd108, diag.diagicd109, diag.diagicd1010, diag.diagicd1011, diag.diagicd1012}
        Else
            list = {diag.diagicd91, diag.diagicd92, diag.diagicd93, diag.diagicd94, diag.diagicd95, diag.diagicd96,
                    diag.diagicd97, diag.diagicd98, diag.diagicd99, diag.diagicd910, diag.diagicd911, diag.diagicd912}
            ' On the ICD-9 path only, each of the first four slots that is blank in text falls
            ' back to the linked Diagnosis record's code.
            Dim icd As FenneTor.Diagnosis() = {diag.ICD1, diag.ICD2, diag.ICD3, diag.ICD4}
            For i As Integer = 0 To 3
                If icd(i) IsNot Nothing AndAlso Len(list(i)) = 0 Then list(i) = icd(i).DiagCode
            Next
        End If
        For i As Integer = 0 To 11
            ' Blank slots stay Nothing. Others lose their dots and outer spaces, so " F41.1 "
            ' becomes "F411". Positions are kept, so a blank slot 2 leaves a gap rather than
            ' moving later codes up.
            If Len(Blank(list(i))) > 0 Then codes(i) = list(i).Replace(".", "").Trim
        Next
        Return codes
    End Function

    ''' <summary>
    ''' The charge's diagnosis pointers as numbers 1-12: "1,3", "13", "AC" and "A,C" all give 1 and 3.
    ''' </summary>
    Private Function DiagPointers(ByVal charge As FenneTor.ClientTransaction) As List(Of String)
        Dim result As New List(Of String)
        ' The text list wins. Otherwise the single numeric pointer is converted to text, and with
        ' neither the result is an empty list.
        Dim text As String = FirstOf(charge.CtrnDiagnosisPointers, If(charge.CtrnDiagnosisPointer.HasValue, charge.CtrnDiagnosisPointer.Value.ToString, Nothing))
        If text Is Nothing Then Return result
        ' Without a comma, every character is its own pointer, so "12" gives 1 and 2. Pointers 10
        ' to 12 need commas ("10,12") or letters ("J,L" or "JL").
        Dim parts As String() = If(text.Contains(","), text.Split(","c), (From c In text Select CStr(c)).ToArray)
        For Each p As String In parts
            p = p.Trim.ToUpper
            If p.Length = 0 Then Continue For
            ' A leading letter becomes its alphabet position: "A" is 65 - 64 = 1 and "L" is 12.
            ' Any other character, digits included, is kept as typed.
            If Char.IsLetter(p(0)) Then p = (Asc(p(0)) - 64).ToString
            ' Entries past the fourth are dropped without notice.
            If result.Count < 4 Then result.Add(p)
        Next
        Return result
    End Function

    ''' <summary>
    ''' The patient's relationship to the policy holder: 18 (self) when the policy names no party,
    ''' else from the party's role: 01 spouse, 19 child, G8 other.
    ''' </summary>
    Private Function RelationCode(ByVal pol As FenneTor.InsurancePolicy) As String
        If pol.ClientParty Is Nothing OrElse pol.ClientParty.PartyRole Is Nothing Then Return "18"
        ' The comparison ignores case and surrounding spaces. A blank or unknown role gives "G8".
        Select Case If(pol.ClientParty.PartyRole.RoleHCFARelationToInsured, "").Trim.ToUpper
            Case "1", "SELF", "18" : Return "18"
            Case "2", "SPOUSE", "01" : Return "01"
            Case "3", "CHILD", "19" : Return "19"
            Case Else : Return "G8"
        End Select
    End Function

    ''' <summary>
    ''' The claim filing indicator code, the part before "=" of the policy's CFIC look-up name.
    ''' </summary>
    Private Function ClaimFilingCode(ByVal pol As FenneTor.InsurancePolicy) As String
        If Not pol.LookIdCFIC.HasValue Then Return Nothing
        Dim name As String = GetLookUpName(pol.LookIdCFIC.Value)
        If name Is Nothing Then Return Nothing
        ' A name "AB=Text" gives "AB". A name without "=" is returned whole and trimmed, and a
        ' blank first part gives Nothing.
        Return Blank(name.Split("="c)(0))
    End Function

    Private Shared Function GenderCode(ByVal sex As String) As String
        ' Blank or unrecognised values give "U".
        Select Case If(sex, "").Trim.ToUpper
            Case "M", "MALE", "1" : Return "M"
            Case "F", "FEMALE", "2" : Return "F"
            Case Else : Return "U"
        End Select
    End Function

    ''' <summary>
    ''' "Y" for Y/Yes/1/True, "N" for N/No/0/False, else Nothing.
    ''' </summary>
    Private Shared Function YesNo(ByVal value As String) As String
        Select Case If(value, "").Trim.ToUpper
            Case "Y", "YES", "1", "TRUE" : Return "Y"
            Case "N", "NO", "0", "FALSE" : Return "N"
            Case Else : Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Nothing for an empty or blank value, else the value trimmed.
    ''' </summary>
    Private Shared Function Blank(ByVal value As String) As String
        If String.IsNullOrEmpty(value) OrElse value.Trim.Length = 0 Then Return Nothing
        Return value.Trim
    End Function

    ''' <summary>
    ''' Returns the first argument that is not blank, trimmed, or Nothing when all are blank. For
    ''' example, FirstOf(" ", " P ") gives "P".
    ''' </summary>
    Private Shared Function FirstOf(ByVal ParamArray values() As String) As String
        For Each v As String In values
            If Blank(v) IsNot Nothing Then Return v.Trim
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Marks a warning to be shown and adds the client to its list once.
    ''' </summary>
    Private Shared Sub ListClient(ByVal bError As Boolean, ByRef bShow As Boolean, ByRef msg As String, ByVal clientName As String)
        ' For example, the base text ends with vbCrLf vbCrLf, so "Last, First" is not yet found
        ' and the text gains "Last, First" & vbCrLf. A later call for the same name finds vbCrLf &
        ' "Last, First" & vbCrLf and changes nothing.
        If Not bError Then Return
        bShow = True
        If Not msg.Contains(vbCrLf & clientName & vbCrLf) Then msg &= clientName & vbCrLf
    End Sub

    ''' <summary>
    ''' Saves the filing, shows each active warning, and publishes all of them through
    ''' Common.ElectronicErrors.
    ''' </summary>
    Public Overrides Function FinalizeFiling() As Claim

        ' Starts empty and grows by each shown warning's text plus "<BR/>", in the same order as
        ' the dialogs.
        Dim strErrorMsg As String = ""

        ' A header with no billing info is never saved, and ClaimRootID keeps its default.
        If header.BillingInfoes.Count > 0 Then
            'Build a claim with just the electronic data model object reference and save changes

            eclaimsdata.SaveChanges()
            ' Interkey is read only after SaveChanges, once the saved interchange has its key.
            eclaim.ClaimRootID = header.FuncGroup.Interchange.Interkey

        End If
        ' The context is disposed on every call, so a second FinalizeFiling on this instance would
        ' reach a disposed context.
        eclaimsdata.Dispose()

        ' Warnings appear one dialog at a time in this fixed order. The same texts are joined with
        ' "<BR/>" for Common.ElectronicErrors, which ends up empty when no warning is active.
        If strucDiagnosis.bShow Then
            ' MessageBox.Show is modal, so each dialog waits for the user before the next warning
            ' appears and before the errors are published.
            MessageBox.Show(strucDiagnosis.strErrorMsg, "Missing ICD Diagnosis pointer or codes")
            strErrorMsg = strErrorMsg & strucDiagnosis.strErrorMsg & "<BR/>"
        End If

        If strucNPI.bShow Then
            MessageBox.Show(strucNPI.strErrorMsg, "Missing NPI")
            strErrorMsg = strErrorMsg & strucNPI.strErrorMsg & "<BR/>"
        End If

        If strucProviderName.bShow Then
            MessageBox.Show(strucProviderName.strErrorMsg, "Missing Provider Name")
            strErrorMsg = strErrorMsg & strucProviderName.strErrorMsg & "<BR/>"
        End If

        If strucTaxID.bShow Then
            MessageBox.Show(strucTaxID.strErrorMsg, "Missing Provider Tax ID")
            strErrorMsg = strErrorMsg & strucTaxID.strErrorMsg & "<BR/>"
        End If

        If strucProviderAddress.bShow Then
            MessageBox.Show(strucProviderAddress.strErrorMsg, "Missing Provider Address")
            strErrorMsg = strErrorMsg & strucProviderAddress.strErrorMsg & "<BR/>"
        End If

        If strucZip.bShow Then
            MessageBox.Show(strucZip.strErrorMsg, "Billing provider zip code must be 9 digits")
            strErrorMsg = strErrorMsg & strucZip.strErrorMsg & "<BR/>"
        End If

        If strucDOB.bShow Then
            MessageBox.Show(strucDOB.strErrorMsg, "Missing Date of Birth")
            strErrorMsg = strErrorMsg & strucDOB.strErrorMsg & "<BR/>"
        End If

        If strucIllnessDate.bShow Then
            MessageBox.Show(strucIllnessDate.strErrorMsg, "Invalid Onset Date")
            strErrorMsg = strErrorMsg & strucIllnessDate.strErrorMsg & "<BR/>"
        End If

        If strucLookIdCFIC.bShow Then
            MessageBox.Show(strucLookIdCFIC.strErrorMsg, "Missing Claim Filing Indicator")
            strErrorMsg = strErrorMsg & strucLookIdCFIC.strErrorMsg & "<BR/>"
        End If

        If strucPolAcceptAssign.bShow Then
            MessageBox.Show(strucPolAcceptAssign.strErrorMsg, "Missing Benefit Assignment Certification Indicator")
            strErrorMsg = strErrorMsg & strucPolAcceptAssign.strErrorMsg & "<BR/>"
        End If

        Common.ElectronicErrors = strErrorMsg
        ' eclaim is returned even when nothing was saved, and in that case this method never sets
        ' its ClaimRootID.
        Return eclaim
    End Function

End Class
