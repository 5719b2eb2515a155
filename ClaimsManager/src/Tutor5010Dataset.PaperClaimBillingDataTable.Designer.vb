Option Strict Off
Option Explicit On

Partial Public Class Tutor5010Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PaperClaimHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaperClaimHeaderRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHeaderKey = New Global.System.Data.DataColumn("HeaderKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeaderKey)
            Me.columnBatchDate = New Global.System.Data.DataColumn("BatchDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHeaderKey}, true))
            Me.columnHeaderKey.AutoIncrement = true
            Me.columnHeaderKey.AutoIncrementSeed = -1
            Me.columnHeaderKey.AutoIncrementStep = -1
            Me.columnHeaderKey.AllowDBNull = false
            Me.columnHeaderKey.ReadOnly = true
            Me.columnHeaderKey.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPaperClaimHeaderRow() As PaperClaimHeaderRow
            Return CType(Me.NewRow,PaperClaimHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaperClaimHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaperClaimHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PaperClaimHeaderRowChanged(Me, New PaperClaimHeaderRowChangeEvent(CType(e.Row,PaperClaimHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PaperClaimHeaderRowChanging(Me, New PaperClaimHeaderRowChangeEvent(CType(e.Row,PaperClaimHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PaperClaimHeaderRowDeleted(Me, New PaperClaimHeaderRowChangeEvent(CType(e.Row,PaperClaimHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PaperClaimHeaderRowDeleting(Me, New PaperClaimHeaderRowChangeEvent(CType(e.Row,PaperClaimHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePaperClaimHeaderRow(ByVal row As PaperClaimHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Tutor5010Dataset = New Tutor5010Dataset()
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
            attribute2.FixedValue = "PaperClaimHeaderDataTable"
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
    Partial Public Class PaperClaimBillingDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaperClaimBillingRow)
        
        Private columnBillingKey As Global.System.Data.DataColumn
        
        Private columnHeaderKey As Global.System.Data.DataColumn
        
        Private columnOTClntID As Global.System.Data.DataColumn
        
        Private columnOTBillProvID As Global.System.Data.DataColumn
        
        Private columnOTDestPolID As Global.System.Data.DataColumn
        
        Private columnbxDestPayerInfo As Global.System.Data.DataColumn
        
        Private columnbxSecPayerInfo As Global.System.Data.DataColumn
        
        Private columnbx1InsrType As Global.System.Data.DataColumn
        
        Private columnbx1aSubPolicyID As Global.System.Data.DataColumn
        
        Private columnbx2 As Global.System.Data.DataColumn
        
        Private columnbx3DOB As Global.System.Data.DataColumn
        
        Private columnbx3Sex As Global.System.Data.DataColumn
        
        Private columnbx4 As Global.System.Data.DataColumn
        
        Private columnbx5Address As Global.System.Data.DataColumn
        
        Private columnbx5City As Global.System.Data.DataColumn
        
        Private columnbx5State As Global.System.Data.DataColumn
        
        Private columnbx5Zip As Global.System.Data.DataColumn
        
        Private columnbx5Phone As Global.System.Data.DataColumn
        
        Private columnbx6 As Global.System.Data.DataColumn
        
        Private columnbx7Address As Global.System.Data.DataColumn
        
        Private columnbx7City As Global.System.Data.DataColumn
        
        Private columnbx7State As Global.System.Data.DataColumn
        
        Private columnbx7Zip As Global.System.Data.DataColumn
        
        Private columnbx7Phone As Global.System.Data.DataColumn
        
        Private columnbx8MaritalInd As Global.System.Data.DataColumn
        
        Private columnbx8EmployInd As Global.System.Data.DataColumn
        
        Private columnbx9 As Global.System.Data.DataColumn
        
        Private columnbx9a As Global.System.Data.DataColumn
        
        Private columnbx9bDOB As Global.System.Data.DataColumn
        
        Private columnbx9bSEX As Global.System.Data.DataColumn
        
        Private columnbx9c As Global.System.Data.DataColumn
        
        Private columnbx9d As Global.System.Data.DataColumn
        
        Private columnbx10a As Global.System.Data.DataColumn
        
        Private columnbx10b As Global.System.Data.DataColumn
        
        Private columnbx10bState As Global.System.Data.DataColumn
        
        Private columnbx10c As Global.System.Data.DataColumn
        
        Private columnbx10d As Global.System.Data.DataColumn
        
        Private columnbx11 As Global.System.Data.DataColumn
        
        Private columnbx11aDOB As Global.System.Data.DataColumn
        
        Private columnbx11aSex As Global.System.Data.DataColumn
        
        Private columnbx11b As Global.System.Data.DataColumn
        
        Private columnbx11c As Global.System.Data.DataColumn
        
        Private columnbx11d As Global.System.Data.DataColumn
        
        Private columnbx12PatSign As Global.System.Data.DataColumn
        
        Private columnbx12PatSignDate As Global.System.Data.DataColumn
        
        Private columnbx13ProvSign As Global.System.Data.DataColumn
        
        Private columnbx14CurrentIllnessDate As Global.System.Data.DataColumn
        
        Private columnbx15FirstSymptomDate As Global.System.Data.DataColumn
        
        Private columnbx16MissWorkFromDate As Global.System.Data.DataColumn
        
        Private columnbx16MissWorkToDate As Global.System.Data.DataColumn
        
        Private columnbx17RefProvName As Global.System.Data.DataColumn
        
        Private columnbx17aRefProvSecIDType As Global.System.Data.DataColumn
        
        Private columnbx17aRefProvSecID As Global.System.Data.DataColumn
        
        Private columnbx17bRefProvNPI As Global.System.Data.DataColumn
        
        Private columnbx18HospFromDate As Global.System.Data.DataColumn
        
        Private columnbx18HospToDate As Global.System.Data.DataColumn
        
        Private columnbx19Reserved As Global.System.Data.DataColumn
        
        Private columnbx20LabInd As Global.System.Data.DataColumn
        
        Private columnbx20LabCharges As Global.System.Data.DataColumn
        
        Private columnbx21Diag1 As Global.System.Data.DataColumn
        
        Private columnbx21Diag2 As Global.System.Data.DataColumn
        
        Private columnbx21Diag3 As Global.System.Data.DataColumn
        
        Private columnbx21Diag4 As Global.System.Data.DataColumn
        
        Private columnbx22ResubCode As Global.System.Data.DataColumn
        
        Private columnbx22ResubNo As Global.System.Data.DataColumn
        
        Private columnbx23PriorAuthNo As Global.System.Data.DataColumn
        
        Private columnbx25ProvTaxIDType As Global.System.Data.DataColumn
        
        Private columnbx25ProvTaxID As Global.System.Data.DataColumn
        
        Private columnbx26ClientID As Global.System.Data.DataColumn
        
        Private columnbx27AcceptAssign As Global.System.Data.DataColumn
        
        Private columnbx30Override As Global.System.Data.DataColumn
        
        Private columnbx30Copy28Ind As Global.System.Data.DataColumn
        
        Private columnbx31ProvSignature As Global.System.Data.DataColumn
        
        Private columnbx31Date As Global.System.Data.DataColumn
        
        Private columnbx32FacilityName As Global.System.Data.DataColumn
        
        Private columnbx32FacilityAddr As Global.System.Data.DataColumn
        
        Private columnbx32FacilityCityStateZip As Global.System.Data.DataColumn
        
        Private columnbx32aFacilityNPI As Global.System.Data.DataColumn
        
        Private columnbx32bFacilitySecID As Global.System.Data.DataColumn
        
        Private columnbx33BillPhone As Global.System.Data.DataColumn
        
        Private columnbx33BillName As Global.System.Data.DataColumn
        
        Private columnbx33BillAddr As Global.System.Data.DataColumn
        
        Private columnbx33BillCityStateZip As Global.System.Data.DataColumn
        
        Private columnbx33aBillNPI As Global.System.Data.DataColumn
        
        Private columnbx33bBillSecID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PaperClaimBilling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeaderKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeaderKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OTClntIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTClntID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OTBillProvIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTBillProvID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OTDestPolIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTDestPolID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bxDestPayerInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbxDestPayerInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bxSecPayerInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbxSecPayerInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx1InsrTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx1InsrType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx1aSubPolicyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx1aSubPolicyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx3DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx3DOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx3SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx3Sex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx5AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx5Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx5CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx5City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx5StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx5State
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx5ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx5Zip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx5PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx5Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx7AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx7Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx7CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx7City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx7StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx7State
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx7ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx7Zip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx7PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx7Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx8MaritalIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx8MaritalInd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx8EmployIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx8EmployInd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx9aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx9a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx9bDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx9bDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx9bSEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx9bSEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx9cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx9c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx9dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx9d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx10aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx10a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx10bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx10b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx10bStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx10bState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx10cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx10c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx10dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx10d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx11aDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx11aDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx11aSexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx11aSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx11bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx11b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx11cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx11c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx11dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx11d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bx12PatSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbx12PatSign
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaperClaimBillingRowChanging As PaperClaimBillingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaperClaimBillingRowChanged As PaperClaimBillingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaperClaimBillingRowDeleting As PaperClaimBillingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaperClaimBillingRowDeleted As PaperClaimBillingRowChangeEventHandler
        
    End Class
    
End Class
