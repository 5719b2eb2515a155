Option Strict Off
Option Explicit On

Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EClaimDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of EClaimDetailsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnClaimskey = New Global.System.Data.DataColumn("Claimskey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimskey)
            Me.columnSubscriberkey = New Global.System.Data.DataColumn("Subscriberkey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubscriberkey)
            Me.columnDependentKey = New Global.System.Data.DataColumn("DependentKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDependentKey)
            Me.columnOTOtherPolID = New Global.System.Data.DataColumn("OTOtherPolID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTOtherPolID)
            Me.columnPatientAccountNo = New Global.System.Data.DataColumn("PatientAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientAccountNo)
            Me.columnClaimAmount = New Global.System.Data.DataColumn("ClaimAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimAmount)
            Me.columnClaimDate = New Global.System.Data.DataColumn("ClaimDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimDate)
            Me.columnPlaceOfServiceCode = New Global.System.Data.DataColumn("PlaceOfServiceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceOfServiceCode)
            Me.columnClaimFreqCode = New Global.System.Data.DataColumn("ClaimFreqCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimFreqCode)
            Me.columnClaimRefNumber = New Global.System.Data.DataColumn("ClaimRefNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimRefNumber)
            Me.columnProviderAssignmentCode = New Global.System.Data.DataColumn("ProviderAssignmentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProviderAssignmentCode)
            Me.columnBenefitAssignmentCode = New Global.System.Data.DataColumn("BenefitAssignmentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenefitAssignmentCode)
            Me.columnReleaseOfInfoCode = New Global.System.Data.DataColumn("ReleaseOfInfoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleaseOfInfoCode)
            Me.columnPatSignSourceCode = New Global.System.Data.DataColumn("PatSignSourceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatSignSourceCode)
            Me.columnAccidentIndCode = New Global.System.Data.DataColumn("AccidentIndCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccidentIndCode)
            Me.columnAccidentState = New Global.System.Data.DataColumn("AccidentState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccidentState)
            Me.columnSpecialProgramCode = New Global.System.Data.DataColumn("SpecialProgramCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialProgramCode)
            Me.columnLastSeenDate = New Global.System.Data.DataColumn("LastSeenDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSeenDate)
            Me.columnCurrentIllnessDate = New Global.System.Data.DataColumn("CurrentIllnessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentIllnessDate)
            Me.columnAdmissionDate = New Global.System.Data.DataColumn("AdmissionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmissionDate)
            Me.columnDischargeDate = New Global.System.Data.DataColumn("DischargeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDischargeDate)
            Me.columnClaimSupplementalInfoCode = New Global.System.Data.DataColumn("ClaimSupplementalInfoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimSupplementalInfoCode)
            Me.columnContractInfoCode = New Global.System.Data.DataColumn("ContractInfoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractInfoCode)
            Me.columnServAuthExcpCode = New Global.System.Data.DataColumn("ServAuthExcpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServAuthExcpCode)
            Me.columnPriorAuthNumber = New Global.System.Data.DataColumn("PriorAuthNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorAuthNumber)
            Me.columnDiagnosisCode1 = New Global.System.Data.DataColumn("DiagnosisCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnosisCode1)
            Me.columnDiagnosisCode2 = New Global.System.Data.DataColumn("DiagnosisCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnosisCode2)
            Me.columnDiagnosisCode3 = New Global.System.Data.DataColumn("DiagnosisCode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnosisCode3)
            Me.columnDiagnosisCode4 = New Global.System.Data.DataColumn("DiagnosisCode4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnosisCode4)
            Me.columnReferringType = New Global.System.Data.DataColumn("ReferringType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferringType)
            Me.columnReferringName = New Global.System.Data.DataColumn("ReferringName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferringName)
            Me.columnReferringNPI = New Global.System.Data.DataColumn("ReferringNPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferringNPI)
            Me.columnReferringSecIDType = New Global.System.Data.DataColumn("ReferringSecIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferringSecIDType)
            Me.columnReferringSecID = New Global.System.Data.DataColumn("ReferringSecID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferringSecID)
            Me.columnRenderingLastname = New Global.System.Data.DataColumn("RenderingLastname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenderingLastname)
            Me.columnRenderingFirstname = New Global.System.Data.DataColumn("RenderingFirstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenderingFirstname)
            Me.columnRenderingNPI = New Global.System.Data.DataColumn("RenderingNPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenderingNPI)
            Me.columnRenderingTaxonomy = New Global.System.Data.DataColumn("RenderingTaxonomy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenderingTaxonomy)
            Me.columnRenderingID = New Global.System.Data.DataColumn("RenderingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenderingID)
            Me.columnRenderingSecIDValues = New Global.System.Data.DataColumn("RenderingSecIDValues", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenderingSecIDValues)
            Me.columnExcludRendering = New Global.System.Data.DataColumn("ExcludRendering", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcludRendering)
            Me.columnExcludRendTaxonomy = New Global.System.Data.DataColumn("ExcludRendTaxonomy", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcludRendTaxonomy)
            Me.columnExcludRendSecID = New Global.System.Data.DataColumn("ExcludRendSecID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcludRendSecID)
            Me.columnFacilityName = New Global.System.Data.DataColumn("FacilityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacilityName)
            Me.columnFacilityNPI = New Global.System.Data.DataColumn("FacilityNPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacilityNPI)
            Me.columnFacilityAddr1 = New Global.System.Data.DataColumn("FacilityAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacilityAddr1)
            Me.columnFacilityAddr2 = New Global.System.Data.DataColumn("FacilityAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacilityAddr2)
            Me.columnFacilityCity = New Global.System.Data.DataColumn("FacilityCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacilityCity)
            Me.columnFacilityState = New Global.System.Data.DataColumn("FacilityState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacilityState)
            Me.columnFacilityZip = New Global.System.Data.DataColumn("FacilityZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacilityZip)
            Me.columnFacilitySecIDType = New Global.System.Data.DataColumn("FacilitySecIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacilitySecIDType)
            Me.columnFacilitySecID = New Global.System.Data.DataColumn("FacilitySecID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacilitySecID)
            Me.columnSupvProvLastName = New Global.System.Data.DataColumn("SupvProvLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupvProvLastName)
            Me.columnSupvProvFirstName = New Global.System.Data.DataColumn("SupvProvFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupvProvFirstName)
            Me.columnSupvProvMiddle = New Global.System.Data.DataColumn("SupvProvMiddle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupvProvMiddle)
            Me.columnSupvProvNPI = New Global.System.Data.DataColumn("SupvProvNPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupvProvNPI)
            Me.columnSupvProvSecIDType = New Global.System.Data.DataColumn("SupvProvSecIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupvProvSecIDType)
            Me.columnSupvProvSecID = New Global.System.Data.DataColumn("SupvProvSecID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupvProvSecID)
            Me.columnPatRelToOtherSubscriber = New Global.System.Data.DataColumn("PatRelToOtherSubscriber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatRelToOtherSubscriber)
            Me.columnOtherSubFirstName = New Global.System.Data.DataColumn("OtherSubFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSubFirstName)
            Me.columnOtherSubLastName = New Global.System.Data.DataColumn("OtherSubLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSubLastName)
            Me.columnOtherSubMiddle = New Global.System.Data.DataColumn("OtherSubMiddle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSubMiddle)
            Me.columnOtherSubAddress1 = New Global.System.Data.DataColumn("OtherSubAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSubAddress1)
            Me.columnOtherSubAddress2 = New Global.System.Data.DataColumn("OtherSubAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSubAddress2)
            Me.columnOtherSubCity = New Global.System.Data.DataColumn("OtherSubCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSubCity)
            Me.columnOtherSubState = New Global.System.Data.DataColumn("OtherSubState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSubState)
            Me.columnOtherSubZip = New Global.System.Data.DataColumn("OtherSubZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSubZip)
            Me.columnOtherSubDOB = New Global.System.Data.DataColumn("OtherSubDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSubDOB)
            Me.columnOtherSubGender = New Global.System.Data.DataColumn("OtherSubGender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSubGender)
            Me.columnOtherSubSSN = New Global.System.Data.DataColumn("OtherSubSSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherSubSSN)
            Me.columnOtherPayerName = New Global.System.Data.DataColumn("OtherPayerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPayerName)
            Me.columnOtherPayerAddr1 = New Global.System.Data.DataColumn("OtherPayerAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPayerAddr1)
            Me.columnOtherPayerAddr2 = New Global.System.Data.DataColumn("OtherPayerAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPayerAddr2)
            Me.columnOtherPayerCity = New Global.System.Data.DataColumn("OtherPayerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPayerCity)
            Me.columnOtherPayerState = New Global.System.Data.DataColumn("OtherPayerState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPayerState)
            Me.columnOtherPayerZip = New Global.System.Data.DataColumn("OtherPayerZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPayerZip)
            Me.columnOtherNationalPayerID = New Global.System.Data.DataColumn("OtherNationalPayerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherNationalPayerID)
            Me.columnOtherPayerSecIDValues = New Global.System.Data.DataColumn("OtherPayerSecIDValues", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPayerSecIDValues)
            Me.columnOtherPolType = New Global.System.Data.DataColumn("OtherPolType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPolType)
            Me.columnOtherPolGroupNo = New Global.System.Data.DataColumn("OtherPolGroupNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPolGroupNo)
            Me.columnOtherPolGroupName = New Global.System.Data.DataColumn("OtherPolGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPolGroupName)
            Me.columnOtherPolMedicareTypeCode = New Global.System.Data.DataColumn("OtherPolMedicareTypeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPolMedicareTypeCode)
            Me.columnOtherPolClaimFilingInd = New Global.System.Data.DataColumn("OtherPolClaimFilingInd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPolClaimFilingInd)
            Me.columnOtherPolMemberID = New Global.System.Data.DataColumn("OtherPolMemberID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPolMemberID)
            Me.columnOtherProviderAssignmentCode = New Global.System.Data.DataColumn("OtherProviderAssignmentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherProviderAssignmentCode)
            Me.columnOtherBenefitAssignmentCode = New Global.System.Data.DataColumn("OtherBenefitAssignmentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherBenefitAssignmentCode)
            Me.columnOtherReleaseOfInfoCode = New Global.System.Data.DataColumn("OtherReleaseOfInfoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherReleaseOfInfoCode)
            Me.columnOtherPatSignSourceCode = New Global.System.Data.DataColumn("OtherPatSignSourceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPatSignSourceCode)
            Me.columnOtherRendSecIDValues = New Global.System.Data.DataColumn("OtherRendSecIDValues", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherRendSecIDValues)
            Me.columnOtherPayerRemitDate = New Global.System.Data.DataColumn("OtherPayerRemitDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPayerRemitDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClaimskey}, true))
            Me.columnClaimskey.AutoIncrement = true
            Me.columnClaimskey.AutoIncrementSeed = -1
            Me.columnClaimskey.AutoIncrementStep = -1
            Me.columnClaimskey.AllowDBNull = false
            Me.columnClaimskey.ReadOnly = true
            Me.columnClaimskey.Unique = true
            Me.columnPatientAccountNo.MaxLength = 50
            Me.columnPlaceOfServiceCode.MaxLength = 50
            Me.columnClaimFreqCode.MaxLength = 2
            Me.columnClaimRefNumber.MaxLength = 50
            Me.columnProviderAssignmentCode.MaxLength = 2
            Me.columnBenefitAssignmentCode.MaxLength = 2
            Me.columnReleaseOfInfoCode.MaxLength = 2
            Me.columnPatSignSourceCode.MaxLength = 2
            Me.columnAccidentIndCode.MaxLength = 2
            Me.columnAccidentState.MaxLength = 2
            Me.columnSpecialProgramCode.MaxLength = 2
            Me.columnClaimSupplementalInfoCode.MaxLength = 2
            Me.columnContractInfoCode.MaxLength = 2
            Me.columnServAuthExcpCode.MaxLength = 2
            Me.columnPriorAuthNumber.MaxLength = 50
            Me.columnDiagnosisCode1.MaxLength = 10
            Me.columnDiagnosisCode2.MaxLength = 10
            Me.columnDiagnosisCode3.MaxLength = 10
            Me.columnDiagnosisCode4.MaxLength = 10
            Me.columnReferringType.MaxLength = 2
            Me.columnReferringName.MaxLength = 100
            Me.columnReferringNPI.MaxLength = 50
            Me.columnReferringSecIDType.MaxLength = 2
            Me.columnReferringSecID.MaxLength = 50
            Me.columnRenderingLastname.MaxLength = 50
            Me.columnRenderingFirstname.MaxLength = 50
            Me.columnRenderingNPI.MaxLength = 50
            Me.columnRenderingTaxonomy.MaxLength = 50
            Me.columnRenderingID.MaxLength = 50
            Me.columnRenderingSecIDValues.MaxLength = 200
            Me.columnFacilityName.MaxLength = 50
            Me.columnFacilityNPI.MaxLength = 50
            Me.columnFacilityAddr1.MaxLength = 50
            Me.columnFacilityAddr2.MaxLength = 50
            Me.columnFacilityCity.MaxLength = 50
            Me.columnFacilityState.MaxLength = 50
            Me.columnFacilityZip.MaxLength = 50
            Me.columnFacilitySecIDType.MaxLength = 50
            Me.columnFacilitySecID.MaxLength = 50
            Me.columnSupvProvLastName.MaxLength = 50
            Me.columnSupvProvFirstName.MaxLength = 50
            Me.columnSupvProvMiddle.MaxLength = 50
            Me.columnSupvProvNPI.MaxLength = 50
            Me.columnSupvProvSecIDType.MaxLength = 50
            Me.columnSupvProvSecID.MaxLength = 50
            Me.columnPatRelToOtherSubscriber.MaxLength = 50
            Me.columnOtherSubFirstName.MaxLength = 50
            Me.columnOtherSubLastName.MaxLength = 50
            Me.columnOtherSubMiddle.MaxLength = 50
            Me.columnOtherSubAddress1.MaxLength = 50
            Me.columnOtherSubAddress2.MaxLength = 50
            Me.columnOtherSubCity.MaxLength = 50
            Me.columnOtherSubState.MaxLength = 50
            Me.columnOtherSubZip.MaxLength = 50
            Me.columnOtherSubGender.MaxLength = 50
            Me.columnOtherSubSSN.MaxLength = 50
            Me.columnOtherPayerName.MaxLength = 50
            Me.columnOtherPayerAddr1.MaxLength = 50
            Me.columnOtherPayerAddr2.MaxLength = 50
            Me.columnOtherPayerCity.MaxLength = 50
            Me.columnOtherPayerState.MaxLength = 50
            Me.columnOtherPayerZip.MaxLength = 50
            Me.columnOtherNationalPayerID.MaxLength = 50
            Me.columnOtherPayerSecIDValues.MaxLength = 50
            Me.columnOtherPolType.MaxLength = 2
            Me.columnOtherPolGroupNo.MaxLength = 50
            Me.columnOtherPolGroupName.MaxLength = 50
            Me.columnOtherPolMedicareTypeCode.MaxLength = 2
            Me.columnOtherPolClaimFilingInd.MaxLength = 50
            Me.columnOtherPolMemberID.MaxLength = 50
            Me.columnOtherProviderAssignmentCode.MaxLength = 2
            Me.columnOtherBenefitAssignmentCode.MaxLength = 2
            Me.columnOtherReleaseOfInfoCode.MaxLength = 2
            Me.columnOtherPatSignSourceCode.MaxLength = 2
            Me.columnOtherRendSecIDValues.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEClaimDetailsRow() As EClaimDetailsRow
            Return CType(Me.NewRow,EClaimDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EClaimDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EClaimDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EClaimDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent EClaimDetailsRowChanged(Me, New EClaimDetailsRowChangeEvent(CType(e.Row,EClaimDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EClaimDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent EClaimDetailsRowChanging(Me, New EClaimDetailsRowChangeEvent(CType(e.Row,EClaimDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EClaimDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent EClaimDetailsRowDeleted(Me, New EClaimDetailsRowChangeEvent(CType(e.Row,EClaimDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EClaimDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent EClaimDetailsRowDeleting(Me, New EClaimDetailsRowChangeEvent(CType(e.Row,EClaimDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEClaimDetailsRow(ByVal row As EClaimDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EClaimDataSet = New EClaimDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EClaimDetailsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
