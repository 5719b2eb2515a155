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
    Dim header As Header
#End Region


    Private _mode As ClaimMode
    Private _claimfreqtypecode As ClaimFreqTypeCode
    Private _submissionno As String
    Private _claimrefnumber As String
    ''' <summary>
    ''' One context per filing. The header, group and interchange are only queued here and are
    ''' written by the SaveChanges call in FinalizeFiling.
    ''' </summary>
    Dim eclaimsdata As New ElectronicClaimEntities(Common.GetElecClaimEntityConnection)
    Dim eclaim As New EClaim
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
        Public strErrorMsg As String
        Public bError As Boolean
        Public bShow As Boolean
    End Structure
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

    Public Sub New()
        ErrorDefaults()
    End Sub

    ''' <summary>
    ''' Each message ends with a blank line so a client list can follow it. bShow is not set here,
    ''' so it keeps its default of False.
    ''' </summary>
    Public Sub ErrorDefaults()
        strucDiagnosis.bError = False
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
            .UserIdCreated = CInt(Common.OTUser)
            ' The stored ISA record is pipe-separated and must have at least nine fields. Fewer
            ' fields throw IndexOutOfRangeException. The control number and usage indicator always
            ' come from this run, never from the stored record.
            If comp.CompCompleteISARec IsNot Nothing Then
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
                .AckReq = splitVals(8)
                ' The usage indicator is the enum member name of Mode.
                .UsageInd = Mode.ToString
            Else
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
            If String.IsNullOrEmpty(splitVals(1)) Then newFG.ReceiverCode = "FMIXED" Else newFG.ReceiverCode = splitVals(1)
            newFG.ControlNo = ctrlno
        Else
            newFG.FuncID = "HC"
            newFG.SenderCode = comp.CompNSFSubId
            If String.IsNullOrEmpty(comp.CompNSFSubmissionType) Then newFG.ReceiverCode = "FMIXED" Else newFG.ReceiverCode = comp.CompNSFSubmissionType
            newFG.ControlNo = ctrlno
        End If
        newFG.Interchange = newInterchng
        Dim newHeader As New Header
        With newHeader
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
    ''' Saves the filing, shows each active warning, and publishes all of them through
    ''' Common.ElectronicErrors.
    ''' </summary>
    Public Overrides Function FinalizeFiling() As Claim

        Dim strErrorMsg As String = ""

        ' A header with no billing info is never saved, and ClaimRootID keeps its default.
        If header.BillingInfoes.Count > 0 Then
            'Build a claim with just the electronic data model object reference and save changes

            eclaimsdata.SaveChanges()
            ' Interkey is read only after SaveChanges, once the saved interchange has its key.
            eclaim.ClaimRootID = header.FuncGroup.Interchange.Interkey

        End If

        ' Warnings appear one dialog at a time in this fixed order. The same texts are joined with
        ' "<BR/>" for Common.ElectronicErrors, which ends up empty when no warning is active.
        If strucDiagnosis.bShow Then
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
        Return eclaim
    End Function

End Class
