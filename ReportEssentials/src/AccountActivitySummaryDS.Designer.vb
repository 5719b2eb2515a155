<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountActivitySummaryDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class AccountActivitySummaryDS
    Inherits Global.System.Data.DataSet
    
    Private tableClientActivitySummary As ClientActivitySummaryDataTable
    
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
            If (Not (ds.Tables("ClientActivitySummary")) Is Nothing) Then
                MyBase.Tables.Add(New ClientActivitySummaryDataTable(ds.Tables("ClientActivitySummary")))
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
    Public ReadOnly Property ClientActivitySummary() As ClientActivitySummaryDataTable
        Get
            Return Me.tableClientActivitySummary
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
        Dim cln As AccountActivitySummaryDS = CType(MyBase.Clone,AccountActivitySummaryDS)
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
            If (Not (ds.Tables("ClientActivitySummary")) Is Nothing) Then
                MyBase.Tables.Add(New ClientActivitySummaryDataTable(ds.Tables("ClientActivitySummary")))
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
        Me.tableClientActivitySummary = CType(MyBase.Tables("ClientActivitySummary"),ClientActivitySummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientActivitySummary) Is Nothing) Then
                Me.tableClientActivitySummary.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AccountActivitySummaryDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountActivitySummaryDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClientActivitySummary = New ClientActivitySummaryDataTable()
        MyBase.Tables.Add(Me.tableClientActivitySummary)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClientActivitySummary() As Boolean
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
        Dim ds As AccountActivitySummaryDS = New AccountActivitySummaryDS()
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
    
    Public Delegate Sub ClientActivitySummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientActivitySummaryRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClientActivitySummaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.TableName = "ClientActivitySummary"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientActivitySummaryRow
            Get
                Return CType(Me.Rows(index),ClientActivitySummaryRow)
            End Get
        End Property
        
        Public Event ClientActivitySummaryRowChanging As ClientActivitySummaryRowChangeEventHandler
        
        Public Event ClientActivitySummaryRowChanged As ClientActivitySummaryRowChangeEventHandler
        
        Public Event ClientActivitySummaryRowDeleting As ClientActivitySummaryRowChangeEventHandler
        
        Public Event ClientActivitySummaryRowDeleted As ClientActivitySummaryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClientActivitySummaryRow(ByVal row As ClientActivitySummaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClientActivitySummaryRow( _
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
                    ByVal RowCount As Integer) As ClientActivitySummaryRow
            Dim rowClientActivitySummaryRow As ClientActivitySummaryRow = CType(Me.NewRow,ClientActivitySummaryRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ClntName, TranDescription, TranName, TranType, SumCtrnAmtCharge, SumCtrnFeeAdj, SumCtrnCCDIAdjSum, SumCtrnCCDiAmtPaid, SumCtrnAmtPayment, SumCtrnAmtRefund, SumCtrnAmtAdjustment, SumCtrnAmtUnalloc, RowCount}
            rowClientActivitySummaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientActivitySummaryRow)
            Return rowClientActivitySummaryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientActivitySummaryDataTable = CType(MyBase.Clone,ClientActivitySummaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientActivitySummaryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
        Public Function NewClientActivitySummaryRow() As ClientActivitySummaryRow
            Return CType(Me.NewRow,ClientActivitySummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientActivitySummaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientActivitySummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ClientActivitySummaryRowChanged(Me, New ClientActivitySummaryRowChangeEvent(CType(e.Row,ClientActivitySummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ClientActivitySummaryRowChanging(Me, New ClientActivitySummaryRowChangeEvent(CType(e.Row,ClientActivitySummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ClientActivitySummaryRowDeleted(Me, New ClientActivitySummaryRowChangeEvent(CType(e.Row,ClientActivitySummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ClientActivitySummaryRowDeleting(Me, New ClientActivitySummaryRowChangeEvent(CType(e.Row,ClientActivitySummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveClientActivitySummaryRow(ByVal row As ClientActivitySummaryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AccountActivitySummaryDS = New AccountActivitySummaryDS()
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
            attribute2.FixedValue = "ClientActivitySummaryDataTable"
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
    Public Class ClientActivitySummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableClientActivitySummary As ClientActivitySummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClientActivitySummary = CType(Me.Table,ClientActivitySummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.ClntIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntId' in table 'ClientActivitySummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.ClntIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.ClntNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntName' in table 'ClientActivitySummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.ClntNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.TranDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranDescription' in table 'ClientActivitySummary' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.TranDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.TranNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranName' in table 'ClientActivitySummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.TranNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranType() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.TranTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranType' in table 'ClientActivitySummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.TranTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnAmtCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.SumCtrnAmtChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnAmtCharge' in table 'ClientActivitySummary' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.SumCtrnAmtChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnFeeAdj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.SumCtrnFeeAdjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnFeeAdj' in table 'ClientActivitySummary' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.SumCtrnFeeAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnCCDIAdjSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.SumCtrnCCDIAdjSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnCCDIAdjSum' in table 'ClientActivitySummary' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.SumCtrnCCDIAdjSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnCCDiAmtPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.SumCtrnCCDiAmtPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnCCDiAmtPaid' in table 'ClientActivitySummary' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.SumCtrnCCDiAmtPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnAmtPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.SumCtrnAmtPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnAmtPayment' in table 'ClientActivitySummary' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.SumCtrnAmtPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnAmtRefund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.SumCtrnAmtRefundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnAmtRefund' in table 'ClientActivitySummary' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.SumCtrnAmtRefundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnAmtAdjustment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.SumCtrnAmtAdjustmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnAmtAdjustment' in table 'ClientActivitySummary' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.SumCtrnAmtAdjustmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumCtrnAmtUnalloc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.SumCtrnAmtUnallocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCtrnAmtUnalloc' in table 'ClientActivitySummary' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.SumCtrnAmtUnallocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RowCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClientActivitySummary.RowCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowCount' in table 'ClientActivitySummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientActivitySummary.RowCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntIdNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.ClntIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntIdNull()
            Me(Me.tableClientActivitySummary.ClntIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntNameNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.ClntNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntNameNull()
            Me(Me.tableClientActivitySummary.ClntNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTranDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.TranDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTranDescriptionNull()
            Me(Me.tableClientActivitySummary.TranDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTranNameNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.TranNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTranNameNull()
            Me(Me.tableClientActivitySummary.TranNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTranTypeNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.TranTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTranTypeNull()
            Me(Me.tableClientActivitySummary.TranTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnAmtChargeNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.SumCtrnAmtChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnAmtChargeNull()
            Me(Me.tableClientActivitySummary.SumCtrnAmtChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnFeeAdjNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.SumCtrnFeeAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnFeeAdjNull()
            Me(Me.tableClientActivitySummary.SumCtrnFeeAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnCCDIAdjSumNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.SumCtrnCCDIAdjSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnCCDIAdjSumNull()
            Me(Me.tableClientActivitySummary.SumCtrnCCDIAdjSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnCCDiAmtPaidNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.SumCtrnCCDiAmtPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnCCDiAmtPaidNull()
            Me(Me.tableClientActivitySummary.SumCtrnCCDiAmtPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnAmtPaymentNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.SumCtrnAmtPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnAmtPaymentNull()
            Me(Me.tableClientActivitySummary.SumCtrnAmtPaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnAmtRefundNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.SumCtrnAmtRefundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnAmtRefundNull()
            Me(Me.tableClientActivitySummary.SumCtrnAmtRefundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnAmtAdjustmentNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.SumCtrnAmtAdjustmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnAmtAdjustmentNull()
            Me(Me.tableClientActivitySummary.SumCtrnAmtAdjustmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumCtrnAmtUnallocNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.SumCtrnAmtUnallocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumCtrnAmtUnallocNull()
            Me(Me.tableClientActivitySummary.SumCtrnAmtUnallocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRowCountNull() As Boolean
            Return Me.IsNull(Me.tableClientActivitySummary.RowCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRowCountNull()
            Me(Me.tableClientActivitySummary.RowCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClientActivitySummaryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClientActivitySummaryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ClientActivitySummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ClientActivitySummaryRow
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
