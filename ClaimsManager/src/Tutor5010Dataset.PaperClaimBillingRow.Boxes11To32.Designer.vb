Option Strict Off
Option Explicit On

Partial Public Class Tutor5010Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PaperClaimBillingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx11d() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx11dColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx11d' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx11dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx12PatSign() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx12PatSignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx12PatSign' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx12PatSignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx12PatSignDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx12PatSignDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx12PatSignDate' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx12PatSignDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx13ProvSign() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx13ProvSignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx13ProvSign' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx13ProvSignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx14CurrentIllnessDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx14CurrentIllnessDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx14CurrentIllnessDate' in table 'PaperClaimBilling' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx14CurrentIllnessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx15FirstSymptomDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx15FirstSymptomDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx15FirstSymptomDate' in table 'PaperClaimBilling' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx15FirstSymptomDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx16MissWorkFromDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx16MissWorkFromDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx16MissWorkFromDate' in table 'PaperClaimBilling' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx16MissWorkFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx16MissWorkToDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx16MissWorkToDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx16MissWorkToDate' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx16MissWorkToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx17RefProvName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx17RefProvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx17RefProvName' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx17RefProvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx17aRefProvSecIDType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx17aRefProvSecIDTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx17aRefProvSecIDType' in table 'PaperClaimBilling' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx17aRefProvSecIDTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx17aRefProvSecID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx17aRefProvSecIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx17aRefProvSecID' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx17aRefProvSecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx17bRefProvNPI() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx17bRefProvNPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx17bRefProvNPI' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx17bRefProvNPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx18HospFromDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx18HospFromDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx18HospFromDate' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx18HospFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx18HospToDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx18HospToDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx18HospToDate' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx18HospToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx19Reserved() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx19ReservedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx19Reserved' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx19ReservedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx20LabInd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx20LabIndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx20LabInd' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx20LabIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx20LabCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx20LabChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx20LabCharges' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx20LabChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx21Diag1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx21Diag1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx21Diag1' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx21Diag1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx21Diag2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx21Diag2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx21Diag2' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx21Diag2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx21Diag3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx21Diag3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx21Diag3' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx21Diag3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx21Diag4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx21Diag4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx21Diag4' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx21Diag4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx22ResubCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx22ResubCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx22ResubCode' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx22ResubCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx22ResubNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx22ResubNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx22ResubNo' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx22ResubNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx23PriorAuthNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx23PriorAuthNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx23PriorAuthNo' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx23PriorAuthNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx25ProvTaxIDType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx25ProvTaxIDTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx25ProvTaxIDType' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx25ProvTaxIDTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx25ProvTaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx25ProvTaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx25ProvTaxID' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx25ProvTaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx26ClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx26ClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx26ClientID' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx26ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx27AcceptAssign() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx27AcceptAssignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx27AcceptAssign' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx27AcceptAssignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx30Override() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx30OverrideColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx30Override' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx30OverrideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx30Copy28Ind() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx30Copy28IndColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx30Copy28Ind' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx30Copy28IndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx31ProvSignature() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx31ProvSignatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx31ProvSignature' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx31ProvSignatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx31Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx31DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx31Date' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx31DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx32FacilityName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx32FacilityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx32FacilityName' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx32FacilityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx32FacilityAddr() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx32FacilityAddrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx32FacilityAddr' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx32FacilityAddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx32FacilityCityStateZip() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx32FacilityCityStateZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx32FacilityCityStateZip' in table 'PaperClaimBilling' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx32FacilityCityStateZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx32aFacilityNPI() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx32aFacilityNPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx32aFacilityNPI' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx32aFacilityNPIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
