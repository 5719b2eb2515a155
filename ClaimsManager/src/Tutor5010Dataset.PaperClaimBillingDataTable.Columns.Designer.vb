Option Strict Off
Option Explicit On

Partial Public Class Tutor5010Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PaperClaimBillingDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaperClaimBillingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx12PatSignDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx12PatSignDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx13ProvSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx13ProvSign
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx14CurrentIllnessDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx14CurrentIllnessDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx15FirstSymptomDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx15FirstSymptomDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx16MissWorkFromDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx16MissWorkFromDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx16MissWorkToDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx16MissWorkToDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx17RefProvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx17RefProvName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx17aRefProvSecIDTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx17aRefProvSecIDType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx17aRefProvSecIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx17aRefProvSecID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx17bRefProvNPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx17bRefProvNPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx18HospFromDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx18HospFromDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx18HospToDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx18HospToDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx19ReservedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx19Reserved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx20LabIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx20LabInd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx20LabChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx20LabCharges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx21Diag1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx21Diag1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx21Diag2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx21Diag2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx21Diag3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx21Diag3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx21Diag4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx21Diag4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx22ResubCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx22ResubCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx22ResubNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx22ResubNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx23PriorAuthNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx23PriorAuthNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx25ProvTaxIDTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx25ProvTaxIDType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx25ProvTaxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx25ProvTaxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx26ClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx26ClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx27AcceptAssignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx27AcceptAssign
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx30OverrideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx30Override
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx30Copy28IndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx30Copy28Ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx31ProvSignatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx31ProvSignature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx31DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx31Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx32FacilityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx32FacilityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx32FacilityAddrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx32FacilityAddr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx32FacilityCityStateZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx32FacilityCityStateZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx32aFacilityNPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx32aFacilityNPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx32bFacilitySecIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx32bFacilitySecID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx33BillPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx33BillPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx33BillNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx33BillName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx33BillAddrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx33BillAddr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx33BillCityStateZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx33BillCityStateZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx33aBillNPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx33aBillNPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx33bBillSecIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx33bBillSecID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PaperClaimBillingRow
            Get
                Return CType(Me.Rows(index),PaperClaimBillingRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPaperClaimBillingRow(ByVal row As PaperClaimBillingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPaperClaimBillingRow( _
                    ByVal HeaderKey As Integer,  _
                    ByVal OTClntID As Integer,  _
                    ByVal OTBillProvID As Integer,  _
                    ByVal OTDestPolID As Integer,  _
                    ByVal bxDestPayerInfo As String,  _
                    ByVal bxSecPayerInfo As String,  _
                    ByVal bx1InsrType As String,  _
                    ByVal bx1aSubPolicyID As String,  _
                    ByVal bx2 As String,  _
                    ByVal bx3DOB As Date,  _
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
                    ByVal bx9bDOB As Date,  _
                    ByVal bx9bSEX As String,  _
                    ByVal bx9c As String,  _
                    ByVal bx9d As String,  _
                    ByVal bx10a As String,  _
                    ByVal bx10b As String,  _
                    ByVal bx10bState As String,  _
                    ByVal bx10c As String,  _
                    ByVal bx10d As String,  _
                    ByVal bx11 As String,  _
                    ByVal bx11aDOB As Date,  _
                    ByVal bx11aSex As String,  _
                    ByVal bx11b As String,  _
                    ByVal bx11c As String,  _
                    ByVal bx11d As String,  _
                    ByVal bx12PatSign As String,  _
                    ByVal bx12PatSignDate As Date,  _
                    ByVal bx13ProvSign As String,  _
                    ByVal bx14CurrentIllnessDate As Date,  _
                    ByVal bx15FirstSymptomDate As Date,  _
                    ByVal bx16MissWorkFromDate As Date,  _
                    ByVal bx16MissWorkToDate As Date,  _
                    ByVal bx17RefProvName As String,  _
                    ByVal bx17aRefProvSecIDType As String,  _
                    ByVal bx17aRefProvSecID As String,  _
                    ByVal bx17bRefProvNPI As String,  _
                    ByVal bx18HospFromDate As Date,  _
                    ByVal bx18HospToDate As Date,  _
                    ByVal bx19Reserved As String,  _
                    ByVal bx20LabInd As String,  _
                    ByVal bx20LabCharges As Decimal,  _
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
                    ByVal bx30Copy28Ind As Short,  _
                    ByVal bx31ProvSignature As String,  _
                    ByVal bx31Date As Date,  _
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
                    ByVal bx33bBillSecID As String) As PaperClaimBillingRow
            Dim rowPaperClaimBillingRow As PaperClaimBillingRow = CType(Me.NewRow,PaperClaimBillingRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, HeaderKey, OTClntID, OTBillProvID, OTDestPolID, bxDestPayerInfo, bxSecPayerInfo, bx1InsrType, bx1aSubPolicyID, bx2, bx3DOB, bx3Sex, bx4, bx5Address, bx5City, bx5State, bx5Zip, bx5Phone, bx6, bx7Address, bx7City, bx7State, bx7Zip, bx7Phone, bx8MaritalInd, bx8EmployInd, bx9, bx9a, bx9bDOB, bx9bSEX, bx9c, bx9d, bx10a, bx10b, bx10bState, bx10c, bx10d, bx11, bx11aDOB, bx11aSex, bx11b, bx11c, bx11d, bx12PatSign, bx12PatSignDate, bx13ProvSign, bx14CurrentIllnessDate, bx15FirstSymptomDate, bx16MissWorkFromDate, bx16MissWorkToDate, bx17RefProvName, bx17aRefProvSecIDType, bx17aRefProvSecID, bx17bRefProvNPI, bx18HospFromDate, bx18HospToDate, bx19Reserved, bx20LabInd, bx20LabCharges, bx21Diag1, bx21Diag2, bx21Diag3, bx21Diag4, bx22ResubCode, bx22ResubNo, bx23PriorAuthNo, bx25ProvTaxIDType, bx25ProvTaxID, bx26ClientID, bx27AcceptAssign, bx30Override, bx30Copy28Ind, bx31ProvSignature, bx31Date, bx32FacilityName, bx32FacilityAddr, bx32FacilityCityStateZip, bx32aFacilityNPI, bx32bFacilitySecID, bx33BillPhone, bx33BillName, bx33BillAddr, bx33BillCityStateZip, bx33aBillNPI, bx33bBillSecID}
            rowPaperClaimBillingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPaperClaimBillingRow)
            Return rowPaperClaimBillingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByBillingKey(ByVal BillingKey As Integer) As PaperClaimBillingRow
            Return CType(Me.Rows.Find(New Object() {BillingKey}),PaperClaimBillingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PaperClaimBillingDataTable = CType(MyBase.Clone,PaperClaimBillingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PaperClaimBillingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBillingKey = MyBase.Columns("BillingKey")
            Me.columnHeaderKey = MyBase.Columns("HeaderKey")
            Me.columnOTClntID = MyBase.Columns("OTClntID")
            Me.columnOTBillProvID = MyBase.Columns("OTBillProvID")
            Me.columnOTDestPolID = MyBase.Columns("OTDestPolID")
            Me.columnbxDestPayerInfo = MyBase.Columns("bxDestPayerInfo")
            Me.columnbxSecPayerInfo = MyBase.Columns("bxSecPayerInfo")
            Me.columnbx1InsrType = MyBase.Columns("bx1InsrType")
            Me.columnbx1aSubPolicyID = MyBase.Columns("bx1aSubPolicyID")
            Me.columnbx2 = MyBase.Columns("bx2")
            Me.columnbx3DOB = MyBase.Columns("bx3DOB")
            Me.columnbx3Sex = MyBase.Columns("bx3Sex")
            Me.columnbx4 = MyBase.Columns("bx4")
            Me.columnbx5Address = MyBase.Columns("bx5Address")
            Me.columnbx5City = MyBase.Columns("bx5City")
            Me.columnbx5State = MyBase.Columns("bx5State")
            Me.columnbx5Zip = MyBase.Columns("bx5Zip")
            Me.columnbx5Phone = MyBase.Columns("bx5Phone")
            Me.columnbx6 = MyBase.Columns("bx6")
            Me.columnbx7Address = MyBase.Columns("bx7Address")
            Me.columnbx7City = MyBase.Columns("bx7City")
            Me.columnbx7State = MyBase.Columns("bx7State")
            Me.columnbx7Zip = MyBase.Columns("bx7Zip")
            Me.columnbx7Phone = MyBase.Columns("bx7Phone")
            Me.columnbx8MaritalInd = MyBase.Columns("bx8MaritalInd")
            Me.columnbx8EmployInd = MyBase.Columns("bx8EmployInd")
            Me.columnbx9 = MyBase.Columns("bx9")
            Me.columnbx9a = MyBase.Columns("bx9a")
            Me.columnbx9bDOB = MyBase.Columns("bx9bDOB")
            Me.columnbx9bSEX = MyBase.Columns("bx9bSEX")
            Me.columnbx9c = MyBase.Columns("bx9c")
            Me.columnbx9d = MyBase.Columns("bx9d")
            Me.columnbx10a = MyBase.Columns("bx10a")
            Me.columnbx10b = MyBase.Columns("bx10b")
            Me.columnbx10bState = MyBase.Columns("bx10bState")
            Me.columnbx10c = MyBase.Columns("bx10c")
            Me.columnbx10d = MyBase.Columns("bx10d")
            Me.columnbx11 = MyBase.Columns("bx11")
            Me.columnbx11aDOB = MyBase.Columns("bx11aDOB")
            Me.columnbx11aSex = MyBase.Columns("bx11aSex")
            Me.columnbx11b = MyBase.Columns("bx11b")
            Me.columnbx11c = MyBase.Columns("bx11c")
            Me.columnbx11d = MyBase.Columns("bx11d")
            Me.columnbx12PatSign = MyBase.Columns("bx12PatSign")
            Me.columnbx12PatSignDate = MyBase.Columns("bx12PatSignDate")
            Me.columnbx13ProvSign = MyBase.Columns("bx13ProvSign")
            Me.columnbx14CurrentIllnessDate = MyBase.Columns("bx14CurrentIllnessDate")
            Me.columnbx15FirstSymptomDate = MyBase.Columns("bx15FirstSymptomDate")
            Me.columnbx16MissWorkFromDate = MyBase.Columns("bx16MissWorkFromDate")
            Me.columnbx16MissWorkToDate = MyBase.Columns("bx16MissWorkToDate")
            Me.columnbx17RefProvName = MyBase.Columns("bx17RefProvName")
            Me.columnbx17aRefProvSecIDType = MyBase.Columns("bx17aRefProvSecIDType")
            Me.columnbx17aRefProvSecID = MyBase.Columns("bx17aRefProvSecID")
            Me.columnbx17bRefProvNPI = MyBase.Columns("bx17bRefProvNPI")
            Me.columnbx18HospFromDate = MyBase.Columns("bx18HospFromDate")
            Me.columnbx18HospToDate = MyBase.Columns("bx18HospToDate")
            Me.columnbx19Reserved = MyBase.Columns("bx19Reserved")
            Me.columnbx20LabInd = MyBase.Columns("bx20LabInd")
            Me.columnbx20LabCharges = MyBase.Columns("bx20LabCharges")
            Me.columnbx21Diag1 = MyBase.Columns("bx21Diag1")
            Me.columnbx21Diag2 = MyBase.Columns("bx21Diag2")
            Me.columnbx21Diag3 = MyBase.Columns("bx21Diag3")
            Me.columnbx21Diag4 = MyBase.Columns("bx21Diag4")
            Me.columnbx22ResubCode = MyBase.Columns("bx22ResubCode")
            Me.columnbx22ResubNo = MyBase.Columns("bx22ResubNo")
            Me.columnbx23PriorAuthNo = MyBase.Columns("bx23PriorAuthNo")
            Me.columnbx25ProvTaxIDType = MyBase.Columns("bx25ProvTaxIDType")
            Me.columnbx25ProvTaxID = MyBase.Columns("bx25ProvTaxID")
            Me.columnbx26ClientID = MyBase.Columns("bx26ClientID")
            Me.columnbx27AcceptAssign = MyBase.Columns("bx27AcceptAssign")
            Me.columnbx30Override = MyBase.Columns("bx30Override")
            Me.columnbx30Copy28Ind = MyBase.Columns("bx30Copy28Ind")
            Me.columnbx31ProvSignature = MyBase.Columns("bx31ProvSignature")
            Me.columnbx31Date = MyBase.Columns("bx31Date")
            Me.columnbx32FacilityName = MyBase.Columns("bx32FacilityName")
            Me.columnbx32FacilityAddr = MyBase.Columns("bx32FacilityAddr")
            Me.columnbx32FacilityCityStateZip = MyBase.Columns("bx32FacilityCityStateZip")
            Me.columnbx32aFacilityNPI = MyBase.Columns("bx32aFacilityNPI")
            Me.columnbx32bFacilitySecID = MyBase.Columns("bx32bFacilitySecID")
            Me.columnbx33BillPhone = MyBase.Columns("bx33BillPhone")
            Me.columnbx33BillName = MyBase.Columns("bx33BillName")
            Me.columnbx33BillAddr = MyBase.Columns("bx33BillAddr")
            Me.columnbx33BillCityStateZip = MyBase.Columns("bx33BillCityStateZip")
            Me.columnbx33aBillNPI = MyBase.Columns("bx33aBillNPI")
            Me.columnbx33bBillSecID = MyBase.Columns("bx33bBillSecID")
        End Sub
        
    End Class
    
End Class
