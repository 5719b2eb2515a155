'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ClientNotesDS")>  _
Public Class ClientNotesDS
    Inherits Global.System.Data.DataSet
    
    Private tableClientNotes As ClientNotesDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClientNotes() As ClientNotesDataTable
        Get
            Return Me.tableClientNotes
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
        Dim cln As ClientNotesDS = CType(MyBase.Clone,ClientNotesDS)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tableClientNotes = CType(MyBase.Tables("ClientNotes"),ClientNotesDataTable)
        If (Not (Me.tableClientNotes) Is Nothing) Then
            Me.tableClientNotes.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ClientNotesDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ClientNotesDS.xsd"
        Me.EnforceConstraints = false
        Me.tableClientNotes = New ClientNotesDataTable()
        MyBase.Tables.Add(Me.tableClientNotes)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class ClientNotesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnClntId As Global.System.Data.DataColumn
        
        Private columnClntName As Global.System.Data.DataColumn
        
        Private columnClntNotes As Global.System.Data.DataColumn
        
        Private columnProvID As Global.System.Data.DataColumn
        
        Private columnProvName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ClientNotes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property ProvIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientNotesRow
            Get
                Return CType(Me.Rows(index),ClientNotesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClientNotesRow(ByVal row As ClientNotesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientNotesDataTable = CType(MyBase.Clone,ClientNotesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientNotesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClntId = MyBase.Columns("ClntId")
            Me.columnClntName = MyBase.Columns("ClntName")
            Me.columnClntNotes = MyBase.Columns("ClntNotes")
            Me.columnProvID = MyBase.Columns("ProvID")
            Me.columnProvName = MyBase.Columns("ProvName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClntId = New Global.System.Data.DataColumn("ClntId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntId)
            Me.columnClntName = New Global.System.Data.DataColumn("ClntName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntName)
            Me.columnClntNotes = New Global.System.Data.DataColumn("ClntNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntNotes)
            Me.columnProvID = New Global.System.Data.DataColumn("ProvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvID)
            Me.columnProvName = New Global.System.Data.DataColumn("ProvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvName)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewClientNotesRow() As ClientNotesRow
            Return CType(Me.NewRow,ClientNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientNotesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientNotesRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClientNotesRow
        Inherits Global.System.Data.DataRow
        
        Private tableClientNotes As ClientNotesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClientNotes = CType(Me.Table,ClientNotesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClientNotes.ClntIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntId' in table 'ClientNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientNotes.ClntIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientNotes.ClntNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntName' in table 'ClientNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientNotes.ClntNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientNotes.ClntNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntNotes' in table 'ClientNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientNotes.ClntNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProvID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClientNotes.ProvIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvID' in table 'ClientNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientNotes.ProvIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProvName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientNotes.ProvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvName' in table 'ClientNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientNotes.ProvNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Namespace ClientNotesDSTableAdapters
    
    '''<summary>
    '''The adapter type the designers name; Report.GetReportData loads the rows.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ClientNotesTableAdapter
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
