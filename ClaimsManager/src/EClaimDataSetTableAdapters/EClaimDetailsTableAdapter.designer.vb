Option Strict Off
Option Explicit On

Namespace EClaimDataSetTableAdapters
    
    Partial Public Class EClaimDetailsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)>  _
        Public Overloads Overridable Function Insert(ByVal Subscriberkey As Global.System.Nullable(Of Integer), ByVal DependentKey As Global.System.Nullable(Of Integer), ByVal OTOtherPolID As Global.System.Nullable(Of Integer), ByVal PatientAccountNo As String, ByVal ClaimAmount As Global.System.Nullable(Of Decimal), ByVal ClaimDate As Global.System.Nullable(Of Date), ByVal PlaceOfServiceCode As String, ByVal ClaimFreqCode As String, ByVal ClaimRefNumber As String, ByVal ProviderAssignmentCode As String, ByVal BenefitAssignmentCode As String, ByVal ReleaseOfInfoCode As String, ByVal PatSignSourceCode As String, ByVal AccidentIndCode As String, ByVal AccidentState As String, ByVal SpecialProgramCode As String, ByVal LastSeenDate As Global.System.Nullable(Of Date), ByVal CurrentIllnessDate As Global.System.Nullable(Of Date), ByVal AdmissionDate As Global.System.Nullable(Of Date), ByVal DischargeDate As Global.System.Nullable(Of Date), ByVal ClaimSupplementalInfoCode As String, ByVal ContractInfoCode As String, ByVal ServAuthExcpCode As String, ByVal PriorAuthNumber As String, ByVal DiagnosisCode1 As String, ByVal DiagnosisCode2 As String, ByVal DiagnosisCode3 As String, ByVal DiagnosisCode4 As String, ByVal ReferringType As String, ByVal ReferringName As String, ByVal ReferringNPI As String, ByVal ReferringSecIDType As String, ByVal ReferringSecID As String, ByVal RenderingLastname As String, ByVal RenderingFirstname As String, ByVal RenderingNPI As String, ByVal RenderingTaxonomy As String, ByVal RenderingID As String, ByVal RenderingSecIDValues As String, ByVal ExcludRendering As Global.System.Nullable(Of Short), ByVal ExcludRendTaxonomy As Global.System.Nullable(Of Short), ByVal ExcludRendSecID As Global.System.Nullable(Of Short), ByVal FacilityName As String, ByVal FacilityNPI As String, ByVal FacilityAddr1 As String, ByVal FacilityAddr2 As String, ByVal FacilityCity As String, ByVal FacilityState As String, ByVal FacilityZip As String, ByVal FacilitySecIDType As String, ByVal FacilitySecID As String, ByVal SupvProvLastName As String, ByVal SupvProvFirstName As String, ByVal SupvProvMiddle As String, ByVal SupvProvNPI As String, ByVal SupvProvSecIDType As String, ByVal SupvProvSecID As String, ByVal PatRelToOtherSubscriber As String, ByVal OtherSubFirstName As String, ByVal OtherSubLastName As String, ByVal OtherSubMiddle As String, ByVal OtherSubAddress1 As String, ByVal OtherSubAddress2 As String, ByVal OtherSubCity As String, ByVal OtherSubState As String, ByVal OtherSubZip As String, ByVal OtherSubDOB As Global.System.Nullable(Of Date), ByVal OtherSubGender As String, ByVal OtherSubSSN As String, ByVal OtherPayerName As String, ByVal OtherPayerAddr1 As String, ByVal OtherPayerAddr2 As String, ByVal OtherPayerCity As String, ByVal OtherPayerState As String, ByVal OtherPayerZip As String, ByVal OtherNationalPayerID As String, ByVal OtherPayerSecIDValues As String, ByVal OtherPolType As String, ByVal OtherPolGroupNo As String, ByVal OtherPolGroupName As String, ByVal OtherPolMedicareTypeCode As String, ByVal OtherPolClaimFilingInd As String, ByVal OtherPolMemberID As String, ByVal OtherProviderAssignmentCode As String, ByVal OtherBenefitAssignmentCode As String, ByVal OtherReleaseOfInfoCode As String, ByVal OtherPatSignSourceCode As String, ByVal OtherRendSecIDValues As String, ByVal OtherPayerRemitDate As Global.System.Nullable(Of Date)) As Integer
            If (Subscriberkey.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Subscriberkey.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DependentKey.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(DependentKey.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OTOtherPolID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(OTOtherPolID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PatientAccountNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PatientAccountNo,String)
            End If
            If (ClaimAmount.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ClaimAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ClaimDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ClaimDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PlaceOfServiceCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PlaceOfServiceCode,String)
            End If
            If (ClaimFreqCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ClaimFreqCode,String)
            End If
            If (ClaimRefNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ClaimRefNumber,String)
            End If
            If (ProviderAssignmentCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ProviderAssignmentCode,String)
            End If
            If (BenefitAssignmentCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(BenefitAssignmentCode,String)
            End If
            If (ReleaseOfInfoCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ReleaseOfInfoCode,String)
            End If
            If (PatSignSourceCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(PatSignSourceCode,String)
            End If
            If (AccidentIndCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(AccidentIndCode,String)
            End If
            If (AccidentState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(AccidentState,String)
            End If
            If (SpecialProgramCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SpecialProgramCode,String)
            End If
            If (LastSeenDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(LastSeenDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (CurrentIllnessDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CurrentIllnessDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (AdmissionDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(AdmissionDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (DischargeDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(DischargeDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ClaimSupplementalInfoCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ClaimSupplementalInfoCode,String)
            End If
            If (ContractInfoCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ContractInfoCode,String)
            End If
            If (ServAuthExcpCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ServAuthExcpCode,String)
            End If
            If (PriorAuthNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PriorAuthNumber,String)
            End If
            If (DiagnosisCode1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DiagnosisCode1,String)
            End If
            If (DiagnosisCode2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DiagnosisCode2,String)
            End If
            If (DiagnosisCode3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DiagnosisCode3,String)
            End If
            If (DiagnosisCode4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DiagnosisCode4,String)
            End If
            If (ReferringType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ReferringType,String)
            End If
            If (ReferringName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ReferringName,String)
            End If
            If (ReferringNPI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ReferringNPI,String)
            End If
            If (ReferringSecIDType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ReferringSecIDType,String)
            End If
            If (ReferringSecID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ReferringSecID,String)
            End If
            If (RenderingLastname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(RenderingLastname,String)
            End If
            If (RenderingFirstname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(RenderingFirstname,String)
            End If
            If (RenderingNPI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(RenderingNPI,String)
            End If
            If (RenderingTaxonomy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(RenderingTaxonomy,String)
            End If
            If (RenderingID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(RenderingID,String)
            End If
            If (RenderingSecIDValues Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(RenderingSecIDValues,String)
            End If
            If (ExcludRendering.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ExcludRendering.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ExcludRendTaxonomy.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ExcludRendTaxonomy.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ExcludRendSecID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ExcludRendSecID.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FacilityName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(FacilityName,String)
            End If
            If (FacilityNPI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(FacilityNPI,String)
            End If
            If (FacilityAddr1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(FacilityAddr1,String)
            End If
            If (FacilityAddr2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(FacilityAddr2,String)
            End If
            If (FacilityCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(FacilityCity,String)
            End If
            If (FacilityState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(FacilityState,String)
            End If
            If (FacilityZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(FacilityZip,String)
            End If
            If (FacilitySecIDType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(FacilitySecIDType,String)
            End If
            If (FacilitySecID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(FacilitySecID,String)
            End If
            If (SupvProvLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(SupvProvLastName,String)
            End If
            If (SupvProvFirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(SupvProvFirstName,String)
            End If
            If (SupvProvMiddle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(SupvProvMiddle,String)
            End If
            If (SupvProvNPI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(SupvProvNPI,String)
            End If
            If (SupvProvSecIDType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(SupvProvSecIDType,String)
            End If
            If (SupvProvSecID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(SupvProvSecID,String)
            End If
            If (PatRelToOtherSubscriber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(PatRelToOtherSubscriber,String)
            End If
            If (OtherSubFirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(OtherSubFirstName,String)
            End If
            If (OtherSubLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(OtherSubLastName,String)
            End If
            If (OtherSubMiddle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(OtherSubMiddle,String)
            End If
            If (OtherSubAddress1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(OtherSubAddress1,String)
            End If
            If (OtherSubAddress2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(OtherSubAddress2,String)
            End If
            If (OtherSubCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(OtherSubCity,String)
            End If
            If (OtherSubState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(OtherSubState,String)
            End If
            If (OtherSubZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(OtherSubZip,String)
            End If
            If (OtherSubDOB.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(OtherSubDOB.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (OtherSubGender Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(OtherSubGender,String)
            End If
            If (OtherSubSSN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(OtherSubSSN,String)
            End If
            If (OtherPayerName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(OtherPayerName,String)
            End If
            If (OtherPayerAddr1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(OtherPayerAddr1,String)
            End If
            If (OtherPayerAddr2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(OtherPayerAddr2,String)
            End If
            If (OtherPayerCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(OtherPayerCity,String)
            End If
            If (OtherPayerState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(OtherPayerState,String)
            End If
            If (OtherPayerZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(OtherPayerZip,String)
            End If
            If (OtherNationalPayerID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(OtherNationalPayerID,String)
            End If
            If (OtherPayerSecIDValues Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(OtherPayerSecIDValues,String)
            End If
            If (OtherPolType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(OtherPolType,String)
            End If
            If (OtherPolGroupNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(OtherPolGroupNo,String)
            End If
            If (OtherPolGroupName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(OtherPolGroupName,String)
            End If
            If (OtherPolMedicareTypeCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(OtherPolMedicareTypeCode,String)
            End If
            If (OtherPolClaimFilingInd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(OtherPolClaimFilingInd,String)
            End If
            If (OtherPolMemberID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(OtherPolMemberID,String)
            End If
            If (OtherProviderAssignmentCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(OtherProviderAssignmentCode,String)
            End If
            If (OtherBenefitAssignmentCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(OtherBenefitAssignmentCode,String)
            End If
            If (OtherReleaseOfInfoCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(OtherReleaseOfInfoCode,String)
            End If
            If (OtherPatSignSourceCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(OtherPatSignSourceCode,String)
            End If
            If (OtherRendSecIDValues Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(OtherRendSecIDValues,String)
            End If
            If (OtherPayerRemitDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(OtherPayerRemitDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
