'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TransactionDetailDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class TransactionDetailDS
    Inherits Global.System.Data.DataSet
    
    Private tableTransactionDetail As TransactionDetailDataTable
    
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
            If (Not (ds.Tables("TransactionDetail")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionDetailDataTable(ds.Tables("TransactionDetail")))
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
    Public ReadOnly Property TransactionDetail() As TransactionDetailDataTable
        Get
            Return Me.tableTransactionDetail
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
        Dim cln As TransactionDetailDS = CType(MyBase.Clone,TransactionDetailDS)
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
            If (Not (ds.Tables("TransactionDetail")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionDetailDataTable(ds.Tables("TransactionDetail")))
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
        Me.tableTransactionDetail = CType(MyBase.Tables("TransactionDetail"),TransactionDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransactionDetail) Is Nothing) Then
                Me.tableTransactionDetail.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TransactionDetailDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TransactionDetailDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTransactionDetail = New TransactionDetailDataTable()
        MyBase.Tables.Add(Me.tableTransactionDetail)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTransactionDetail() As Boolean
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
        Dim ds As TransactionDetailDS = New TransactionDetailDS()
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
    
    Public Delegate Sub TransactionDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As TransactionDetailRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TransactionDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProvId As Global.System.Data.DataColumn
        
        Private columnProvName As Global.System.Data.DataColumn
        
        Private columnClntId As Global.System.Data.DataColumn
        
        Private columnClntName As Global.System.Data.DataColumn
        
        Private columnClntBalanceForward As Global.System.Data.DataColumn
        
        Private columnCtrnDate As Global.System.Data.DataColumn
        
        Private columnTransacName As Global.System.Data.DataColumn
        
        Private columnCtrnAmtCharge As Global.System.Data.DataColumn
        
        Private columnCtrnFeeAdj As Global.System.Data.DataColumn
        
        Private columnCtrnCCDIAdjSum As Global.System.Data.DataColumn
        
        Private columnCtrnCCDiAmtPaid As Global.System.Data.DataColumn
        
        Private columnCtrnAmtAdjustment As Global.System.Data.DataColumn
        
        Private columnCtrnAmtPayment As Global.System.Data.DataColumn
        
        Private columnCtrnAmtUnalloc As Global.System.Data.DataColumn
        
        Private columnCtrnAmtRefund As Global.System.Data.DataColumn
        
        Private columnMonthYear As Global.System.Data.DataColumn
        
        Private columnMonthYearDisplay As Global.System.Data.DataColumn
        
        Private columnMonthCtrnDate As Global.System.Data.DataColumn
        
        Private columnYearCtrnDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TransactionDetail"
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
        Public ReadOnly Property ClntBalanceForwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClntBalanceForward
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransacNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransacName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnAmtChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnAmtCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnFeeAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnFeeAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnCCDIAdjSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnCCDIAdjSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnCCDiAmtPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnCCDiAmtPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnAmtAdjustmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnAmtAdjustment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnAmtPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnAmtPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnAmtUnallocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnAmtUnalloc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnAmtRefundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnAmtRefund
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonthYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonthYearDisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthYearDisplay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonthCtrnDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthCtrnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YearCtrnDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYearCtrnDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TransactionDetailRow
            Get
                Return CType(Me.Rows(index),TransactionDetailRow)
            End Get
        End Property
        
        Public Event TransactionDetailRowChanging As TransactionDetailRowChangeEventHandler
        
        Public Event TransactionDetailRowChanged As TransactionDetailRowChangeEventHandler
        
        Public Event TransactionDetailRowDeleting As TransactionDetailRowChangeEventHandler
        
        Public Event TransactionDetailRowDeleted As TransactionDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTransactionDetailRow(ByVal row As TransactionDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTransactionDetailRow( _
                    ByVal ProvName As String,  _
                    ByVal ClntName As String,  _
                    ByVal ClntBalanceForward As Decimal,  _
                    ByVal CtrnDate As Date,  _
                    ByVal TransacName As String,  _
                    ByVal CtrnAmtCharge As Decimal,  _
                    ByVal CtrnFeeAdj As Decimal,  _
                    ByVal CtrnCCDIAdjSum As Decimal,  _
                    ByVal CtrnCCDiAmtPaid As Decimal,  _
                    ByVal CtrnAmtAdjustment As Decimal,  _
                    ByVal CtrnAmtPayment As Decimal,  _
                    ByVal CtrnAmtUnalloc As Decimal,  _
                    ByVal CtrnAmtRefund As Decimal,  _
                    ByVal MonthYear As String,  _
                    ByVal MonthYearDisplay As String,  _
                    ByVal MonthCtrnDate As String,  _
                    ByVal YearCtrnDate As String) As TransactionDetailRow
            Dim rowTransactionDetailRow As TransactionDetailRow = CType(Me.NewRow,TransactionDetailRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ProvName, Nothing, ClntName, ClntBalanceForward, CtrnDate, TransacName, CtrnAmtCharge, CtrnFeeAdj, CtrnCCDIAdjSum, CtrnCCDiAmtPaid, CtrnAmtAdjustment, CtrnAmtPayment, CtrnAmtUnalloc, CtrnAmtRefund, MonthYear, MonthYearDisplay, MonthCtrnDate, YearCtrnDate}
            rowTransactionDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTransactionDetailRow)
            Return rowTransactionDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TransactionDetailDataTable = CType(MyBase.Clone,TransactionDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TransactionDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProvId = MyBase.Columns("ProvId")
            Me.columnProvName = MyBase.Columns("ProvName")
            Me.columnClntId = MyBase.Columns("ClntId")
            Me.columnClntName = MyBase.Columns("ClntName")
            Me.columnClntBalanceForward = MyBase.Columns("ClntBalanceForward")
            Me.columnCtrnDate = MyBase.Columns("CtrnDate")
            Me.columnTransacName = MyBase.Columns("TransacName")
            Me.columnCtrnAmtCharge = MyBase.Columns("CtrnAmtCharge")
            Me.columnCtrnFeeAdj = MyBase.Columns("CtrnFeeAdj")
            Me.columnCtrnCCDIAdjSum = MyBase.Columns("CtrnCCDIAdjSum")
            Me.columnCtrnCCDiAmtPaid = MyBase.Columns("CtrnCCDiAmtPaid")
            Me.columnCtrnAmtAdjustment = MyBase.Columns("CtrnAmtAdjustment")
            Me.columnCtrnAmtPayment = MyBase.Columns("CtrnAmtPayment")
            Me.columnCtrnAmtUnalloc = MyBase.Columns("CtrnAmtUnalloc")
            Me.columnCtrnAmtRefund = MyBase.Columns("CtrnAmtRefund")
            Me.columnMonthYear = MyBase.Columns("MonthYear")
            Me.columnMonthYearDisplay = MyBase.Columns("MonthYearDisplay")
            Me.columnMonthCtrnDate = MyBase.Columns("MonthCtrnDate")
            Me.columnYearCtrnDate = MyBase.Columns("YearCtrnDate")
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
            Me.columnClntBalanceForward = New Global.System.Data.DataColumn("ClntBalanceForward", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntBalanceForward)
            Me.columnCtrnDate = New Global.System.Data.DataColumn("CtrnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnDate)
            Me.columnTransacName = New Global.System.Data.DataColumn("TransacName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransacName)
            Me.columnCtrnAmtCharge = New Global.System.Data.DataColumn("CtrnAmtCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnAmtCharge)
            Me.columnCtrnFeeAdj = New Global.System.Data.DataColumn("CtrnFeeAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnFeeAdj)
            Me.columnCtrnCCDIAdjSum = New Global.System.Data.DataColumn("CtrnCCDIAdjSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnCCDIAdjSum)
            Me.columnCtrnCCDiAmtPaid = New Global.System.Data.DataColumn("CtrnCCDiAmtPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnCCDiAmtPaid)
            Me.columnCtrnAmtAdjustment = New Global.System.Data.DataColumn("CtrnAmtAdjustment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnAmtAdjustment)
            Me.columnCtrnAmtPayment = New Global.System.Data.DataColumn("CtrnAmtPayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnAmtPayment)
            Me.columnCtrnAmtUnalloc = New Global.System.Data.DataColumn("CtrnAmtUnalloc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnAmtUnalloc)
            Me.columnCtrnAmtRefund = New Global.System.Data.DataColumn("CtrnAmtRefund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnAmtRefund)
            Me.columnMonthYear = New Global.System.Data.DataColumn("MonthYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthYear)
            Me.columnMonthYearDisplay = New Global.System.Data.DataColumn("MonthYearDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthYearDisplay)
            Me.columnMonthCtrnDate = New Global.System.Data.DataColumn("MonthCtrnDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthCtrnDate)
            Me.columnYearCtrnDate = New Global.System.Data.DataColumn("YearCtrnDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearCtrnDate)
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
            Me.columnTransacName.ReadOnly = true
            Me.columnTransacName.MaxLength = 255
            Me.columnMonthYear.ReadOnly = true
            Me.columnMonthYear.MaxLength = 255
            Me.columnMonthYearDisplay.ReadOnly = true
            Me.columnMonthYearDisplay.MaxLength = 255
            Me.columnMonthCtrnDate.MaxLength = 255
            Me.columnYearCtrnDate.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTransactionDetailRow() As TransactionDetailRow
            Return CType(Me.NewRow,TransactionDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TransactionDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TransactionDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TransactionDetailRowChanged(Me, New TransactionDetailRowChangeEvent(CType(e.Row,TransactionDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TransactionDetailRowChanging(Me, New TransactionDetailRowChangeEvent(CType(e.Row,TransactionDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TransactionDetailRowDeleted(Me, New TransactionDetailRowChangeEvent(CType(e.Row,TransactionDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TransactionDetailRowDeleting(Me, New TransactionDetailRowChangeEvent(CType(e.Row,TransactionDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTransactionDetailRow(ByVal row As TransactionDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TransactionDetailDS = New TransactionDetailDS()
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
            attribute2.FixedValue = "TransactionDetailDataTable"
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
    Public Class TransactionDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableTransactionDetail As TransactionDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTransactionDetail = CType(Me.Table,TransactionDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProvId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.ProvIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvId' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.ProvIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProvName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.ProvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvName' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.ProvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.ClntIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntId' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.ClntIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.ClntNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntName' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.ClntNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntBalanceForward() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.ClntBalanceForwardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntBalanceForward' in table 'TransactionDetail' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.ClntBalanceForwardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.CtrnDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnDate' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.CtrnDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransacName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.TransacNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransacName' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.TransacNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnAmtCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.CtrnAmtChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnAmtCharge' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.CtrnAmtChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnFeeAdj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.CtrnFeeAdjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnFeeAdj' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.CtrnFeeAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnCCDIAdjSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.CtrnCCDIAdjSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnCCDIAdjSum' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.CtrnCCDIAdjSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnCCDiAmtPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.CtrnCCDiAmtPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnCCDiAmtPaid' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.CtrnCCDiAmtPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnAmtAdjustment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.CtrnAmtAdjustmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnAmtAdjustment' in table 'TransactionDetail' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.CtrnAmtAdjustmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnAmtPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.CtrnAmtPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnAmtPayment' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.CtrnAmtPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnAmtUnalloc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.CtrnAmtUnallocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnAmtUnalloc' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.CtrnAmtUnallocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnAmtRefund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.CtrnAmtRefundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnAmtRefund' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.CtrnAmtRefundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonthYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.MonthYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonthYear' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.MonthYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonthYearDisplay() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.MonthYearDisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonthYearDisplay' in table 'TransactionDetail' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.MonthYearDisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonthCtrnDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.MonthCtrnDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonthCtrnDate' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.MonthCtrnDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YearCtrnDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetail.YearCtrnDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YearCtrnDate' in table 'TransactionDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetail.YearCtrnDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvIdNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.ProvIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvIdNull()
            Me(Me.tableTransactionDetail.ProvIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvNameNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.ProvNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvNameNull()
            Me(Me.tableTransactionDetail.ProvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntIdNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.ClntIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntIdNull()
            Me(Me.tableTransactionDetail.ClntIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntNameNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.ClntNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntNameNull()
            Me(Me.tableTransactionDetail.ClntNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntBalanceForwardNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.ClntBalanceForwardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntBalanceForwardNull()
            Me(Me.tableTransactionDetail.ClntBalanceForwardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnDateNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.CtrnDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnDateNull()
            Me(Me.tableTransactionDetail.CtrnDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransacNameNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.TransacNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransacNameNull()
            Me(Me.tableTransactionDetail.TransacNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnAmtChargeNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.CtrnAmtChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnAmtChargeNull()
            Me(Me.tableTransactionDetail.CtrnAmtChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnFeeAdjNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.CtrnFeeAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnFeeAdjNull()
            Me(Me.tableTransactionDetail.CtrnFeeAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnCCDIAdjSumNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.CtrnCCDIAdjSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnCCDIAdjSumNull()
            Me(Me.tableTransactionDetail.CtrnCCDIAdjSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnCCDiAmtPaidNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.CtrnCCDiAmtPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnCCDiAmtPaidNull()
            Me(Me.tableTransactionDetail.CtrnCCDiAmtPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnAmtAdjustmentNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.CtrnAmtAdjustmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnAmtAdjustmentNull()
            Me(Me.tableTransactionDetail.CtrnAmtAdjustmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnAmtPaymentNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.CtrnAmtPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnAmtPaymentNull()
            Me(Me.tableTransactionDetail.CtrnAmtPaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnAmtUnallocNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.CtrnAmtUnallocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnAmtUnallocNull()
            Me(Me.tableTransactionDetail.CtrnAmtUnallocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnAmtRefundNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.CtrnAmtRefundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnAmtRefundNull()
            Me(Me.tableTransactionDetail.CtrnAmtRefundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthYearNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.MonthYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthYearNull()
            Me(Me.tableTransactionDetail.MonthYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthYearDisplayNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.MonthYearDisplayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthYearDisplayNull()
            Me(Me.tableTransactionDetail.MonthYearDisplayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthCtrnDateNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.MonthCtrnDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthCtrnDateNull()
            Me(Me.tableTransactionDetail.MonthCtrnDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYearCtrnDateNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetail.YearCtrnDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYearCtrnDateNull()
            Me(Me.tableTransactionDetail.YearCtrnDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TransactionDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TransactionDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TransactionDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TransactionDetailRow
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

Namespace TransactionDetailDSTableAdapters
    
    '''<summary>
    '''The adapter type the designers name; Report.GetReportData loads the rows.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TransactionDetailTableAdapter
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
