Option Strict Off
Option Explicit On

Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EClaimDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of EClaimDetailsRow)
        
        Private columnClaimskey As Global.System.Data.DataColumn
        
        Private columnSubscriberkey As Global.System.Data.DataColumn
        
        Private columnDependentKey As Global.System.Data.DataColumn
        
        Private columnOTOtherPolID As Global.System.Data.DataColumn
        
        Private columnPatientAccountNo As Global.System.Data.DataColumn
        
        Private columnClaimAmount As Global.System.Data.DataColumn
        
        Private columnClaimDate As Global.System.Data.DataColumn
        
        Private columnPlaceOfServiceCode As Global.System.Data.DataColumn
        
        Private columnClaimFreqCode As Global.System.Data.DataColumn
        
        Private columnClaimRefNumber As Global.System.Data.DataColumn
        
        Private columnProviderAssignmentCode As Global.System.Data.DataColumn
        
        Private columnBenefitAssignmentCode As Global.System.Data.DataColumn
        
        Private columnReleaseOfInfoCode As Global.System.Data.DataColumn
        
        Private columnPatSignSourceCode As Global.System.Data.DataColumn
        
        Private columnAccidentIndCode As Global.System.Data.DataColumn
        
        Private columnAccidentState As Global.System.Data.DataColumn
        
        Private columnSpecialProgramCode As Global.System.Data.DataColumn
        
        Private columnLastSeenDate As Global.System.Data.DataColumn
        
        Private columnCurrentIllnessDate As Global.System.Data.DataColumn
        
        Private columnAdmissionDate As Global.System.Data.DataColumn
        
        Private columnDischargeDate As Global.System.Data.DataColumn
        
        Private columnClaimSupplementalInfoCode As Global.System.Data.DataColumn
        
        Private columnContractInfoCode As Global.System.Data.DataColumn
        
        Private columnServAuthExcpCode As Global.System.Data.DataColumn
        
        Private columnPriorAuthNumber As Global.System.Data.DataColumn
        
        Private columnDiagnosisCode1 As Global.System.Data.DataColumn
        
        Private columnDiagnosisCode2 As Global.System.Data.DataColumn
        
        Private columnDiagnosisCode3 As Global.System.Data.DataColumn
        
        Private columnDiagnosisCode4 As Global.System.Data.DataColumn
        
        Private columnReferringType As Global.System.Data.DataColumn
        
        Private columnReferringName As Global.System.Data.DataColumn
        
        Private columnReferringNPI As Global.System.Data.DataColumn
        
        Private columnReferringSecIDType As Global.System.Data.DataColumn
        
        Private columnReferringSecID As Global.System.Data.DataColumn
        
        Private columnRenderingLastname As Global.System.Data.DataColumn
        
        Private columnRenderingFirstname As Global.System.Data.DataColumn
        
        Private columnRenderingNPI As Global.System.Data.DataColumn
        
        Private columnRenderingTaxonomy As Global.System.Data.DataColumn
        
        Private columnRenderingID As Global.System.Data.DataColumn
        
        Private columnRenderingSecIDValues As Global.System.Data.DataColumn
        
        Private columnExcludRendering As Global.System.Data.DataColumn
        
        Private columnExcludRendTaxonomy As Global.System.Data.DataColumn
        
        Private columnExcludRendSecID As Global.System.Data.DataColumn
        
        Private columnFacilityName As Global.System.Data.DataColumn
        
        Private columnFacilityNPI As Global.System.Data.DataColumn
        
        Private columnFacilityAddr1 As Global.System.Data.DataColumn
        
        Private columnFacilityAddr2 As Global.System.Data.DataColumn
        
        Private columnFacilityCity As Global.System.Data.DataColumn
        
        Private columnFacilityState As Global.System.Data.DataColumn
        
        Private columnFacilityZip As Global.System.Data.DataColumn
        
        Private columnFacilitySecIDType As Global.System.Data.DataColumn
        
        Private columnFacilitySecID As Global.System.Data.DataColumn
        
        Private columnSupvProvLastName As Global.System.Data.DataColumn
        
        Private columnSupvProvFirstName As Global.System.Data.DataColumn
        
        Private columnSupvProvMiddle As Global.System.Data.DataColumn
        
        Private columnSupvProvNPI As Global.System.Data.DataColumn
        
        Private columnSupvProvSecIDType As Global.System.Data.DataColumn
        
        Private columnSupvProvSecID As Global.System.Data.DataColumn
        
        Private columnPatRelToOtherSubscriber As Global.System.Data.DataColumn
        
        Private columnOtherSubFirstName As Global.System.Data.DataColumn
        
        Private columnOtherSubLastName As Global.System.Data.DataColumn
        
        Private columnOtherSubMiddle As Global.System.Data.DataColumn
        
        Private columnOtherSubAddress1 As Global.System.Data.DataColumn
        
        Private columnOtherSubAddress2 As Global.System.Data.DataColumn
        
        Private columnOtherSubCity As Global.System.Data.DataColumn
        
        Private columnOtherSubState As Global.System.Data.DataColumn
        
        Private columnOtherSubZip As Global.System.Data.DataColumn
        
        Private columnOtherSubDOB As Global.System.Data.DataColumn
        
        Private columnOtherSubGender As Global.System.Data.DataColumn
        
        Private columnOtherSubSSN As Global.System.Data.DataColumn
        
        Private columnOtherPayerName As Global.System.Data.DataColumn
        
        Private columnOtherPayerAddr1 As Global.System.Data.DataColumn
        
        Private columnOtherPayerAddr2 As Global.System.Data.DataColumn
        
        Private columnOtherPayerCity As Global.System.Data.DataColumn
        
        Private columnOtherPayerState As Global.System.Data.DataColumn
        
        Private columnOtherPayerZip As Global.System.Data.DataColumn
        
        Private columnOtherNationalPayerID As Global.System.Data.DataColumn
        
        Private columnOtherPayerSecIDValues As Global.System.Data.DataColumn
        
        Private columnOtherPolType As Global.System.Data.DataColumn
        
        Private columnOtherPolGroupNo As Global.System.Data.DataColumn
        
        Private columnOtherPolGroupName As Global.System.Data.DataColumn
        
        Private columnOtherPolMedicareTypeCode As Global.System.Data.DataColumn
        
        Private columnOtherPolClaimFilingInd As Global.System.Data.DataColumn
        
        Private columnOtherPolMemberID As Global.System.Data.DataColumn
        
        Private columnOtherProviderAssignmentCode As Global.System.Data.DataColumn
        
        Private columnOtherBenefitAssignmentCode As Global.System.Data.DataColumn
        
        Private columnOtherReleaseOfInfoCode As Global.System.Data.DataColumn
        
        Private columnOtherPatSignSourceCode As Global.System.Data.DataColumn
        
        Private columnOtherRendSecIDValues As Global.System.Data.DataColumn
        
        Private columnOtherPayerRemitDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPayerAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPayerAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPayerCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPayerCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPayerStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPayerState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPayerZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPayerZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherNationalPayerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherNationalPayerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPayerSecIDValuesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPayerSecIDValues
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPolTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPolType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPolGroupNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPolGroupNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPolGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPolGroupName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPolMedicareTypeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPolMedicareTypeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPolClaimFilingIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPolClaimFilingInd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPolMemberIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPolMemberID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherProviderAssignmentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherProviderAssignmentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherBenefitAssignmentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherBenefitAssignmentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherReleaseOfInfoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherReleaseOfInfoCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPatSignSourceCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPatSignSourceCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherRendSecIDValuesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherRendSecIDValues
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPayerRemitDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPayerRemitDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EClaimDetailsRow
            Get
                Return CType(Me.Rows(index),EClaimDetailsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimDetailsRowChanging As EClaimDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimDetailsRowChanged As EClaimDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimDetailsRowDeleting As EClaimDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimDetailsRowDeleted As EClaimDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEClaimDetailsRow(ByVal row As EClaimDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEClaimDetailsRow( _
                    ByVal Subscriberkey As Integer,  _
                    ByVal DependentKey As Integer,  _
                    ByVal OTOtherPolID As Integer,  _
                    ByVal PatientAccountNo As String,  _
                    ByVal ClaimAmount As Decimal,  _
                    ByVal ClaimDate As Date,  _
                    ByVal PlaceOfServiceCode As String,  _
                    ByVal ClaimFreqCode As String,  _
                    ByVal ClaimRefNumber As String,  _
                    ByVal ProviderAssignmentCode As String,  _
                    ByVal BenefitAssignmentCode As String,  _
                    ByVal ReleaseOfInfoCode As String,  _
                    ByVal PatSignSourceCode As String,  _
                    ByVal AccidentIndCode As String,  _
                    ByVal AccidentState As String,  _
                    ByVal SpecialProgramCode As String,  _
                    ByVal LastSeenDate As Date,  _
                    ByVal CurrentIllnessDate As Date,  _
                    ByVal AdmissionDate As Date,  _
                    ByVal DischargeDate As Date,  _
                    ByVal ClaimSupplementalInfoCode As String,  _
                    ByVal ContractInfoCode As String,  _
                    ByVal ServAuthExcpCode As String,  _
                    ByVal PriorAuthNumber As String,  _
                    ByVal DiagnosisCode1 As String,  _
                    ByVal DiagnosisCode2 As String,  _
                    ByVal DiagnosisCode3 As String,  _
                    ByVal DiagnosisCode4 As String,  _
                    ByVal ReferringType As String,  _
                    ByVal ReferringName As String,  _
                    ByVal ReferringNPI As String,  _
                    ByVal ReferringSecIDType As String,  _
                    ByVal ReferringSecID As String,  _
                    ByVal RenderingLastname As String,  _
                    ByVal RenderingFirstname As String,  _
                    ByVal RenderingNPI As String,  _
                    ByVal RenderingTaxonomy As String,  _
                    ByVal RenderingID As String,  _
                    ByVal RenderingSecIDValues As String,  _
                    ByVal ExcludRendering As Short,  _
                    ByVal ExcludRendTaxonomy As Short,  _
                    ByVal ExcludRendSecID As Short,  _
                    ByVal FacilityName As String,  _
                    ByVal FacilityNPI As String,  _
                    ByVal FacilityAddr1 As String,  _
                    ByVal FacilityAddr2 As String,  _
                    ByVal FacilityCity As String,  _
                    ByVal FacilityState As String,  _
                    ByVal FacilityZip As String,  _
                    ByVal FacilitySecIDType As String,  _
                    ByVal FacilitySecID As String,  _
                    ByVal SupvProvLastName As String,  _
                    ByVal SupvProvFirstName As String,  _
                    ByVal SupvProvMiddle As String,  _
                    ByVal SupvProvNPI As String,  _
                    ByVal SupvProvSecIDType As String,  _
                    ByVal SupvProvSecID As String,  _
                    ByVal PatRelToOtherSubscriber As String,  _
                    ByVal OtherSubFirstName As String,  _
                    ByVal OtherSubLastName As String,  _
                    ByVal OtherSubMiddle As String,  _
                    ByVal OtherSubAddress1 As String,  _
                    ByVal OtherSubAddress2 As String,  _
                    ByVal OtherSubCity As String,  _
                    ByVal OtherSubState As String,  _
                    ByVal OtherSubZip As String,  _
                    ByVal OtherSubDOB As Date,  _
                    ByVal OtherSubGender As String,  _
                    ByVal OtherSubSSN As String,  _
                    ByVal OtherPayerName As String,  _
                    ByVal OtherPayerAddr1 As String,  _
                    ByVal OtherPayerAddr2 As String,  _
                    ByVal OtherPayerCity As String,  _
                    ByVal OtherPayerState As String,  _
                    ByVal OtherPayerZip As String,  _
                    ByVal OtherNationalPayerID As String,  _
                    ByVal OtherPayerSecIDValues As String,  _
                    ByVal OtherPolType As String,  _
                    ByVal OtherPolGroupNo As String,  _
                    ByVal OtherPolGroupName As String,  _
                    ByVal OtherPolMedicareTypeCode As String,  _
                    ByVal OtherPolClaimFilingInd As String,  _
                    ByVal OtherPolMemberID As String,  _
                    ByVal OtherProviderAssignmentCode As String,  _
                    ByVal OtherBenefitAssignmentCode As String,  _
                    ByVal OtherReleaseOfInfoCode As String,  _
                    ByVal OtherPatSignSourceCode As String,  _
                    ByVal OtherRendSecIDValues As String,  _
                    ByVal OtherPayerRemitDate As Date) As EClaimDetailsRow
            Dim rowEClaimDetailsRow As EClaimDetailsRow = CType(Me.NewRow,EClaimDetailsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Subscriberkey, DependentKey, OTOtherPolID, PatientAccountNo, ClaimAmount, ClaimDate, PlaceOfServiceCode, ClaimFreqCode, ClaimRefNumber, ProviderAssignmentCode, BenefitAssignmentCode, ReleaseOfInfoCode, PatSignSourceCode, AccidentIndCode, AccidentState, SpecialProgramCode, LastSeenDate, CurrentIllnessDate, AdmissionDate, DischargeDate, ClaimSupplementalInfoCode, ContractInfoCode, ServAuthExcpCode, PriorAuthNumber, DiagnosisCode1, DiagnosisCode2, DiagnosisCode3, DiagnosisCode4, ReferringType, ReferringName, ReferringNPI, ReferringSecIDType, ReferringSecID, RenderingLastname, RenderingFirstname, RenderingNPI, RenderingTaxonomy, RenderingID, RenderingSecIDValues, ExcludRendering, ExcludRendTaxonomy, ExcludRendSecID, FacilityName, FacilityNPI, FacilityAddr1, FacilityAddr2, FacilityCity, FacilityState, FacilityZip, FacilitySecIDType, FacilitySecID, SupvProvLastName, SupvProvFirstName, SupvProvMiddle, SupvProvNPI, SupvProvSecIDType, SupvProvSecID, PatRelToOtherSubscriber, OtherSubFirstName, OtherSubLastName, OtherSubMiddle, OtherSubAddress1, OtherSubAddress2, OtherSubCity, OtherSubState, OtherSubZip, OtherSubDOB, OtherSubGender, OtherSubSSN, OtherPayerName, OtherPayerAddr1, OtherPayerAddr2, OtherPayerCity, OtherPayerState, OtherPayerZip, OtherNationalPayerID, OtherPayerSecIDValues, OtherPolType, OtherPolGroupNo, OtherPolGroupName, OtherPolMedicareTypeCode, OtherPolClaimFilingInd, OtherPolMemberID, OtherProviderAssignmentCode, OtherBenefitAssignmentCode, OtherReleaseOfInfoCode, OtherPatSignSourceCode, OtherRendSecIDValues, OtherPayerRemitDate}
            rowEClaimDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEClaimDetailsRow)
            Return rowEClaimDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByClaimskey(ByVal Claimskey As Integer) As EClaimDetailsRow
            Return CType(Me.Rows.Find(New Object() {Claimskey}),EClaimDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EClaimDetailsDataTable = CType(MyBase.Clone,EClaimDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EClaimDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnClaimskey = MyBase.Columns("Claimskey")
            Me.columnSubscriberkey = MyBase.Columns("Subscriberkey")
            Me.columnDependentKey = MyBase.Columns("DependentKey")
            Me.columnOTOtherPolID = MyBase.Columns("OTOtherPolID")
            Me.columnPatientAccountNo = MyBase.Columns("PatientAccountNo")
            Me.columnClaimAmount = MyBase.Columns("ClaimAmount")
            Me.columnClaimDate = MyBase.Columns("ClaimDate")
            Me.columnPlaceOfServiceCode = MyBase.Columns("PlaceOfServiceCode")
            Me.columnClaimFreqCode = MyBase.Columns("ClaimFreqCode")
            Me.columnClaimRefNumber = MyBase.Columns("ClaimRefNumber")
            Me.columnProviderAssignmentCode = MyBase.Columns("ProviderAssignmentCode")
            Me.columnBenefitAssignmentCode = MyBase.Columns("BenefitAssignmentCode")
            Me.columnReleaseOfInfoCode = MyBase.Columns("ReleaseOfInfoCode")
            Me.columnPatSignSourceCode = MyBase.Columns("PatSignSourceCode")
            Me.columnAccidentIndCode = MyBase.Columns("AccidentIndCode")
            Me.columnAccidentState = MyBase.Columns("AccidentState")
            Me.columnSpecialProgramCode = MyBase.Columns("SpecialProgramCode")
            Me.columnLastSeenDate = MyBase.Columns("LastSeenDate")
            Me.columnCurrentIllnessDate = MyBase.Columns("CurrentIllnessDate")
            Me.columnAdmissionDate = MyBase.Columns("AdmissionDate")
            Me.columnDischargeDate = MyBase.Columns("DischargeDate")
            Me.columnClaimSupplementalInfoCode = MyBase.Columns("ClaimSupplementalInfoCode")
            Me.columnContractInfoCode = MyBase.Columns("ContractInfoCode")
            Me.columnServAuthExcpCode = MyBase.Columns("ServAuthExcpCode")
            Me.columnPriorAuthNumber = MyBase.Columns("PriorAuthNumber")
            Me.columnDiagnosisCode1 = MyBase.Columns("DiagnosisCode1")
            Me.columnDiagnosisCode2 = MyBase.Columns("DiagnosisCode2")
            Me.columnDiagnosisCode3 = MyBase.Columns("DiagnosisCode3")
            Me.columnDiagnosisCode4 = MyBase.Columns("DiagnosisCode4")
            Me.columnReferringType = MyBase.Columns("ReferringType")
            Me.columnReferringName = MyBase.Columns("ReferringName")
            Me.columnReferringNPI = MyBase.Columns("ReferringNPI")
            Me.columnReferringSecIDType = MyBase.Columns("ReferringSecIDType")
            Me.columnReferringSecID = MyBase.Columns("ReferringSecID")
            Me.columnRenderingLastname = MyBase.Columns("RenderingLastname")
            Me.columnRenderingFirstname = MyBase.Columns("RenderingFirstname")
            Me.columnRenderingNPI = MyBase.Columns("RenderingNPI")
            Me.columnRenderingTaxonomy = MyBase.Columns("RenderingTaxonomy")
            Me.columnRenderingID = MyBase.Columns("RenderingID")
            Me.columnRenderingSecIDValues = MyBase.Columns("RenderingSecIDValues")
            Me.columnExcludRendering = MyBase.Columns("ExcludRendering")
            Me.columnExcludRendTaxonomy = MyBase.Columns("ExcludRendTaxonomy")
            Me.columnExcludRendSecID = MyBase.Columns("ExcludRendSecID")
            Me.columnFacilityName = MyBase.Columns("FacilityName")
            Me.columnFacilityNPI = MyBase.Columns("FacilityNPI")
            Me.columnFacilityAddr1 = MyBase.Columns("FacilityAddr1")
            Me.columnFacilityAddr2 = MyBase.Columns("FacilityAddr2")
            Me.columnFacilityCity = MyBase.Columns("FacilityCity")
            Me.columnFacilityState = MyBase.Columns("FacilityState")
            Me.columnFacilityZip = MyBase.Columns("FacilityZip")
            Me.columnFacilitySecIDType = MyBase.Columns("FacilitySecIDType")
            Me.columnFacilitySecID = MyBase.Columns("FacilitySecID")
            Me.columnSupvProvLastName = MyBase.Columns("SupvProvLastName")
            Me.columnSupvProvFirstName = MyBase.Columns("SupvProvFirstName")
            Me.columnSupvProvMiddle = MyBase.Columns("SupvProvMiddle")
            Me.columnSupvProvNPI = MyBase.Columns("SupvProvNPI")
            Me.columnSupvProvSecIDType = MyBase.Columns("SupvProvSecIDType")
            Me.columnSupvProvSecID = MyBase.Columns("SupvProvSecID")
            Me.columnPatRelToOtherSubscriber = MyBase.Columns("PatRelToOtherSubscriber")
            Me.columnOtherSubFirstName = MyBase.Columns("OtherSubFirstName")
            Me.columnOtherSubLastName = MyBase.Columns("OtherSubLastName")
            Me.columnOtherSubMiddle = MyBase.Columns("OtherSubMiddle")
            Me.columnOtherSubAddress1 = MyBase.Columns("OtherSubAddress1")
            Me.columnOtherSubAddress2 = MyBase.Columns("OtherSubAddress2")
            Me.columnOtherSubCity = MyBase.Columns("OtherSubCity")
            Me.columnOtherSubState = MyBase.Columns("OtherSubState")
            Me.columnOtherSubZip = MyBase.Columns("OtherSubZip")
            Me.columnOtherSubDOB = MyBase.Columns("OtherSubDOB")
            Me.columnOtherSubGender = MyBase.Columns("OtherSubGender")
            Me.columnOtherSubSSN = MyBase.Columns("OtherSubSSN")
            Me.columnOtherPayerName = MyBase.Columns("OtherPayerName")
            Me.columnOtherPayerAddr1 = MyBase.Columns("OtherPayerAddr1")
            Me.columnOtherPayerAddr2 = MyBase.Columns("OtherPayerAddr2")
            Me.columnOtherPayerCity = MyBase.Columns("OtherPayerCity")
            Me.columnOtherPayerState = MyBase.Columns("OtherPayerState")
            Me.columnOtherPayerZip = MyBase.Columns("OtherPayerZip")
            Me.columnOtherNationalPayerID = MyBase.Columns("OtherNationalPayerID")
            Me.columnOtherPayerSecIDValues = MyBase.Columns("OtherPayerSecIDValues")
            Me.columnOtherPolType = MyBase.Columns("OtherPolType")
            Me.columnOtherPolGroupNo = MyBase.Columns("OtherPolGroupNo")
            Me.columnOtherPolGroupName = MyBase.Columns("OtherPolGroupName")
            Me.columnOtherPolMedicareTypeCode = MyBase.Columns("OtherPolMedicareTypeCode")
            Me.columnOtherPolClaimFilingInd = MyBase.Columns("OtherPolClaimFilingInd")
            Me.columnOtherPolMemberID = MyBase.Columns("OtherPolMemberID")
            Me.columnOtherProviderAssignmentCode = MyBase.Columns("OtherProviderAssignmentCode")
            Me.columnOtherBenefitAssignmentCode = MyBase.Columns("OtherBenefitAssignmentCode")
            Me.columnOtherReleaseOfInfoCode = MyBase.Columns("OtherReleaseOfInfoCode")
            Me.columnOtherPatSignSourceCode = MyBase.Columns("OtherPatSignSourceCode")
            Me.columnOtherRendSecIDValues = MyBase.Columns("OtherRendSecIDValues")
            Me.columnOtherPayerRemitDate = MyBase.Columns("OtherPayerRemitDate")
        End Sub
        
    End Class
    
End Class
