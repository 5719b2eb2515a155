Option Strict Off
Option Explicit On

Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EClaimDependentInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableEClaimDependentInfo As EClaimDependentInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepMiddleNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDependentInfo.DepMiddleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepMiddleNull()
            Me(Me.tableEClaimDependentInfo.DepMiddleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepAddress1Null() As Boolean
            Return Me.IsNull(Me.tableEClaimDependentInfo.DepAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepAddress1Null()
            Me(Me.tableEClaimDependentInfo.DepAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepAddress2Null() As Boolean
            Return Me.IsNull(Me.tableEClaimDependentInfo.DepAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepAddress2Null()
            Me(Me.tableEClaimDependentInfo.DepAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepCityNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDependentInfo.DepCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepCityNull()
            Me(Me.tableEClaimDependentInfo.DepCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepStateNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDependentInfo.DepStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepStateNull()
            Me(Me.tableEClaimDependentInfo.DepStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepZipNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDependentInfo.DepZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepZipNull()
            Me(Me.tableEClaimDependentInfo.DepZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepDOBNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDependentInfo.DepDOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepDOBNull()
            Me(Me.tableEClaimDependentInfo.DepDOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepGenderNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDependentInfo.DepGenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepGenderNull()
            Me(Me.tableEClaimDependentInfo.DepGenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDepSSNNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDependentInfo.DepSSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDepSSNNull()
            Me(Me.tableEClaimDependentInfo.DepSSNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EClaimDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEClaimDetails = CType(Me.Table,EClaimDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Claimskey() As Integer
            Get
                Return CType(Me(Me.tableEClaimDetails.ClaimskeyColumn),Integer)
            End Get
            Set
                Me(Me.tableEClaimDetails.ClaimskeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subscriberkey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.SubscriberkeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subscriberkey' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.SubscriberkeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DependentKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.DependentKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DependentKey' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.DependentKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTOtherPolID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OTOtherPolIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTOtherPolID' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OTOtherPolIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatientAccountNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.PatientAccountNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientAccountNo' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.PatientAccountNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClaimAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ClaimAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaimAmount' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ClaimAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClaimDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ClaimDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaimDate' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ClaimDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlaceOfServiceCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.PlaceOfServiceCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceOfServiceCode' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.PlaceOfServiceCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClaimFreqCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ClaimFreqCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaimFreqCode' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ClaimFreqCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClaimRefNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ClaimRefNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaimRefNumber' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ClaimRefNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProviderAssignmentCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ProviderAssignmentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProviderAssignmentCode' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ProviderAssignmentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BenefitAssignmentCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.BenefitAssignmentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BenefitAssignmentCode' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.BenefitAssignmentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReleaseOfInfoCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ReleaseOfInfoCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReleaseOfInfoCode' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ReleaseOfInfoCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatSignSourceCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.PatSignSourceCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatSignSourceCode' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.PatSignSourceCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccidentIndCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.AccidentIndCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccidentIndCode' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.AccidentIndCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccidentState() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.AccidentStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccidentState' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.AccidentStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecialProgramCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.SpecialProgramCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialProgramCode' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.SpecialProgramCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastSeenDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.LastSeenDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastSeenDate' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.LastSeenDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentIllnessDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.CurrentIllnessDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentIllnessDate' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.CurrentIllnessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdmissionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.AdmissionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionDate' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.AdmissionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DischargeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.DischargeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DischargeDate' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.DischargeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClaimSupplementalInfoCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ClaimSupplementalInfoCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClaimSupplementalInfoCode' in table 'EClaimDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ClaimSupplementalInfoCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContractInfoCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ContractInfoCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractInfoCode' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ContractInfoCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ServAuthExcpCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ServAuthExcpCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServAuthExcpCode' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ServAuthExcpCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriorAuthNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.PriorAuthNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriorAuthNumber' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.PriorAuthNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiagnosisCode1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.DiagnosisCode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagnosisCode1' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.DiagnosisCode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiagnosisCode2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.DiagnosisCode2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagnosisCode2' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.DiagnosisCode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiagnosisCode3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.DiagnosisCode3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagnosisCode3' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.DiagnosisCode3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiagnosisCode4() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.DiagnosisCode4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagnosisCode4' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.DiagnosisCode4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
