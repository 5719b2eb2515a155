Option Strict Off
Option Explicit On

Namespace EClaimDataSetTableAdapters
    
    Partial Public Class EClaimDetailsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Subscriberkey As Global.System.Nullable(Of Integer),  _
                    ByVal DependentKey As Global.System.Nullable(Of Integer),  _
                    ByVal OTOtherPolID As Global.System.Nullable(Of Integer),  _
                    ByVal PatientAccountNo As String,  _
                    ByVal ClaimAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal ClaimDate As Global.System.Nullable(Of Date),  _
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
                    ByVal LastSeenDate As Global.System.Nullable(Of Date),  _
                    ByVal CurrentIllnessDate As Global.System.Nullable(Of Date),  _
                    ByVal AdmissionDate As Global.System.Nullable(Of Date),  _
                    ByVal DischargeDate As Global.System.Nullable(Of Date),  _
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
                    ByVal ExcludRendering As Global.System.Nullable(Of Short),  _
                    ByVal ExcludRendTaxonomy As Global.System.Nullable(Of Short),  _
                    ByVal ExcludRendSecID As Global.System.Nullable(Of Short),  _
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
                    ByVal OtherSubDOB As Global.System.Nullable(Of Date),  _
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
                    ByVal OtherPayerRemitDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_Claimskey As Integer,  _
                    ByVal Original_Subscriberkey As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DependentKey As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OTOtherPolID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PatientAccountNo As String,  _
                    ByVal Original_ClaimAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ClaimDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_PlaceOfServiceCode As String,  _
                    ByVal Original_ClaimFreqCode As String,  _
                    ByVal Original_ClaimRefNumber As String,  _
                    ByVal Original_ProviderAssignmentCode As String,  _
                    ByVal Original_BenefitAssignmentCode As String,  _
                    ByVal Original_ReleaseOfInfoCode As String,  _
                    ByVal Original_PatSignSourceCode As String,  _
                    ByVal Original_AccidentIndCode As String,  _
                    ByVal Original_AccidentState As String,  _
                    ByVal Original_SpecialProgramCode As String,  _
                    ByVal Original_LastSeenDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_CurrentIllnessDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_AdmissionDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DischargeDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_ClaimSupplementalInfoCode As String,  _
                    ByVal Original_ContractInfoCode As String,  _
                    ByVal Original_ServAuthExcpCode As String,  _
                    ByVal Original_PriorAuthNumber As String,  _
                    ByVal Original_DiagnosisCode1 As String,  _
                    ByVal Original_DiagnosisCode2 As String,  _
                    ByVal Original_DiagnosisCode3 As String,  _
                    ByVal Original_DiagnosisCode4 As String,  _
                    ByVal Original_ReferringType As String,  _
                    ByVal Original_ReferringName As String,  _
                    ByVal Original_ReferringNPI As String,  _
                    ByVal Original_ReferringSecIDType As String,  _
                    ByVal Original_ReferringSecID As String,  _
                    ByVal Original_RenderingLastname As String,  _
                    ByVal Original_RenderingFirstname As String,  _
                    ByVal Original_RenderingNPI As String,  _
                    ByVal Original_RenderingTaxonomy As String,  _
                    ByVal Original_RenderingID As String,  _
                    ByVal Original_RenderingSecIDValues As String,  _
                    ByVal Original_ExcludRendering As Global.System.Nullable(Of Short),  _
                    ByVal Original_ExcludRendTaxonomy As Global.System.Nullable(Of Short),  _
                    ByVal Original_ExcludRendSecID As Global.System.Nullable(Of Short),  _
                    ByVal Original_FacilityName As String,  _
                    ByVal Original_FacilityNPI As String,  _
                    ByVal Original_FacilityAddr1 As String,  _
                    ByVal Original_FacilityAddr2 As String,  _
                    ByVal Original_FacilityCity As String,  _
                    ByVal Original_FacilityState As String,  _
                    ByVal Original_FacilityZip As String,  _
                    ByVal Original_FacilitySecIDType As String,  _
                    ByVal Original_FacilitySecID As String,  _
                    ByVal Original_SupvProvLastName As String,  _
                    ByVal Original_SupvProvFirstName As String,  _
                    ByVal Original_SupvProvMiddle As String,  _
                    ByVal Original_SupvProvNPI As String,  _
                    ByVal Original_SupvProvSecIDType As String,  _
                    ByVal Original_SupvProvSecID As String,  _
                    ByVal Original_PatRelToOtherSubscriber As String,  _
                    ByVal Original_OtherSubFirstName As String,  _
                    ByVal Original_OtherSubLastName As String,  _
                    ByVal Original_OtherSubMiddle As String,  _
                    ByVal Original_OtherSubAddress1 As String,  _
                    ByVal Original_OtherSubAddress2 As String,  _
                    ByVal Original_OtherSubCity As String,  _
                    ByVal Original_OtherSubState As String,  _
                    ByVal Original_OtherSubZip As String,  _
                    ByVal Original_OtherSubDOB As Global.System.Nullable(Of Date),  _
                    ByVal Original_OtherSubGender As String,  _
                    ByVal Original_OtherSubSSN As String,  _
                    ByVal Original_OtherPayerName As String,  _
                    ByVal Original_OtherPayerAddr1 As String,  _
                    ByVal Original_OtherPayerAddr2 As String,  _
                    ByVal Original_OtherPayerCity As String,  _
                    ByVal Original_OtherPayerState As String,  _
                    ByVal Original_OtherPayerZip As String,  _
                    ByVal Original_OtherNationalPayerID As String,  _
                    ByVal Original_OtherPayerSecIDValues As String,  _
                    ByVal Original_OtherPolType As String,  _
                    ByVal Original_OtherPolGroupNo As String,  _
                    ByVal Original_OtherPolGroupName As String,  _
                    ByVal Original_OtherPolMedicareTypeCode As String,  _
                    ByVal Original_OtherPolClaimFilingInd As String,  _
                    ByVal Original_OtherPolMemberID As String,  _
                    ByVal Original_OtherProviderAssignmentCode As String,  _
                    ByVal Original_OtherBenefitAssignmentCode As String,  _
                    ByVal Original_OtherReleaseOfInfoCode As String,  _
                    ByVal Original_OtherPatSignSourceCode As String,  _
                    ByVal Original_OtherRendSecIDValues As String,  _
                    ByVal Original_OtherPayerRemitDate As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Subscriberkey, DependentKey, OTOtherPolID, PatientAccountNo, ClaimAmount, ClaimDate, PlaceOfServiceCode, ClaimFreqCode, ClaimRefNumber, ProviderAssignmentCode, BenefitAssignmentCode, ReleaseOfInfoCode, PatSignSourceCode, AccidentIndCode, AccidentState, SpecialProgramCode, LastSeenDate, CurrentIllnessDate, AdmissionDate, DischargeDate, ClaimSupplementalInfoCode, ContractInfoCode, ServAuthExcpCode, PriorAuthNumber, DiagnosisCode1, DiagnosisCode2, DiagnosisCode3, DiagnosisCode4, ReferringType, ReferringName, ReferringNPI, ReferringSecIDType, ReferringSecID, RenderingLastname, RenderingFirstname, RenderingNPI, RenderingTaxonomy, RenderingID, RenderingSecIDValues, ExcludRendering, ExcludRendTaxonomy, ExcludRendSecID, FacilityName, FacilityNPI, FacilityAddr1, FacilityAddr2, FacilityCity, FacilityState, FacilityZip, FacilitySecIDType, FacilitySecID, SupvProvLastName, SupvProvFirstName, SupvProvMiddle, SupvProvNPI, SupvProvSecIDType, SupvProvSecID, PatRelToOtherSubscriber, OtherSubFirstName, OtherSubLastName, OtherSubMiddle, OtherSubAddress1, OtherSubAddress2, OtherSubCity, OtherSubState, OtherSubZip, OtherSubDOB, OtherSubGender, OtherSubSSN, OtherPayerName, OtherPayerAddr1, OtherPayerAddr2, OtherPayerCity, OtherPayerState, OtherPayerZip, OtherNationalPayerID, OtherPayerSecIDValues, OtherPolType, OtherPolGroupNo, OtherPolGroupName, OtherPolMedicareTypeCode, OtherPolClaimFilingInd, OtherPolMemberID, OtherProviderAssignmentCode, OtherBenefitAssignmentCode, OtherReleaseOfInfoCode, OtherPatSignSourceCode, OtherRendSecIDValues, OtherPayerRemitDate, Original_Claimskey, Original_Subscriberkey, Original_DependentKey, Original_OTOtherPolID, Original_PatientAccountNo, Original_ClaimAmount, Original_ClaimDate, Original_PlaceOfServiceCode, Original_ClaimFreqCode, Original_ClaimRefNumber, Original_ProviderAssignmentCode, Original_BenefitAssignmentCode, Original_ReleaseOfInfoCode, Original_PatSignSourceCode, Original_AccidentIndCode, Original_AccidentState, Original_SpecialProgramCode, Original_LastSeenDate, Original_CurrentIllnessDate, Original_AdmissionDate, Original_DischargeDate, Original_ClaimSupplementalInfoCode, Original_ContractInfoCode, Original_ServAuthExcpCode, Original_PriorAuthNumber, Original_DiagnosisCode1, Original_DiagnosisCode2, Original_DiagnosisCode3, Original_DiagnosisCode4, Original_ReferringType, Original_ReferringName, Original_ReferringNPI, Original_ReferringSecIDType, Original_ReferringSecID, Original_RenderingLastname, Original_RenderingFirstname, Original_RenderingNPI, Original_RenderingTaxonomy, Original_RenderingID, Original_RenderingSecIDValues, Original_ExcludRendering, Original_ExcludRendTaxonomy, Original_ExcludRendSecID, Original_FacilityName, Original_FacilityNPI, Original_FacilityAddr1, Original_FacilityAddr2, Original_FacilityCity, Original_FacilityState, Original_FacilityZip, Original_FacilitySecIDType, Original_FacilitySecID, Original_SupvProvLastName, Original_SupvProvFirstName, Original_SupvProvMiddle, Original_SupvProvNPI, Original_SupvProvSecIDType, Original_SupvProvSecID, Original_PatRelToOtherSubscriber, Original_OtherSubFirstName, Original_OtherSubLastName, Original_OtherSubMiddle, Original_OtherSubAddress1, Original_OtherSubAddress2, Original_OtherSubCity, Original_OtherSubState, Original_OtherSubZip, Original_OtherSubDOB, Original_OtherSubGender, Original_OtherSubSSN, Original_OtherPayerName, Original_OtherPayerAddr1, Original_OtherPayerAddr2, Original_OtherPayerCity, Original_OtherPayerState, Original_OtherPayerZip, Original_OtherNationalPayerID, Original_OtherPayerSecIDValues, Original_OtherPolType, Original_OtherPolGroupNo, Original_OtherPolGroupName, Original_OtherPolMedicareTypeCode, Original_OtherPolClaimFilingInd, Original_OtherPolMemberID, Original_OtherProviderAssignmentCode, Original_OtherBenefitAssignmentCode, Original_OtherReleaseOfInfoCode, Original_OtherPatSignSourceCode, Original_OtherRendSecIDValues, Original_OtherPayerRemitDate, Original_Claimskey)
        End Function
    End Class
    
End Namespace
