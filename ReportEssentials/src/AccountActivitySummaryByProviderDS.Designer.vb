'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountActivitySummaryByProviderDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class AccountActivitySummaryByProviderDS
    Inherits Global.System.Data.DataSet
    
    Private tableAccountActivitiySummaryByProvider As AccountActivitiySummaryByProviderDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AccountActivitiySummaryByProvider")) Is Nothing) Then
                MyBase.Tables.Add(New AccountActivitiySummaryByProviderDataTable(ds.Tables("AccountActivitiySummaryByProvider")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountActivitiySummaryByProvider() As AccountActivitiySummaryByProviderDataTable
        Get
            Return Me.tableAccountActivitiySummaryByProvider
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AccountActivitySummaryByProviderDS = CType(MyBase.Clone,AccountActivitySummaryByProviderDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AccountActivitiySummaryByProvider")) Is Nothing) Then
                MyBase.Tables.Add(New AccountActivitiySummaryByProviderDataTable(ds.Tables("AccountActivitiySummaryByProvider")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAccountActivitiySummaryByProvider = CType(MyBase.Tables("AccountActivitiySummaryByProvider"),AccountActivitiySummaryByProviderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountActivitiySummaryByProvider) Is Nothing) Then
                Me.tableAccountActivitiySummaryByProvider.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AccountActivitySummaryByProviderDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountActivitySummaryByProviderDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccountActivitiySummaryByProvider = New AccountActivitiySummaryByProviderDataTable()
        MyBase.Tables.Add(Me.tableAccountActivitiySummaryByProvider)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAccountActivitiySummaryByProvider() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AccountActivitySummaryByProviderDS = New AccountActivitySummaryByProviderDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub AccountActivitiySummaryByProviderRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountActivitiySummaryByProviderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AccountActivitiySummaryByProviderDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProvId As Global.System.Data.DataColumn
        
        Private columnProvName As Global.System.Data.DataColumn
        
        Private columnClntId As Global.System.Data.DataColumn
        
        Private columnClntName As Global.System.Data.DataColumn
        
        Private columnTranDescription As Global.System.Data.DataColumn
        
        Private columnTranName As Global.System.Data.DataColumn
        
        Private columnTranType As Global.System.Data.DataColumn
        
        Private columnSumCtrnAmtCharge As Global.System.Data.DataColumn
        
        Private columnSumCtrnFeeAdj As Global.System.Data.DataColumn
        
        Private columnSumCtrnCCDIAdjSum As Global.System.Data.DataColumn
        
        Private columnSumCtrnCCDiAmtPaid As Global.System.Data.DataColumn
        
        Private columnSumCtrnAmtPayment As Global.System.Data.DataColumn
        
        Private columnSumCtrnAmtRefund As Global.System.Data.DataColumn
        
        Private columnSumCtrnAmtAdjustment As Global.System.Data.DataColumn
        
        Private columnSumCtrnAmtUnalloc As Global.System.Data.DataColumn
        
        Private columnRowCount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AccountActivitiySummaryByProvider"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClntIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClntId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClntNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClntName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TranDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TranNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TranTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumCtrnAmtChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCtrnAmtCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumCtrnFeeAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCtrnFeeAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumCtrnCCDIAdjSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCtrnCCDIAdjSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumCtrnCCDiAmtPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCtrnCCDiAmtPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumCtrnAmtPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCtrnAmtPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumCtrnAmtRefundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCtrnAmtRefund
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumCtrnAmtAdjustmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCtrnAmtAdjustment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumCtrnAmtUnallocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCtrnAmtUnalloc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RowCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccountActivitiySummaryByProviderRow
            Get
                Return CType(Me.Rows(index),AccountActivitiySummaryByProviderRow)
            End Get
        End Property
        
        Public Event AccountActivitiySummaryByProviderRowChanging As AccountActivitiySummaryByProviderRowChangeEventHandler
        
        Public Event AccountActivitiySummaryByProviderRowChanged As AccountActivitiySummaryByProviderRowChangeEventHandler
        
        Public Event AccountActivitiySummaryByProviderRowDeleting As AccountActivitiySummaryByProviderRowChangeEventHandler
        
        Public Event AccountActivitiySummaryByProviderRowDeleted As AccountActivitiySummaryByProviderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAccountActivitiySummaryByProviderRow(ByVal row As AccountActivitiySummaryByProviderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAccountActivitiySummaryByProviderRow( _
                    ByVal ProvName As String,  _
                    ByVal ClntName As String,  _
                    ByVal TranDescription As String,  _
                    ByVal TranName As String,  _
                    ByVal TranType As String,  _
                    ByVal SumCtrnAmtCharge As Decimal,  _
                    ByVal SumCtrnFeeAdj As Decimal,  _
                    ByVal SumCtrnCCDIAdjSum As Decimal,  _
                    ByVal SumCtrnCCDiAmtPaid As Decimal,  _
                    ByVal SumCtrnAmtPayment As Decimal,  _
                    ByVal SumCtrnAmtRefund As Decimal,  _
                    ByVal SumCtrnAmtAdjustment As Decimal,  _
                    ByVal SumCtrnAmtUnalloc As Decimal,  _
                    ByVal RowCount As Integer) As AccountActivitiySummaryByProviderRow
            Dim rowAccountActivitiySummaryByProviderRow As AccountActivitiySummaryByProviderRow = CType(Me.NewRow,AccountActivitiySummaryByProviderRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ProvName, Nothing, ClntName, TranDescription, TranName, TranType, SumCtrnAmtCharge, SumCtrnFeeAdj, SumCtrnCCDIAdjSum, SumCtrnCCDiAmtPaid, SumCtrnAmtPayment, SumCtrnAmtRefund, SumCtrnAmtAdjustment, SumCtrnAmtUnalloc, RowCount}
            rowAccountActivitiySummaryByProviderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAccountActivitiySummaryByProviderRow)
            Return rowAccountActivitiySummaryByProviderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccountActivitiySummaryByProviderDataTable = CType(MyBase.Clone,AccountActivitiySummaryByProviderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccountActivitiySummaryByProviderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProvId = MyBase.Columns("ProvId")
            Me.columnProvName = MyBase.Columns("ProvName")
            Me.columnClntId = MyBase.Columns("ClntId")
            Me.columnClntName = MyBase.Columns("ClntName")
            Me.columnTranDescription = MyBase.Columns("TranDescription")
            Me.columnTranName = MyBase.Columns("TranName")
            Me.columnTranType = MyBase.Columns("TranType")
            Me.columnSumCtrnAmtCharge = MyBase.Columns("SumCtrnAmtCharge")
            Me.columnSumCtrnFeeAdj = MyBase.Columns("SumCtrnFeeAdj")
            Me.columnSumCtrnCCDIAdjSum = MyBase.Columns("SumCtrnCCDIAdjSum")
            Me.columnSumCtrnCCDiAmtPaid = MyBase.Columns("SumCtrnCCDiAmtPaid")
            Me.columnSumCtrnAmtPayment = MyBase.Columns("SumCtrnAmtPayment")
            Me.columnSumCtrnAmtRefund = MyBase.Columns("SumCtrnAmtRefund")
            Me.columnSumCtrnAmtAdjustment = MyBase.Columns("SumCtrnAmtAdjustment")
            Me.columnSumCtrnAmtUnalloc = MyBase.Columns("SumCtrnAmtUnalloc")
            Me.columnRowCount = MyBase.Columns("RowCount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProvId = New Global.System.Data.DataColumn("ProvId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvId)
            Me.columnProvName = New Global.System.Data.DataColumn("ProvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvName)
            Me.columnClntId = New Global.System.Data.DataColumn("ClntId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntId)
            Me.columnClntName = New Global.System.Data.DataColumn("ClntName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntName)
            Me.columnTranDescription = New Global.System.Data.DataColumn("TranDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranDescription)
            Me.columnTranName = New Global.System.Data.DataColumn("TranName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranName)
            Me.columnTranType = New Global.System.Data.DataColumn("TranType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranType)
            Me.columnSumCtrnAmtCharge = New Global.System.Data.DataColumn("SumCtrnAmtCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCtrnAmtCharge)
            Me.columnSumCtrnFeeAdj = New Global.System.Data.DataColumn("SumCtrnFeeAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCtrnFeeAdj)
            Me.columnSumCtrnCCDIAdjSum = New Global.System.Data.DataColumn("SumCtrnCCDIAdjSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCtrnCCDIAdjSum)
            Me.columnSumCtrnCCDiAmtPaid = New Global.System.Data.DataColumn("SumCtrnCCDiAmtPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCtrnCCDiAmtPaid)
            Me.columnSumCtrnAmtPayment = New Global.System.Data.DataColumn("SumCtrnAmtPayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCtrnAmtPayment)
            Me.columnSumCtrnAmtRefund = New Global.System.Data.DataColumn("SumCtrnAmtRefund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCtrnAmtRefund)
            Me.columnSumCtrnAmtAdjustment = New Global.System.Data.DataColumn("SumCtrnAmtAdjustment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCtrnAmtAdjustment)
            Me.columnSumCtrnAmtUnalloc = New Global.System.Data.DataColumn("SumCtrnAmtUnalloc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCtrnAmtUnalloc)
            Me.columnRowCount = New Global.System.Data.DataColumn("RowCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowCount)
            Me.columnProvId.AutoIncrement = true
            Me.columnProvId.AutoIncrementSeed = -1
            Me.columnProvId.AutoIncrementStep = -1
            Me.columnProvName.ReadOnly = true
            Me.columnProvName.MaxLength = 255
            Me.columnClntId.AutoIncrement = true
            Me.columnClntId.AutoIncrementSeed = -1
            Me.columnClntId.AutoIncrementStep = -1
            Me.columnClntName.ReadOnly = true
            Me.columnClntName.MaxLength = 255
            Me.columnTranDescription.MaxLength = 50
            Me.columnTranName.MaxLength = 10
            Me.columnTranType.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAccountActivitiySummaryByProviderRow() As AccountActivitiySummaryByProviderRow
            Return CType(Me.NewRow,AccountActivitiySummaryByProviderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccountActivitiySummaryByProviderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccountActivitiySummaryByProviderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AccountActivitiySummaryByProviderRowChanged(Me, New AccountActivitiySummaryByProviderRowChangeEvent(CType(e.Row,AccountActivitiySummaryByProviderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AccountActivitiySummaryByProviderRowChanging(Me, New AccountActivitiySummaryByProviderRowChangeEvent(CType(e.Row,AccountActivitiySummaryByProviderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AccountActivitiySummaryByProviderRowDeleted(Me, New AccountActivitiySummaryByProviderRowChangeEvent(CType(e.Row,AccountActivitiySummaryByProviderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AccountActivitiySummaryByProviderRowDeleting(Me, New AccountActivitiySummaryByProviderRowChangeEvent(CType(e.Row,AccountActivitiySummaryByProviderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAccountActivitiySummaryByProviderRow(ByVal row As AccountActivitiySummaryByProviderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AccountActivitySummaryByProviderDS = New AccountActivitySummaryByProviderDS()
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
            attribute2.FixedValue = "AccountActivitiySummaryByProviderDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AccountActivitiySummaryByProviderRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountActivitiySummaryByProvider As AccountActivitiySummaryByProviderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountActivitiySummaryByProvider = CType(Me.Table,AccountActivitiySummaryByProviderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProvId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.ProvIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvId' in table 'AccountActivitiySummaryByProvider' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.ProvIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProvName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.ProvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvName' in table 'AccountActivitiySummaryByProvider' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.ProvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.ClntIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntId' in table 'AccountActivitiySummaryByProvider' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.ClntIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.ClntNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntName' in table 'AccountActivitiySummaryByProvider' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.ClntNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.TranDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranDescription' in table 'AccountActivitiySummaryByProvide"& _ 
                            "r' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.TranDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.TranNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranName' in table 'AccountActivitiySummaryByProvider' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.TranNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.TranTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranType' in table 'AccountActivitiySummaryByProvider' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.TranTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnAmtCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnAmtCharge' in table 'AccountActivitiySummaryByProvider"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnFeeAdj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnFeeAdjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnFeeAdj' in table 'AccountActivitiySummaryByProvider' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnFeeAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnCCDIAdjSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnCCDIAdjSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnCCDIAdjSum' in table 'AccountActivitiySummaryByProvide"& _ 
                            "r' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnCCDIAdjSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnCCDiAmtPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnCCDiAmtPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnCCDiAmtPaid' in table 'AccountActivitiySummaryByProvid"& _ 
                            "er' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnCCDiAmtPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnAmtPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnAmtPayment' in table 'AccountActivitiySummaryByProvide"& _ 
                            "r' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnAmtRefund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtRefundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnAmtRefund' in table 'AccountActivitiySummaryByProvider"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtRefundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnAmtAdjustment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtAdjustmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnAmtAdjustment' in table 'AccountActivitiySummaryByProv"& _ 
                            "ider' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtAdjustmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnAmtUnalloc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtUnallocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnAmtUnalloc' in table 'AccountActivitiySummaryByProvide"& _ 
                            "r' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtUnallocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RowCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAccountActivitiySummaryByProvider.RowCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowCount' in table 'AccountActivitiySummaryByProvider' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountActivitiySummaryByProvider.RowCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.ProvIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvIdNull()
            Me(Me.tableAccountActivitiySummaryByProvider.ProvIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvNameNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.ProvNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvNameNull()
            Me(Me.tableAccountActivitiySummaryByProvider.ProvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntIdNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.ClntIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntIdNull()
            Me(Me.tableAccountActivitiySummaryByProvider.ClntIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntNameNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.ClntNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntNameNull()
            Me(Me.tableAccountActivitiySummaryByProvider.ClntNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTranDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.TranDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTranDescriptionNull()
            Me(Me.tableAccountActivitiySummaryByProvider.TranDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTranNameNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.TranNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTranNameNull()
            Me(Me.tableAccountActivitiySummaryByProvider.TranNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTranTypeNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.TranTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTranTypeNull()
            Me(Me.tableAccountActivitiySummaryByProvider.TranTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnAmtChargeNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnAmtChargeNull()
            Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnFeeAdjNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.SumCtrnFeeAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnFeeAdjNull()
            Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnFeeAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnCCDIAdjSumNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.SumCtrnCCDIAdjSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnCCDIAdjSumNull()
            Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnCCDIAdjSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnCCDiAmtPaidNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.SumCtrnCCDiAmtPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnCCDiAmtPaidNull()
            Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnCCDiAmtPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnAmtPaymentNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnAmtPaymentNull()
            Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtPaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnAmtRefundNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtRefundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnAmtRefundNull()
            Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtRefundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnAmtAdjustmentNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtAdjustmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnAmtAdjustmentNull()
            Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtAdjustmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnAmtUnallocNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtUnallocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnAmtUnallocNull()
            Me(Me.tableAccountActivitiySummaryByProvider.SumCtrnAmtUnallocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRowCountNull() As Boolean
            Return Me.IsNull(Me.tableAccountActivitiySummaryByProvider.RowCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRowCountNull()
            Me(Me.tableAccountActivitiySummaryByProvider.RowCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AccountActivitiySummaryByProviderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AccountActivitiySummaryByProviderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AccountActivitiySummaryByProviderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AccountActivitiySummaryByProviderRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Namespace AccountActivitySummaryByProviderDSTableAdapters
    
    '''<summary>
    '''The adapter type the designers name; Report.GetReportData loads the rows.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class AccountActivitiySummaryByProviderTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
    End Class
    
End Namespace
