'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PaymentGapAnalysisDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class PaymentGapAnalysisDS
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle to the single table. InitClass sets it on construction, and InitVars sets it
    ''' again after deserialization, cloning, an XML read or any table or relation removal. It is
    ''' Nothing whenever the Tables collection holds no table named PaymentGapAnalysis.
    ''' </summary>
    Private tablePaymentGapAnalysis As PaymentGapAnalysisDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts at IncludeSchema, and
    ''' InitClass sets the same value again, so a new instance writes its schema alongside its data
    ''' unless a caller changes the mode.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the table and all its columns are created as
        ' one initialization step before the instance is used.
        Me.BeginInit
        Me.InitClass
        ' A single delegate serves both collections, so removing either a table or a relation
        ' reaches SchemaChanged. It is attached only after InitClass, so the Tables.Add inside
        ' InitClass does not pass through it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Deserialization constructor. Passing false asks the base not to build the schema itself,
        ' so the code below builds it. Which path runs depends on whether the stream was written
        ' in binary or in XML form.
        MyBase.New(info, context, false)
        ' Binary form: by this point the base has already restored the tables. InitVars(false)
        ' only rebinds the table field and leaves the table's column fields untouched. The early
        ' Return skips the XmlSchema entry and the handler wiring further down.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML form: the "XmlSchema" entry holds the schema as text. Both branches below parse it
        ' from a StringReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first loaded into a scratch DataSet, then moved into
        ' this typed instance by wrapping the table, copying the dataset settings and merging.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A typed table is added only if the scratch schema has a table under this exact name.
            ' Otherwise none is added, and the later InitVars leaves tablePaymentGapAnalysis as
            ' Nothing.
            If (Not (ds.Tables("PaymentGapAnalysis")) Is Nothing) Then
                ' The wrapping constructor copies only table-level settings and no columns. The
                ' columns come in through the Merge below, which is why Merge has to run before
                ' InitVars.
                MyBase.Tables.Add(New PaymentGapAnalysisDataTable(ds.Tables("PaymentGapAnalysis")))
            End If
            ' InitClass never runs on this path, so the dataset-level settings come from the
            ' serialized schema rather than from InitClass defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges false with MissingSchemaAction.Add adds every column, and any other
            ' table, that exists in the scratch schema but not in this dataset. InitVars then
            ' finds the columns by name. Run in the other order, every column field would be
            ' Nothing.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an included schema, the schema text is read straight into this dataset. No
            ' typed table is created on this path, and no InitVars call follows it here.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema exists, so each value has a column to go into.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so schema building above never starts a rebind partway
        ' through.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PaymentGapAnalysis() As PaymentGapAnalysisDataTable
        Get
            ' Returns the cached field rather than looking the table up, so it reflects the last
            ' InitClass or InitVars call and can be Nothing.
            Return Me.tablePaymentGapAnalysis
        End Get
    End Property
    
    ''' <summary>
    ''' The mode is stored per instance in _schemaSerializationMode. Clone copies it to the copy,
    ''' and InitClass resets it to IncludeSchema.
    ''' </summary>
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
    
    ''' <summary>
    ''' Tables and Relations are shadowed only to hide them from designer serialization. Both return
    ''' the base collections unchanged, so changes made through them still reach SchemaChanged.
    ''' </summary>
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
        ' The base Clone copies the schema but no rows. InitVars then rebinds the copy's table
        ' field and column fields by name, so the copy's accessors reach the copy's own table
        ' instead of anything left over from its construction.
        Dim cln As PaymentGapAnalysisDS = CType(MyBase.Clone,PaymentGapAnalysisDS)
        cln.InitVars
        ' The mode is copied explicitly so the clone serializes the same way as the source.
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
        ' The XML read path picks a branch by checking whether the incoming XML carries its own
        ' schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes every existing table, including the one InitClass created. Without it,
            ' adding the incoming table under the same name would raise a duplicate-name error.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch DataSet receives both the schema and the data from the reader. Merge
            ' then copies both into this instance.
            ds.ReadXml(reader)
            If (Not (ds.Tables("PaymentGapAnalysis")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentGapAnalysisDataTable(ds.Tables("PaymentGapAnalysis")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Adds the columns the wrapped table still lacks and copies the rows. InitVars must
            ' come after it so the column fields can be found.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an included schema, the XML is read into the schema this instance already
            ' has. InitVars then rebinds in case the read added or replaced tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes this dataset's schema into memory and parses it back, producing an XmlSchema
        ' object for callers such as the two schema-provider methods.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end. Rewinding to 0 lets XmlSchema.Read see the
        ' whole document instead of nothing.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name and casts it. A table under this name that is not a
        ' PaymentGapAnalysisDataTable makes the cast throw, and no table at all yields Nothing.
        Me.tablePaymentGapAnalysis = CType(MyBase.Tables("PaymentGapAnalysis"),PaymentGapAnalysisDataTable)
        ' initTable is false only on the binary deserialization path, where column rebinding is
        ' skipped. The Nothing check keeps a missing table from causing a null call.
        If (initTable = true) Then
            If (Not (Me.tablePaymentGapAnalysis) Is Nothing) Then
                Me.tablePaymentGapAnalysis.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PaymentGapAnalysisDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PaymentGapAnalysisDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePaymentGapAnalysis = New PaymentGapAnalysisDataTable()
        ' The table is added through MyBase.Tables. Any CollectionChanged handlers already
        ' attached see this as an Add action, which SchemaChanged ignores.
        MyBase.Tables.Add(Me.tablePaymentGapAnalysis)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePaymentGapAnalysis() As Boolean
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
        ' A throwaway instance is built only to read its namespace and produce its schema.
        Dim ds As PaymentGapAnalysisDS = New PaymentGapAnalysisDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already has schemas for the target namespace, each one is serialized and
        ' compared byte by byte with dsSchema. An exact match means nothing needs to be added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) discards the previous candidate's bytes, so each comparison
                    ' starts from an empty s2.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Different lengths rule out equality without reading any bytes. Both streams
                    ' are rewound only when the lengths agree.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads s1 and s2 in step until a pair of bytes differs or s1 runs out.
                        ' For example, with both 1200 bytes long and the first difference at index
                        ' 37, reading stops with s1.Position at 38, so the check below fails and
                        ' the next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' s1.Position equal to s1.Length means the loop consumed every byte. The
                        ' type is returned without adding dsSchema, so repeated calls do not
                        ' register the same schema twice.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block runs on every exit, including the early Return inside the
                ' loop, so both memory streams are always closed.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had no schema for the namespace, or none that matched byte for byte.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the row already cast to
    ''' PaymentGapAnalysisRow together with the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub PaymentGapAnalysisRowChangeEventHandler(ByVal sender As Object, ByVal e As PaymentGapAnalysisRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PaymentGapAnalysisDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column objects used by the typed row properties. InitClass creates them, and
        ''' InitVars rebinds them by column name. A field whose column is absent from Columns stays
        ''' Nothing.
        ''' </summary>
        Private columnClntId As Global.System.Data.DataColumn
        
        Private columnClntName As Global.System.Data.DataColumn
        
        Private columnClntNotes As Global.System.Data.DataColumn
        
        Private columnInsrId As Global.System.Data.DataColumn
        
        Private columnInsurance_Name As Global.System.Data.DataColumn
        
        Private columnInsrPriPhone As Global.System.Data.DataColumn
        
        Private columnProvName As Global.System.Data.DataColumn
        
        Private columntranName As Global.System.Data.DataColumn
        
        Private columnCtrnid As Global.System.Data.DataColumn
        
        Private columnCtrnAmountCharge As Global.System.Data.DataColumn
        
        Private columnCtrnDateCharge As Global.System.Data.DataColumn
        
        Private columnCtrnNotes As Global.System.Data.DataColumn
        
        Private columnFiled_Date As Global.System.Data.DataColumn
        
        Private columnCCDiAmountDue As Global.System.Data.DataColumn
        
        Private columnCCdiNetDue As Global.System.Data.DataColumn
        
        Private columnCcdiAdjustment As Global.System.Data.DataColumn
        
        Private columnCcdiAmountPaid As Global.System.Data.DataColumn
        
        Private columnIsGap As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The table name is set before InitClass, so the dataset can find the table by name
            ' once it is added.
            MyBase.New
            Me.TableName = "PaymentGapAnalysis"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its dataset's value. Otherwise the new table keeps inheriting from
            ' whichever dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, not by reference.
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
            ' The base restores the columns and rows from the serialized data. InitVars then binds
            ' the column fields to the restored columns by name.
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
        Public ReadOnly Property ClntNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClntNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsrIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsrId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Insurance_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsurance_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsrPriPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsrPriPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tranNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnAmountChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnAmountCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnDateChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnDateCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Filed_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiled_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CCDiAmountDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCDiAmountDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CCdiNetDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCdiNetDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CcdiAdjustmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcdiAdjustment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CcdiAmountPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcdiAmountPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsGapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGap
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PaymentGapAnalysisRow
            Get
                Return CType(Me.Rows(index),PaymentGapAnalysisRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These events are raised by the OnRow overrides below, after the matching base DataTable
        ''' events. They fire only while at least one handler is attached.
        ''' </summary>
        Public Event PaymentGapAnalysisRowChanging As PaymentGapAnalysisRowChangeEventHandler
        
        Public Event PaymentGapAnalysisRowChanged As PaymentGapAnalysisRowChangeEventHandler
        
        Public Event PaymentGapAnalysisRowDeleting As PaymentGapAnalysisRowChangeEventHandler
        
        Public Event PaymentGapAnalysisRowDeleted As PaymentGapAnalysisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPaymentGapAnalysisRow(ByVal row As PaymentGapAnalysisRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPaymentGapAnalysisRow( _
                    ByVal ClntName As String,  _
                    ByVal ClntNotes As String,  _
                    ByVal Insurance_Name As String,  _
                    ByVal InsrPriPhone As String,  _
                    ByVal ProvName As String,  _
                    ByVal tranName As String,  _
                    ByVal CtrnAmountCharge As Decimal,  _
                    ByVal CtrnDateCharge As Date,  _
                    ByVal CtrnNotes As String,  _
                    ByVal Filed_Date As Date,  _
                    ByVal CCDiAmountDue As Decimal,  _
                    ByVal CCdiNetDue As Decimal,  _
                    ByVal CcdiAdjustment As Decimal,  _
                    ByVal CcdiAmountPaid As Decimal,  _
                    ByVal IsGap As String) As PaymentGapAnalysisRow
            ' NewRow goes through NewRowFromBuilder, so the cast holds. The new detached row
            ' already has its next auto-increment values filled in.
            Dim rowPaymentGapAnalysisRow As PaymentGapAnalysisRow = CType(Me.NewRow,PaymentGapAnalysisRow)
            ' The 18 slots must follow the column order of InitClass. Nothing at positions 0, 3
            ' and 8 (ClntId, InsrId, Ctrnid) leaves the row's auto-increment values in place. On
            ' an empty table the first row gets -1 in each of those columns and the next row gets
            ' -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, ClntName, ClntNotes, Nothing, Insurance_Name, InsrPriPhone, ProvName, tranName, Nothing, CtrnAmountCharge, CtrnDateCharge, CtrnNotes, Filed_Date, CCDiAmountDue, CCdiNetDue, CcdiAdjustment, CcdiAmountPaid, IsGap}
            ' ItemArray writes every column at once and applies each column's type and MaxLength
            ' checks. For example, a tranName longer than 10 characters is rejected. ClntName,
            ' ProvName and IsGap are read-only columns, but the row is still detached here, so
            ' they can be filled in.
            rowPaymentGapAnalysisRow.ItemArray = columnValuesArray
            ' Attaching the row raises the Changing and Changed events with the Add action. From
            ' then on the read-only columns can no longer be changed.
            Me.Rows.Add(rowPaymentGapAnalysisRow)
            Return rowPaymentGapAnalysisRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PaymentGapAnalysisDataTable = CType(MyBase.Clone,PaymentGapAnalysisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PaymentGapAnalysisDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClntId = MyBase.Columns("ClntId")
            Me.columnClntName = MyBase.Columns("ClntName")
            Me.columnClntNotes = MyBase.Columns("ClntNotes")
            Me.columnInsrId = MyBase.Columns("InsrId")
            Me.columnInsurance_Name = MyBase.Columns("Insurance Name")
            Me.columnInsrPriPhone = MyBase.Columns("InsrPriPhone")
            Me.columnProvName = MyBase.Columns("ProvName")
            Me.columntranName = MyBase.Columns("tranName")
            Me.columnCtrnid = MyBase.Columns("Ctrnid")
            Me.columnCtrnAmountCharge = MyBase.Columns("CtrnAmountCharge")
            Me.columnCtrnDateCharge = MyBase.Columns("CtrnDateCharge")
            Me.columnCtrnNotes = MyBase.Columns("CtrnNotes")
            Me.columnFiled_Date = MyBase.Columns("Filed Date")
            Me.columnCCDiAmountDue = MyBase.Columns("CCDiAmountDue")
            Me.columnCCdiNetDue = MyBase.Columns("CCdiNetDue")
            Me.columnCcdiAdjustment = MyBase.Columns("CcdiAdjustment")
            Me.columnCcdiAmountPaid = MyBase.Columns("CcdiAmountPaid")
            Me.columnIsGap = MyBase.Columns("IsGap")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClntId = New Global.System.Data.DataColumn("ClntId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntId)
            Me.columnClntName = New Global.System.Data.DataColumn("ClntName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntName)
            Me.columnClntNotes = New Global.System.Data.DataColumn("ClntNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntNotes)
            Me.columnInsrId = New Global.System.Data.DataColumn("InsrId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsrId)
            Me.columnInsurance_Name = New Global.System.Data.DataColumn("Insurance Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsurance_Name)
            Me.columnInsrPriPhone = New Global.System.Data.DataColumn("InsrPriPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsrPriPhone)
            Me.columnProvName = New Global.System.Data.DataColumn("ProvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvName)
            Me.columntranName = New Global.System.Data.DataColumn("tranName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranName)
            Me.columnCtrnid = New Global.System.Data.DataColumn("Ctrnid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnid)
            Me.columnCtrnAmountCharge = New Global.System.Data.DataColumn("CtrnAmountCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnAmountCharge)
            Me.columnCtrnDateCharge = New Global.System.Data.DataColumn("CtrnDateCharge", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnDateCharge)
            Me.columnCtrnNotes = New Global.System.Data.DataColumn("CtrnNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnNotes)
            Me.columnFiled_Date = New Global.System.Data.DataColumn("Filed Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiled_Date)
            Me.columnCCDiAmountDue = New Global.System.Data.DataColumn("CCDiAmountDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCDiAmountDue)
            Me.columnCCdiNetDue = New Global.System.Data.DataColumn("CCdiNetDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCdiNetDue)
            Me.columnCcdiAdjustment = New Global.System.Data.DataColumn("CcdiAdjustment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcdiAdjustment)
            Me.columnCcdiAmountPaid = New Global.System.Data.DataColumn("CcdiAmountPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcdiAmountPaid)
            Me.columnIsGap = New Global.System.Data.DataColumn("IsGap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGap)
            ' A seed of -1 and a step of -1 make new rows count down: -1, -2, -3 and so on. The
            ' same scheme is applied to InsrId and Ctrnid below.
            Me.columnClntId.AutoIncrement = true
            Me.columnClntId.AutoIncrementSeed = -1
            Me.columnClntId.AutoIncrementStep = -1
            ' A read-only column accepts values only while a row is detached. Once the row is in
            ' the table, assigning ClntName throws. The same holds for ProvName and IsGap.
            Me.columnClntName.ReadOnly = true
            Me.columnClntName.MaxLength = 255
            ' A very large length cap for this text column. Longer strings are rejected when
            ' assigned.
            Me.columnClntNotes.MaxLength = 536870910
            Me.columnInsrId.AutoIncrement = true
            Me.columnInsrId.AutoIncrementSeed = -1
            Me.columnInsrId.AutoIncrementStep = -1
            ' Each MaxLength caps string length on assignment. For example, a 15-character
            ' InsrPriPhone is rejected against its limit of 14.
            Me.columnInsurance_Name.MaxLength = 50
            Me.columnInsrPriPhone.MaxLength = 14
            Me.columnProvName.ReadOnly = true
            Me.columnProvName.MaxLength = 255
            Me.columntranName.MaxLength = 10
            Me.columnCtrnid.AutoIncrement = true
            Me.columnCtrnid.AutoIncrementSeed = -1
            Me.columnCtrnid.AutoIncrementStep = -1
            Me.columnCtrnNotes.MaxLength = 255
            ' The caption is only a display label. Lookups by name, including in InitVars and the
            ' row error messages, still use "Filed Date".
            Me.columnFiled_Date.Caption = "CtrnInsrFiledPrimeDate"
            Me.columnIsGap.ReadOnly = true
            Me.columnIsGap.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPaymentGapAnalysisRow() As PaymentGapAnalysisRow
            Return CType(Me.NewRow,PaymentGapAnalysisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaymentGapAnalysisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaymentGapAnalysisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first, so plain RowChanged handlers see the change before the typed
            ' event. The PaymentGapAnalysisRowChangedEvent backing field is Nothing when no
            ' handler is attached, which skips creating the argument object.
            MyBase.OnRowChanged(e)
            If (Not (Me.PaymentGapAnalysisRowChangedEvent) Is Nothing) Then
                RaiseEvent PaymentGapAnalysisRowChanged(Me, New PaymentGapAnalysisRowChangeEvent(CType(e.Row,PaymentGapAnalysisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the Changing stage. A handler that throws here stops the change
            ' before it is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.PaymentGapAnalysisRowChangingEvent) Is Nothing) Then
                RaiseEvent PaymentGapAnalysisRowChanging(Me, New PaymentGapAnalysisRowChangeEvent(CType(e.Row,PaymentGapAnalysisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleted stage: the row has already been marked deleted when the typed event is
            ' raised.
            MyBase.OnRowDeleted(e)
            If (Not (Me.PaymentGapAnalysisRowDeletedEvent) Is Nothing) Then
                RaiseEvent PaymentGapAnalysisRowDeleted(Me, New PaymentGapAnalysisRowChangeEvent(CType(e.Row,PaymentGapAnalysisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting stage: runs before the delete takes effect, after the base handlers.
            MyBase.OnRowDeleting(e)
            If (Not (Me.PaymentGapAnalysisRowDeletingEvent) Is Nothing) Then
                RaiseEvent PaymentGapAnalysisRowDeleting(Me, New PaymentGapAnalysisRowChangeEvent(CType(e.Row,PaymentGapAnalysisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePaymentGapAnalysisRow(ByVal row As PaymentGapAnalysisRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PaymentGapAnalysisDS = New PaymentGapAnalysisDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero to unbounded elements from the XML Schema namespace.
            ' Lax processing validates them only where a declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires exactly one element from the diffgram namespace, which
            ' carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed values pin the namespace and table type name, so the schema describes only
            ' this typed table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PaymentGapAnalysisDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same add-once check as GetTypedDataSetSchema: dsSchema is compared byte by byte
            ' against every schema already registered for its target namespace, and it is added
            ' only when none matches.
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
                            
                            ' Stops at the first differing byte or at the end of s1. Reaching the
                            ' end means every byte matched.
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
            ' Reached when no registered schema matched, so the dataset schema is added once here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PaymentGapAnalysisRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, cached once at construction so every property can reach
        ''' its column object without a cast.
        ''' </summary>
        Private tablePaymentGapAnalysis As PaymentGapAnalysisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are created only through NewRowFromBuilder on the typed table, so the cast of
            ' Me.Table succeeds.
            Me.tablePaymentGapAnalysis = CType(Me.Table,PaymentGapAnalysisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntId() As Integer
            Get
                ' Getter pattern shared by every property below: CType throws InvalidCastException
                ' when the cell holds DBNull, and that is rethrown as StrongTypingException naming
                ' the column. Call IsClntIdNull first when the value may be missing. Setters write
                ' through the DataRow indexer, which enforces type, MaxLength and read-only rules.
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.ClntIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntId' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning to an attached row raises the table's Changing and Changed events with
                ' the Change action.
                Me(Me.tablePaymentGapAnalysis.ClntIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntName() As String
            Get
                Try 
                    ' A DBNull cell cannot be converted to String either, so a missing ClntName
                    ' also ends in StrongTypingException rather than returning Nothing.
                    Return CType(Me(Me.tablePaymentGapAnalysis.ClntNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntName' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                ' ClntName is a read-only column, so this assignment throws once the row is in its
                ' table.
                Me(Me.tablePaymentGapAnalysis.ClntNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.ClntNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntNotes' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentGapAnalysis.ClntNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsrId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.InsrIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsrId' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentGapAnalysis.InsrIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Insurance_Name() As String
            Get
                Try 
                    ' The error message uses the stored column name "Insurance Name", not the
                    ' property name.
                    Return CType(Me(Me.tablePaymentGapAnalysis.Insurance_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Insurance Name' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentGapAnalysis.Insurance_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsrPriPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.InsrPriPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsrPriPhone' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                ' InsrPriPhone is capped at 14 characters, so a longer value is rejected here.
                Me(Me.tablePaymentGapAnalysis.InsrPriPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProvName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.ProvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvName' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                ' ProvName is read-only, so this setter works only on a detached row.
                Me(Me.tablePaymentGapAnalysis.ProvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tranName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.tranNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tranName' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                ' tranName is capped at 10 characters.
                Me(Me.tablePaymentGapAnalysis.tranNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ctrnid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.CtrnidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ctrnid' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentGapAnalysis.CtrnidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnAmountCharge() As Decimal
            Get
                Try 
                    ' Decimal getters follow the same rule: a DBNull amount throws rather than
                    ' reading as zero.
                    Return CType(Me(Me.tablePaymentGapAnalysis.CtrnAmountChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnAmountCharge' in table 'PaymentGapAnalysis' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentGapAnalysis.CtrnAmountChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnDateCharge() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.CtrnDateChargeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnDateCharge' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentGapAnalysis.CtrnDateChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.CtrnNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnNotes' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentGapAnalysis.CtrnNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Filed_Date() As Date
            Get
                Try 
                    ' The message names the column "Filed Date", while its caption differs.
                    Return CType(Me(Me.tablePaymentGapAnalysis.Filed_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Filed Date' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentGapAnalysis.Filed_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CCDiAmountDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.CCDiAmountDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCDiAmountDue' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentGapAnalysis.CCDiAmountDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CCdiNetDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.CCdiNetDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCdiNetDue' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentGapAnalysis.CCdiNetDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CcdiAdjustment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.CcdiAdjustmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CcdiAdjustment' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentGapAnalysis.CcdiAdjustmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CcdiAmountPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.CcdiAmountPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CcdiAmountPaid' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentGapAnalysis.CcdiAmountPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsGap() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentGapAnalysis.IsGapColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGap' in table 'PaymentGapAnalysis' is DBNull.", e)
                End Try
            End Get
            Set
                ' IsGap is read-only, so writing to it on an attached row throws.
                Me(Me.tablePaymentGapAnalysis.IsGapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntIdNull() As Boolean
            ' IsNull checks the current value of the cell. Use it before calling any getter that
            ' might hit DBNull.
            Return Me.IsNull(Me.tablePaymentGapAnalysis.ClntIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntIdNull()
            ' Writes DBNull, after which the ClntId getter throws until a value is set. On an
            ' attached row this raises the change events like any other assignment.
            Me(Me.tablePaymentGapAnalysis.ClntIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntNameNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.ClntNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntNameNull()
            ' ClntName is read-only, so clearing it also throws once the row is attached.
            Me(Me.tablePaymentGapAnalysis.ClntNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntNotesNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.ClntNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntNotesNull()
            Me(Me.tablePaymentGapAnalysis.ClntNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsrIdNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.InsrIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsrIdNull()
            Me(Me.tablePaymentGapAnalysis.InsrIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsurance_NameNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.Insurance_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsurance_NameNull()
            Me(Me.tablePaymentGapAnalysis.Insurance_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsrPriPhoneNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.InsrPriPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsrPriPhoneNull()
            Me(Me.tablePaymentGapAnalysis.InsrPriPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvNameNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.ProvNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvNameNull()
            ' ProvName is read-only; the same restriction applies as for SetClntNameNull.
            Me(Me.tablePaymentGapAnalysis.ProvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstranNameNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.tranNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettranNameNull()
            Me(Me.tablePaymentGapAnalysis.tranNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnidNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.CtrnidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnidNull()
            Me(Me.tablePaymentGapAnalysis.CtrnidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnAmountChargeNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.CtrnAmountChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnAmountChargeNull()
            Me(Me.tablePaymentGapAnalysis.CtrnAmountChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnDateChargeNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.CtrnDateChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnDateChargeNull()
            Me(Me.tablePaymentGapAnalysis.CtrnDateChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnNotesNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.CtrnNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnNotesNull()
            Me(Me.tablePaymentGapAnalysis.CtrnNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiled_DateNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.Filed_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiled_DateNull()
            Me(Me.tablePaymentGapAnalysis.Filed_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCCDiAmountDueNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.CCDiAmountDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCCDiAmountDueNull()
            Me(Me.tablePaymentGapAnalysis.CCDiAmountDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCCdiNetDueNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.CCdiNetDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCCdiNetDueNull()
            Me(Me.tablePaymentGapAnalysis.CCdiNetDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCcdiAdjustmentNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.CcdiAdjustmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCcdiAdjustmentNull()
            Me(Me.tablePaymentGapAnalysis.CcdiAdjustmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCcdiAmountPaidNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.CcdiAmountPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCcdiAmountPaidNull()
            Me(Me.tablePaymentGapAnalysis.CcdiAmountPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsGapNull() As Boolean
            Return Me.IsNull(Me.tablePaymentGapAnalysis.IsGapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsGapNull()
            ' IsGap is read-only; clearing it is possible only on a detached row.
            Me(Me.tablePaymentGapAnalysis.IsGapColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PaymentGapAnalysisRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event refers to, already cast to the typed class by the raising override.
        ''' </summary>
        Private eventRow As PaymentGapAnalysisRow
        
        ''' <summary>
        ''' The DataRowAction passed on unchanged from the base event, for example Add, Change or
        ''' Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PaymentGapAnalysisRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both values are fixed at construction and exposed only through read-only properties.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PaymentGapAnalysisRow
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
