Option Strict Off
Option Explicit On

Namespace Tutor5010DatasetTableAdapters
    
    Partial Public Class PaperClaimBillingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal HeaderKey As Global.System.Nullable(Of Integer), ByVal OTClntID As Global.System.Nullable(Of Integer), ByVal OTBillProvID As Global.System.Nullable(Of Integer), ByVal OTDestPolID As Global.System.Nullable(Of Integer), ByVal bxDestPayerInfo As String, ByVal bxSecPayerInfo As String, ByVal bx1InsrType As String, ByVal bx1aSubPolicyID As String, ByVal bx2 As String, ByVal bx3DOB As Global.System.Nullable(Of Date), ByVal bx3Sex As String, ByVal bx4 As String, ByVal bx5Address As String, ByVal bx5City As String, ByVal bx5State As String, ByVal bx5Zip As String, ByVal bx5Phone As String, ByVal bx6 As String, ByVal bx7Address As String, ByVal bx7City As String, ByVal bx7State As String, ByVal bx7Zip As String, ByVal bx7Phone As String, ByVal bx8MaritalInd As String, ByVal bx8EmployInd As String, ByVal bx9 As String, ByVal bx9a As String, ByVal bx9bDOB As Global.System.Nullable(Of Date), ByVal bx9bSEX As String, ByVal bx9c As String, ByVal bx9d As String, ByVal bx10a As String, ByVal bx10b As String, ByVal bx10bState As String, ByVal bx10c As String, ByVal bx10d As String, ByVal bx11 As String, ByVal bx11aDOB As Global.System.Nullable(Of Date), ByVal bx11aSex As String, ByVal bx11b As String, ByVal bx11c As String, ByVal bx11d As String, ByVal bx12PatSign As String, ByVal bx12PatSignDate As Global.System.Nullable(Of Date), ByVal bx13ProvSign As String, ByVal bx14CurrentIllnessDate As Global.System.Nullable(Of Date), ByVal bx15FirstSymptomDate As Global.System.Nullable(Of Date), ByVal bx16MissWorkFromDate As Global.System.Nullable(Of Date), ByVal bx16MissWorkToDate As Global.System.Nullable(Of Date), ByVal bx17RefProvName As String, ByVal bx17aRefProvSecIDType As String, ByVal bx17aRefProvSecID As String, ByVal bx17bRefProvNPI As String, ByVal bx18HospFromDate As Global.System.Nullable(Of Date), ByVal bx18HospToDate As Global.System.Nullable(Of Date), ByVal bx19Reserved As String, ByVal bx20LabInd As String, ByVal bx20LabCharges As Global.System.Nullable(Of Decimal), ByVal bx21Diag1 As String, ByVal bx21Diag2 As String, ByVal bx21Diag3 As String, ByVal bx21Diag4 As String, ByVal bx22ResubCode As String, ByVal bx22ResubNo As String, ByVal bx23PriorAuthNo As String, ByVal bx25ProvTaxIDType As String, ByVal bx25ProvTaxID As String, ByVal bx26ClientID As String, ByVal bx27AcceptAssign As String, ByVal bx30Override As String, ByVal bx30Copy28Ind As Global.System.Nullable(Of Short), ByVal bx31ProvSignature As String, ByVal bx31Date As Global.System.Nullable(Of Date), ByVal bx32FacilityName As String, ByVal bx32FacilityAddr As String, ByVal bx32FacilityCityStateZip As String, ByVal bx32aFacilityNPI As String, ByVal bx32bFacilitySecID As String, ByVal bx33BillPhone As String, ByVal bx33BillName As String, ByVal bx33BillAddr As String, ByVal bx33BillCityStateZip As String, ByVal bx33aBillNPI As String, ByVal bx33bBillSecID As String) As Integer
            If (HeaderKey.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(HeaderKey.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (OTClntID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(OTClntID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OTBillProvID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(OTBillProvID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OTDestPolID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(OTDestPolID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (bxDestPayerInfo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(bxDestPayerInfo,String)
            End If
            If (bxSecPayerInfo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(bxSecPayerInfo,String)
            End If
            If (bx1InsrType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(bx1InsrType,String)
            End If
            If (bx1aSubPolicyID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(bx1aSubPolicyID,String)
            End If
            If (bx2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(bx2,String)
            End If
            If (bx3DOB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(bx3DOB.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (bx3Sex Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(bx3Sex,String)
            End If
            If (bx4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(bx4,String)
            End If
            If (bx5Address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(bx5Address,String)
            End If
            If (bx5City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(bx5City,String)
            End If
            If (bx5State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(bx5State,String)
            End If
            If (bx5Zip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(bx5Zip,String)
            End If
            If (bx5Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(bx5Phone,String)
            End If
            If (bx6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(bx6,String)
            End If
            If (bx7Address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(bx7Address,String)
            End If
            If (bx7City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(bx7City,String)
            End If
            If (bx7State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(bx7State,String)
            End If
            If (bx7Zip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(bx7Zip,String)
            End If
            If (bx7Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(bx7Phone,String)
            End If
            If (bx8MaritalInd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(bx8MaritalInd,String)
            End If
            If (bx8EmployInd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(bx8EmployInd,String)
            End If
            If (bx9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(bx9,String)
            End If
            If (bx9a Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(bx9a,String)
            End If
            If (bx9bDOB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(bx9bDOB.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (bx9bSEX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(bx9bSEX,String)
            End If
            If (bx9c Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(bx9c,String)
            End If
            If (bx9d Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(bx9d,String)
            End If
            If (bx10a Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(bx10a,String)
            End If
            If (bx10b Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(bx10b,String)
            End If
            If (bx10bState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(bx10bState,String)
            End If
            If (bx10c Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(bx10c,String)
            End If
            If (bx10d Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(bx10d,String)
            End If
            If (bx11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(bx11,String)
            End If
            If (bx11aDOB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(bx11aDOB.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (bx11aSex Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(bx11aSex,String)
            End If
            If (bx11b Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(bx11b,String)
            End If
            If (bx11c Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(bx11c,String)
            End If
            If (bx11d Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(bx11d,String)
            End If
            If (bx12PatSign Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(bx12PatSign,String)
            End If
            If (bx12PatSignDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(bx12PatSignDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (bx13ProvSign Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(bx13ProvSign,String)
            End If
            If (bx14CurrentIllnessDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(bx14CurrentIllnessDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (bx15FirstSymptomDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(bx15FirstSymptomDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (bx16MissWorkFromDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(bx16MissWorkFromDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (bx16MissWorkToDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(bx16MissWorkToDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (bx17RefProvName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(bx17RefProvName,String)
            End If
            If (bx17aRefProvSecIDType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(bx17aRefProvSecIDType,String)
            End If
            If (bx17aRefProvSecID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(bx17aRefProvSecID,String)
            End If
            If (bx17bRefProvNPI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(bx17bRefProvNPI,String)
            End If
            If (bx18HospFromDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(bx18HospFromDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (bx18HospToDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(bx18HospToDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (bx19Reserved Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(bx19Reserved,String)
            End If
            If (bx20LabInd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(bx20LabInd,String)
            End If
            If (bx20LabCharges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(bx20LabCharges.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (bx21Diag1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(bx21Diag1,String)
            End If
            If (bx21Diag2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(bx21Diag2,String)
            End If
            If (bx21Diag3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(bx21Diag3,String)
            End If
            If (bx21Diag4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(bx21Diag4,String)
            End If
            If (bx22ResubCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(bx22ResubCode,String)
            End If
            If (bx22ResubNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(bx22ResubNo,String)
            End If
            If (bx23PriorAuthNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(bx23PriorAuthNo,String)
            End If
            If (bx25ProvTaxIDType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(bx25ProvTaxIDType,String)
            End If
            If (bx25ProvTaxID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(bx25ProvTaxID,String)
            End If
            If (bx26ClientID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(bx26ClientID,String)
            End If
            If (bx27AcceptAssign Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(bx27AcceptAssign,String)
            End If
            If (bx30Override Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(bx30Override,String)
            End If
            If (bx30Copy28Ind.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(bx30Copy28Ind.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (bx31ProvSignature Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(bx31ProvSignature,String)
            End If
            If (bx31Date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(bx31Date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (bx32FacilityName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(bx32FacilityName,String)
            End If
            If (bx32FacilityAddr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(bx32FacilityAddr,String)
            End If
            If (bx32FacilityCityStateZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(bx32FacilityCityStateZip,String)
            End If
            If (bx32aFacilityNPI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(bx32aFacilityNPI,String)
            End If
            If (bx32bFacilitySecID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(bx32bFacilitySecID,String)
            End If
            If (bx33BillPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(bx33BillPhone,String)
            End If
            If (bx33BillName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(bx33BillName,String)
            End If
            If (bx33BillAddr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(bx33BillAddr,String)
            End If
            If (bx33BillCityStateZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(bx33BillCityStateZip,String)
            End If
            If (bx33aBillNPI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(bx33aBillNPI,String)
            End If
            If (bx33bBillSecID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(bx33bBillSecID,String)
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
