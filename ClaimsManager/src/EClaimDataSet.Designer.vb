Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EClaimDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableEClaimBillingInfo As EClaimBillingInfoDataTable
    
    Private tableEClaimDependentInfo As EClaimDependentInfoDataTable
    
    Private tableEClaimDetails As EClaimDetailsDataTable
    
    Private tableEClaimHeader As EClaimHeaderDataTable
    
    Private tableEClaimServiceInfo As EClaimServiceInfoDataTable
    
    Private tableEClaimSubscriberInfo As EClaimSubscriberInfoDataTable
    
    Private relationEClaimHeader_EClaimBillingInfo As Global.System.Data.DataRelation
    
    Private relationEClaimBillingInfo_EClaimSubscriberInfo As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("EClaimBillingInfo")) Is Nothing) Then
                MyBase.Tables.Add(New EClaimBillingInfoDataTable(ds.Tables("EClaimBillingInfo")))
            End If
            If (Not (ds.Tables("EClaimDependentInfo")) Is Nothing) Then
                MyBase.Tables.Add(New EClaimDependentInfoDataTable(ds.Tables("EClaimDependentInfo")))
            End If
            If (Not (ds.Tables("EClaimDetails")) Is Nothing) Then
                MyBase.Tables.Add(New EClaimDetailsDataTable(ds.Tables("EClaimDetails")))
            End If
            If (Not (ds.Tables("EClaimHeader")) Is Nothing) Then
                MyBase.Tables.Add(New EClaimHeaderDataTable(ds.Tables("EClaimHeader")))
            End If
            If (Not (ds.Tables("EClaimServiceInfo")) Is Nothing) Then
                MyBase.Tables.Add(New EClaimServiceInfoDataTable(ds.Tables("EClaimServiceInfo")))
            End If
            If (Not (ds.Tables("EClaimSubscriberInfo")) Is Nothing) Then
                MyBase.Tables.Add(New EClaimSubscriberInfoDataTable(ds.Tables("EClaimSubscriberInfo")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EClaimBillingInfo() As EClaimBillingInfoDataTable
        Get
            Return Me.tableEClaimBillingInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EClaimDependentInfo() As EClaimDependentInfoDataTable
        Get
            Return Me.tableEClaimDependentInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EClaimDetails() As EClaimDetailsDataTable
        Get
            Return Me.tableEClaimDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EClaimHeader() As EClaimHeaderDataTable
        Get
            Return Me.tableEClaimHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EClaimServiceInfo() As EClaimServiceInfoDataTable
        Get
            Return Me.tableEClaimServiceInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EClaimSubscriberInfo() As EClaimSubscriberInfoDataTable
        Get
            Return Me.tableEClaimSubscriberInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As EClaimDataSet = CType(MyBase.Clone,EClaimDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("EClaimBillingInfo")) Is Nothing) Then
                MyBase.Tables.Add(New EClaimBillingInfoDataTable(ds.Tables("EClaimBillingInfo")))
            End If
            If (Not (ds.Tables("EClaimDependentInfo")) Is Nothing) Then
                MyBase.Tables.Add(New EClaimDependentInfoDataTable(ds.Tables("EClaimDependentInfo")))
            End If
            If (Not (ds.Tables("EClaimDetails")) Is Nothing) Then
                MyBase.Tables.Add(New EClaimDetailsDataTable(ds.Tables("EClaimDetails")))
            End If
            If (Not (ds.Tables("EClaimHeader")) Is Nothing) Then
                MyBase.Tables.Add(New EClaimHeaderDataTable(ds.Tables("EClaimHeader")))
            End If
            If (Not (ds.Tables("EClaimServiceInfo")) Is Nothing) Then
                MyBase.Tables.Add(New EClaimServiceInfoDataTable(ds.Tables("EClaimServiceInfo")))
            End If
            If (Not (ds.Tables("EClaimSubscriberInfo")) Is Nothing) Then
                MyBase.Tables.Add(New EClaimSubscriberInfoDataTable(ds.Tables("EClaimSubscriberInfo")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEClaimBillingInfo = CType(MyBase.Tables("EClaimBillingInfo"),EClaimBillingInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEClaimBillingInfo) Is Nothing) Then
                Me.tableEClaimBillingInfo.InitVars
            End If
        End If
        Me.tableEClaimDependentInfo = CType(MyBase.Tables("EClaimDependentInfo"),EClaimDependentInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEClaimDependentInfo) Is Nothing) Then
                Me.tableEClaimDependentInfo.InitVars
            End If
        End If
        Me.tableEClaimDetails = CType(MyBase.Tables("EClaimDetails"),EClaimDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEClaimDetails) Is Nothing) Then
                Me.tableEClaimDetails.InitVars
            End If
        End If
        Me.tableEClaimHeader = CType(MyBase.Tables("EClaimHeader"),EClaimHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEClaimHeader) Is Nothing) Then
                Me.tableEClaimHeader.InitVars
            End If
        End If
        Me.tableEClaimServiceInfo = CType(MyBase.Tables("EClaimServiceInfo"),EClaimServiceInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEClaimServiceInfo) Is Nothing) Then
                Me.tableEClaimServiceInfo.InitVars
            End If
        End If
        Me.tableEClaimSubscriberInfo = CType(MyBase.Tables("EClaimSubscriberInfo"),EClaimSubscriberInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEClaimSubscriberInfo) Is Nothing) Then
                Me.tableEClaimSubscriberInfo.InitVars
            End If
        End If
        Me.relationEClaimHeader_EClaimBillingInfo = Me.Relations("EClaimHeader_EClaimBillingInfo")
        Me.relationEClaimBillingInfo_EClaimSubscriberInfo = Me.Relations("EClaimBillingInfo_EClaimSubscriberInfo")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "EClaimDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EClaimDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEClaimBillingInfo = New EClaimBillingInfoDataTable()
        MyBase.Tables.Add(Me.tableEClaimBillingInfo)
        Me.tableEClaimDependentInfo = New EClaimDependentInfoDataTable()
        MyBase.Tables.Add(Me.tableEClaimDependentInfo)
        Me.tableEClaimDetails = New EClaimDetailsDataTable()
        MyBase.Tables.Add(Me.tableEClaimDetails)
        Me.tableEClaimHeader = New EClaimHeaderDataTable()
        MyBase.Tables.Add(Me.tableEClaimHeader)
        Me.tableEClaimServiceInfo = New EClaimServiceInfoDataTable()
        MyBase.Tables.Add(Me.tableEClaimServiceInfo)
        Me.tableEClaimSubscriberInfo = New EClaimSubscriberInfoDataTable()
        MyBase.Tables.Add(Me.tableEClaimSubscriberInfo)
        Me.relationEClaimHeader_EClaimBillingInfo = New Global.System.Data.DataRelation("EClaimHeader_EClaimBillingInfo", New Global.System.Data.DataColumn() {Me.tableEClaimHeader.HeaderkeyColumn}, New Global.System.Data.DataColumn() {Me.tableEClaimBillingInfo.HeaderkeyColumn}, false)
        Me.Relations.Add(Me.relationEClaimHeader_EClaimBillingInfo)
        Me.relationEClaimBillingInfo_EClaimSubscriberInfo = New Global.System.Data.DataRelation("EClaimBillingInfo_EClaimSubscriberInfo", New Global.System.Data.DataColumn() {Me.tableEClaimBillingInfo.BillingkeyColumn}, New Global.System.Data.DataColumn() {Me.tableEClaimSubscriberInfo.BillingKeyColumn}, false)
        Me.Relations.Add(Me.relationEClaimBillingInfo_EClaimSubscriberInfo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEClaimBillingInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEClaimDependentInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEClaimDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEClaimHeader() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEClaimServiceInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEClaimSubscriberInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As EClaimDataSet = New EClaimDataSet()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EClaimBillingInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EClaimBillingInfoRow)
        
        Private columnBillingkey As Global.System.Data.DataColumn
        
        Private columnHeaderkey As Global.System.Data.DataColumn
        
        Private columnOTBillProvID As Global.System.Data.DataColumn
        
        Private columnOTRendProvID As Global.System.Data.DataColumn
        
        Private columnOTDestPayerID As Global.System.Data.DataColumn
        
        Private columnBillQlfr As Global.System.Data.DataColumn
        
        Private columnBillCompanyName As Global.System.Data.DataColumn
        
        Private columnBillProvFirstName As Global.System.Data.DataColumn
        
        Private columnBillProvLastName As Global.System.Data.DataColumn
        
        Private columnBillNPI As Global.System.Data.DataColumn
        
        Private columnBillTaxIDType As Global.System.Data.DataColumn
        
        Private columnBillTaxID As Global.System.Data.DataColumn
        
        Private columnBillAddress1 As Global.System.Data.DataColumn
        
        Private columnBillAddress2 As Global.System.Data.DataColumn
        
        Private columnBillCity As Global.System.Data.DataColumn
        
        Private columnBillState As Global.System.Data.DataColumn
        
        Private columnBillZip As Global.System.Data.DataColumn
        
        Private columnPayToQlfr As Global.System.Data.DataColumn
        
        Private columnPayToAddress1 As Global.System.Data.DataColumn
        
        Private columnPayToAddress2 As Global.System.Data.DataColumn
        
        Private columnPayToCity As Global.System.Data.DataColumn
        
        Private columnPayToState As Global.System.Data.DataColumn
        
        Private columnPayToZip As Global.System.Data.DataColumn
        
        Private columnBillTaxonomy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EClaimBillingInfo"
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
        Public ReadOnly Property BillingkeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingkey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeaderkeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeaderkey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OTBillProvIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTBillProvID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OTRendProvIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTRendProvID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OTDestPayerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTDestPayerID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimBillingInfoRowChanging As EClaimBillingInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimBillingInfoRowChanged As EClaimBillingInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimBillingInfoRowDeleting As EClaimBillingInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimBillingInfoRowDeleted As EClaimBillingInfoRowChangeEventHandler
        
    End Class
    
End Class
