'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ManagedCareDetailDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ManagedCareDetailDS
    Inherits Global.System.Data.DataSet
    
    Private tableIncludedProcedures As IncludedProceduresDataTable
    
    Private tableManagedCareDetail As ManagedCareDetailDataTable
    
    Private relationManagedCareDetail_IncludedProcedures As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("IncludedProcedures")) Is Nothing) Then
                MyBase.Tables.Add(New IncludedProceduresDataTable(ds.Tables("IncludedProcedures")))
            End If
            If (Not (ds.Tables("ManagedCareDetail")) Is Nothing) Then
                MyBase.Tables.Add(New ManagedCareDetailDataTable(ds.Tables("ManagedCareDetail")))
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
    Public ReadOnly Property IncludedProcedures() As IncludedProceduresDataTable
        Get
            Return Me.tableIncludedProcedures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ManagedCareDetail() As ManagedCareDetailDataTable
        Get
            Return Me.tableManagedCareDetail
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
        Dim cln As ManagedCareDetailDS = CType(MyBase.Clone,ManagedCareDetailDS)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("IncludedProcedures")) Is Nothing) Then
                MyBase.Tables.Add(New IncludedProceduresDataTable(ds.Tables("IncludedProcedures")))
            End If
            If (Not (ds.Tables("ManagedCareDetail")) Is Nothing) Then
                MyBase.Tables.Add(New ManagedCareDetailDataTable(ds.Tables("ManagedCareDetail")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableIncludedProcedures = CType(MyBase.Tables("IncludedProcedures"),IncludedProceduresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncludedProcedures) Is Nothing) Then
                Me.tableIncludedProcedures.InitVars
            End If
        End If
        Me.tableManagedCareDetail = CType(MyBase.Tables("ManagedCareDetail"),ManagedCareDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableManagedCareDetail) Is Nothing) Then
                Me.tableManagedCareDetail.InitVars
            End If
        End If
        Me.relationManagedCareDetail_IncludedProcedures = Me.Relations("ManagedCareDetail_IncludedProcedures")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ManagedCareDetailDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ManagedCareDetailDS.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableIncludedProcedures = New IncludedProceduresDataTable
        MyBase.Tables.Add(Me.tableIncludedProcedures)
        Me.tableManagedCareDetail = New ManagedCareDetailDataTable
        MyBase.Tables.Add(Me.tableManagedCareDetail)
        Me.relationManagedCareDetail_IncludedProcedures = New Global.System.Data.DataRelation("ManagedCareDetail_IncludedProcedures", New Global.System.Data.DataColumn() {Me.tableManagedCareDetail.CareIdColumn}, New Global.System.Data.DataColumn() {Me.tableIncludedProcedures.CareIdColumn}, false)
        Me.Relations.Add(Me.relationManagedCareDetail_IncludedProcedures)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIncludedProcedures() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeManagedCareDetail() As Boolean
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
        Dim ds As ManagedCareDetailDS = New ManagedCareDetailDS
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Delegate Sub ManagedCareDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As ManagedCareDetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub IncludedProceduresRowChangeEventHandler(ByVal sender As Object, ByVal e As IncludedProceduresRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class IncludedProceduresDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCareId As Global.System.Data.DataColumn
        
        Private columnProcCode As Global.System.Data.DataColumn
        
        Private columnProcDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IncludedProcedures"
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
        Public ReadOnly Property CareIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcDescription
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IncludedProceduresRow
            Get
                Return CType(Me.Rows(index),IncludedProceduresRow)
            End Get
        End Property
        
        Public Event IncludedProceduresRowChanging As IncludedProceduresRowChangeEventHandler
        
        Public Event IncludedProceduresRowChanged As IncludedProceduresRowChangeEventHandler
        
        Public Event IncludedProceduresRowDeleting As IncludedProceduresRowChangeEventHandler
        
        Public Event IncludedProceduresRowDeleted As IncludedProceduresRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIncludedProceduresRow(ByVal row As IncludedProceduresRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIncludedProceduresRow(ByVal parentManagedCareDetailRowByManagedCareDetail_IncludedProcedures As ManagedCareDetailRow, ByVal ProcCode As String, ByVal ProcDescription As String) As IncludedProceduresRow
            Dim rowIncludedProceduresRow As IncludedProceduresRow = CType(Me.NewRow,IncludedProceduresRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ProcCode, ProcDescription}
            If (Not (parentManagedCareDetailRowByManagedCareDetail_IncludedProcedures) Is Nothing) Then
                columnValuesArray(0) = parentManagedCareDetailRowByManagedCareDetail_IncludedProcedures(5)
            End If
            rowIncludedProceduresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIncludedProceduresRow)
            Return rowIncludedProceduresRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IncludedProceduresDataTable = CType(MyBase.Clone,IncludedProceduresDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IncludedProceduresDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCareId = MyBase.Columns("CareId")
            Me.columnProcCode = MyBase.Columns("ProcCode")
            Me.columnProcDescription = MyBase.Columns("ProcDescription")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCareId = New Global.System.Data.DataColumn("CareId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareId)
            Me.columnProcCode = New Global.System.Data.DataColumn("ProcCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcCode)
            Me.columnProcDescription = New Global.System.Data.DataColumn("ProcDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcDescription)
            Me.columnProcCode.MaxLength = 10
            Me.columnProcDescription.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIncludedProceduresRow() As IncludedProceduresRow
            Return CType(Me.NewRow,IncludedProceduresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IncludedProceduresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IncludedProceduresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IncludedProceduresRowChanged(Me, New IncludedProceduresRowChangeEvent(CType(e.Row,IncludedProceduresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IncludedProceduresRowChanging(Me, New IncludedProceduresRowChangeEvent(CType(e.Row,IncludedProceduresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IncludedProceduresRowDeleted(Me, New IncludedProceduresRowChangeEvent(CType(e.Row,IncludedProceduresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IncludedProceduresRowDeleting(Me, New IncludedProceduresRowChangeEvent(CType(e.Row,IncludedProceduresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveIncludedProceduresRow(ByVal row As IncludedProceduresRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ManagedCareDetailDS = New ManagedCareDetailDS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "IncludedProceduresDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class ManagedCareDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnclntid As Global.System.Data.DataColumn
        
        Private columnClntName As Global.System.Data.DataColumn
        
        Private columnClntNotes As Global.System.Data.DataColumn
        
        Private columnProvName As Global.System.Data.DataColumn
        
        Private columnCPolId As Global.System.Data.DataColumn
        
        Private columnCareId As Global.System.Data.DataColumn
        
        Private columnInsrName As Global.System.Data.DataColumn
        
        Private columnCPolicyType As Global.System.Data.DataColumn
        
        Private columnCpolActiveind As Global.System.Data.DataColumn
        
        Private columnInsrLabel As Global.System.Data.DataColumn
        
        Private columnCareFromDate As Global.System.Data.DataColumn
        
        Private columnCareToDate As Global.System.Data.DataColumn
        
        Private columnCareVisitsAuthorized As Global.System.Data.DataColumn
        
        Private columnCareVisitsRemaining As Global.System.Data.DataColumn
        
        Private columnCareVisitsUsed As Global.System.Data.DataColumn
        
        Private columnCareActive As Global.System.Data.DataColumn
        
        Private columnCareAuthorizationNumber As Global.System.Data.DataColumn
        
        Private columnCareAuthorizationDate As Global.System.Data.DataColumn
        
        Private columnCareNotes As Global.System.Data.DataColumn
        
        Private columnCareIncludeAllProcInd As Global.System.Data.DataColumn
        
        Private columnProceduresLabel As Global.System.Data.DataColumn
        
        Private columnCareFromDateFormated As Global.System.Data.DataColumn
        
        Private columnCareToDateFormated As Global.System.Data.DataColumn
        
        Private columnPolicyLabel As Global.System.Data.DataColumn
        
        Private columnContractLabel As Global.System.Data.DataColumn
        
        Private columnCareCommaDelimProvIds As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ManagedCareDetail"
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
        Public ReadOnly Property clntidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclntid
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
        Public ReadOnly Property ProvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPolIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPolId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsrNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsrName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPolicyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPolicyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CpolActiveindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpolActiveind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsrLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsrLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareFromDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareFromDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareToDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareToDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareVisitsAuthorizedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareVisitsAuthorized
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareVisitsRemainingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareVisitsRemaining
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareVisitsUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareVisitsUsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareAuthorizationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareAuthorizationNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareAuthorizationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareAuthorizationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareIncludeAllProcIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareIncludeAllProcInd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProceduresLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProceduresLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareFromDateFormatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareFromDateFormated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareToDateFormatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareToDateFormated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PolicyLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolicyLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContractLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareCommaDelimProvIdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareCommaDelimProvIds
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ManagedCareDetailRow
            Get
                Return CType(Me.Rows(index),ManagedCareDetailRow)
            End Get
        End Property
        
        Public Event ManagedCareDetailRowChanging As ManagedCareDetailRowChangeEventHandler
        
        Public Event ManagedCareDetailRowChanged As ManagedCareDetailRowChangeEventHandler
        
        Public Event ManagedCareDetailRowDeleting As ManagedCareDetailRowChangeEventHandler
        
        Public Event ManagedCareDetailRowDeleted As ManagedCareDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddManagedCareDetailRow(ByVal row As ManagedCareDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddManagedCareDetailRow( _
                    ByVal ClntName As String,  _
                    ByVal ClntNotes As String,  _
                    ByVal ProvName As String,  _
                    ByVal InsrName As String,  _
                    ByVal CPolicyType As String,  _
                    ByVal CpolActiveind As Single,  _
                    ByVal InsrLabel As String,  _
                    ByVal CareFromDate As Date,  _
                    ByVal CareToDate As Date,  _
                    ByVal CareVisitsAuthorized As Double,  _
                    ByVal CareVisitsRemaining As Double,  _
                    ByVal CareVisitsUsed As Double,  _
                    ByVal CareActive As String,  _
                    ByVal CareAuthorizationNumber As String,  _
                    ByVal CareAuthorizationDate As Date,  _
                    ByVal CareNotes As String,  _
                    ByVal CareIncludeAllProcInd As Single,  _
                    ByVal ProceduresLabel As String,  _
                    ByVal CareFromDateFormated As String,  _
                    ByVal CareToDateFormated As String,  _
                    ByVal PolicyLabel As String,  _
                    ByVal ContractLabel As String,  _
                    ByVal CareCommaDelimProvIds As String) As ManagedCareDetailRow
            Dim rowManagedCareDetailRow As ManagedCareDetailRow = CType(Me.NewRow,ManagedCareDetailRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ClntName, ClntNotes, ProvName, Nothing, Nothing, InsrName, CPolicyType, CpolActiveind, InsrLabel, CareFromDate, CareToDate, CareVisitsAuthorized, CareVisitsRemaining, CareVisitsUsed, CareActive, CareAuthorizationNumber, CareAuthorizationDate, CareNotes, CareIncludeAllProcInd, ProceduresLabel, CareFromDateFormated, CareToDateFormated, PolicyLabel, ContractLabel, CareCommaDelimProvIds}
            rowManagedCareDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowManagedCareDetailRow)
            Return rowManagedCareDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ManagedCareDetailDataTable = CType(MyBase.Clone,ManagedCareDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ManagedCareDetailDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnclntid = MyBase.Columns("clntid")
            Me.columnClntName = MyBase.Columns("ClntName")
            Me.columnClntNotes = MyBase.Columns("ClntNotes")
            Me.columnProvName = MyBase.Columns("ProvName")
            Me.columnCPolId = MyBase.Columns("CPolId")
            Me.columnCareId = MyBase.Columns("CareId")
            Me.columnInsrName = MyBase.Columns("InsrName")
            Me.columnCPolicyType = MyBase.Columns("CPolicyType")
            Me.columnCpolActiveind = MyBase.Columns("CpolActiveind")
            Me.columnInsrLabel = MyBase.Columns("InsrLabel")
            Me.columnCareFromDate = MyBase.Columns("CareFromDate")
            Me.columnCareToDate = MyBase.Columns("CareToDate")
            Me.columnCareVisitsAuthorized = MyBase.Columns("CareVisitsAuthorized")
            Me.columnCareVisitsRemaining = MyBase.Columns("CareVisitsRemaining")
            Me.columnCareVisitsUsed = MyBase.Columns("CareVisitsUsed")
            Me.columnCareActive = MyBase.Columns("CareActive")
            Me.columnCareAuthorizationNumber = MyBase.Columns("CareAuthorizationNumber")
            Me.columnCareAuthorizationDate = MyBase.Columns("CareAuthorizationDate")
            Me.columnCareNotes = MyBase.Columns("CareNotes")
            Me.columnCareIncludeAllProcInd = MyBase.Columns("CareIncludeAllProcInd")
            Me.columnProceduresLabel = MyBase.Columns("ProceduresLabel")
            Me.columnCareFromDateFormated = MyBase.Columns("CareFromDateFormated")
            Me.columnCareToDateFormated = MyBase.Columns("CareToDateFormated")
            Me.columnPolicyLabel = MyBase.Columns("PolicyLabel")
            Me.columnContractLabel = MyBase.Columns("ContractLabel")
            Me.columnCareCommaDelimProvIds = MyBase.Columns("CareCommaDelimProvIds")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnclntid = New Global.System.Data.DataColumn("clntid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclntid)
            Me.columnClntName = New Global.System.Data.DataColumn("ClntName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntName)
            Me.columnClntNotes = New Global.System.Data.DataColumn("ClntNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntNotes)
            Me.columnProvName = New Global.System.Data.DataColumn("ProvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvName)
            Me.columnCPolId = New Global.System.Data.DataColumn("CPolId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPolId)
            Me.columnCareId = New Global.System.Data.DataColumn("CareId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareId)
            Me.columnInsrName = New Global.System.Data.DataColumn("InsrName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsrName)
            Me.columnCPolicyType = New Global.System.Data.DataColumn("CPolicyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPolicyType)
            Me.columnCpolActiveind = New Global.System.Data.DataColumn("CpolActiveind", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpolActiveind)
            Me.columnInsrLabel = New Global.System.Data.DataColumn("InsrLabel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsrLabel)
            Me.columnCareFromDate = New Global.System.Data.DataColumn("CareFromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareFromDate)
            Me.columnCareToDate = New Global.System.Data.DataColumn("CareToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareToDate)
            Me.columnCareVisitsAuthorized = New Global.System.Data.DataColumn("CareVisitsAuthorized", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareVisitsAuthorized)
            Me.columnCareVisitsRemaining = New Global.System.Data.DataColumn("CareVisitsRemaining", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareVisitsRemaining)
            Me.columnCareVisitsUsed = New Global.System.Data.DataColumn("CareVisitsUsed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareVisitsUsed)
            Me.columnCareActive = New Global.System.Data.DataColumn("CareActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareActive)
            Me.columnCareAuthorizationNumber = New Global.System.Data.DataColumn("CareAuthorizationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareAuthorizationNumber)
            Me.columnCareAuthorizationDate = New Global.System.Data.DataColumn("CareAuthorizationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareAuthorizationDate)
            Me.columnCareNotes = New Global.System.Data.DataColumn("CareNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareNotes)
            Me.columnCareIncludeAllProcInd = New Global.System.Data.DataColumn("CareIncludeAllProcInd", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareIncludeAllProcInd)
            Me.columnProceduresLabel = New Global.System.Data.DataColumn("ProceduresLabel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProceduresLabel)
            Me.columnCareFromDateFormated = New Global.System.Data.DataColumn("CareFromDateFormated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareFromDateFormated)
            Me.columnCareToDateFormated = New Global.System.Data.DataColumn("CareToDateFormated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareToDateFormated)
            Me.columnPolicyLabel = New Global.System.Data.DataColumn("PolicyLabel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolicyLabel)
            Me.columnContractLabel = New Global.System.Data.DataColumn("ContractLabel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractLabel)
            Me.columnCareCommaDelimProvIds = New Global.System.Data.DataColumn("CareCommaDelimProvIds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareCommaDelimProvIds)
            Me.columnclntid.AutoIncrement = true
            Me.columnclntid.AutoIncrementSeed = -1
            Me.columnclntid.AutoIncrementStep = -1
            Me.columnClntName.ReadOnly = true
            Me.columnClntName.MaxLength = 255
            Me.columnClntNotes.MaxLength = 536870910
            Me.columnProvName.ReadOnly = true
            Me.columnProvName.MaxLength = 255
            Me.columnCPolId.AutoIncrement = true
            Me.columnCPolId.AutoIncrementSeed = -1
            Me.columnCPolId.AutoIncrementStep = -1
            Me.columnCareId.AutoIncrement = true
            Me.columnCareId.AutoIncrementSeed = -1
            Me.columnCareId.AutoIncrementStep = -1
            Me.columnInsrName.MaxLength = 50
            Me.columnCPolicyType.MaxLength = 1
            Me.columnInsrLabel.ReadOnly = true
            Me.columnInsrLabel.MaxLength = 255
            Me.columnCareActive.ReadOnly = true
            Me.columnCareActive.MaxLength = 255
            Me.columnCareAuthorizationNumber.MaxLength = 30
            Me.columnCareNotes.MaxLength = 255
            Me.columnProceduresLabel.ReadOnly = true
            Me.columnProceduresLabel.MaxLength = 255
            Me.columnPolicyLabel.ReadOnly = true
            Me.columnPolicyLabel.MaxLength = 255
            Me.columnContractLabel.ReadOnly = true
            Me.columnContractLabel.MaxLength = 255
            Me.columnCareCommaDelimProvIds.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewManagedCareDetailRow() As ManagedCareDetailRow
            Return CType(Me.NewRow,ManagedCareDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ManagedCareDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ManagedCareDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ManagedCareDetailRowChanged(Me, New ManagedCareDetailRowChangeEvent(CType(e.Row,ManagedCareDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ManagedCareDetailRowChanging(Me, New ManagedCareDetailRowChangeEvent(CType(e.Row,ManagedCareDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ManagedCareDetailRowDeleted(Me, New ManagedCareDetailRowChangeEvent(CType(e.Row,ManagedCareDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ManagedCareDetailRowDeleting(Me, New ManagedCareDetailRowChangeEvent(CType(e.Row,ManagedCareDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveManagedCareDetailRow(ByVal row As ManagedCareDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ManagedCareDetailDS = New ManagedCareDetailDS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ManagedCareDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class IncludedProceduresRow
        Inherits Global.System.Data.DataRow
        
        Private tableIncludedProcedures As IncludedProceduresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIncludedProcedures = CType(Me.Table,IncludedProceduresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncludedProcedures.CareIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareId' in table 'IncludedProcedures' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncludedProcedures.CareIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncludedProcedures.ProcCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcCode' in table 'IncludedProcedures' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncludedProcedures.ProcCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncludedProcedures.ProcDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcDescription' in table 'IncludedProcedures' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncludedProcedures.ProcDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManagedCareDetailRow() As ManagedCareDetailRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ManagedCareDetail_IncludedProcedures")),ManagedCareDetailRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ManagedCareDetail_IncludedProcedures"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareIdNull() As Boolean
            Return Me.IsNull(Me.tableIncludedProcedures.CareIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareIdNull()
            Me(Me.tableIncludedProcedures.CareIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcCodeNull() As Boolean
            Return Me.IsNull(Me.tableIncludedProcedures.ProcCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcCodeNull()
            Me(Me.tableIncludedProcedures.ProcCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableIncludedProcedures.ProcDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcDescriptionNull()
            Me(Me.tableIncludedProcedures.ProcDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ManagedCareDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableManagedCareDetail As ManagedCareDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableManagedCareDetail = CType(Me.Table,ManagedCareDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clntid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.clntidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clntid' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.clntidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntName() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.ClntNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntName' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.ClntNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.ClntNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntNotes' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.ClntNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProvName() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.ProvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvName' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.ProvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPolId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CPolIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPolId' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CPolIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareId' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsrName() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.InsrNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsrName' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.InsrNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPolicyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CPolicyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPolicyType' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CPolicyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CpolActiveind() As Single
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CpolActiveindColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpolActiveind' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CpolActiveindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsrLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.InsrLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsrLabel' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.InsrLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareFromDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareFromDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareFromDate' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareToDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareToDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareToDate' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareVisitsAuthorized() As Double
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareVisitsAuthorizedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareVisitsAuthorized' in table 'ManagedCareDetail' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareVisitsAuthorizedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareVisitsRemaining() As Double
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareVisitsRemainingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareVisitsRemaining' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareVisitsRemainingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareVisitsUsed() As Double
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareVisitsUsedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareVisitsUsed' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareVisitsUsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareActive() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareActive' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareAuthorizationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareAuthorizationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareAuthorizationNumber' in table 'ManagedCareDetail' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareAuthorizationNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareAuthorizationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareAuthorizationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareAuthorizationDate' in table 'ManagedCareDetail' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareAuthorizationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareNotes' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareIncludeAllProcInd() As Single
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareIncludeAllProcIndColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareIncludeAllProcInd' in table 'ManagedCareDetail' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareIncludeAllProcIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProceduresLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.ProceduresLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProceduresLabel' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.ProceduresLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareFromDateFormated() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareFromDateFormatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareFromDateFormated' in table 'ManagedCareDetail' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareFromDateFormatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareToDateFormated() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.CareToDateFormatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareToDateFormated' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareToDateFormatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolicyLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.PolicyLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolicyLabel' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.PolicyLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContractLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tableManagedCareDetail.ContractLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractLabel' in table 'ManagedCareDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagedCareDetail.ContractLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareCommaDelimProvIds() As String
            Get
                If Me.IsCareCommaDelimProvIdsNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableManagedCareDetail.CareCommaDelimProvIdsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableManagedCareDetail.CareCommaDelimProvIdsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclntidNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.clntidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclntidNull()
            Me(Me.tableManagedCareDetail.clntidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntNameNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.ClntNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntNameNull()
            Me(Me.tableManagedCareDetail.ClntNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClntNotesNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.ClntNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClntNotesNull()
            Me(Me.tableManagedCareDetail.ClntNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvNameNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.ProvNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvNameNull()
            Me(Me.tableManagedCareDetail.ProvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPolIdNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CPolIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPolIdNull()
            Me(Me.tableManagedCareDetail.CPolIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareIdNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareIdNull()
            Me(Me.tableManagedCareDetail.CareIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsrNameNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.InsrNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsrNameNull()
            Me(Me.tableManagedCareDetail.InsrNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPolicyTypeNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CPolicyTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPolicyTypeNull()
            Me(Me.tableManagedCareDetail.CPolicyTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCpolActiveindNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CpolActiveindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCpolActiveindNull()
            Me(Me.tableManagedCareDetail.CpolActiveindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsrLabelNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.InsrLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsrLabelNull()
            Me(Me.tableManagedCareDetail.InsrLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareFromDateNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareFromDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareFromDateNull()
            Me(Me.tableManagedCareDetail.CareFromDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareToDateNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareToDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareToDateNull()
            Me(Me.tableManagedCareDetail.CareToDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareVisitsAuthorizedNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareVisitsAuthorizedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareVisitsAuthorizedNull()
            Me(Me.tableManagedCareDetail.CareVisitsAuthorizedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareVisitsRemainingNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareVisitsRemainingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareVisitsRemainingNull()
            Me(Me.tableManagedCareDetail.CareVisitsRemainingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareVisitsUsedNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareVisitsUsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareVisitsUsedNull()
            Me(Me.tableManagedCareDetail.CareVisitsUsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareActiveNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareActiveNull()
            Me(Me.tableManagedCareDetail.CareActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareAuthorizationNumberNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareAuthorizationNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareAuthorizationNumberNull()
            Me(Me.tableManagedCareDetail.CareAuthorizationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareAuthorizationDateNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareAuthorizationDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareAuthorizationDateNull()
            Me(Me.tableManagedCareDetail.CareAuthorizationDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareNotesNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareNotesNull()
            Me(Me.tableManagedCareDetail.CareNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareIncludeAllProcIndNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareIncludeAllProcIndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareIncludeAllProcIndNull()
            Me(Me.tableManagedCareDetail.CareIncludeAllProcIndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProceduresLabelNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.ProceduresLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProceduresLabelNull()
            Me(Me.tableManagedCareDetail.ProceduresLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareFromDateFormatedNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareFromDateFormatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareFromDateFormatedNull()
            Me(Me.tableManagedCareDetail.CareFromDateFormatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareToDateFormatedNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareToDateFormatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareToDateFormatedNull()
            Me(Me.tableManagedCareDetail.CareToDateFormatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolicyLabelNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.PolicyLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolicyLabelNull()
            Me(Me.tableManagedCareDetail.PolicyLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractLabelNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.ContractLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractLabelNull()
            Me(Me.tableManagedCareDetail.ContractLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareCommaDelimProvIdsNull() As Boolean
            Return Me.IsNull(Me.tableManagedCareDetail.CareCommaDelimProvIdsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareCommaDelimProvIdsNull()
            Me(Me.tableManagedCareDetail.CareCommaDelimProvIdsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetIncludedProceduresRows() As IncludedProceduresRow()
            If (Me.Table.ChildRelations("ManagedCareDetail_IncludedProcedures") Is Nothing) Then
                Return New IncludedProceduresRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ManagedCareDetail_IncludedProcedures")),IncludedProceduresRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IncludedProceduresRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IncludedProceduresRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IncludedProceduresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IncludedProceduresRow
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
    Public Class ManagedCareDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ManagedCareDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ManagedCareDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ManagedCareDetailRow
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
