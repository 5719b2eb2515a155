'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PaymentTrackingDetailDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class PaymentTrackingDetailDS
    Inherits Global.System.Data.DataSet
    
    Private tablePaymentTrackingDetailParent As PaymentTrackingDetailParentDataTable
    
    Private tablePaymentTrackingDetailChild As PaymentTrackingDetailChildDataTable
    
    Private relationFK_PaymentTrackingDetailParent_PaymentTrackingDetailChild As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("PaymentTrackingDetailParent")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentTrackingDetailParentDataTable(ds.Tables("PaymentTrackingDetailParent")))
            End If
            If (Not (ds.Tables("PaymentTrackingDetailChild")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentTrackingDetailChildDataTable(ds.Tables("PaymentTrackingDetailChild")))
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
    Public ReadOnly Property PaymentTrackingDetailParent() As PaymentTrackingDetailParentDataTable
        Get
            Return Me.tablePaymentTrackingDetailParent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PaymentTrackingDetailChild() As PaymentTrackingDetailChildDataTable
        Get
            Return Me.tablePaymentTrackingDetailChild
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
        Dim cln As PaymentTrackingDetailDS = CType(MyBase.Clone,PaymentTrackingDetailDS)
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
            If (Not (ds.Tables("PaymentTrackingDetailParent")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentTrackingDetailParentDataTable(ds.Tables("PaymentTrackingDetailParent")))
            End If
            If (Not (ds.Tables("PaymentTrackingDetailChild")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentTrackingDetailChildDataTable(ds.Tables("PaymentTrackingDetailChild")))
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
        Me.tablePaymentTrackingDetailParent = CType(MyBase.Tables("PaymentTrackingDetailParent"),PaymentTrackingDetailParentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePaymentTrackingDetailParent) Is Nothing) Then
                Me.tablePaymentTrackingDetailParent.InitVars
            End If
        End If
        Me.tablePaymentTrackingDetailChild = CType(MyBase.Tables("PaymentTrackingDetailChild"),PaymentTrackingDetailChildDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePaymentTrackingDetailChild) Is Nothing) Then
                Me.tablePaymentTrackingDetailChild.InitVars
            End If
        End If
        Me.relationFK_PaymentTrackingDetailParent_PaymentTrackingDetailChild = Me.Relations("FK_PaymentTrackingDetailParent_PaymentTrackingDetailChild")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PaymentTrackingDetailDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PaymentTrackingDetailDS.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePaymentTrackingDetailParent = New PaymentTrackingDetailParentDataTable()
        MyBase.Tables.Add(Me.tablePaymentTrackingDetailParent)
        Me.tablePaymentTrackingDetailChild = New PaymentTrackingDetailChildDataTable()
        MyBase.Tables.Add(Me.tablePaymentTrackingDetailChild)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_PaymentTrackingDetailParent_PaymentTrackingDetailChild", New Global.System.Data.DataColumn() {Me.tablePaymentTrackingDetailParent.CtrnidColumn}, New Global.System.Data.DataColumn() {Me.tablePaymentTrackingDetailChild.CtrnIdColumn})
        Me.tablePaymentTrackingDetailChild.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        Me.relationFK_PaymentTrackingDetailParent_PaymentTrackingDetailChild = New Global.System.Data.DataRelation("FK_PaymentTrackingDetailParent_PaymentTrackingDetailChild", New Global.System.Data.DataColumn() {Me.tablePaymentTrackingDetailParent.CtrnidColumn}, New Global.System.Data.DataColumn() {Me.tablePaymentTrackingDetailChild.CtrnIdColumn}, false)
        Me.Relations.Add(Me.relationFK_PaymentTrackingDetailParent_PaymentTrackingDetailChild)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePaymentTrackingDetailParent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePaymentTrackingDetailChild() As Boolean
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
        Dim ds As PaymentTrackingDetailDS = New PaymentTrackingDetailDS()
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
    
    Public Delegate Sub PaymentTrackingDetailParentRowChangeEventHandler(ByVal sender As Object, ByVal e As PaymentTrackingDetailParentRowChangeEvent)
    
    Public Delegate Sub PaymentTrackingDetailChildRowChangeEventHandler(ByVal sender As Object, ByVal e As PaymentTrackingDetailChildRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PaymentTrackingDetailParentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnClntId As Global.System.Data.DataColumn
        
        Private columnClntName As Global.System.Data.DataColumn
        
        Private columnInsrId As Global.System.Data.DataColumn
        
        Private columnInsrPriName As Global.System.Data.DataColumn
        
        Private columnInsrPriPhone As Global.System.Data.DataColumn
        
        Private columnProvName As Global.System.Data.DataColumn
        
        Private columntranName As Global.System.Data.DataColumn
        
        Private columnCtrnid As Global.System.Data.DataColumn
        
        Private columnCtrnAmountCharge As Global.System.Data.DataColumn
        
        Private columnCtrnDateCharge As Global.System.Data.DataColumn
        
        Private columnCtrnNotes As Global.System.Data.DataColumn
        
        Private columnCCDiAmountDue As Global.System.Data.DataColumn
        
        Private columnCCdiNetDue As Global.System.Data.DataColumn
        
        Private columnCCdiAdjustment As Global.System.Data.DataColumn
        
        Private columnClntNotes As Global.System.Data.DataColumn
        
        Private columnFiled_Date As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PaymentTrackingDetailParent"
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
        Public ReadOnly Property InsrIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsrId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsrPriNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsrPriName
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
        Public ReadOnly Property CCdiAdjustmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCdiAdjustment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClntNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClntNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Filed_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiled_Date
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PaymentTrackingDetailParentRow
            Get
                Return CType(Me.Rows(index),PaymentTrackingDetailParentRow)
            End Get
        End Property
        
        Public Event PaymentTrackingDetailParentRowChanging As PaymentTrackingDetailParentRowChangeEventHandler
        
        Public Event PaymentTrackingDetailParentRowChanged As PaymentTrackingDetailParentRowChangeEventHandler
        
        Public Event PaymentTrackingDetailParentRowDeleting As PaymentTrackingDetailParentRowChangeEventHandler
        
        Public Event PaymentTrackingDetailParentRowDeleted As PaymentTrackingDetailParentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPaymentTrackingDetailParentRow(ByVal row As PaymentTrackingDetailParentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPaymentTrackingDetailParentRow( _
                    ByVal ClntName As String,  _
                    ByVal InsrPriName As String,  _
                    ByVal InsrPriPhone As String,  _
                    ByVal ProvName As String,  _
                    ByVal tranName As String,  _
                    ByVal CtrnAmountCharge As Decimal,  _
                    ByVal CtrnDateCharge As Date,  _
                    ByVal CtrnNotes As String,  _
                    ByVal CCDiAmountDue As Decimal,  _
                    ByVal CCdiNetDue As Decimal,  _
                    ByVal CCdiAdjustment As Decimal,  _
                    ByVal ClntNotes As String,  _
                    ByVal Filed_Date As Date) As PaymentTrackingDetailParentRow
            Dim rowPaymentTrackingDetailParentRow As PaymentTrackingDetailParentRow = CType(Me.NewRow,PaymentTrackingDetailParentRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ClntName, Nothing, InsrPriName, InsrPriPhone, ProvName, tranName, Nothing, CtrnAmountCharge, CtrnDateCharge, CtrnNotes, CCDiAmountDue, CCdiNetDue, CCdiAdjustment, ClntNotes, Filed_Date}
            rowPaymentTrackingDetailParentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPaymentTrackingDetailParentRow)
            Return rowPaymentTrackingDetailParentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PaymentTrackingDetailParentDataTable = CType(MyBase.Clone,PaymentTrackingDetailParentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PaymentTrackingDetailParentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClntId = MyBase.Columns("ClntId")
            Me.columnClntName = MyBase.Columns("ClntName")
            Me.columnInsrId = MyBase.Columns("InsrId")
            Me.columnInsrPriName = MyBase.Columns("InsrPriName")
            Me.columnInsrPriPhone = MyBase.Columns("InsrPriPhone")
            Me.columnProvName = MyBase.Columns("ProvName")
            Me.columntranName = MyBase.Columns("tranName")
            Me.columnCtrnid = MyBase.Columns("Ctrnid")
            Me.columnCtrnAmountCharge = MyBase.Columns("CtrnAmountCharge")
            Me.columnCtrnDateCharge = MyBase.Columns("CtrnDateCharge")
            Me.columnCtrnNotes = MyBase.Columns("CtrnNotes")
            Me.columnCCDiAmountDue = MyBase.Columns("CCDiAmountDue")
            Me.columnCCdiNetDue = MyBase.Columns("CCdiNetDue")
            Me.columnCCdiAdjustment = MyBase.Columns("CCdiAdjustment")
            Me.columnClntNotes = MyBase.Columns("ClntNotes")
            Me.columnFiled_Date = MyBase.Columns("Filed Date")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClntId = New Global.System.Data.DataColumn("ClntId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntId)
            Me.columnClntName = New Global.System.Data.DataColumn("ClntName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntName)
            Me.columnInsrId = New Global.System.Data.DataColumn("InsrId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsrId)
            Me.columnInsrPriName = New Global.System.Data.DataColumn("InsrPriName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsrPriName)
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
            Me.columnCCDiAmountDue = New Global.System.Data.DataColumn("CCDiAmountDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCDiAmountDue)
            Me.columnCCdiNetDue = New Global.System.Data.DataColumn("CCdiNetDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCdiNetDue)
            Me.columnCCdiAdjustment = New Global.System.Data.DataColumn("CCdiAdjustment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCdiAdjustment)
            Me.columnClntNotes = New Global.System.Data.DataColumn("ClntNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntNotes)
            Me.columnFiled_Date = New Global.System.Data.DataColumn("Filed Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiled_Date)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCtrnid}, false))
            Me.columnClntId.AutoIncrement = true
            Me.columnClntId.AutoIncrementSeed = -1
            Me.columnClntId.AutoIncrementStep = -1
            Me.columnClntName.ReadOnly = true
            Me.columnClntName.MaxLength = 255
            Me.columnInsrId.AutoIncrement = true
            Me.columnInsrId.AutoIncrementSeed = -1
            Me.columnInsrId.AutoIncrementStep = -1
            Me.columnInsrPriName.MaxLength = 50
            Me.columnInsrPriPhone.MaxLength = 14
            Me.columnProvName.ReadOnly = true
            Me.columnProvName.MaxLength = 255
            Me.columntranName.MaxLength = 10
            Me.columnCtrnid.AutoIncrement = true
            Me.columnCtrnid.AutoIncrementSeed = -1
            Me.columnCtrnid.AutoIncrementStep = -1
            Me.columnCtrnid.Unique = true
            Me.columnCtrnNotes.MaxLength = 255
            Me.columnClntNotes.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPaymentTrackingDetailParentRow() As PaymentTrackingDetailParentRow
            Return CType(Me.NewRow,PaymentTrackingDetailParentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaymentTrackingDetailParentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaymentTrackingDetailParentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PaymentTrackingDetailParentRowChanged(Me, New PaymentTrackingDetailParentRowChangeEvent(CType(e.Row,PaymentTrackingDetailParentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PaymentTrackingDetailParentRowChanging(Me, New PaymentTrackingDetailParentRowChangeEvent(CType(e.Row,PaymentTrackingDetailParentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PaymentTrackingDetailParentRowDeleted(Me, New PaymentTrackingDetailParentRowChangeEvent(CType(e.Row,PaymentTrackingDetailParentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PaymentTrackingDetailParentRowDeleting(Me, New PaymentTrackingDetailParentRowChangeEvent(CType(e.Row,PaymentTrackingDetailParentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePaymentTrackingDetailParentRow(ByVal row As PaymentTrackingDetailParentRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PaymentTrackingDetailDS = New PaymentTrackingDetailDS()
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
            attribute2.FixedValue = "PaymentTrackingDetailParentDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PaymentTrackingDetailChildDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCtrnId As Global.System.Data.DataColumn
        
        Private columnPaymentDate As Global.System.Data.DataColumn
        
        Private columnPallAmount As Global.System.Data.DataColumn
        
        Private columnPallAmountToDeductible As Global.System.Data.DataColumn
        
        Private columnCtrnReferenceNumber As Global.System.Data.DataColumn
        
        Private columnPMetName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PaymentTrackingDetailChild"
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
        Public ReadOnly Property CtrnIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PallAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPallAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PallAmountToDeductibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPallAmountToDeductible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnReferenceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnReferenceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PMetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMetName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PaymentTrackingDetailChildRow
            Get
                Return CType(Me.Rows(index),PaymentTrackingDetailChildRow)
            End Get
        End Property
        
        Public Event PaymentTrackingDetailChildRowChanging As PaymentTrackingDetailChildRowChangeEventHandler
        
        Public Event PaymentTrackingDetailChildRowChanged As PaymentTrackingDetailChildRowChangeEventHandler
        
        Public Event PaymentTrackingDetailChildRowDeleting As PaymentTrackingDetailChildRowChangeEventHandler
        
        Public Event PaymentTrackingDetailChildRowDeleted As PaymentTrackingDetailChildRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPaymentTrackingDetailChildRow(ByVal row As PaymentTrackingDetailChildRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPaymentTrackingDetailChildRow(ByVal parentPaymentTrackingDetailParentRowByFK_PaymentTrackingDetailParent_PaymentTrackingDetailChild As PaymentTrackingDetailParentRow, ByVal PaymentDate As Date, ByVal PallAmount As Decimal, ByVal PallAmountToDeductible As Decimal, ByVal CtrnReferenceNumber As String, ByVal PMetName As String) As PaymentTrackingDetailChildRow
            Dim rowPaymentTrackingDetailChildRow As PaymentTrackingDetailChildRow = CType(Me.NewRow,PaymentTrackingDetailChildRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PaymentDate, PallAmount, PallAmountToDeductible, CtrnReferenceNumber, PMetName}
            If (Not (parentPaymentTrackingDetailParentRowByFK_PaymentTrackingDetailParent_PaymentTrackingDetailChild) Is Nothing) Then
                columnValuesArray(0) = parentPaymentTrackingDetailParentRowByFK_PaymentTrackingDetailParent_PaymentTrackingDetailChild(7)
            End If
            rowPaymentTrackingDetailChildRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPaymentTrackingDetailChildRow)
            Return rowPaymentTrackingDetailChildRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PaymentTrackingDetailChildDataTable = CType(MyBase.Clone,PaymentTrackingDetailChildDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PaymentTrackingDetailChildDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCtrnId = MyBase.Columns("CtrnId")
            Me.columnPaymentDate = MyBase.Columns("PaymentDate")
            Me.columnPallAmount = MyBase.Columns("PallAmount")
            Me.columnPallAmountToDeductible = MyBase.Columns("PallAmountToDeductible")
            Me.columnCtrnReferenceNumber = MyBase.Columns("CtrnReferenceNumber")
            Me.columnPMetName = MyBase.Columns("PMetName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCtrnId = New Global.System.Data.DataColumn("CtrnId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnId)
            Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentDate)
            Me.columnPallAmount = New Global.System.Data.DataColumn("PallAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPallAmount)
            Me.columnPallAmountToDeductible = New Global.System.Data.DataColumn("PallAmountToDeductible", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPallAmountToDeductible)
            Me.columnCtrnReferenceNumber = New Global.System.Data.DataColumn("CtrnReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnReferenceNumber)
            Me.columnPMetName = New Global.System.Data.DataColumn("PMetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMetName)
            Me.columnCtrnReferenceNumber.MaxLength = 20
            Me.columnPMetName.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPaymentTrackingDetailChildRow() As PaymentTrackingDetailChildRow
            Return CType(Me.NewRow,PaymentTrackingDetailChildRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaymentTrackingDetailChildRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaymentTrackingDetailChildRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PaymentTrackingDetailChildRowChanged(Me, New PaymentTrackingDetailChildRowChangeEvent(CType(e.Row,PaymentTrackingDetailChildRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PaymentTrackingDetailChildRowChanging(Me, New PaymentTrackingDetailChildRowChangeEvent(CType(e.Row,PaymentTrackingDetailChildRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PaymentTrackingDetailChildRowDeleted(Me, New PaymentTrackingDetailChildRowChangeEvent(CType(e.Row,PaymentTrackingDetailChildRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PaymentTrackingDetailChildRowDeleting(Me, New PaymentTrackingDetailChildRowChangeEvent(CType(e.Row,PaymentTrackingDetailChildRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePaymentTrackingDetailChildRow(ByVal row As PaymentTrackingDetailChildRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PaymentTrackingDetailDS = New PaymentTrackingDetailDS()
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
            attribute2.FixedValue = "PaymentTrackingDetailChildDataTable"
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
    Partial Public Class PaymentTrackingDetailParentRow
        Inherits Global.System.Data.DataRow
        
        Private tablePaymentTrackingDetailParent As PaymentTrackingDetailParentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePaymentTrackingDetailParent = CType(Me.Table,PaymentTrackingDetailParentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.ClntIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntId' in table 'PaymentTrackingDetailParent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.ClntIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.ClntNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntName' in table 'PaymentTrackingDetailParent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.ClntNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsrId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.InsrIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsrId' in table 'PaymentTrackingDetailParent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.InsrIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsrPriName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.InsrPriNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsrPriName' in table 'PaymentTrackingDetailParent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.InsrPriNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsrPriPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.InsrPriPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsrPriPhone' in table 'PaymentTrackingDetailParent' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.InsrPriPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProvName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.ProvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvName' in table 'PaymentTrackingDetailParent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.ProvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tranName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.tranNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tranName' in table 'PaymentTrackingDetailParent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.tranNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ctrnid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.CtrnidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ctrnid' in table 'PaymentTrackingDetailParent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.CtrnidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnAmountCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.CtrnAmountChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnAmountCharge' in table 'PaymentTrackingDetailParent' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.CtrnAmountChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnDateCharge() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.CtrnDateChargeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnDateCharge' in table 'PaymentTrackingDetailParent' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.CtrnDateChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.CtrnNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnNotes' in table 'PaymentTrackingDetailParent' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.CtrnNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CCDiAmountDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.CCDiAmountDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCDiAmountDue' in table 'PaymentTrackingDetailParent' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.CCDiAmountDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CCdiNetDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.CCdiNetDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCdiNetDue' in table 'PaymentTrackingDetailParent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.CCdiNetDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CCdiAdjustment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.CCdiAdjustmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCdiAdjustment' in table 'PaymentTrackingDetailParent' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.CCdiAdjustmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.ClntNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntNotes' in table 'PaymentTrackingDetailParent' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.ClntNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Filed_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailParent.Filed_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Filed Date' in table 'PaymentTrackingDetailParent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailParent.Filed_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntIdNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.ClntIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntIdNull()
            Me(Me.tablePaymentTrackingDetailParent.ClntIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntNameNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.ClntNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntNameNull()
            Me(Me.tablePaymentTrackingDetailParent.ClntNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsrIdNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.InsrIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsrIdNull()
            Me(Me.tablePaymentTrackingDetailParent.InsrIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsrPriNameNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.InsrPriNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsrPriNameNull()
            Me(Me.tablePaymentTrackingDetailParent.InsrPriNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsrPriPhoneNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.InsrPriPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsrPriPhoneNull()
            Me(Me.tablePaymentTrackingDetailParent.InsrPriPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvNameNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.ProvNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvNameNull()
            Me(Me.tablePaymentTrackingDetailParent.ProvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstranNameNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.tranNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettranNameNull()
            Me(Me.tablePaymentTrackingDetailParent.tranNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnidNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.CtrnidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnidNull()
            Me(Me.tablePaymentTrackingDetailParent.CtrnidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnAmountChargeNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.CtrnAmountChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnAmountChargeNull()
            Me(Me.tablePaymentTrackingDetailParent.CtrnAmountChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnDateChargeNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.CtrnDateChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnDateChargeNull()
            Me(Me.tablePaymentTrackingDetailParent.CtrnDateChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnNotesNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.CtrnNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnNotesNull()
            Me(Me.tablePaymentTrackingDetailParent.CtrnNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCCDiAmountDueNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.CCDiAmountDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCCDiAmountDueNull()
            Me(Me.tablePaymentTrackingDetailParent.CCDiAmountDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCCdiNetDueNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.CCdiNetDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCCdiNetDueNull()
            Me(Me.tablePaymentTrackingDetailParent.CCdiNetDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCCdiAdjustmentNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.CCdiAdjustmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCCdiAdjustmentNull()
            Me(Me.tablePaymentTrackingDetailParent.CCdiAdjustmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntNotesNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.ClntNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntNotesNull()
            Me(Me.tablePaymentTrackingDetailParent.ClntNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiled_DateNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailParent.Filed_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiled_DateNull()
            Me(Me.tablePaymentTrackingDetailParent.Filed_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPaymentTrackingDetailChildRows() As PaymentTrackingDetailChildRow()
            If (Me.Table.ChildRelations("FK_PaymentTrackingDetailParent_PaymentTrackingDetailChild") Is Nothing) Then
                Return New PaymentTrackingDetailChildRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PaymentTrackingDetailParent_PaymentTrackingDetailChild")),PaymentTrackingDetailChildRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PaymentTrackingDetailChildRow
        Inherits Global.System.Data.DataRow
        
        Private tablePaymentTrackingDetailChild As PaymentTrackingDetailChildDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePaymentTrackingDetailChild = CType(Me.Table,PaymentTrackingDetailChildDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailChild.CtrnIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnId' in table 'PaymentTrackingDetailChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailChild.CtrnIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailChild.PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentDate' in table 'PaymentTrackingDetailChild' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailChild.PaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PallAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailChild.PallAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PallAmount' in table 'PaymentTrackingDetailChild' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailChild.PallAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PallAmountToDeductible() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailChild.PallAmountToDeductibleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PallAmountToDeductible' in table 'PaymentTrackingDetailChi"& _ 
                            "ld' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailChild.PallAmountToDeductibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailChild.CtrnReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnReferenceNumber' in table 'PaymentTrackingDetailChild"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailChild.CtrnReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PMetName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaymentTrackingDetailChild.PMetNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMetName' in table 'PaymentTrackingDetailChild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaymentTrackingDetailChild.PMetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentTrackingDetailParentRow() As PaymentTrackingDetailParentRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PaymentTrackingDetailParent_PaymentTrackingDetailChild")),PaymentTrackingDetailParentRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PaymentTrackingDetailParent_PaymentTrackingDetailChild"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnIdNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailChild.CtrnIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnIdNull()
            Me(Me.tablePaymentTrackingDetailChild.CtrnIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentDateNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailChild.PaymentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentDateNull()
            Me(Me.tablePaymentTrackingDetailChild.PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPallAmountNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailChild.PallAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPallAmountNull()
            Me(Me.tablePaymentTrackingDetailChild.PallAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPallAmountToDeductibleNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailChild.PallAmountToDeductibleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPallAmountToDeductibleNull()
            Me(Me.tablePaymentTrackingDetailChild.PallAmountToDeductibleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrnReferenceNumberNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailChild.CtrnReferenceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrnReferenceNumberNull()
            Me(Me.tablePaymentTrackingDetailChild.CtrnReferenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPMetNameNull() As Boolean
            Return Me.IsNull(Me.tablePaymentTrackingDetailChild.PMetNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPMetNameNull()
            Me(Me.tablePaymentTrackingDetailChild.PMetNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PaymentTrackingDetailParentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PaymentTrackingDetailParentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PaymentTrackingDetailParentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PaymentTrackingDetailParentRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PaymentTrackingDetailChildRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PaymentTrackingDetailChildRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PaymentTrackingDetailChildRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PaymentTrackingDetailChildRow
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

Namespace PaymentTrackingDetailDSTableAdapters
    
    '''<summary>
    '''The adapter type the designers name; Report.GetReportData loads the rows.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PaymentTrackingDetailParentTableAdapter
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
