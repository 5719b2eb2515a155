Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("InsChargeDetailDS"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class InsChargeDetailDS
    Inherits Global.System.Data.DataSet

    Private tableInsChargeDetail As InsChargeDetailDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("InsChargeDetail")) Is Nothing) Then
                MyBase.Tables.Add(New InsChargeDetailDataTable(ds.Tables("InsChargeDetail")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property InsChargeDetail() As InsChargeDetailDataTable
        Get
            Return Me.tableInsChargeDetail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As InsChargeDetailDS = CType(MyBase.Clone, InsChargeDetailDS)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("InsChargeDetail")) Is Nothing) Then
                MyBase.Tables.Add(New InsChargeDetailDataTable(ds.Tables("InsChargeDetail")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableInsChargeDetail = CType(MyBase.Tables("InsChargeDetail"), InsChargeDetailDataTable)
        If (initTable = True) Then
            If (Not (Me.tableInsChargeDetail) Is Nothing) Then
                Me.tableInsChargeDetail.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "InsChargeDetailDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/InsChargeDetailDS.xsd"
        Me.EnforceConstraints = False
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableInsChargeDetail = New InsChargeDetailDataTable
        MyBase.Tables.Add(Me.tableInsChargeDetail)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeInsChargeDetail() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As InsChargeDetailDS = New InsChargeDetailDS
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub InsChargeDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As InsChargeDetailRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class InsChargeDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnClntId As Global.System.Data.DataColumn

        Private columnClntName As Global.System.Data.DataColumn

        Private columnClntNotes As Global.System.Data.DataColumn

        Private columnInsrId As Global.System.Data.DataColumn

        Private columnInsrname As Global.System.Data.DataColumn

        Private columnInsrPhone As Global.System.Data.DataColumn

        Private columnProvName As Global.System.Data.DataColumn

        Private columntranName As Global.System.Data.DataColumn

        Private columnCtrnid As Global.System.Data.DataColumn

        Private columnCtrnDateCharge As Global.System.Data.DataColumn

        Private columnCtrnNotes As Global.System.Data.DataColumn

        Private columnCtrnInsFiledDate As Global.System.Data.DataColumn

        Private columnCtrnProvFee As Global.System.Data.DataColumn

        Private columnCtrnFeeAdj As Global.System.Data.DataColumn

        Private columnCtrnAllowedFee As Global.System.Data.DataColumn

        Private columnCcdiOtherDistrib As Global.System.Data.DataColumn

        Private columnCcdiInsrDistrib As Global.System.Data.DataColumn

        Private columnCCdiAdj As Global.System.Data.DataColumn

        Private columnCcdiResponsibleFor As Global.System.Data.DataColumn

        Private columnCcdiPaid As Global.System.Data.DataColumn

        Private columnCCdiAmtDue As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "InsChargeDetail"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ClntIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClntId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
          Public ReadOnly Property ClntNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClntName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
          Public ReadOnly Property ClntNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClntNotes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
          Public ReadOnly Property InsrIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsrId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public ReadOnly Property InsrnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsrname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property InsrPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsrPhone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tranNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CtrnidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CtrnDateChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnDateCharge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CtrnNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnNotes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CtrnInsFiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnInsFiledDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CtrnProvFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnProvFee
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CtrnFeeAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnFeeAdj
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CtrnAllowedFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnAllowedFee
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CcdiOtherDistribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcdiOtherDistrib
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CcdiInsrDistribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcdiInsrDistrib
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CCdiAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCdiAdj
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CcdiResponsibleForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcdiResponsibleFor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CcdiPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcdiPaid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CCdiAmtDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCdiAmtDue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As InsChargeDetailRow
            Get
                Return CType(Me.Rows(index), InsChargeDetailRow)
            End Get
        End Property

        Public Event InsChargeDetailRowChanging As InsChargeDetailRowChangeEventHandler

        Public Event InsChargeDetailRowChanged As InsChargeDetailRowChangeEventHandler

        Public Event InsChargeDetailRowDeleting As InsChargeDetailRowChangeEventHandler

        Public Event InsChargeDetailRowDeleted As InsChargeDetailRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddInsChargeDetailRow(ByVal row As InsChargeDetailRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddInsChargeDetailRow(ByVal ClntName As String, ByVal ClntNotes As String, ByVal Insrname As String _
            , ByVal InsrPhone As String, ByVal ProvName As String, ByVal tranName As String _
            , ByVal CtrnDateCharge As Date, ByVal CtrnNotes As String, ByVal CtrnInsFiledDate As Date _
            , ByVal CtrnProvFee As Decimal, ByVal CtrnFeeAdj As Decimal, ByVal CtrnAllowedFee As Decimal _
            , ByVal CcdiOtherDistrib As Decimal, ByVal CcdiInsrDistrib As Decimal, ByVal CCdiAdj As Decimal _
            , ByVal CcdiResponsibleFor As Decimal, ByVal CcdiPaid As Decimal, ByVal CCdiAmtDue As Decimal) As _
            InsChargeDetailRow
            Dim rowInsChargeDetailRow As InsChargeDetailRow = CType(Me.NewRow, InsChargeDetailRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ClntName, ClntNotes, Nothing _
            , Insrname, InsrPhone, ProvName, tranName, Nothing _
            , CtrnDateCharge, CtrnNotes, CtrnInsFiledDate, CtrnProvFee, CtrnFeeAdj, CtrnAllowedFee _
            , CcdiOtherDistrib, CcdiInsrDistrib, CCdiAdj, CcdiResponsibleFor, CcdiPaid, CCdiAmtDue}
            rowInsChargeDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInsChargeDetailRow)
            Return rowInsChargeDetailRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InsChargeDetailDataTable = CType(MyBase.Clone, InsChargeDetailDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InsChargeDetailDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnClntId = MyBase.Columns("ClntId")
            Me.columnClntName = MyBase.Columns("ClntName")
            Me.columnClntNotes = MyBase.Columns("ClntNotes")
            Me.columnInsrId = MyBase.Columns("InsrId")
            Me.columnInsrname = MyBase.Columns("Insrname")
            Me.columnInsrPhone = MyBase.Columns("InsrPhone")
            Me.columnProvName = MyBase.Columns("ProvName")
            Me.columntranName = MyBase.Columns("tranName")
            Me.columnCtrnid = MyBase.Columns("Ctrnid")
            Me.columnCtrnDateCharge = MyBase.Columns("CtrnDateCharge")
            Me.columnCtrnNotes = MyBase.Columns("CtrnNotes")
            Me.columnCtrnInsFiledDate = MyBase.Columns("CtrnInsFiledDate")
            Me.columnCtrnProvFee = MyBase.Columns("CtrnProvFee")
            Me.columnCtrnFeeAdj = MyBase.Columns("CtrnFeeAdj")
            Me.columnCtrnAllowedFee = MyBase.Columns("CtrnAllowedFee")
            Me.columnCcdiOtherDistrib = MyBase.Columns("CcdiOtherDistrib")
            Me.columnCcdiInsrDistrib = MyBase.Columns("CcdiInsrDistrib")
            Me.columnCCdiAdj = MyBase.Columns("CCdiAdj")
            Me.columnCcdiResponsibleFor = MyBase.Columns("CcdiResponsibleFor")
            Me.columnCcdiPaid = MyBase.Columns("CcdiPaid")
            Me.columnCCdiAmtDue = MyBase.Columns("CCdiAmtDue")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnClntId = New Global.System.Data.DataColumn("ClntId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntId)
            Me.columnClntName = New Global.System.Data.DataColumn("ClntName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntName)
            Me.columnClntNotes = New Global.System.Data.DataColumn("ClntNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntNotes)
            Me.columnInsrId = New Global.System.Data.DataColumn("InsrId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsrId)
            Me.columnInsrname = New Global.System.Data.DataColumn("Insrname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsrname)
            Me.columnInsrPhone = New Global.System.Data.DataColumn("InsrPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsrPhone)
            Me.columnProvName = New Global.System.Data.DataColumn("ProvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvName)
            Me.columntranName = New Global.System.Data.DataColumn("tranName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranName)
            Me.columnCtrnid = New Global.System.Data.DataColumn("Ctrnid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnid)
            Me.columnCtrnDateCharge = New Global.System.Data.DataColumn("CtrnDateCharge", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnDateCharge)
            Me.columnCtrnNotes = New Global.System.Data.DataColumn("CtrnNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnNotes)
            Me.columnCtrnInsFiledDate = New Global.System.Data.DataColumn("CtrnInsFiledDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnInsFiledDate)
            Me.columnCtrnProvFee = New Global.System.Data.DataColumn("CtrnProvFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnProvFee)
            Me.columnCtrnFeeAdj = New Global.System.Data.DataColumn("CtrnFeeAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnFeeAdj)
            Me.columnCtrnAllowedFee = New Global.System.Data.DataColumn("CtrnAllowedFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnAllowedFee)
            Me.columnCcdiOtherDistrib = New Global.System.Data.DataColumn("CcdiOtherDistrib", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcdiOtherDistrib)
            Me.columnCcdiInsrDistrib = New Global.System.Data.DataColumn("CcdiInsrDistrib", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcdiInsrDistrib)
            Me.columnCCdiAdj = New Global.System.Data.DataColumn("CCdiAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCdiAdj)
            Me.columnCcdiResponsibleFor = New Global.System.Data.DataColumn("CcdiResponsibleFor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcdiResponsibleFor)
            Me.columnCcdiPaid = New Global.System.Data.DataColumn("CcdiPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcdiPaid)
            Me.columnCCdiAmtDue = New Global.System.Data.DataColumn("CCdiAmtDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCdiAmtDue)
            Me.columnClntId.AutoIncrement = True
            Me.columnClntId.AutoIncrementSeed = -1
            Me.columnClntId.AutoIncrementStep = -1
            Me.columnClntName.ReadOnly = True
            Me.columnClntName.MaxLength = 255
            Me.columnClntNotes.MaxLength = 536870910
            Me.columnInsrId.AutoIncrement = True
            Me.columnInsrId.AutoIncrementSeed = -1
            Me.columnInsrId.AutoIncrementStep = -1
            Me.columnInsrname.MaxLength = 50
            Me.columnInsrPhone.MaxLength = 14
            Me.columnProvName.ReadOnly = True
            Me.columnProvName.MaxLength = 255
            Me.columntranName.MaxLength = 10
            Me.columnCtrnid.AutoIncrement = True
            Me.columnCtrnid.AutoIncrementSeed = -1
            Me.columnCtrnid.AutoIncrementStep = -1
            Me.columnCtrnNotes.MaxLength = 255
            Me.columnCtrnAllowedFee.ReadOnly = True
            Me.columnCcdiOtherDistrib.ReadOnly = True
            Me.columnCcdiInsrDistrib.ReadOnly = True
            Me.columnCcdiPaid.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewInsChargeDetailRow() As InsChargeDetailRow
            Return CType(Me.NewRow, InsChargeDetailRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InsChargeDetailRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InsChargeDetailRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InsChargeDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent InsChargeDetailRowChanged(Me, New InsChargeDetailRowChangeEvent(CType(e.Row, InsChargeDetailRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InsChargeDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent InsChargeDetailRowChanging(Me, New InsChargeDetailRowChangeEvent(CType(e.Row, InsChargeDetailRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InsChargeDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent InsChargeDetailRowDeleted(Me, New InsChargeDetailRowChangeEvent(CType(e.Row, InsChargeDetailRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InsChargeDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent InsChargeDetailRowDeleting(Me, New InsChargeDetailRowChangeEvent(CType(e.Row, InsChargeDetailRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveInsChargeDetailRow(ByVal row As InsChargeDetailRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As InsChargeDetailDS = New InsChargeDetailDS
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
            attribute2.FixedValue = "InsChargeDetailDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class InsChargeDetailRow
        Inherits Global.System.Data.DataRow

        Private tableInsChargeDetail As InsChargeDetailDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInsChargeDetail = CType(Me.Table, InsChargeDetailDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClntId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.ClntIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntId' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInsChargeDetail.ClntIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClntName() As String
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.ClntNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntName' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableInsChargeDetail.ClntNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClntNotes() As String
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.ClntNotesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntNotes' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableInsChargeDetail.ClntNotesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property InsrId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.InsrIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsrId' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInsChargeDetail.InsrIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Insrname() As String
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.InsrnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Insrname' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableInsChargeDetail.InsrnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property InsrPhone() As String
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.InsrPhoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsrPhone' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableInsChargeDetail.InsrPhoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProvName() As String
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.ProvNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvName' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableInsChargeDetail.ProvNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tranName() As String
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.tranNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tranName' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableInsChargeDetail.tranNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Ctrnid() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CtrnidColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ctrnid' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableInsChargeDetail.CtrnidColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CtrnDateCharge() As Date
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CtrnDateChargeColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnDateCharge' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableInsChargeDetail.CtrnDateChargeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CtrnNotes() As String
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CtrnNotesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnNotes' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableInsChargeDetail.CtrnNotesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CtrnInsFiledDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CtrnInsFiledDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnInsFiledDate' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableInsChargeDetail.CtrnInsFiledDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CtrnProvFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CtrnProvFeeColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnProvFee' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableInsChargeDetail.CtrnProvFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CtrnFeeAdj() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CtrnFeeAdjColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnFeeAdj' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableInsChargeDetail.CtrnFeeAdjColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CtrnAllowedFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CtrnAllowedFeeColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnAllowedFee' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableInsChargeDetail.CtrnAllowedFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CcdiOtherDistrib() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CcdiOtherDistribColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CcdiOtherDistrib' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableInsChargeDetail.CcdiOtherDistribColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CcdiInsrDistrib() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CcdiInsrDistribColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CcdiInsrDistrib' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableInsChargeDetail.CcdiInsrDistribColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CCdiAdj() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CCdiAdjColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCdiAdj' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableInsChargeDetail.CCdiAdjColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CcdiResponsibleFor() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CcdiResponsibleForColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CcdiResponsibleFor' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableInsChargeDetail.CcdiResponsibleForColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CcdiPaid() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CcdiPaidColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CcdiPaid' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableInsChargeDetail.CcdiPaidColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CCdiAmtDue() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableInsChargeDetail.CCdiAmtDueColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCdiAmtDue' in table 'InsChargeDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableInsChargeDetail.CCdiAmtDueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsClntIdNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.ClntIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetClntIdNull()
            Me(Me.tableInsChargeDetail.ClntIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsClntNameNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.ClntNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetClntNameNull()
            Me(Me.tableInsChargeDetail.ClntNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsClntNotesNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.ClntNotesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetClntNotesNull()
            Me(Me.tableInsChargeDetail.ClntNotesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsInsrIdNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.InsrIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetInsrIdNull()
            Me(Me.tableInsChargeDetail.InsrIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsInsrnameNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.InsrnameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetInsrnameNull()
            Me(Me.tableInsChargeDetail.InsrnameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsInsrPhoneNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.InsrPhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetInsrPhoneNull()
            Me(Me.tableInsChargeDetail.InsrPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProvNameNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.ProvNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProvNameNull()
            Me(Me.tableInsChargeDetail.ProvNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstranNameNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.tranNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettranNameNull()
            Me(Me.tableInsChargeDetail.tranNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCtrnidNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CtrnidColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCtrnidNull()
            Me(Me.tableInsChargeDetail.CtrnidColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCtrnDateChargeNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CtrnDateChargeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCtrnDateChargeNull()
            Me(Me.tableInsChargeDetail.CtrnDateChargeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCtrnNotesNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CtrnNotesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCtrnNotesNull()
            Me(Me.tableInsChargeDetail.CtrnNotesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCtrnInsFiledDateNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CtrnInsFiledDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCtrnInsFiledDateNull()
            Me(Me.tableInsChargeDetail.CtrnInsFiledDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCtrnProvFeeNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CtrnProvFeeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCtrnProvFeeNull()
            Me(Me.tableInsChargeDetail.CtrnProvFeeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCtrnFeeAdjNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CtrnFeeAdjColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCtrnFeeAdjNull()
            Me(Me.tableInsChargeDetail.CtrnFeeAdjColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCtrnAllowedFeeNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CtrnAllowedFeeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCtrnAllowedFeeNull()
            Me(Me.tableInsChargeDetail.CtrnAllowedFeeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCcdiOtherDistribNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CcdiOtherDistribColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCcdiOtherDistribNull()
            Me(Me.tableInsChargeDetail.CcdiOtherDistribColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCcdiInsrDistribNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CcdiInsrDistribColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCcdiInsrDistribNull()
            Me(Me.tableInsChargeDetail.CcdiInsrDistribColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCCdiAdjNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CCdiAdjColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCCdiAdjNull()
            Me(Me.tableInsChargeDetail.CCdiAdjColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCcdiResponsibleForNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CcdiResponsibleForColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCcdiResponsibleForNull()
            Me(Me.tableInsChargeDetail.CcdiResponsibleForColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCcdiPaidNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CcdiPaidColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCcdiPaidNull()
            Me(Me.tableInsChargeDetail.CcdiPaidColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCCdiAmtDueNull() As Boolean
            Return Me.IsNull(Me.tableInsChargeDetail.CCdiAmtDueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCCdiAmtDueNull()
            Me(Me.tableInsChargeDetail.CCdiAmtDueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class InsChargeDetailRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As InsChargeDetailRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As InsChargeDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As InsChargeDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
