Option Strict Off
Option Explicit On

Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EClaimServiceInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiagCodePointer1Null() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.DiagCodePointer1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiagCodePointer1Null()
            Me(Me.tableEClaimServiceInfo.DiagCodePointer1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiagCodePointer2Null() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.DiagCodePointer2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiagCodePointer2Null()
            Me(Me.tableEClaimServiceInfo.DiagCodePointer2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiagCodePointer3Null() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.DiagCodePointer3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiagCodePointer3Null()
            Me(Me.tableEClaimServiceInfo.DiagCodePointer3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiagCodePointer4Null() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.DiagCodePointer4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiagCodePointer4Null()
            Me(Me.tableEClaimServiceInfo.DiagCodePointer4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmergencyIndNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.EmergencyIndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmergencyIndNull()
            Me(Me.tableEClaimServiceInfo.EmergencyIndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEPSDTIndNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.EPSDTIndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEPSDTIndNull()
            Me(Me.tableEClaimServiceInfo.EPSDTIndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsServiceDateNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.ServiceDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetServiceDateNull()
            Me(Me.tableEClaimServiceInfo.ServiceDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherPayerNetDueNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.OtherPayerNetDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherPayerNetDueNull()
            Me(Me.tableEClaimServiceInfo.OtherPayerNetDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherPayerAmountPaidNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.OtherPayerAmountPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherPayerAmountPaidNull()
            Me(Me.tableEClaimServiceInfo.OtherPayerAmountPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPatNetDueNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.PatNetDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPatNetDueNull()
            Me(Me.tableEClaimServiceInfo.PatNetDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPatAmountPaidNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.PatAmountPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPatAmountPaidNull()
            Me(Me.tableEClaimServiceInfo.PatAmountPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EClaimSubscriberInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableEClaimSubscriberInfo As EClaimSubscriberInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEClaimSubscriberInfo = CType(Me.Table,EClaimSubscriberInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subscriberkey() As Integer
            Get
                Return CType(Me(Me.tableEClaimSubscriberInfo.SubscriberkeyColumn),Integer)
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.SubscriberkeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.BillingKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingKey' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.BillingKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTDestPolID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.OTDestPolIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTDestPolID' in table 'EClaimSubscriberInfo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.OTDestPolIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatRelToSubscriber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.PatRelToSubscriberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatRelToSubscriber' in table 'EClaimSubscriberInfo' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.PatRelToSubscriberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.SubFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubFirstName' in table 'EClaimSubscriberInfo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.SubFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.SubLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubLastName' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.SubLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubMiddle() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.SubMiddleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubMiddle' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.SubMiddleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.SubAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubAddress1' in table 'EClaimSubscriberInfo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.SubAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.SubAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubAddress2' in table 'EClaimSubscriberInfo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.SubAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.SubCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCity' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.SubCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubState() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.SubStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubState' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.SubStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.SubZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubZip' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.SubZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubDOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.SubDOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubDOB' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.SubDOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.SubGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubGender' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.SubGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubSSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.SubSSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubSSN' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.SubSSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.PayerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayerName' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.PayerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayerAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.PayerAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayerAddr1' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.PayerAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayerAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.PayerAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayerAddr2' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.PayerAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.PayerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayerCity' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.PayerCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayerState() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.PayerStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayerState' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.PayerStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayerZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.PayerZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayerZip' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.PayerZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NationalPayerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.NationalPayerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalPayerID' in table 'EClaimSubscriberInfo' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.NationalPayerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayerSecIDValues() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.PayerSecIDValuesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayerSecIDValues' in table 'EClaimSubscriberInfo' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.PayerSecIDValuesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PolType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.PolTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolType' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.PolTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PolGroupNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.PolGroupNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolGroupNo' in table 'EClaimSubscriberInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.PolGroupNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PolGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimSubscriberInfo.PolGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolGroupName' in table 'EClaimSubscriberInfo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimSubscriberInfo.PolGroupNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
