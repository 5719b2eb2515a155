Option Strict Off
Option Explicit On

Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EClaimBillingInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EClaimBillingInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillQlfrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillQlfr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillProvFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillProvFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillProvLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillProvLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillNPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillNPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillTaxIDTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillTaxIDType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillTaxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillTaxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayToQlfrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayToQlfr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayToAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayToAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayToAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayToAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayToCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayToCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayToStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayToState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayToZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayToZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillTaxonomyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillTaxonomy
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EClaimBillingInfoRow
            Get
                Return CType(Me.Rows(index),EClaimBillingInfoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEClaimBillingInfoRow(ByVal row As EClaimBillingInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEClaimBillingInfoRow( _
                    ByVal parentEClaimHeaderRowByEClaimHeader_EClaimBillingInfo As EClaimHeaderRow,  _
                    ByVal OTBillProvID As Integer,  _
                    ByVal OTRendProvID As Integer,  _
                    ByVal OTDestPayerID As Integer,  _
                    ByVal BillQlfr As String,  _
                    ByVal BillCompanyName As String,  _
                    ByVal BillProvFirstName As String,  _
                    ByVal BillProvLastName As String,  _
                    ByVal BillNPI As String,  _
                    ByVal BillTaxIDType As String,  _
                    ByVal BillTaxID As String,  _
                    ByVal BillAddress1 As String,  _
                    ByVal BillAddress2 As String,  _
                    ByVal BillCity As String,  _
                    ByVal BillState As String,  _
                    ByVal BillZip As String,  _
                    ByVal PayToQlfr As String,  _
                    ByVal PayToAddress1 As String,  _
                    ByVal PayToAddress2 As String,  _
                    ByVal PayToCity As String,  _
                    ByVal PayToState As String,  _
                    ByVal PayToZip As String,  _
                    ByVal BillTaxonomy As String) As EClaimBillingInfoRow
            Dim rowEClaimBillingInfoRow As EClaimBillingInfoRow = CType(Me.NewRow,EClaimBillingInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, OTBillProvID, OTRendProvID, OTDestPayerID, BillQlfr, BillCompanyName, BillProvFirstName, BillProvLastName, BillNPI, BillTaxIDType, BillTaxID, BillAddress1, BillAddress2, BillCity, BillState, BillZip, PayToQlfr, PayToAddress1, PayToAddress2, PayToCity, PayToState, PayToZip, BillTaxonomy}
            If (Not (parentEClaimHeaderRowByEClaimHeader_EClaimBillingInfo) Is Nothing) Then
                columnValuesArray(1) = parentEClaimHeaderRowByEClaimHeader_EClaimBillingInfo(0)
            End If
            rowEClaimBillingInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEClaimBillingInfoRow)
            Return rowEClaimBillingInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByBillingkey(ByVal Billingkey As Integer) As EClaimBillingInfoRow
            Return CType(Me.Rows.Find(New Object() {Billingkey}),EClaimBillingInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EClaimBillingInfoDataTable = CType(MyBase.Clone,EClaimBillingInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EClaimBillingInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBillingkey = MyBase.Columns("Billingkey")
            Me.columnHeaderkey = MyBase.Columns("Headerkey")
            Me.columnOTBillProvID = MyBase.Columns("OTBillProvID")
            Me.columnOTRendProvID = MyBase.Columns("OTRendProvID")
            Me.columnOTDestPayerID = MyBase.Columns("OTDestPayerID")
            Me.columnBillQlfr = MyBase.Columns("BillQlfr")
            Me.columnBillCompanyName = MyBase.Columns("BillCompanyName")
            Me.columnBillProvFirstName = MyBase.Columns("BillProvFirstName")
            Me.columnBillProvLastName = MyBase.Columns("BillProvLastName")
            Me.columnBillNPI = MyBase.Columns("BillNPI")
            Me.columnBillTaxIDType = MyBase.Columns("BillTaxIDType")
            Me.columnBillTaxID = MyBase.Columns("BillTaxID")
            Me.columnBillAddress1 = MyBase.Columns("BillAddress1")
            Me.columnBillAddress2 = MyBase.Columns("BillAddress2")
            Me.columnBillCity = MyBase.Columns("BillCity")
            Me.columnBillState = MyBase.Columns("BillState")
            Me.columnBillZip = MyBase.Columns("BillZip")
            Me.columnPayToQlfr = MyBase.Columns("PayToQlfr")
            Me.columnPayToAddress1 = MyBase.Columns("PayToAddress1")
            Me.columnPayToAddress2 = MyBase.Columns("PayToAddress2")
            Me.columnPayToCity = MyBase.Columns("PayToCity")
            Me.columnPayToState = MyBase.Columns("PayToState")
            Me.columnPayToZip = MyBase.Columns("PayToZip")
            Me.columnBillTaxonomy = MyBase.Columns("BillTaxonomy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBillingkey = New Global.System.Data.DataColumn("Billingkey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingkey)
            Me.columnHeaderkey = New Global.System.Data.DataColumn("Headerkey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeaderkey)
            Me.columnOTBillProvID = New Global.System.Data.DataColumn("OTBillProvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTBillProvID)
            Me.columnOTRendProvID = New Global.System.Data.DataColumn("OTRendProvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTRendProvID)
            Me.columnOTDestPayerID = New Global.System.Data.DataColumn("OTDestPayerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTDestPayerID)
            Me.columnBillQlfr = New Global.System.Data.DataColumn("BillQlfr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillQlfr)
            Me.columnBillCompanyName = New Global.System.Data.DataColumn("BillCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCompanyName)
            Me.columnBillProvFirstName = New Global.System.Data.DataColumn("BillProvFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillProvFirstName)
            Me.columnBillProvLastName = New Global.System.Data.DataColumn("BillProvLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillProvLastName)
            Me.columnBillNPI = New Global.System.Data.DataColumn("BillNPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillNPI)
            Me.columnBillTaxIDType = New Global.System.Data.DataColumn("BillTaxIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillTaxIDType)
            Me.columnBillTaxID = New Global.System.Data.DataColumn("BillTaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillTaxID)
            Me.columnBillAddress1 = New Global.System.Data.DataColumn("BillAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillAddress1)
            Me.columnBillAddress2 = New Global.System.Data.DataColumn("BillAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillAddress2)
            Me.columnBillCity = New Global.System.Data.DataColumn("BillCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCity)
            Me.columnBillState = New Global.System.Data.DataColumn("BillState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillState)
            Me.columnBillZip = New Global.System.Data.DataColumn("BillZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillZip)
            Me.columnPayToQlfr = New Global.System.Data.DataColumn("PayToQlfr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayToQlfr)
            Me.columnPayToAddress1 = New Global.System.Data.DataColumn("PayToAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayToAddress1)
            Me.columnPayToAddress2 = New Global.System.Data.DataColumn("PayToAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayToAddress2)
            Me.columnPayToCity = New Global.System.Data.DataColumn("PayToCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayToCity)
            Me.columnPayToState = New Global.System.Data.DataColumn("PayToState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayToState)
            Me.columnPayToZip = New Global.System.Data.DataColumn("PayToZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayToZip)
            Me.columnBillTaxonomy = New Global.System.Data.DataColumn("BillTaxonomy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillTaxonomy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBillingkey}, true))
            Me.columnBillingkey.AutoIncrement = true
            Me.columnBillingkey.AutoIncrementSeed = -1
            Me.columnBillingkey.AutoIncrementStep = -1
            Me.columnBillingkey.AllowDBNull = false
            Me.columnBillingkey.ReadOnly = true
            Me.columnBillingkey.Unique = true
            Me.columnBillQlfr.MaxLength = 50
            Me.columnBillCompanyName.MaxLength = 50
            Me.columnBillProvFirstName.MaxLength = 50
            Me.columnBillProvLastName.MaxLength = 50
            Me.columnBillNPI.MaxLength = 50
            Me.columnBillTaxIDType.MaxLength = 50
            Me.columnBillTaxID.MaxLength = 50
            Me.columnBillAddress1.MaxLength = 50
            Me.columnBillAddress2.MaxLength = 50
            Me.columnBillCity.MaxLength = 50
            Me.columnBillState.MaxLength = 50
            Me.columnBillZip.MaxLength = 50
            Me.columnPayToQlfr.MaxLength = 50
            Me.columnPayToAddress1.MaxLength = 50
            Me.columnPayToAddress2.MaxLength = 50
            Me.columnPayToCity.MaxLength = 50
            Me.columnPayToState.MaxLength = 50
            Me.columnPayToZip.MaxLength = 50
            Me.columnBillTaxonomy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEClaimBillingInfoRow() As EClaimBillingInfoRow
            Return CType(Me.NewRow,EClaimBillingInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EClaimBillingInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EClaimBillingInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EClaimBillingInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent EClaimBillingInfoRowChanged(Me, New EClaimBillingInfoRowChangeEvent(CType(e.Row,EClaimBillingInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EClaimBillingInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent EClaimBillingInfoRowChanging(Me, New EClaimBillingInfoRowChangeEvent(CType(e.Row,EClaimBillingInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EClaimBillingInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent EClaimBillingInfoRowDeleted(Me, New EClaimBillingInfoRowChangeEvent(CType(e.Row,EClaimBillingInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EClaimBillingInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent EClaimBillingInfoRowDeleting(Me, New EClaimBillingInfoRowChangeEvent(CType(e.Row,EClaimBillingInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEClaimBillingInfoRow(ByVal row As EClaimBillingInfoRow)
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
            attribute2.FixedValue = "EClaimBillingInfoDataTable"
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
    Partial Public Class EClaimDependentInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EClaimDependentInfoRow)
        
        Private columnDependentKey As Global.System.Data.DataColumn
        
        Private columnSubscriberKey As Global.System.Data.DataColumn
        
        Private columnOTClientID As Global.System.Data.DataColumn
        
        Private columnPatRelToSubscriber As Global.System.Data.DataColumn
        
        Private columnDepFirstName As Global.System.Data.DataColumn
        
        Private columnDepLastName As Global.System.Data.DataColumn
        
        Private columnDepMiddle As Global.System.Data.DataColumn
        
        Private columnDepAddress1 As Global.System.Data.DataColumn
        
        Private columnDepAddress2 As Global.System.Data.DataColumn
        
        Private columnDepCity As Global.System.Data.DataColumn
        
        Private columnDepState As Global.System.Data.DataColumn
        
        Private columnDepZip As Global.System.Data.DataColumn
        
        Private columnDepDOB As Global.System.Data.DataColumn
        
        Private columnDepGender As Global.System.Data.DataColumn
        
        Private columnDepSSN As Global.System.Data.DataColumn
        
    End Class
    
End Class
