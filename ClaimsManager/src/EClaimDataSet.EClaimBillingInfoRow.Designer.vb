Option Strict Off
Option Explicit On

Partial Public Class EClaimDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EClaimSubscriberInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EClaimSubscriberInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EClaimSubscriberInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EClaimSubscriberInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent EClaimSubscriberInfoRowChanged(Me, New EClaimSubscriberInfoRowChangeEvent(CType(e.Row,EClaimSubscriberInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EClaimSubscriberInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent EClaimSubscriberInfoRowChanging(Me, New EClaimSubscriberInfoRowChangeEvent(CType(e.Row,EClaimSubscriberInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EClaimSubscriberInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent EClaimSubscriberInfoRowDeleted(Me, New EClaimSubscriberInfoRowChangeEvent(CType(e.Row,EClaimSubscriberInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EClaimSubscriberInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent EClaimSubscriberInfoRowDeleting(Me, New EClaimSubscriberInfoRowChangeEvent(CType(e.Row,EClaimSubscriberInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEClaimSubscriberInfoRow(ByVal row As EClaimSubscriberInfoRow)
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
            attribute2.FixedValue = "EClaimSubscriberInfoDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EClaimBillingInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableEClaimBillingInfo As EClaimBillingInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEClaimBillingInfo = CType(Me.Table,EClaimBillingInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Billingkey() As Integer
            Get
                Return CType(Me(Me.tableEClaimBillingInfo.BillingkeyColumn),Integer)
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillingkeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Headerkey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.HeaderkeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Headerkey' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.HeaderkeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTBillProvID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.OTBillProvIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTBillProvID' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.OTBillProvIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTRendProvID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.OTRendProvIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTRendProvID' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.OTRendProvIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTDestPayerID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.OTDestPayerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTDestPayerID' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.OTDestPayerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillQlfr() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillQlfrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillQlfr' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillQlfrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillCompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillCompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCompanyName' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillProvFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillProvFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillProvFirstName' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillProvFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillProvLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillProvLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillProvLastName' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillProvLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillNPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillNPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillNPI' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillNPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillTaxIDType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillTaxIDTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillTaxIDType' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillTaxIDTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillTaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillTaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillTaxID' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillTaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillAddress1' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillAddress2' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCity' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillState() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillState' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillZip' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayToQlfr() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.PayToQlfrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayToQlfr' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.PayToQlfrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayToAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.PayToAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayToAddress1' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.PayToAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayToAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.PayToAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayToAddress2' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.PayToAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayToCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.PayToCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayToCity' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.PayToCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayToState() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.PayToStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayToState' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.PayToStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayToZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.PayToZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayToZip' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.PayToZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillTaxonomy() As String
            Get
                Try 
                    Return CType(Me(Me.tableEClaimBillingInfo.BillTaxonomyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillTaxonomy' in table 'EClaimBillingInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEClaimBillingInfo.BillTaxonomyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EClaimHeaderRow() As EClaimHeaderRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EClaimHeader_EClaimBillingInfo")),EClaimHeaderRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("EClaimHeader_EClaimBillingInfo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHeaderkeyNull() As Boolean
            Return Me.IsNull(Me.tableEClaimBillingInfo.HeaderkeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHeaderkeyNull()
            Me(Me.tableEClaimBillingInfo.HeaderkeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOTBillProvIDNull() As Boolean
            Return Me.IsNull(Me.tableEClaimBillingInfo.OTBillProvIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOTBillProvIDNull()
            Me(Me.tableEClaimBillingInfo.OTBillProvIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOTRendProvIDNull() As Boolean
            Return Me.IsNull(Me.tableEClaimBillingInfo.OTRendProvIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOTRendProvIDNull()
            Me(Me.tableEClaimBillingInfo.OTRendProvIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOTDestPayerIDNull() As Boolean
            Return Me.IsNull(Me.tableEClaimBillingInfo.OTDestPayerIDColumn)
        End Function
        
    End Class
    
End Class
