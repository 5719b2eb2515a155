Option Strict Off
Option Explicit On

Partial Public Class Tutor5010Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PaperClaimBillingDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaperClaimBillingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBillingKey = New Global.System.Data.DataColumn("BillingKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingKey)
            Me.columnHeaderKey = New Global.System.Data.DataColumn("HeaderKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeaderKey)
            Me.columnOTClntID = New Global.System.Data.DataColumn("OTClntID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTClntID)
            Me.columnOTBillProvID = New Global.System.Data.DataColumn("OTBillProvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTBillProvID)
            Me.columnOTDestPolID = New Global.System.Data.DataColumn("OTDestPolID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTDestPolID)
            Me.columnbxDestPayerInfo = New Global.System.Data.DataColumn("bxDestPayerInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbxDestPayerInfo)
            Me.columnbxSecPayerInfo = New Global.System.Data.DataColumn("bxSecPayerInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbxSecPayerInfo)
            Me.columnbx1InsrType = New Global.System.Data.DataColumn("bx1InsrType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx1InsrType)
            Me.columnbx1aSubPolicyID = New Global.System.Data.DataColumn("bx1aSubPolicyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx1aSubPolicyID)
            Me.columnbx2 = New Global.System.Data.DataColumn("bx2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx2)
            Me.columnbx3DOB = New Global.System.Data.DataColumn("bx3DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx3DOB)
            Me.columnbx3Sex = New Global.System.Data.DataColumn("bx3Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx3Sex)
            Me.columnbx4 = New Global.System.Data.DataColumn("bx4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx4)
            Me.columnbx5Address = New Global.System.Data.DataColumn("bx5Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx5Address)
            Me.columnbx5City = New Global.System.Data.DataColumn("bx5City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx5City)
            Me.columnbx5State = New Global.System.Data.DataColumn("bx5State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx5State)
            Me.columnbx5Zip = New Global.System.Data.DataColumn("bx5Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx5Zip)
            Me.columnbx5Phone = New Global.System.Data.DataColumn("bx5Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx5Phone)
            Me.columnbx6 = New Global.System.Data.DataColumn("bx6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx6)
            Me.columnbx7Address = New Global.System.Data.DataColumn("bx7Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx7Address)
            Me.columnbx7City = New Global.System.Data.DataColumn("bx7City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx7City)
            Me.columnbx7State = New Global.System.Data.DataColumn("bx7State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx7State)
            Me.columnbx7Zip = New Global.System.Data.DataColumn("bx7Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx7Zip)
            Me.columnbx7Phone = New Global.System.Data.DataColumn("bx7Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx7Phone)
            Me.columnbx8MaritalInd = New Global.System.Data.DataColumn("bx8MaritalInd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx8MaritalInd)
            Me.columnbx8EmployInd = New Global.System.Data.DataColumn("bx8EmployInd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx8EmployInd)
            Me.columnbx9 = New Global.System.Data.DataColumn("bx9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx9)
            Me.columnbx9a = New Global.System.Data.DataColumn("bx9a", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx9a)
            Me.columnbx9bDOB = New Global.System.Data.DataColumn("bx9bDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx9bDOB)
            Me.columnbx9bSEX = New Global.System.Data.DataColumn("bx9bSEX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx9bSEX)
            Me.columnbx9c = New Global.System.Data.DataColumn("bx9c", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx9c)
            Me.columnbx9d = New Global.System.Data.DataColumn("bx9d", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx9d)
            Me.columnbx10a = New Global.System.Data.DataColumn("bx10a", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx10a)
            Me.columnbx10b = New Global.System.Data.DataColumn("bx10b", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx10b)
            Me.columnbx10bState = New Global.System.Data.DataColumn("bx10bState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx10bState)
            Me.columnbx10c = New Global.System.Data.DataColumn("bx10c", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx10c)
            Me.columnbx10d = New Global.System.Data.DataColumn("bx10d", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx10d)
            Me.columnbx11 = New Global.System.Data.DataColumn("bx11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx11)
            Me.columnbx11aDOB = New Global.System.Data.DataColumn("bx11aDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx11aDOB)
            Me.columnbx11aSex = New Global.System.Data.DataColumn("bx11aSex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx11aSex)
            Me.columnbx11b = New Global.System.Data.DataColumn("bx11b", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx11b)
            Me.columnbx11c = New Global.System.Data.DataColumn("bx11c", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx11c)
            Me.columnbx11d = New Global.System.Data.DataColumn("bx11d", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx11d)
            Me.columnbx12PatSign = New Global.System.Data.DataColumn("bx12PatSign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx12PatSign)
            Me.columnbx12PatSignDate = New Global.System.Data.DataColumn("bx12PatSignDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx12PatSignDate)
            Me.columnbx13ProvSign = New Global.System.Data.DataColumn("bx13ProvSign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx13ProvSign)
            Me.columnbx14CurrentIllnessDate = New Global.System.Data.DataColumn("bx14CurrentIllnessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx14CurrentIllnessDate)
            Me.columnbx15FirstSymptomDate = New Global.System.Data.DataColumn("bx15FirstSymptomDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx15FirstSymptomDate)
            Me.columnbx16MissWorkFromDate = New Global.System.Data.DataColumn("bx16MissWorkFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx16MissWorkFromDate)
            Me.columnbx16MissWorkToDate = New Global.System.Data.DataColumn("bx16MissWorkToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx16MissWorkToDate)
            Me.columnbx17RefProvName = New Global.System.Data.DataColumn("bx17RefProvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx17RefProvName)
            Me.columnbx17aRefProvSecIDType = New Global.System.Data.DataColumn("bx17aRefProvSecIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx17aRefProvSecIDType)
            Me.columnbx17aRefProvSecID = New Global.System.Data.DataColumn("bx17aRefProvSecID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx17aRefProvSecID)
            Me.columnbx17bRefProvNPI = New Global.System.Data.DataColumn("bx17bRefProvNPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx17bRefProvNPI)
            Me.columnbx18HospFromDate = New Global.System.Data.DataColumn("bx18HospFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx18HospFromDate)
            Me.columnbx18HospToDate = New Global.System.Data.DataColumn("bx18HospToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx18HospToDate)
            Me.columnbx19Reserved = New Global.System.Data.DataColumn("bx19Reserved", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx19Reserved)
            Me.columnbx20LabInd = New Global.System.Data.DataColumn("bx20LabInd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx20LabInd)
            Me.columnbx20LabCharges = New Global.System.Data.DataColumn("bx20LabCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx20LabCharges)
            Me.columnbx21Diag1 = New Global.System.Data.DataColumn("bx21Diag1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx21Diag1)
            Me.columnbx21Diag2 = New Global.System.Data.DataColumn("bx21Diag2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx21Diag2)
            Me.columnbx21Diag3 = New Global.System.Data.DataColumn("bx21Diag3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx21Diag3)
            Me.columnbx21Diag4 = New Global.System.Data.DataColumn("bx21Diag4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx21Diag4)
            Me.columnbx22ResubCode = New Global.System.Data.DataColumn("bx22ResubCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx22ResubCode)
            Me.columnbx22ResubNo = New Global.System.Data.DataColumn("bx22ResubNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx22ResubNo)
            Me.columnbx23PriorAuthNo = New Global.System.Data.DataColumn("bx23PriorAuthNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx23PriorAuthNo)
            Me.columnbx25ProvTaxIDType = New Global.System.Data.DataColumn("bx25ProvTaxIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx25ProvTaxIDType)
            Me.columnbx25ProvTaxID = New Global.System.Data.DataColumn("bx25ProvTaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx25ProvTaxID)
            Me.columnbx26ClientID = New Global.System.Data.DataColumn("bx26ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx26ClientID)
            Me.columnbx27AcceptAssign = New Global.System.Data.DataColumn("bx27AcceptAssign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx27AcceptAssign)
            Me.columnbx30Override = New Global.System.Data.DataColumn("bx30Override", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx30Override)
            Me.columnbx30Copy28Ind = New Global.System.Data.DataColumn("bx30Copy28Ind", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx30Copy28Ind)
            Me.columnbx31ProvSignature = New Global.System.Data.DataColumn("bx31ProvSignature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx31ProvSignature)
            Me.columnbx31Date = New Global.System.Data.DataColumn("bx31Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx31Date)
            Me.columnbx32FacilityName = New Global.System.Data.DataColumn("bx32FacilityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx32FacilityName)
            Me.columnbx32FacilityAddr = New Global.System.Data.DataColumn("bx32FacilityAddr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx32FacilityAddr)
            Me.columnbx32FacilityCityStateZip = New Global.System.Data.DataColumn("bx32FacilityCityStateZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx32FacilityCityStateZip)
            Me.columnbx32aFacilityNPI = New Global.System.Data.DataColumn("bx32aFacilityNPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx32aFacilityNPI)
            Me.columnbx32bFacilitySecID = New Global.System.Data.DataColumn("bx32bFacilitySecID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx32bFacilitySecID)
            Me.columnbx33BillPhone = New Global.System.Data.DataColumn("bx33BillPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx33BillPhone)
            Me.columnbx33BillName = New Global.System.Data.DataColumn("bx33BillName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx33BillName)
            Me.columnbx33BillAddr = New Global.System.Data.DataColumn("bx33BillAddr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx33BillAddr)
            Me.columnbx33BillCityStateZip = New Global.System.Data.DataColumn("bx33BillCityStateZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx33BillCityStateZip)
            Me.columnbx33aBillNPI = New Global.System.Data.DataColumn("bx33aBillNPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx33aBillNPI)
            Me.columnbx33bBillSecID = New Global.System.Data.DataColumn("bx33bBillSecID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx33bBillSecID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBillingKey}, true))
            Me.columnBillingKey.AutoIncrement = true
            Me.columnBillingKey.AutoIncrementSeed = -1
            Me.columnBillingKey.AutoIncrementStep = -1
            Me.columnBillingKey.AllowDBNull = false
            Me.columnBillingKey.ReadOnly = true
            Me.columnBillingKey.Unique = true
            Me.columnbxDestPayerInfo.MaxLength = 2147483647
            Me.columnbxSecPayerInfo.MaxLength = 2147483647
            Me.columnbx1InsrType.MaxLength = 50
            Me.columnbx1aSubPolicyID.MaxLength = 50
            Me.columnbx2.MaxLength = 50
            Me.columnbx3Sex.MaxLength = 1
            Me.columnbx4.MaxLength = 50
            Me.columnbx5Address.MaxLength = 50
            Me.columnbx5City.MaxLength = 50
            Me.columnbx5State.MaxLength = 2
            Me.columnbx5Zip.MaxLength = 10
            Me.columnbx5Phone.MaxLength = 15
            Me.columnbx6.MaxLength = 50
            Me.columnbx7Address.MaxLength = 50
            Me.columnbx7City.MaxLength = 50
            Me.columnbx7State.MaxLength = 2
            Me.columnbx7Zip.MaxLength = 10
            Me.columnbx7Phone.MaxLength = 15
            Me.columnbx8MaritalInd.MaxLength = 10
            Me.columnbx8EmployInd.MaxLength = 10
            Me.columnbx9.MaxLength = 50
            Me.columnbx9a.MaxLength = 50
            Me.columnbx9bSEX.MaxLength = 1
            Me.columnbx9c.MaxLength = 50
            Me.columnbx9d.MaxLength = 50
            Me.columnbx10a.MaxLength = 1
            Me.columnbx10b.MaxLength = 1
            Me.columnbx10bState.MaxLength = 2
            Me.columnbx10c.MaxLength = 1
            Me.columnbx10d.MaxLength = 50
            Me.columnbx11.MaxLength = 50
            Me.columnbx11aSex.MaxLength = 1
            Me.columnbx11b.MaxLength = 50
            Me.columnbx11c.MaxLength = 50
            Me.columnbx11d.MaxLength = 1
            Me.columnbx12PatSign.MaxLength = 50
            Me.columnbx13ProvSign.MaxLength = 50
            Me.columnbx17RefProvName.MaxLength = 50
            Me.columnbx17aRefProvSecIDType.MaxLength = 10
            Me.columnbx17aRefProvSecID.MaxLength = 20
            Me.columnbx17bRefProvNPI.MaxLength = 20
            Me.columnbx19Reserved.MaxLength = 50
            Me.columnbx20LabInd.MaxLength = 1
            Me.columnbx21Diag1.MaxLength = 10
            Me.columnbx21Diag2.MaxLength = 10
            Me.columnbx21Diag3.MaxLength = 10
            Me.columnbx21Diag4.MaxLength = 10
            Me.columnbx22ResubCode.MaxLength = 50
            Me.columnbx22ResubNo.MaxLength = 50
            Me.columnbx23PriorAuthNo.MaxLength = 50
            Me.columnbx25ProvTaxIDType.MaxLength = 10
            Me.columnbx25ProvTaxID.MaxLength = 20
            Me.columnbx26ClientID.MaxLength = 20
            Me.columnbx27AcceptAssign.MaxLength = 1
            Me.columnbx30Override.MaxLength = 50
            Me.columnbx31ProvSignature.MaxLength = 50
            Me.columnbx32FacilityName.MaxLength = 50
            Me.columnbx32FacilityAddr.MaxLength = 50
            Me.columnbx32FacilityCityStateZip.MaxLength = 50
            Me.columnbx32aFacilityNPI.MaxLength = 20
            Me.columnbx32bFacilitySecID.MaxLength = 20
            Me.columnbx33BillPhone.MaxLength = 50
            Me.columnbx33BillName.MaxLength = 50
            Me.columnbx33BillAddr.MaxLength = 50
            Me.columnbx33BillCityStateZip.MaxLength = 50
            Me.columnbx33aBillNPI.MaxLength = 20
            Me.columnbx33bBillSecID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPaperClaimBillingRow() As PaperClaimBillingRow
            Return CType(Me.NewRow,PaperClaimBillingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaperClaimBillingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaperClaimBillingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PaperClaimBillingRowChangedEvent) Is Nothing) Then
                RaiseEvent PaperClaimBillingRowChanged(Me, New PaperClaimBillingRowChangeEvent(CType(e.Row,PaperClaimBillingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PaperClaimBillingRowChangingEvent) Is Nothing) Then
                RaiseEvent PaperClaimBillingRowChanging(Me, New PaperClaimBillingRowChangeEvent(CType(e.Row,PaperClaimBillingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PaperClaimBillingRowDeletedEvent) Is Nothing) Then
                RaiseEvent PaperClaimBillingRowDeleted(Me, New PaperClaimBillingRowChangeEvent(CType(e.Row,PaperClaimBillingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PaperClaimBillingRowDeletingEvent) Is Nothing) Then
                RaiseEvent PaperClaimBillingRowDeleting(Me, New PaperClaimBillingRowChangeEvent(CType(e.Row,PaperClaimBillingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePaperClaimBillingRow(ByVal row As PaperClaimBillingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Tutor5010Dataset = New Tutor5010Dataset()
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
            attribute2.FixedValue = "PaperClaimBillingDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PaperClaimServiceLinesDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaperClaimServiceLinesRow)
        
        Private columnServiceLineKey As Global.System.Data.DataColumn
        
        Private columnBillingKey As Global.System.Data.DataColumn
        
        Private columnOTDistID As Global.System.Data.DataColumn
        
        Private columnbx24SupplementalInfo As Global.System.Data.DataColumn
        
        Private columnbx24FromDate As Global.System.Data.DataColumn
        
        Private columnbx24ToDate As Global.System.Data.DataColumn
        
        Private columnbx24PlaceOfSvc As Global.System.Data.DataColumn
        
        Private columnbx24EMG As Global.System.Data.DataColumn
        
        Private columnbx24CPT As Global.System.Data.DataColumn
        
        Private columnbx24CPTMod As Global.System.Data.DataColumn
        
        Private columnbx24DiagPointer As Global.System.Data.DataColumn
        
        Private columnbx24Units As Global.System.Data.DataColumn
        
        Private columnbx24EPSDT As Global.System.Data.DataColumn
        
        Private columnbx24RendSecIDType As Global.System.Data.DataColumn
        
        Private columnbx24RendSecID As Global.System.Data.DataColumn
        
        Private columnbx24RendNPI As Global.System.Data.DataColumn
        
        Private columnAmountPaid As Global.System.Data.DataColumn
        
        Private columnChargeAmount As Global.System.Data.DataColumn
        
        Private columnAmountDue As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaperClaimServiceLinesRowChanging As PaperClaimServiceLinesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaperClaimServiceLinesRowChanged As PaperClaimServiceLinesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaperClaimServiceLinesRowDeleting As PaperClaimServiceLinesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaperClaimServiceLinesRowDeleted As PaperClaimServiceLinesRowChangeEventHandler
        
    End Class
    
End Class
