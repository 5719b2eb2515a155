Option Strict Off
Option Explicit On

Partial Public Class Tutor5010Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PaperClaimBillingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bxDestPayerInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bxDestPayerInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bxDestPayerInfo' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bxDestPayerInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bxSecPayerInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bxSecPayerInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bxSecPayerInfo' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bxSecPayerInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx1InsrType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx1InsrTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx1InsrType' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx1InsrTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx1aSubPolicyID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx1aSubPolicyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx1aSubPolicyID' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx1aSubPolicyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx2' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx3DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx3DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx3DOB' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx3DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx3Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx3SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx3Sex' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx3SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx4' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx5Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx5AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx5Address' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx5AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx5City() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx5CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx5City' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx5CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx5State() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx5StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx5State' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx5StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx5Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx5ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx5Zip' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx5ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx5Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx5PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx5Phone' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx5PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx6' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx7Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx7AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx7Address' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx7AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx7City() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx7CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx7City' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx7CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx7State() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx7StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx7State' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx7StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx7Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx7ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx7Zip' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx7ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx7Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx7PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx7Phone' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx7PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx8MaritalInd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx8MaritalIndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx8MaritalInd' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx8MaritalIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx8EmployInd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx8EmployIndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx8EmployInd' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx8EmployIndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx9' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx9a() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx9aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx9a' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx9aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx9bDOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx9bDOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx9bDOB' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx9bDOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx9bSEX() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx9bSEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx9bSEX' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx9bSEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx9c() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx9cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx9c' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx9cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx9d() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx9dColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx9d' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx9dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx10a() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx10aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx10a' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx10aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx10b() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx10bColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx10b' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx10bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx10bState() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx10bStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx10bState' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx10bStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx10c() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx10cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx10c' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx10cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx10d() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx10dColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx10d' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx10dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx11() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx11' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx11aDOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx11aDOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx11aDOB' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx11aDOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx11aSex() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx11aSexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx11aSex' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx11aSexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx11b() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx11bColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx11b' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx11bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bx11c() As String
            Get
                Try 
                    Return CType(Me(Me.tablePaperClaimBilling.bx11cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bx11c' in table 'PaperClaimBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePaperClaimBilling.bx11cColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
