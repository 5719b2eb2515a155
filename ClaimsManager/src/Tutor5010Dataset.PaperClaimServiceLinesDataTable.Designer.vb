Option Strict Off
Option Explicit On

Partial Public Class Tutor5010Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PaperClaimServiceLinesDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaperClaimServiceLinesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PaperClaimServiceLines"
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
        Public ReadOnly Property ServiceLineKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceLineKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OTDistIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTDistID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24SupplementalInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24SupplementalInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24FromDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24FromDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24ToDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24ToDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24PlaceOfSvcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24PlaceOfSvc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24EMGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24EMG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24CPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24CPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24CPTModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24CPTMod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24DiagPointerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24DiagPointer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24UnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24Units
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24EPSDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24EPSDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24RendSecIDTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24RendSecIDType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24RendSecIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24RendSecID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx24RendNPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx24RendNPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmountPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChargeAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChargeAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmountDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountDue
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As PaperClaimServiceLinesRow
            Get
                Return CType(Me.Rows(index),PaperClaimServiceLinesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPaperClaimServiceLinesRow(ByVal row As PaperClaimServiceLinesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPaperClaimServiceLinesRow( _
                    ByVal BillingKey As Integer,  _
                    ByVal OTDistID As Integer,  _
                    ByVal bx24SupplementalInfo As String,  _
                    ByVal bx24FromDate As Date,  _
                    ByVal bx24ToDate As Date,  _
                    ByVal bx24PlaceOfSvc As String,  _
                    ByVal bx24EMG As String,  _
                    ByVal bx24CPT As String,  _
                    ByVal bx24CPTMod As String,  _
                    ByVal bx24DiagPointer As String,  _
                    ByVal bx24Units As Integer,  _
                    ByVal bx24EPSDT As String,  _
                    ByVal bx24RendSecIDType As String,  _
                    ByVal bx24RendSecID As String,  _
                    ByVal bx24RendNPI As String,  _
                    ByVal AmountPaid As Decimal,  _
                    ByVal ChargeAmount As Decimal,  _
                    ByVal AmountDue As Decimal) As PaperClaimServiceLinesRow
            Dim rowPaperClaimServiceLinesRow As PaperClaimServiceLinesRow = CType(Me.NewRow,PaperClaimServiceLinesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, BillingKey, OTDistID, bx24SupplementalInfo, bx24FromDate, bx24ToDate, bx24PlaceOfSvc, bx24EMG, bx24CPT, bx24CPTMod, bx24DiagPointer, bx24Units, bx24EPSDT, bx24RendSecIDType, bx24RendSecID, bx24RendNPI, AmountPaid, ChargeAmount, AmountDue}
            rowPaperClaimServiceLinesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPaperClaimServiceLinesRow)
            Return rowPaperClaimServiceLinesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByServiceLineKey(ByVal ServiceLineKey As Integer) As PaperClaimServiceLinesRow
            Return CType(Me.Rows.Find(New Object() {ServiceLineKey}),PaperClaimServiceLinesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PaperClaimServiceLinesDataTable = CType(MyBase.Clone,PaperClaimServiceLinesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PaperClaimServiceLinesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnServiceLineKey = MyBase.Columns("ServiceLineKey")
            Me.columnBillingKey = MyBase.Columns("BillingKey")
            Me.columnOTDistID = MyBase.Columns("OTDistID")
            Me.columnbx24SupplementalInfo = MyBase.Columns("bx24SupplementalInfo")
            Me.columnbx24FromDate = MyBase.Columns("bx24FromDate")
            Me.columnbx24ToDate = MyBase.Columns("bx24ToDate")
            Me.columnbx24PlaceOfSvc = MyBase.Columns("bx24PlaceOfSvc")
            Me.columnbx24EMG = MyBase.Columns("bx24EMG")
            Me.columnbx24CPT = MyBase.Columns("bx24CPT")
            Me.columnbx24CPTMod = MyBase.Columns("bx24CPTMod")
            Me.columnbx24DiagPointer = MyBase.Columns("bx24DiagPointer")
            Me.columnbx24Units = MyBase.Columns("bx24Units")
            Me.columnbx24EPSDT = MyBase.Columns("bx24EPSDT")
            Me.columnbx24RendSecIDType = MyBase.Columns("bx24RendSecIDType")
            Me.columnbx24RendSecID = MyBase.Columns("bx24RendSecID")
            Me.columnbx24RendNPI = MyBase.Columns("bx24RendNPI")
            Me.columnAmountPaid = MyBase.Columns("AmountPaid")
            Me.columnChargeAmount = MyBase.Columns("ChargeAmount")
            Me.columnAmountDue = MyBase.Columns("AmountDue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnServiceLineKey = New Global.System.Data.DataColumn("ServiceLineKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceLineKey)
            Me.columnBillingKey = New Global.System.Data.DataColumn("BillingKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingKey)
            Me.columnOTDistID = New Global.System.Data.DataColumn("OTDistID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTDistID)
            Me.columnbx24SupplementalInfo = New Global.System.Data.DataColumn("bx24SupplementalInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24SupplementalInfo)
            Me.columnbx24FromDate = New Global.System.Data.DataColumn("bx24FromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24FromDate)
            Me.columnbx24ToDate = New Global.System.Data.DataColumn("bx24ToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24ToDate)
            Me.columnbx24PlaceOfSvc = New Global.System.Data.DataColumn("bx24PlaceOfSvc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24PlaceOfSvc)
            Me.columnbx24EMG = New Global.System.Data.DataColumn("bx24EMG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24EMG)
            Me.columnbx24CPT = New Global.System.Data.DataColumn("bx24CPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24CPT)
            Me.columnbx24CPTMod = New Global.System.Data.DataColumn("bx24CPTMod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24CPTMod)
            Me.columnbx24DiagPointer = New Global.System.Data.DataColumn("bx24DiagPointer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24DiagPointer)
            Me.columnbx24Units = New Global.System.Data.DataColumn("bx24Units", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24Units)
            Me.columnbx24EPSDT = New Global.System.Data.DataColumn("bx24EPSDT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24EPSDT)
            Me.columnbx24RendSecIDType = New Global.System.Data.DataColumn("bx24RendSecIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24RendSecIDType)
            Me.columnbx24RendSecID = New Global.System.Data.DataColumn("bx24RendSecID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24RendSecID)
            Me.columnbx24RendNPI = New Global.System.Data.DataColumn("bx24RendNPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbx24RendNPI)
            Me.columnAmountPaid = New Global.System.Data.DataColumn("AmountPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountPaid)
            Me.columnChargeAmount = New Global.System.Data.DataColumn("ChargeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeAmount)
            Me.columnAmountDue = New Global.System.Data.DataColumn("AmountDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnServiceLineKey}, true))
            Me.columnServiceLineKey.AutoIncrement = true
            Me.columnServiceLineKey.AutoIncrementSeed = -1
            Me.columnServiceLineKey.AutoIncrementStep = -1
            Me.columnServiceLineKey.AllowDBNull = false
            Me.columnServiceLineKey.ReadOnly = true
            Me.columnServiceLineKey.Unique = true
            Me.columnbx24SupplementalInfo.MaxLength = 50
            Me.columnbx24PlaceOfSvc.MaxLength = 50
            Me.columnbx24EMG.MaxLength = 2
            Me.columnbx24CPT.MaxLength = 10
            Me.columnbx24CPTMod.MaxLength = 10
            Me.columnbx24DiagPointer.MaxLength = 2
            Me.columnbx24EPSDT.MaxLength = 2
            Me.columnbx24RendSecIDType.MaxLength = 2
            Me.columnbx24RendSecID.MaxLength = 20
            Me.columnbx24RendNPI.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPaperClaimServiceLinesRow() As PaperClaimServiceLinesRow
            Return CType(Me.NewRow,PaperClaimServiceLinesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaperClaimServiceLinesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaperClaimServiceLinesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PaperClaimServiceLinesRowChangedEvent) Is Nothing) Then
                RaiseEvent PaperClaimServiceLinesRowChanged(Me, New PaperClaimServiceLinesRowChangeEvent(CType(e.Row,PaperClaimServiceLinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PaperClaimServiceLinesRowChangingEvent) Is Nothing) Then
                RaiseEvent PaperClaimServiceLinesRowChanging(Me, New PaperClaimServiceLinesRowChangeEvent(CType(e.Row,PaperClaimServiceLinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PaperClaimServiceLinesRowDeletedEvent) Is Nothing) Then
                RaiseEvent PaperClaimServiceLinesRowDeleted(Me, New PaperClaimServiceLinesRowChangeEvent(CType(e.Row,PaperClaimServiceLinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PaperClaimServiceLinesRowDeletingEvent) Is Nothing) Then
                RaiseEvent PaperClaimServiceLinesRowDeleting(Me, New PaperClaimServiceLinesRowChangeEvent(CType(e.Row,PaperClaimServiceLinesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePaperClaimServiceLinesRow(ByVal row As PaperClaimServiceLinesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Tutor5010Dataset = New Tutor5010Dataset()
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
            attribute2.FixedValue = "PaperClaimServiceLinesDataTable"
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
    
End Class
