Option Strict Off
Option Explicit On

Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EClaimSubscriberInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EClaimSubscriberInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EClaimSubscriberInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubscriberkeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubscriberkey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OTDestPolIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTDestPolID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatRelToSubscriberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatRelToSubscriber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubMiddleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubMiddle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubGenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubSSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubSSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayerAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayerAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayerAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayerAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayerCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayerCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayerStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayerState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayerZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayerZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NationalPayerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalPayerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayerSecIDValuesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayerSecIDValues
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PolTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PolGroupNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolGroupNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PolGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolGroupName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PolMedicareTypeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolMedicareTypeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PolClaimFilingIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolClaimFilingInd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PolMemberIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolMemberID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropCasClaimNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropCasClaimNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillProvSecIDValuesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillProvSecIDValues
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EClaimSubscriberInfoRow
            Get
                Return CType(Me.Rows(index),EClaimSubscriberInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimSubscriberInfoRowChanging As EClaimSubscriberInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimSubscriberInfoRowChanged As EClaimSubscriberInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimSubscriberInfoRowDeleting As EClaimSubscriberInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimSubscriberInfoRowDeleted As EClaimSubscriberInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEClaimSubscriberInfoRow(ByVal row As EClaimSubscriberInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEClaimSubscriberInfoRow(ByVal parentEClaimBillingInfoRowByEClaimBillingInfo_EClaimSubscriberInfo As EClaimBillingInfoRow, ByVal OTDestPolID As Integer, ByVal PatRelToSubscriber As String, ByVal SubFirstName As String, ByVal SubLastName As String, ByVal SubMiddle As String, ByVal SubAddress1 As String, ByVal SubAddress2 As String, ByVal SubCity As String, ByVal SubState As String, ByVal SubZip As String, ByVal SubDOB As Date, ByVal SubGender As String, ByVal SubSSN As String, ByVal PayerName As String, ByVal PayerAddr1 As String, ByVal PayerAddr2 As String, ByVal PayerCity As String, ByVal PayerState As String, ByVal PayerZip As String, ByVal NationalPayerID As String, ByVal PayerSecIDValues As String, ByVal PolType As String, ByVal PolGroupNo As String, ByVal PolGroupName As String, ByVal PolMedicareTypeCode As String, ByVal PolClaimFilingInd As String, ByVal PolMemberID As String, ByVal PropCasClaimNum As String, ByVal BillProvSecIDValues As String) As EClaimSubscriberInfoRow
            Dim rowEClaimSubscriberInfoRow As EClaimSubscriberInfoRow = CType(Me.NewRow,EClaimSubscriberInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, OTDestPolID, PatRelToSubscriber, SubFirstName, SubLastName, SubMiddle, SubAddress1, SubAddress2, SubCity, SubState, SubZip, SubDOB, SubGender, SubSSN, PayerName, PayerAddr1, PayerAddr2, PayerCity, PayerState, PayerZip, NationalPayerID, PayerSecIDValues, PolType, PolGroupNo, PolGroupName, PolMedicareTypeCode, PolClaimFilingInd, PolMemberID, PropCasClaimNum, BillProvSecIDValues}
            If (Not (parentEClaimBillingInfoRowByEClaimBillingInfo_EClaimSubscriberInfo) Is Nothing) Then
                columnValuesArray(1) = parentEClaimBillingInfoRowByEClaimBillingInfo_EClaimSubscriberInfo(0)
            End If
            rowEClaimSubscriberInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEClaimSubscriberInfoRow)
            Return rowEClaimSubscriberInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySubscriberkey(ByVal Subscriberkey As Integer) As EClaimSubscriberInfoRow
            Return CType(Me.Rows.Find(New Object() {Subscriberkey}),EClaimSubscriberInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EClaimSubscriberInfoDataTable = CType(MyBase.Clone,EClaimSubscriberInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EClaimSubscriberInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSubscriberkey = MyBase.Columns("Subscriberkey")
            Me.columnBillingKey = MyBase.Columns("BillingKey")
            Me.columnOTDestPolID = MyBase.Columns("OTDestPolID")
            Me.columnPatRelToSubscriber = MyBase.Columns("PatRelToSubscriber")
            Me.columnSubFirstName = MyBase.Columns("SubFirstName")
            Me.columnSubLastName = MyBase.Columns("SubLastName")
            Me.columnSubMiddle = MyBase.Columns("SubMiddle")
            Me.columnSubAddress1 = MyBase.Columns("SubAddress1")
            Me.columnSubAddress2 = MyBase.Columns("SubAddress2")
            Me.columnSubCity = MyBase.Columns("SubCity")
            Me.columnSubState = MyBase.Columns("SubState")
            Me.columnSubZip = MyBase.Columns("SubZip")
            Me.columnSubDOB = MyBase.Columns("SubDOB")
            Me.columnSubGender = MyBase.Columns("SubGender")
            Me.columnSubSSN = MyBase.Columns("SubSSN")
            Me.columnPayerName = MyBase.Columns("PayerName")
            Me.columnPayerAddr1 = MyBase.Columns("PayerAddr1")
            Me.columnPayerAddr2 = MyBase.Columns("PayerAddr2")
            Me.columnPayerCity = MyBase.Columns("PayerCity")
            Me.columnPayerState = MyBase.Columns("PayerState")
            Me.columnPayerZip = MyBase.Columns("PayerZip")
            Me.columnNationalPayerID = MyBase.Columns("NationalPayerID")
            Me.columnPayerSecIDValues = MyBase.Columns("PayerSecIDValues")
            Me.columnPolType = MyBase.Columns("PolType")
            Me.columnPolGroupNo = MyBase.Columns("PolGroupNo")
            Me.columnPolGroupName = MyBase.Columns("PolGroupName")
            Me.columnPolMedicareTypeCode = MyBase.Columns("PolMedicareTypeCode")
            Me.columnPolClaimFilingInd = MyBase.Columns("PolClaimFilingInd")
            Me.columnPolMemberID = MyBase.Columns("PolMemberID")
            Me.columnPropCasClaimNum = MyBase.Columns("PropCasClaimNum")
            Me.columnBillProvSecIDValues = MyBase.Columns("BillProvSecIDValues")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSubscriberkey = New Global.System.Data.DataColumn("Subscriberkey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubscriberkey)
            Me.columnBillingKey = New Global.System.Data.DataColumn("BillingKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingKey)
            Me.columnOTDestPolID = New Global.System.Data.DataColumn("OTDestPolID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTDestPolID)
            Me.columnPatRelToSubscriber = New Global.System.Data.DataColumn("PatRelToSubscriber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatRelToSubscriber)
            Me.columnSubFirstName = New Global.System.Data.DataColumn("SubFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubFirstName)
            Me.columnSubLastName = New Global.System.Data.DataColumn("SubLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLastName)
            Me.columnSubMiddle = New Global.System.Data.DataColumn("SubMiddle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubMiddle)
            Me.columnSubAddress1 = New Global.System.Data.DataColumn("SubAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAddress1)
            Me.columnSubAddress2 = New Global.System.Data.DataColumn("SubAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAddress2)
            Me.columnSubCity = New Global.System.Data.DataColumn("SubCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCity)
            Me.columnSubState = New Global.System.Data.DataColumn("SubState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubState)
            Me.columnSubZip = New Global.System.Data.DataColumn("SubZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubZip)
            Me.columnSubDOB = New Global.System.Data.DataColumn("SubDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubDOB)
            Me.columnSubGender = New Global.System.Data.DataColumn("SubGender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubGender)
            Me.columnSubSSN = New Global.System.Data.DataColumn("SubSSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSSN)
            Me.columnPayerName = New Global.System.Data.DataColumn("PayerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayerName)
            Me.columnPayerAddr1 = New Global.System.Data.DataColumn("PayerAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayerAddr1)
            Me.columnPayerAddr2 = New Global.System.Data.DataColumn("PayerAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayerAddr2)
            Me.columnPayerCity = New Global.System.Data.DataColumn("PayerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayerCity)
            Me.columnPayerState = New Global.System.Data.DataColumn("PayerState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayerState)
            Me.columnPayerZip = New Global.System.Data.DataColumn("PayerZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayerZip)
            Me.columnNationalPayerID = New Global.System.Data.DataColumn("NationalPayerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalPayerID)
            Me.columnPayerSecIDValues = New Global.System.Data.DataColumn("PayerSecIDValues", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayerSecIDValues)
            Me.columnPolType = New Global.System.Data.DataColumn("PolType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolType)
            Me.columnPolGroupNo = New Global.System.Data.DataColumn("PolGroupNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolGroupNo)
            Me.columnPolGroupName = New Global.System.Data.DataColumn("PolGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolGroupName)
            Me.columnPolMedicareTypeCode = New Global.System.Data.DataColumn("PolMedicareTypeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolMedicareTypeCode)
            Me.columnPolClaimFilingInd = New Global.System.Data.DataColumn("PolClaimFilingInd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolClaimFilingInd)
            Me.columnPolMemberID = New Global.System.Data.DataColumn("PolMemberID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolMemberID)
            Me.columnPropCasClaimNum = New Global.System.Data.DataColumn("PropCasClaimNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropCasClaimNum)
            Me.columnBillProvSecIDValues = New Global.System.Data.DataColumn("BillProvSecIDValues", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillProvSecIDValues)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSubscriberkey}, true))
            Me.columnSubscriberkey.AutoIncrement = true
            Me.columnSubscriberkey.AutoIncrementSeed = -1
            Me.columnSubscriberkey.AutoIncrementStep = -1
            Me.columnSubscriberkey.AllowDBNull = false
            Me.columnSubscriberkey.ReadOnly = true
            Me.columnSubscriberkey.Unique = true
            Me.columnPatRelToSubscriber.MaxLength = 50
            Me.columnSubFirstName.MaxLength = 50
            Me.columnSubLastName.MaxLength = 50
            Me.columnSubMiddle.MaxLength = 50
            Me.columnSubAddress1.MaxLength = 50
            Me.columnSubAddress2.MaxLength = 50
            Me.columnSubCity.MaxLength = 50
            Me.columnSubState.MaxLength = 50
            Me.columnSubZip.MaxLength = 50
            Me.columnSubGender.MaxLength = 50
            Me.columnSubSSN.MaxLength = 50
            Me.columnPayerName.MaxLength = 50
            Me.columnPayerAddr1.MaxLength = 50
            Me.columnPayerAddr2.MaxLength = 50
            Me.columnPayerCity.MaxLength = 50
            Me.columnPayerState.MaxLength = 50
            Me.columnPayerZip.MaxLength = 50
            Me.columnNationalPayerID.MaxLength = 50
            Me.columnPayerSecIDValues.MaxLength = 50
            Me.columnPolType.MaxLength = 2
            Me.columnPolGroupNo.MaxLength = 50
            Me.columnPolGroupName.MaxLength = 50
            Me.columnPolMedicareTypeCode.MaxLength = 2
            Me.columnPolClaimFilingInd.MaxLength = 50
            Me.columnPolMemberID.MaxLength = 50
            Me.columnPropCasClaimNum.MaxLength = 50
            Me.columnBillProvSecIDValues.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEClaimSubscriberInfoRow() As EClaimSubscriberInfoRow
            Return CType(Me.NewRow,EClaimSubscriberInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EClaimSubscriberInfoRow(builder)
        End Function
        
    End Class
    
End Class
