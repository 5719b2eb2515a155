Option Strict Off
Option Explicit On

Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EClaimHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of EClaimHeaderRow)
        
        Private columnHeaderkey As Global.System.Data.DataColumn
        
        Private columnGroupkey As Global.System.Data.DataColumn
        
        Private columnReceiverCompanyName As Global.System.Data.DataColumn
        
        Private columnReceiverCode As Global.System.Data.DataColumn
        
        Private columnSubmitterCompanyName As Global.System.Data.DataColumn
        
        Private columnSubmitterCode As Global.System.Data.DataColumn
        
        Private columnSubmitterContactName As Global.System.Data.DataColumn
        
        Private columnSubmitterContactQual As Global.System.Data.DataColumn
        
        Private columnSubmitterContactNumber As Global.System.Data.DataColumn
        
        Private columnSubmitterContactExt As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EClaimHeader"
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
        Public ReadOnly Property HeaderkeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeaderkey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GroupkeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupkey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReceiverCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiverCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReceiverCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiverCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmitterCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmitterCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmitterCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmitterCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmitterContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmitterContactName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmitterContactQualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmitterContactQual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmitterContactNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmitterContactNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmitterContactExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmitterContactExt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreated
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EClaimHeaderRow
            Get
                Return CType(Me.Rows(index),EClaimHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimHeaderRowChanging As EClaimHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimHeaderRowChanged As EClaimHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimHeaderRowDeleting As EClaimHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimHeaderRowDeleted As EClaimHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEClaimHeaderRow(ByVal row As EClaimHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEClaimHeaderRow( _
                    ByVal Groupkey As Integer,  _
                    ByVal ReceiverCompanyName As String,  _
                    ByVal ReceiverCode As String,  _
                    ByVal SubmitterCompanyName As String,  _
                    ByVal SubmitterCode As String,  _
                    ByVal SubmitterContactName As String,  _
                    ByVal SubmitterContactQual As String,  _
                    ByVal SubmitterContactNumber As String,  _
                    ByVal SubmitterContactExt As String,  _
                    ByVal DateCreated As Date) As EClaimHeaderRow
            Dim rowEClaimHeaderRow As EClaimHeaderRow = CType(Me.NewRow,EClaimHeaderRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Groupkey, ReceiverCompanyName, ReceiverCode, SubmitterCompanyName, SubmitterCode, SubmitterContactName, SubmitterContactQual, SubmitterContactNumber, SubmitterContactExt, DateCreated}
            rowEClaimHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEClaimHeaderRow)
            Return rowEClaimHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByHeaderkey(ByVal Headerkey As Integer) As EClaimHeaderRow
            Return CType(Me.Rows.Find(New Object() {Headerkey}),EClaimHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EClaimHeaderDataTable = CType(MyBase.Clone,EClaimHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EClaimHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHeaderkey = MyBase.Columns("Headerkey")
            Me.columnGroupkey = MyBase.Columns("Groupkey")
            Me.columnReceiverCompanyName = MyBase.Columns("ReceiverCompanyName")
            Me.columnReceiverCode = MyBase.Columns("ReceiverCode")
            Me.columnSubmitterCompanyName = MyBase.Columns("SubmitterCompanyName")
            Me.columnSubmitterCode = MyBase.Columns("SubmitterCode")
            Me.columnSubmitterContactName = MyBase.Columns("SubmitterContactName")
            Me.columnSubmitterContactQual = MyBase.Columns("SubmitterContactQual")
            Me.columnSubmitterContactNumber = MyBase.Columns("SubmitterContactNumber")
            Me.columnSubmitterContactExt = MyBase.Columns("SubmitterContactExt")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHeaderkey = New Global.System.Data.DataColumn("Headerkey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeaderkey)
            Me.columnGroupkey = New Global.System.Data.DataColumn("Groupkey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupkey)
            Me.columnReceiverCompanyName = New Global.System.Data.DataColumn("ReceiverCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiverCompanyName)
            Me.columnReceiverCode = New Global.System.Data.DataColumn("ReceiverCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiverCode)
            Me.columnSubmitterCompanyName = New Global.System.Data.DataColumn("SubmitterCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitterCompanyName)
            Me.columnSubmitterCode = New Global.System.Data.DataColumn("SubmitterCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitterCode)
            Me.columnSubmitterContactName = New Global.System.Data.DataColumn("SubmitterContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitterContactName)
            Me.columnSubmitterContactQual = New Global.System.Data.DataColumn("SubmitterContactQual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitterContactQual)
            Me.columnSubmitterContactNumber = New Global.System.Data.DataColumn("SubmitterContactNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitterContactNumber)
            Me.columnSubmitterContactExt = New Global.System.Data.DataColumn("SubmitterContactExt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitterContactExt)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHeaderkey}, true))
            Me.columnHeaderkey.AutoIncrement = true
            Me.columnHeaderkey.AutoIncrementSeed = -1
            Me.columnHeaderkey.AutoIncrementStep = -1
            Me.columnHeaderkey.AllowDBNull = false
            Me.columnHeaderkey.ReadOnly = true
            Me.columnHeaderkey.Unique = true
            Me.columnReceiverCompanyName.MaxLength = 50
            Me.columnReceiverCode.MaxLength = 50
            Me.columnSubmitterCompanyName.MaxLength = 50
            Me.columnSubmitterCode.MaxLength = 50
            Me.columnSubmitterContactName.MaxLength = 50
            Me.columnSubmitterContactQual.MaxLength = 50
            Me.columnSubmitterContactNumber.MaxLength = 50
            Me.columnSubmitterContactExt.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEClaimHeaderRow() As EClaimHeaderRow
            Return CType(Me.NewRow,EClaimHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EClaimHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EClaimHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EClaimHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent EClaimHeaderRowChanged(Me, New EClaimHeaderRowChangeEvent(CType(e.Row,EClaimHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EClaimHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent EClaimHeaderRowChanging(Me, New EClaimHeaderRowChangeEvent(CType(e.Row,EClaimHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EClaimHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent EClaimHeaderRowDeleted(Me, New EClaimHeaderRowChangeEvent(CType(e.Row,EClaimHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EClaimHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent EClaimHeaderRowDeleting(Me, New EClaimHeaderRowChangeEvent(CType(e.Row,EClaimHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEClaimHeaderRow(ByVal row As EClaimHeaderRow)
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
            attribute2.FixedValue = "EClaimHeaderDataTable"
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
    Partial Public Class EClaimServiceInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EClaimServiceInfoRow)
        
        Private columnServiceInfokey As Global.System.Data.DataColumn
        
        Private columnClaimskey As Global.System.Data.DataColumn
        
        Private columnProcedureCode As Global.System.Data.DataColumn
        
        Private columnProcedureModifier As Global.System.Data.DataColumn
        
        Private columnServiceAmount As Global.System.Data.DataColumn
        
        Private columnServiceUnits As Global.System.Data.DataColumn
        
        Private columnPlaceOfService As Global.System.Data.DataColumn
        
        Private columnTypeOfService As Global.System.Data.DataColumn
        
        Private columnDiagCodePointer1 As Global.System.Data.DataColumn
        
        Private columnDiagCodePointer2 As Global.System.Data.DataColumn
        
        Private columnDiagCodePointer3 As Global.System.Data.DataColumn
        
        Private columnDiagCodePointer4 As Global.System.Data.DataColumn
        
        Private columnEmergencyInd As Global.System.Data.DataColumn
        
        Private columnEPSDTInd As Global.System.Data.DataColumn
        
        Private columnServiceDate As Global.System.Data.DataColumn
        
        Private columnOtherPayerNetDue As Global.System.Data.DataColumn
        
        Private columnOtherPayerAmountPaid As Global.System.Data.DataColumn
        
        Private columnPatNetDue As Global.System.Data.DataColumn
        
        Private columnPatAmountPaid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EClaimServiceInfo"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimServiceInfoRowChanging As EClaimServiceInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimServiceInfoRowChanged As EClaimServiceInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimServiceInfoRowDeleting As EClaimServiceInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EClaimServiceInfoRowDeleted As EClaimServiceInfoRowChangeEventHandler
        
    End Class
    
End Class
