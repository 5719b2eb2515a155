Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EClaimHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableEClaimHeader As EClaimHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmitterContactExt() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimHeader.SubmitterContactExtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmitterContactExt' in table 'EClaimHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimHeader.SubmitterContactExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEClaimHeader.DateCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCreated' in table 'EClaimHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimHeader.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGroupkeyNull() As Boolean
            Return Me.IsNull(Me.tableEClaimHeader.GroupkeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGroupkeyNull()
            Me(Me.tableEClaimHeader.GroupkeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReceiverCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableEClaimHeader.ReceiverCompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReceiverCompanyNameNull()
            Me(Me.tableEClaimHeader.ReceiverCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReceiverCodeNull() As Boolean
            Return Me.IsNull(Me.tableEClaimHeader.ReceiverCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReceiverCodeNull()
            Me(Me.tableEClaimHeader.ReceiverCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmitterCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableEClaimHeader.SubmitterCompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmitterCompanyNameNull()
            Me(Me.tableEClaimHeader.SubmitterCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmitterCodeNull() As Boolean
            Return Me.IsNull(Me.tableEClaimHeader.SubmitterCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmitterCodeNull()
            Me(Me.tableEClaimHeader.SubmitterCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmitterContactNameNull() As Boolean
            Return Me.IsNull(Me.tableEClaimHeader.SubmitterContactNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmitterContactNameNull()
            Me(Me.tableEClaimHeader.SubmitterContactNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmitterContactQualNull() As Boolean
            Return Me.IsNull(Me.tableEClaimHeader.SubmitterContactQualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmitterContactQualNull()
            Me(Me.tableEClaimHeader.SubmitterContactQualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmitterContactNumberNull() As Boolean
            Return Me.IsNull(Me.tableEClaimHeader.SubmitterContactNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmitterContactNumberNull()
            Me(Me.tableEClaimHeader.SubmitterContactNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmitterContactExtNull() As Boolean
            Return Me.IsNull(Me.tableEClaimHeader.SubmitterContactExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmitterContactExtNull()
            Me(Me.tableEClaimHeader.SubmitterContactExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateCreatedNull() As Boolean
            Return Me.IsNull(Me.tableEClaimHeader.DateCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDateCreatedNull()
            Me(Me.tableEClaimHeader.DateCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEClaimBillingInfoRows() As EClaimBillingInfoRow()
            If (Me.Table.ChildRelations("EClaimHeader_EClaimBillingInfo") Is Nothing) Then
                Return New EClaimBillingInfoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("EClaimHeader_EClaimBillingInfo")),EClaimBillingInfoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EClaimServiceInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableEClaimServiceInfo As EClaimServiceInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEClaimServiceInfo = CType(Me.Table,EClaimServiceInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ServiceInfokey() As Integer
            Get
                Return CType(Me(Me.tableEClaimServiceInfo.ServiceInfokeyColumn),Integer)
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.ServiceInfokeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Claimskey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.ClaimskeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Claimskey' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.ClaimskeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProcedureCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.ProcedureCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcedureCode' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.ProcedureCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProcedureModifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.ProcedureModifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcedureModifier' in table 'EClaimServiceInfo' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.ProcedureModifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ServiceAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.ServiceAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceAmount' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.ServiceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ServiceUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.ServiceUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceUnits' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.ServiceUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlaceOfService() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.PlaceOfServiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceOfService' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.PlaceOfServiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfService() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.TypeOfServiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfService' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.TypeOfServiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiagCodePointer1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.DiagCodePointer1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagCodePointer1' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.DiagCodePointer1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiagCodePointer2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.DiagCodePointer2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagCodePointer2' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.DiagCodePointer2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiagCodePointer3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.DiagCodePointer3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagCodePointer3' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.DiagCodePointer3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiagCodePointer4() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.DiagCodePointer4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagCodePointer4' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.DiagCodePointer4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmergencyInd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.EmergencyIndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyInd' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.EmergencyIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EPSDTInd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.EPSDTIndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EPSDTInd' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.EPSDTIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ServiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.ServiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceDate' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.ServiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPayerNetDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.OtherPayerNetDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPayerNetDue' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.OtherPayerNetDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPayerAmountPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.OtherPayerAmountPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPayerAmountPaid' in table 'EClaimServiceInfo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.OtherPayerAmountPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatNetDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.PatNetDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatNetDue' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.PatNetDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatAmountPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEClaimServiceInfo.PatAmountPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatAmountPaid' in table 'EClaimServiceInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimServiceInfo.PatAmountPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClaimskeyNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.ClaimskeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClaimskeyNull()
            Me(Me.tableEClaimServiceInfo.ClaimskeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProcedureCodeNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.ProcedureCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProcedureCodeNull()
            Me(Me.tableEClaimServiceInfo.ProcedureCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProcedureModifierNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.ProcedureModifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProcedureModifierNull()
            Me(Me.tableEClaimServiceInfo.ProcedureModifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsServiceAmountNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.ServiceAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetServiceAmountNull()
            Me(Me.tableEClaimServiceInfo.ServiceAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsServiceUnitsNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.ServiceUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetServiceUnitsNull()
            Me(Me.tableEClaimServiceInfo.ServiceUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlaceOfServiceNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.PlaceOfServiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlaceOfServiceNull()
            Me(Me.tableEClaimServiceInfo.PlaceOfServiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypeOfServiceNull() As Boolean
            Return Me.IsNull(Me.tableEClaimServiceInfo.TypeOfServiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypeOfServiceNull()
            Me(Me.tableEClaimServiceInfo.TypeOfServiceColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
