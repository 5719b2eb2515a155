Namespace Tutor5010DatasetTableAdapters
    
    Partial Public Class PaperClaimBillingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal HeaderKey As Global.System.Nullable(Of Integer),  _
                    ByVal OTClntID As Global.System.Nullable(Of Integer),  _
                    ByVal OTBillProvID As Global.System.Nullable(Of Integer),  _
                    ByVal OTDestPolID As Global.System.Nullable(Of Integer),  _
                    ByVal bxDestPayerInfo As String,  _
                    ByVal bxSecPayerInfo As String,  _
                    ByVal bx1InsrType As String,  _
                    ByVal bx1aSubPolicyID As String,  _
                    ByVal bx2 As String,  _
                    ByVal bx3DOB As Global.System.Nullable(Of Date),  _
                    ByVal bx3Sex As String,  _
                    ByVal bx4 As String,  _
                    ByVal bx5Address As String,  _
                    ByVal bx5City As String,  _
                    ByVal bx5State As String,  _
                    ByVal bx5Zip As String,  _
                    ByVal bx5Phone As String,  _
                    ByVal bx6 As String,  _
                    ByVal bx7Address As String,  _
                    ByVal bx7City As String,  _
                    ByVal bx7State As String,  _
                    ByVal bx7Zip As String,  _
                    ByVal bx7Phone As String,  _
                    ByVal bx8MaritalInd As String,  _
                    ByVal bx8EmployInd As String,  _
                    ByVal bx9 As String,  _
                    ByVal bx9a As String,  _
                    ByVal bx9bDOB As Global.System.Nullable(Of Date),  _
                    ByVal bx9bSEX As String,  _
                    ByVal bx9c As String,  _
                    ByVal bx9d As String,  _
                    ByVal bx10a As String,  _
                    ByVal bx10b As String,  _
                    ByVal bx10bState As String,  _
                    ByVal bx10c As String,  _
                    ByVal bx10d As String,  _
                    ByVal bx11 As String,  _
                    ByVal bx11aDOB As Global.System.Nullable(Of Date),  _
                    ByVal bx11aSex As String,  _
                    ByVal bx11b As String,  _
                    ByVal bx11c As String,  _
                    ByVal bx11d As String,  _
                    ByVal bx12PatSign As String,  _
                    ByVal bx12PatSignDate As Global.System.Nullable(Of Date),  _
                    ByVal bx13ProvSign As String,  _
                    ByVal bx14CurrentIllnessDate As Global.System.Nullable(Of Date),  _
                    ByVal bx15FirstSymptomDate As Global.System.Nullable(Of Date),  _
                    ByVal bx16MissWorkFromDate As Global.System.Nullable(Of Date),  _
                    ByVal bx16MissWorkToDate As Global.System.Nullable(Of Date),  _
                    ByVal bx17RefProvName As String,  _
                    ByVal bx17aRefProvSecIDType As String,  _
                    ByVal bx17aRefProvSecID As String,  _
                    ByVal bx17bRefProvNPI As String,  _
                    ByVal bx18HospFromDate As Global.System.Nullable(Of Date),  _
                    ByVal bx18HospToDate As Global.System.Nullable(Of Date),  _
                    ByVal bx19Reserved As String,  _
                    ByVal bx20LabInd As String,  _
                    ByVal bx20LabCharges As Global.System.Nullable(Of Decimal),  _
                    ByVal bx21Diag1 As String,  _
                    ByVal bx21Diag2 As String,  _
                    ByVal bx21Diag3 As String,  _
                    ByVal bx21Diag4 As String,  _
                    ByVal bx22ResubCode As String,  _
                    ByVal bx22ResubNo As String,  _
                    ByVal bx23PriorAuthNo As String,  _
                    ByVal bx25ProvTaxIDType As String,  _
                    ByVal bx25ProvTaxID As String,  _
                    ByVal bx26ClientID As String,  _
                    ByVal bx27AcceptAssign As String,  _
                    ByVal bx30Override As String,  _
                    ByVal bx30Copy28Ind As Global.System.Nullable(Of Short),  _
                    ByVal bx31ProvSignature As String,  _
                    ByVal bx31Date As Global.System.Nullable(Of Date),  _
                    ByVal bx32FacilityName As String,  _
                    ByVal bx32FacilityAddr As String,  _
                    ByVal bx32FacilityCityStateZip As String,  _
                    ByVal bx32aFacilityNPI As String,  _
                    ByVal bx32bFacilitySecID As String,  _
                    ByVal bx33BillPhone As String,  _
                    ByVal bx33BillName As String,  _
                    ByVal bx33BillAddr As String,  _
                    ByVal bx33BillCityStateZip As String,  _
                    ByVal bx33aBillNPI As String,  _
                    ByVal bx33bBillSecID As String,  _
                    ByVal Original_BillingKey As Integer,  _
                    ByVal Original_HeaderKey As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OTClntID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OTBillProvID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OTDestPolID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_bx1InsrType As String,  _
                    ByVal Original_bx1aSubPolicyID As String,  _
                    ByVal Original_bx2 As String,  _
                    ByVal Original_bx3DOB As Global.System.Nullable(Of Date),  _
                    ByVal Original_bx3Sex As String,  _
                    ByVal Original_bx4 As String,  _
                    ByVal Original_bx5Address As String,  _
                    ByVal Original_bx5City As String,  _
                    ByVal Original_bx5State As String,  _
                    ByVal Original_bx5Zip As String,  _
                    ByVal Original_bx5Phone As String,  _
                    ByVal Original_bx6 As String,  _
                    ByVal Original_bx7Address As String,  _
                    ByVal Original_bx7City As String,  _
                    ByVal Original_bx7State As String,  _
                    ByVal Original_bx7Zip As String,  _
                    ByVal Original_bx7Phone As String,  _
                    ByVal Original_bx8MaritalInd As String,  _
                    ByVal Original_bx8EmployInd As String,  _
                    ByVal Original_bx9 As String,  _
                    ByVal Original_bx9a As String,  _
                    ByVal Original_bx9bDOB As Global.System.Nullable(Of Date),  _
                    ByVal Original_bx9bSEX As String,  _
                    ByVal Original_bx9c As String,  _
                    ByVal Original_bx9d As String,  _
                    ByVal Original_bx10a As String,  _
                    ByVal Original_bx10b As String,  _
                    ByVal Original_bx10bState As String,  _
                    ByVal Original_bx10c As String,  _
                    ByVal Original_bx10d As String,  _
                    ByVal Original_bx11 As String,  _
                    ByVal Original_bx11aDOB As Global.System.Nullable(Of Date),  _
                    ByVal Original_bx11aSex As String,  _
                    ByVal Original_bx11b As String,  _
                    ByVal Original_bx11c As String,  _
                    ByVal Original_bx11d As String,  _
                    ByVal Original_bx12PatSign As String,  _
                    ByVal Original_bx12PatSignDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_bx13ProvSign As String,  _
                    ByVal Original_bx14CurrentIllnessDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_bx15FirstSymptomDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_bx16MissWorkFromDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_bx16MissWorkToDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_bx17RefProvName As String,  _
                    ByVal Original_bx17aRefProvSecIDType As String,  _
                    ByVal Original_bx17aRefProvSecID As String,  _
                    ByVal Original_bx17bRefProvNPI As String,  _
                    ByVal Original_bx18HospFromDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_bx18HospToDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_bx19Reserved As String,  _
                    ByVal Original_bx20LabInd As String,  _
                    ByVal Original_bx20LabCharges As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_bx21Diag1 As String,  _
                    ByVal Original_bx21Diag2 As String,  _
                    ByVal Original_bx21Diag3 As String,  _
                    ByVal Original_bx21Diag4 As String,  _
                    ByVal Original_bx22ResubCode As String,  _
                    ByVal Original_bx22ResubNo As String,  _
                    ByVal Original_bx23PriorAuthNo As String,  _
                    ByVal Original_bx25ProvTaxIDType As String,  _
                    ByVal Original_bx25ProvTaxID As String,  _
                    ByVal Original_bx26ClientID As String,  _
                    ByVal Original_bx27AcceptAssign As String,  _
                    ByVal Original_bx30Override As String,  _
                    ByVal Original_bx30Copy28Ind As Global.System.Nullable(Of Short),  _
                    ByVal Original_bx31ProvSignature As String,  _
                    ByVal Original_bx31Date As Global.System.Nullable(Of Date),  _
                    ByVal Original_bx32FacilityName As String,  _
                    ByVal Original_bx32FacilityAddr As String,  _
                    ByVal Original_bx32FacilityCityStateZip As String,  _
                    ByVal Original_bx32aFacilityNPI As String,  _
                    ByVal Original_bx32bFacilitySecID As String,  _
                    ByVal Original_bx33BillPhone As String,  _
                    ByVal Original_bx33BillName As String,  _
                    ByVal Original_bx33BillAddr As String,  _
                    ByVal Original_bx33BillCityStateZip As String,  _
                    ByVal Original_bx33aBillNPI As String,  _
                    ByVal Original_bx33bBillSecID As String) As Integer
            Return Me.Update(HeaderKey, OTClntID, OTBillProvID, OTDestPolID, bxDestPayerInfo, bxSecPayerInfo, bx1InsrType, bx1aSubPolicyID, bx2, bx3DOB, bx3Sex, bx4, bx5Address, bx5City, bx5State, bx5Zip, bx5Phone, bx6, bx7Address, bx7City, bx7State, bx7Zip, bx7Phone, bx8MaritalInd, bx8EmployInd, bx9, bx9a, bx9bDOB, bx9bSEX, bx9c, bx9d, bx10a, bx10b, bx10bState, bx10c, bx10d, bx11, bx11aDOB, bx11aSex, bx11b, bx11c, bx11d, bx12PatSign, bx12PatSignDate, bx13ProvSign, bx14CurrentIllnessDate, bx15FirstSymptomDate, bx16MissWorkFromDate, bx16MissWorkToDate, bx17RefProvName, bx17aRefProvSecIDType, bx17aRefProvSecID, bx17bRefProvNPI, bx18HospFromDate, bx18HospToDate, bx19Reserved, bx20LabInd, bx20LabCharges, bx21Diag1, bx21Diag2, bx21Diag3, bx21Diag4, bx22ResubCode, bx22ResubNo, bx23PriorAuthNo, bx25ProvTaxIDType, bx25ProvTaxID, bx26ClientID, bx27AcceptAssign, bx30Override, bx30Copy28Ind, bx31ProvSignature, bx31Date, bx32FacilityName, bx32FacilityAddr, bx32FacilityCityStateZip, bx32aFacilityNPI, bx32bFacilitySecID, bx33BillPhone, bx33BillName, bx33BillAddr, bx33BillCityStateZip, bx33aBillNPI, bx33bBillSecID, Original_BillingKey, Original_HeaderKey, Original_OTClntID, Original_OTBillProvID, Original_OTDestPolID, Original_bx1InsrType, Original_bx1aSubPolicyID, Original_bx2, Original_bx3DOB, Original_bx3Sex, Original_bx4, Original_bx5Address, Original_bx5City, Original_bx5State, Original_bx5Zip, Original_bx5Phone, Original_bx6, Original_bx7Address, Original_bx7City, Original_bx7State, Original_bx7Zip, Original_bx7Phone, Original_bx8MaritalInd, Original_bx8EmployInd, Original_bx9, Original_bx9a, Original_bx9bDOB, Original_bx9bSEX, Original_bx9c, Original_bx9d, Original_bx10a, Original_bx10b, Original_bx10bState, Original_bx10c, Original_bx10d, Original_bx11, Original_bx11aDOB, Original_bx11aSex, Original_bx11b, Original_bx11c, Original_bx11d, Original_bx12PatSign, Original_bx12PatSignDate, Original_bx13ProvSign, Original_bx14CurrentIllnessDate, Original_bx15FirstSymptomDate, Original_bx16MissWorkFromDate, Original_bx16MissWorkToDate, Original_bx17RefProvName, Original_bx17aRefProvSecIDType, Original_bx17aRefProvSecID, Original_bx17bRefProvNPI, Original_bx18HospFromDate, Original_bx18HospToDate, Original_bx19Reserved, Original_bx20LabInd, Original_bx20LabCharges, Original_bx21Diag1, Original_bx21Diag2, Original_bx21Diag3, Original_bx21Diag4, Original_bx22ResubCode, Original_bx22ResubNo, Original_bx23PriorAuthNo, Original_bx25ProvTaxIDType, Original_bx25ProvTaxID, Original_bx26ClientID, Original_bx27AcceptAssign, Original_bx30Override, Original_bx30Copy28Ind, Original_bx31ProvSignature, Original_bx31Date, Original_bx32FacilityName, Original_bx32FacilityAddr, Original_bx32FacilityCityStateZip, Original_bx32aFacilityNPI, Original_bx32bFacilitySecID, Original_bx33BillPhone, Original_bx33BillName, Original_bx33BillAddr, Original_bx33BillCityStateZip, Original_bx33aBillNPI, Original_bx33bBillSecID, Original_BillingKey)
        End Function
    End Class

End Namespace
