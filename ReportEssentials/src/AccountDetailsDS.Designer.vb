'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccountDetailsDS")>  _
Public Class AccountDetailsDS
    Inherits Global.System.Data.DataSet
    
    Private tableCharges As ChargesDataTable
    
    Private tablePayments As PaymentsDataTable
    
    Private relationCharges_Payments As Global.System.Data.DataRelation
    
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
    Public ReadOnly Property Charges() As ChargesDataTable
        Get
            Return Me.tableCharges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Payments() As PaymentsDataTable
        Get
            Return Me.tablePayments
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
        Dim cln As AccountDetailsDS = CType(MyBase.Clone,AccountDetailsDS)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tableCharges = CType(MyBase.Tables("Charges"),ChargesDataTable)
        If (Not (Me.tableCharges) Is Nothing) Then
            Me.tableCharges.InitVars
        End If
        Me.tablePayments = CType(MyBase.Tables("Payments"),PaymentsDataTable)
        If (Not (Me.tablePayments) Is Nothing) Then
            Me.tablePayments.InitVars
        End If
        Me.relationCharges_Payments = Me.Relations("Charges_Payments")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AccountDetailsDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccountDetailsDS.xsd"
        Me.EnforceConstraints = false
        Me.tableCharges = New ChargesDataTable()
        MyBase.Tables.Add(Me.tableCharges)
        Me.tablePayments = New PaymentsDataTable()
        MyBase.Tables.Add(Me.tablePayments)
        Me.relationCharges_Payments = New Global.System.Data.DataRelation("Charges_Payments", New Global.System.Data.DataColumn() {Me.tableCharges.CtrnIDColumn}, New Global.System.Data.DataColumn() {Me.tablePayments.CtrnIDColumn}, false)
        Me.Relations.Add(Me.relationCharges_Payments)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class ChargesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnClntName As Global.System.Data.DataColumn
        
        Private columnProvName As Global.System.Data.DataColumn
        
        Private columnCtrnID As Global.System.Data.DataColumn
        
        Private columnCtrnDate As Global.System.Data.DataColumn
        
        Private columnTranName As Global.System.Data.DataColumn
        
        Private columnCtrnAmtCharge As Global.System.Data.DataColumn
        
        Private columnCtrnFeeAdj As Global.System.Data.DataColumn
        
        Private columnCtrnCCDIAdj As Global.System.Data.DataColumn
        
        Private columnCtrnCCDINetDue As Global.System.Data.DataColumn
        
        Private columnCtrnCCDIAmtPaid As Global.System.Data.DataColumn
        
        Private columnCtrnCCDIAmtDue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Charges"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClntNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClntName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TranNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranName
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
        Public ReadOnly Property CtrnCCDIAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnCCDIAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnCCDINetDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnCCDINetDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnCCDIAmtPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnCCDIAmtPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnCCDIAmtDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnCCDIAmtDue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ChargesRow
            Get
                Return CType(Me.Rows(index),ChargesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddChargesRow(ByVal row As ChargesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChargesDataTable = CType(MyBase.Clone,ChargesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChargesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClntName = MyBase.Columns("ClntName")
            Me.columnProvName = MyBase.Columns("ProvName")
            Me.columnCtrnID = MyBase.Columns("CtrnID")
            Me.columnCtrnDate = MyBase.Columns("CtrnDate")
            Me.columnTranName = MyBase.Columns("TranName")
            Me.columnCtrnAmtCharge = MyBase.Columns("CtrnAmtCharge")
            Me.columnCtrnFeeAdj = MyBase.Columns("CtrnFeeAdj")
            Me.columnCtrnCCDIAdj = MyBase.Columns("CtrnCCDIAdj")
            Me.columnCtrnCCDINetDue = MyBase.Columns("CtrnCCDINetDue")
            Me.columnCtrnCCDIAmtPaid = MyBase.Columns("CtrnCCDIAmtPaid")
            Me.columnCtrnCCDIAmtDue = MyBase.Columns("CtrnCCDIAmtDue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClntName = New Global.System.Data.DataColumn("ClntName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClntName)
            Me.columnProvName = New Global.System.Data.DataColumn("ProvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvName)
            Me.columnCtrnID = New Global.System.Data.DataColumn("CtrnID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnID)
            Me.columnCtrnDate = New Global.System.Data.DataColumn("CtrnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnDate)
            Me.columnTranName = New Global.System.Data.DataColumn("TranName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranName)
            Me.columnCtrnAmtCharge = New Global.System.Data.DataColumn("CtrnAmtCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnAmtCharge)
            Me.columnCtrnFeeAdj = New Global.System.Data.DataColumn("CtrnFeeAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnFeeAdj)
            Me.columnCtrnCCDIAdj = New Global.System.Data.DataColumn("CtrnCCDIAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnCCDIAdj)
            Me.columnCtrnCCDINetDue = New Global.System.Data.DataColumn("CtrnCCDINetDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnCCDINetDue)
            Me.columnCtrnCCDIAmtPaid = New Global.System.Data.DataColumn("CtrnCCDIAmtPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnCCDIAmtPaid)
            Me.columnCtrnCCDIAmtDue = New Global.System.Data.DataColumn("CtrnCCDIAmtDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnCCDIAmtDue)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewChargesRow() As ChargesRow
            Return CType(Me.NewRow,ChargesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChargesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChargesRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class PaymentsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCtrnID As Global.System.Data.DataColumn
        
        Private columnPaymentDate As Global.System.Data.DataColumn
        
        Private columnCtrnRoleType As Global.System.Data.DataColumn
        
        Private columnPMetName As Global.System.Data.DataColumn
        
        Private columnPallAmount As Global.System.Data.DataColumn
        
        Private columnCtrnReferenceNumber As Global.System.Data.DataColumn
        
        Private columnPTranType As Global.System.Data.DataColumn
        
        Private columnTransacName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Payments"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnRoleTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnRoleType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PMetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMetName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PallAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPallAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtrnReferenceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrnReferenceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTranTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTranType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransacNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransacName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PaymentsRow
            Get
                Return CType(Me.Rows(index),PaymentsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPaymentsRow(ByVal row As PaymentsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PaymentsDataTable = CType(MyBase.Clone,PaymentsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PaymentsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCtrnID = MyBase.Columns("CtrnID")
            Me.columnPaymentDate = MyBase.Columns("PaymentDate")
            Me.columnCtrnRoleType = MyBase.Columns("CtrnRoleType")
            Me.columnPMetName = MyBase.Columns("PMetName")
            Me.columnPallAmount = MyBase.Columns("PallAmount")
            Me.columnCtrnReferenceNumber = MyBase.Columns("CtrnReferenceNumber")
            Me.columnPTranType = MyBase.Columns("PTranType")
            Me.columnTransacName = MyBase.Columns("TransacName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCtrnID = New Global.System.Data.DataColumn("CtrnID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnID)
            Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentDate)
            Me.columnCtrnRoleType = New Global.System.Data.DataColumn("CtrnRoleType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnRoleType)
            Me.columnPMetName = New Global.System.Data.DataColumn("PMetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMetName)
            Me.columnPallAmount = New Global.System.Data.DataColumn("PallAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPallAmount)
            Me.columnCtrnReferenceNumber = New Global.System.Data.DataColumn("CtrnReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrnReferenceNumber)
            Me.columnPTranType = New Global.System.Data.DataColumn("PTranType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTranType)
            Me.columnTransacName = New Global.System.Data.DataColumn("TransacName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransacName)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPaymentsRow() As PaymentsRow
            Return CType(Me.NewRow,PaymentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaymentsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaymentsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ChargesRow
        Inherits Global.System.Data.DataRow
        
        Private tableCharges As ChargesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCharges = CType(Me.Table,ChargesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClntName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCharges.ClntNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClntName' in table 'Charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCharges.ClntNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProvName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCharges.ProvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvName' in table 'Charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCharges.ProvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCharges.CtrnIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnID' in table 'Charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCharges.CtrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCharges.CtrnDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnDate' in table 'Charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCharges.CtrnDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCharges.TranNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranName' in table 'Charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCharges.TranNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnAmtCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCharges.CtrnAmtChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnAmtCharge' in table 'Charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCharges.CtrnAmtChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnFeeAdj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCharges.CtrnFeeAdjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnFeeAdj' in table 'Charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCharges.CtrnFeeAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnCCDIAdj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCharges.CtrnCCDIAdjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnCCDIAdj' in table 'Charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCharges.CtrnCCDIAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnCCDINetDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCharges.CtrnCCDINetDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnCCDINetDue' in table 'Charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCharges.CtrnCCDINetDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnCCDIAmtPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCharges.CtrnCCDIAmtPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnCCDIAmtPaid' in table 'Charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCharges.CtrnCCDIAmtPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnCCDIAmtDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCharges.CtrnCCDIAmtDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnCCDIAmtDue' in table 'Charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCharges.CtrnCCDIAmtDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPaymentsRows() As PaymentsRow()
            If (Me.Table.ChildRelations("Charges_Payments") Is Nothing) Then
                Return New PaymentsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Charges_Payments")),PaymentsRow())
            End If
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PaymentsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePayments As PaymentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePayments = CType(Me.Table,PaymentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePayments.CtrnIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnID' in table 'Payments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayments.CtrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePayments.PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentDate' in table 'Payments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayments.PaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnRoleType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePayments.CtrnRoleTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnRoleType' in table 'Payments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayments.CtrnRoleTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PMetName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayments.PMetNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMetName' in table 'Payments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayments.PMetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PallAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePayments.PallAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PallAmount' in table 'Payments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayments.PallAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrnReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayments.CtrnReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrnReferenceNumber' in table 'Payments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayments.CtrnReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTranType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayments.PTranTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTranType' in table 'Payments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayments.PTranTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransacName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayments.TransacNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransacName' in table 'Payments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayments.TransacNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChargesRow() As ChargesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Charges_Payments")),ChargesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Charges_Payments"))
            End Set
        End Property
        
    End Class
    
End Class

Namespace AccountDetailsDSTableAdapters
    
    '''<summary>
    '''The adapter type the designers name; Report.GetReportData loads the rows.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ChargesTableAdapter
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
