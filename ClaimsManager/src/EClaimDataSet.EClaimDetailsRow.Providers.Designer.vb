Option Strict Off
Option Explicit On

Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EClaimDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferringType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ReferringTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferringType' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ReferringTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferringName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ReferringNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferringName' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ReferringNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferringNPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ReferringNPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferringNPI' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ReferringNPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferringSecIDType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ReferringSecIDTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferringSecIDType' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ReferringSecIDTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferringSecID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ReferringSecIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferringSecID' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ReferringSecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenderingLastname() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.RenderingLastnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RenderingLastname' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.RenderingLastnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenderingFirstname() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.RenderingFirstnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RenderingFirstname' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.RenderingFirstnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenderingNPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.RenderingNPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RenderingNPI' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.RenderingNPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenderingTaxonomy() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.RenderingTaxonomyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RenderingTaxonomy' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.RenderingTaxonomyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenderingID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.RenderingIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RenderingID' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.RenderingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenderingSecIDValues() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.RenderingSecIDValuesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RenderingSecIDValues' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.RenderingSecIDValuesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExcludRendering() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ExcludRenderingColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExcludRendering' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ExcludRenderingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExcludRendTaxonomy() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ExcludRendTaxonomyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExcludRendTaxonomy' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ExcludRendTaxonomyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExcludRendSecID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.ExcludRendSecIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExcludRendSecID' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.ExcludRendSecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FacilityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.FacilityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FacilityName' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.FacilityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FacilityNPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.FacilityNPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FacilityNPI' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.FacilityNPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FacilityAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.FacilityAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FacilityAddr1' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.FacilityAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FacilityAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.FacilityAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FacilityAddr2' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.FacilityAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FacilityCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.FacilityCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FacilityCity' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.FacilityCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FacilityState() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.FacilityStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FacilityState' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.FacilityStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FacilityZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.FacilityZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FacilityZip' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.FacilityZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FacilitySecIDType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.FacilitySecIDTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FacilitySecIDType' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.FacilitySecIDTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FacilitySecID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.FacilitySecIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FacilitySecID' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.FacilitySecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SupvProvLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.SupvProvLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupvProvLastName' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.SupvProvLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SupvProvFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.SupvProvFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupvProvFirstName' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.SupvProvFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SupvProvMiddle() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.SupvProvMiddleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupvProvMiddle' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.SupvProvMiddleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SupvProvNPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.SupvProvNPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupvProvNPI' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.SupvProvNPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SupvProvSecIDType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.SupvProvSecIDTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupvProvSecIDType' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.SupvProvSecIDTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SupvProvSecID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.SupvProvSecIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupvProvSecID' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.SupvProvSecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PatRelToOtherSubscriber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.PatRelToOtherSubscriberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatRelToOtherSubscriber' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.PatRelToOtherSubscriberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherSubFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherSubFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSubFirstName' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherSubFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherSubLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherSubLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSubLastName' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherSubLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherSubMiddle() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherSubMiddleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSubMiddle' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherSubMiddleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherSubAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherSubAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSubAddress1' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherSubAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherSubAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherSubAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSubAddress2' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherSubAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherSubCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherSubCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSubCity' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherSubCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherSubState() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimDetails.OtherSubStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSubState' in table 'EClaimDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimDetails.OtherSubStateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
