Option Strict Off
Option Explicit On

Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EClaimDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableEClaimDetails As EClaimDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherSubZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherSubZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSubZip' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherSubZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherSubDOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherSubDOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSubDOB' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherSubDOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherSubGender() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherSubGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSubGender' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherSubGenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherSubSSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherSubSSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSubSSN' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherSubSSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPayerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPayerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPayerName' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPayerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPayerAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPayerAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPayerAddr1' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPayerAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPayerAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPayerAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPayerAddr2' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPayerAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPayerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPayerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPayerCity' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPayerCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPayerState() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPayerStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPayerState' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPayerStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPayerZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPayerZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPayerZip' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPayerZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherNationalPayerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherNationalPayerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherNationalPayerID' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherNationalPayerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPayerSecIDValues() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPayerSecIDValuesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPayerSecIDValues' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPayerSecIDValuesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPolType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPolTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPolType' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPolTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPolGroupNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPolGroupNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPolGroupNo' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPolGroupNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPolGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPolGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPolGroupName' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPolGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPolMedicareTypeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPolMedicareTypeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPolMedicareTypeCode' in table 'EClaimDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPolMedicareTypeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPolClaimFilingInd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPolClaimFilingIndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPolClaimFilingInd' in table 'EClaimDetails' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPolClaimFilingIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPolMemberID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPolMemberIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPolMemberID' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPolMemberIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherProviderAssignmentCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherProviderAssignmentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherProviderAssignmentCode' in table 'EClaimDetails' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherProviderAssignmentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherBenefitAssignmentCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherBenefitAssignmentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherBenefitAssignmentCode' in table 'EClaimDetails' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherBenefitAssignmentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherReleaseOfInfoCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherReleaseOfInfoCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherReleaseOfInfoCode' in table 'EClaimDetails' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherReleaseOfInfoCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPatSignSourceCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPatSignSourceCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPatSignSourceCode' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPatSignSourceCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherRendSecIDValues() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherRendSecIDValuesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherRendSecIDValues' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherRendSecIDValuesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherPayerRemitDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherPayerRemitDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPayerRemitDate' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherPayerRemitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubscriberkeyNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.SubscriberkeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubscriberkeyNull()
            Me(Me.tableEClaimDetails.SubscriberkeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDependentKeyNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.DependentKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDependentKeyNull()
            Me(Me.tableEClaimDetails.DependentKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOTOtherPolIDNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.OTOtherPolIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOTOtherPolIDNull()
            Me(Me.tableEClaimDetails.OTOtherPolIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPatientAccountNoNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.PatientAccountNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPatientAccountNoNull()
            Me(Me.tableEClaimDetails.PatientAccountNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClaimAmountNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.ClaimAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClaimAmountNull()
            Me(Me.tableEClaimDetails.ClaimAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClaimDateNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.ClaimDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClaimDateNull()
            Me(Me.tableEClaimDetails.ClaimDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlaceOfServiceCodeNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.PlaceOfServiceCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlaceOfServiceCodeNull()
            Me(Me.tableEClaimDetails.PlaceOfServiceCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClaimFreqCodeNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.ClaimFreqCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClaimFreqCodeNull()
            Me(Me.tableEClaimDetails.ClaimFreqCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClaimRefNumberNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.ClaimRefNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClaimRefNumberNull()
            Me(Me.tableEClaimDetails.ClaimRefNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProviderAssignmentCodeNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.ProviderAssignmentCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProviderAssignmentCodeNull()
            Me(Me.tableEClaimDetails.ProviderAssignmentCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBenefitAssignmentCodeNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.BenefitAssignmentCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBenefitAssignmentCodeNull()
            Me(Me.tableEClaimDetails.BenefitAssignmentCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReleaseOfInfoCodeNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.ReleaseOfInfoCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReleaseOfInfoCodeNull()
            Me(Me.tableEClaimDetails.ReleaseOfInfoCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPatSignSourceCodeNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.PatSignSourceCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPatSignSourceCodeNull()
            Me(Me.tableEClaimDetails.PatSignSourceCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccidentIndCodeNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.AccidentIndCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccidentIndCodeNull()
            Me(Me.tableEClaimDetails.AccidentIndCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccidentStateNull() As Boolean
            Return Me.IsNull(Me.tableEClaimDetails.AccidentStateColumn)
        End Function
        
    End Class
    
End Class
