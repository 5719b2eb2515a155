Option Strict Off
Option Explicit On

Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EClaimServiceInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EClaimServiceInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServiceInfokeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceInfokey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClaimskeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimskey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProcedureCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcedureCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProcedureModifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcedureModifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServiceAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServiceUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlaceOfServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaceOfService
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeOfServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfService
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiagCodePointer1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagCodePointer1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiagCodePointer2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagCodePointer2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiagCodePointer3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagCodePointer3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiagCodePointer4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagCodePointer4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmergencyIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyInd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EPSDTIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPSDTInd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPayerNetDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPayerNetDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherPayerAmountPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPayerAmountPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatNetDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatNetDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PatAmountPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatAmountPaid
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EClaimServiceInfoRow
            Get
                Return CType(Me.Rows(index),EClaimServiceInfoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEClaimServiceInfoRow(ByVal row As EClaimServiceInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEClaimServiceInfoRow(ByVal Claimskey As Integer, ByVal ProcedureCode As String, ByVal ProcedureModifier As String, ByVal ServiceAmount As Decimal, ByVal ServiceUnits As String, ByVal PlaceOfService As String, ByVal TypeOfService As String, ByVal DiagCodePointer1 As String, ByVal DiagCodePointer2 As String, ByVal DiagCodePointer3 As String, ByVal DiagCodePointer4 As String, ByVal EmergencyInd As String, ByVal EPSDTInd As String, ByVal ServiceDate As Date, ByVal OtherPayerNetDue As Decimal, ByVal OtherPayerAmountPaid As Decimal, ByVal PatNetDue As Decimal, ByVal PatAmountPaid As Decimal) As EClaimServiceInfoRow
            Dim rowEClaimServiceInfoRow As EClaimServiceInfoRow = CType(Me.NewRow,EClaimServiceInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Claimskey, ProcedureCode, ProcedureModifier, ServiceAmount, ServiceUnits, PlaceOfService, TypeOfService, DiagCodePointer1, DiagCodePointer2, DiagCodePointer3, DiagCodePointer4, EmergencyInd, EPSDTInd, ServiceDate, OtherPayerNetDue, OtherPayerAmountPaid, PatNetDue, PatAmountPaid}
            rowEClaimServiceInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEClaimServiceInfoRow)
            Return rowEClaimServiceInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByServiceInfokey(ByVal ServiceInfokey As Integer) As EClaimServiceInfoRow
            Return CType(Me.Rows.Find(New Object() {ServiceInfokey}),EClaimServiceInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EClaimServiceInfoDataTable = CType(MyBase.Clone,EClaimServiceInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EClaimServiceInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnServiceInfokey = MyBase.Columns("ServiceInfokey")
            Me.columnClaimskey = MyBase.Columns("Claimskey")
            Me.columnProcedureCode = MyBase.Columns("ProcedureCode")
            Me.columnProcedureModifier = MyBase.Columns("ProcedureModifier")
            Me.columnServiceAmount = MyBase.Columns("ServiceAmount")
            Me.columnServiceUnits = MyBase.Columns("ServiceUnits")
            Me.columnPlaceOfService = MyBase.Columns("PlaceOfService")
            Me.columnTypeOfService = MyBase.Columns("TypeOfService")
            Me.columnDiagCodePointer1 = MyBase.Columns("DiagCodePointer1")
            Me.columnDiagCodePointer2 = MyBase.Columns("DiagCodePointer2")
            Me.columnDiagCodePointer3 = MyBase.Columns("DiagCodePointer3")
            Me.columnDiagCodePointer4 = MyBase.Columns("DiagCodePointer4")
            Me.columnEmergencyInd = MyBase.Columns("EmergencyInd")
            Me.columnEPSDTInd = MyBase.Columns("EPSDTInd")
            Me.columnServiceDate = MyBase.Columns("ServiceDate")
            Me.columnOtherPayerNetDue = MyBase.Columns("OtherPayerNetDue")
            Me.columnOtherPayerAmountPaid = MyBase.Columns("OtherPayerAmountPaid")
            Me.columnPatNetDue = MyBase.Columns("PatNetDue")
            Me.columnPatAmountPaid = MyBase.Columns("PatAmountPaid")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnServiceInfokey = New Global.System.Data.DataColumn("ServiceInfokey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceInfokey)
            Me.columnClaimskey = New Global.System.Data.DataColumn("Claimskey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimskey)
            Me.columnProcedureCode = New Global.System.Data.DataColumn("ProcedureCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcedureCode)
            Me.columnProcedureModifier = New Global.System.Data.DataColumn("ProcedureModifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcedureModifier)
            Me.columnServiceAmount = New Global.System.Data.DataColumn("ServiceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceAmount)
            Me.columnServiceUnits = New Global.System.Data.DataColumn("ServiceUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceUnits)
            Me.columnPlaceOfService = New Global.System.Data.DataColumn("PlaceOfService", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceOfService)
            Me.columnTypeOfService = New Global.System.Data.DataColumn("TypeOfService", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfService)
            Me.columnDiagCodePointer1 = New Global.System.Data.DataColumn("DiagCodePointer1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagCodePointer1)
            Me.columnDiagCodePointer2 = New Global.System.Data.DataColumn("DiagCodePointer2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagCodePointer2)
            Me.columnDiagCodePointer3 = New Global.System.Data.DataColumn("DiagCodePointer3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagCodePointer3)
            Me.columnDiagCodePointer4 = New Global.System.Data.DataColumn("DiagCodePointer4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagCodePointer4)
            Me.columnEmergencyInd = New Global.System.Data.DataColumn("EmergencyInd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyInd)
            Me.columnEPSDTInd = New Global.System.Data.DataColumn("EPSDTInd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPSDTInd)
            Me.columnServiceDate = New Global.System.Data.DataColumn("ServiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceDate)
            Me.columnOtherPayerNetDue = New Global.System.Data.DataColumn("OtherPayerNetDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPayerNetDue)
            Me.columnOtherPayerAmountPaid = New Global.System.Data.DataColumn("OtherPayerAmountPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPayerAmountPaid)
            Me.columnPatNetDue = New Global.System.Data.DataColumn("PatNetDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatNetDue)
            Me.columnPatAmountPaid = New Global.System.Data.DataColumn("PatAmountPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatAmountPaid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnServiceInfokey}, true))
            Me.columnServiceInfokey.AutoIncrement = true
            Me.columnServiceInfokey.AutoIncrementSeed = -1
            Me.columnServiceInfokey.AutoIncrementStep = -1
            Me.columnServiceInfokey.AllowDBNull = false
            Me.columnServiceInfokey.ReadOnly = true
            Me.columnServiceInfokey.Unique = true
            Me.columnProcedureCode.MaxLength = 50
            Me.columnProcedureModifier.MaxLength = 50
            Me.columnServiceUnits.MaxLength = 50
            Me.columnPlaceOfService.MaxLength = 50
            Me.columnTypeOfService.MaxLength = 50
            Me.columnDiagCodePointer1.MaxLength = 50
            Me.columnDiagCodePointer2.MaxLength = 50
            Me.columnDiagCodePointer3.MaxLength = 50
            Me.columnDiagCodePointer4.MaxLength = 50
            Me.columnEmergencyInd.MaxLength = 2
            Me.columnEPSDTInd.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEClaimServiceInfoRow() As EClaimServiceInfoRow
            Return CType(Me.NewRow,EClaimServiceInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EClaimServiceInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EClaimServiceInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EClaimServiceInfoRowChanged(Me, New EClaimServiceInfoRowChangeEvent(CType(e.Row,EClaimServiceInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EClaimServiceInfoRowChanging(Me, New EClaimServiceInfoRowChangeEvent(CType(e.Row,EClaimServiceInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EClaimServiceInfoRowDeleted(Me, New EClaimServiceInfoRowChangeEvent(CType(e.Row,EClaimServiceInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EClaimServiceInfoRowDeleting(Me, New EClaimServiceInfoRowChangeEvent(CType(e.Row,EClaimServiceInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEClaimServiceInfoRow(ByVal row As EClaimServiceInfoRow)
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
            attribute2.FixedValue = "EClaimServiceInfoDataTable"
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
    Partial Public Class EClaimSubscriberInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EClaimSubscriberInfoRow)
        
        Private columnSubscriberkey As Global.System.Data.DataColumn
        
        Private columnBillingKey As Global.System.Data.DataColumn
        
        Private columnOTDestPolID As Global.System.Data.DataColumn
        
        Private columnPatRelToSubscriber As Global.System.Data.DataColumn
        
        Private columnSubFirstName As Global.System.Data.DataColumn
        
        Private columnSubLastName As Global.System.Data.DataColumn
        
        Private columnSubMiddle As Global.System.Data.DataColumn
        
        Private columnSubAddress1 As Global.System.Data.DataColumn
        
        Private columnSubAddress2 As Global.System.Data.DataColumn
        
        Private columnSubCity As Global.System.Data.DataColumn
        
        Private columnSubState As Global.System.Data.DataColumn
        
        Private columnSubZip As Global.System.Data.DataColumn
        
        Private columnSubDOB As Global.System.Data.DataColumn
        
        Private columnSubGender As Global.System.Data.DataColumn
        
        Private columnSubSSN As Global.System.Data.DataColumn
        
        Private columnPayerName As Global.System.Data.DataColumn
        
        Private columnPayerAddr1 As Global.System.Data.DataColumn
        
        Private columnPayerAddr2 As Global.System.Data.DataColumn
        
        Private columnPayerCity As Global.System.Data.DataColumn
        
        Private columnPayerState As Global.System.Data.DataColumn
        
        Private columnPayerZip As Global.System.Data.DataColumn
        
        Private columnNationalPayerID As Global.System.Data.DataColumn
        
        Private columnPayerSecIDValues As Global.System.Data.DataColumn
        
        Private columnPolType As Global.System.Data.DataColumn
        
        Private columnPolGroupNo As Global.System.Data.DataColumn
        
        Private columnPolGroupName As Global.System.Data.DataColumn
        
        Private columnPolMedicareTypeCode As Global.System.Data.DataColumn
        
        Private columnPolClaimFilingInd As Global.System.Data.DataColumn
        
        Private columnPolMemberID As Global.System.Data.DataColumn
        
        Private columnPropCasClaimNum As Global.System.Data.DataColumn
        
        Private columnBillProvSecIDValues As Global.System.Data.DataColumn
        
    End Class
    
End Class
