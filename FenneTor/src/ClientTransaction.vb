' Maps one row of the OTModel ClientTransaction entity into an Entity Framework EntityObject that
' an ObjectContext can track, load and save. Every scalar property writes through the same five
' steps: a partial Changing hook, ReportPropertyChanging, StructuralObject.SetValidValue into a
' private backing field, ReportPropertyChanged, then a partial Changed hook. The change tracker
' and PropertyChanged listeners therefore see each edit in that order. Navigation properties keep
' no fields; they reach related entities and collections through the RelationshipManager, using
' association and role strings that must match the model metadata. CreateClientTransaction fills
' the two non-nullable columns, and DataContract with IsReference:=True lets
' DataContractSerializer carry a graph that refers back to this object.
Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.ComponentModel

<EdmEntityType(NamespaceName:="OTModel", Name:="ClientTransaction")> _
<Serializable(), DataContract(IsReference:=True)> _
Partial Public Class ClientTransaction
    Inherits EntityObject
    #Region "Factory Method"

    ''' <summary>
    ''' Create a new ClientTransaction object.
    ''' </summary>
    ''' <param name="ctrnId">Initial value of the CtrnId property.</param>
    ''' <param name="ctrnStatus">Initial value of the CtrnStatus property.</param>
    Public Shared Function CreateClientTransaction(ctrnId As Int32, ctrnStatus As String) As ClientTransaction
        ' Construction leaves every backing field at its default: 0 for _CtrnId and Nothing for
        ' each nullable and string field. A fresh object therefore has all optional columns null
        ' and no related entities.
        Dim newTransaction As New ClientTransaction()
        ' This goes through the CtrnId setter, not the field, so hooks and change reporting run.
        ' Passing 0 equals the default field value, so the setter's equality guard skips its whole
        ' body and nothing is reported.
        newTransaction.CtrnId = ctrnId
        ' CtrnStatus is declared non-nullable, and its setter calls SetValidValue(value, False).
        ' Passing Nothing as ctrnStatus makes that call throw a ConstraintException, so the
        ' factory fails instead of returning an object whose required column is null.
        newTransaction.CtrnStatus = ctrnStatus
        ' The new object is returned detached. No context tracks it until it is added or attached,
        ' so the ReportProperty calls made while filling it only raise change events.
        Return newTransaction
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=False, EntityKeyProperty:=True)> _
    <DataMember()> _
    Public Property CtrnId As Int32
        Get
            ' EntityKeyProperty:=True makes this the value the context puts into the EntityKey
            ' that identifies the row. The getter itself is a plain field read.
            Return _CtrnId
        End Get
        Set(value As Int32)
            ' The guard is what makes re-assigning the key harmless. On a tracked entity that is
            ' not in the Added state, ReportPropertyChanging on a key member throws. Example: a
            ' transaction loaded with CtrnId 42 ignores an assignment of 42, but an assignment of
            ' 43 throws.
            If _CtrnId <> value Then
                ' This partial hook gets the incoming value before anything changes. A partial
                ' method with no implementing body compiles away, so the call costs nothing unless
                ' some part of the class implements it.
                OnCtrnIdChanging(value)
                ' This must come before the field write. The tracker records the current value
                ' here so it can mark the property modified when ReportPropertyChanged follows.
                ReportPropertyChanging("CtrnId")
                ' For a non-nullable Int32, SetValidValue returns the value unchanged. The new key
                ' lands in the field only after the Changing notification.
                _CtrnId = StructuralObject.SetValidValue(value)
                ' This closes the pair opened by ReportPropertyChanging. On a tracked entity,
                ' calling Changed without a preceding Changing throws, so the two calls must stay
                ' in this order around the write.
                ReportPropertyChanged("CtrnId")
                ' This runs after the tracker has recorded the change, so an implementation can
                ' read the new CtrnId and start any follow-up work.
                OnCtrnIdChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is the key's backing field. Before a loader or the factory sets it, it holds 0.
    ''' </summary>
    Private _CtrnId As Int32
    Partial Private Sub OnCtrnIdChanging(value As Int32)
    End Sub
    Partial Private Sub OnCtrnIdChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property ClntId As Nullable(Of Int32)
        Get
            ' A plain read of the field. No loading, conversion or validation happens on get, for
            ' this or any other scalar property.
            Return _ClntId
        End Get
        Set(value As Nullable(Of Int32))
            ' Unlike CtrnId, this setter has no equality guard, and neither does any other non-key
            ' setter. Assigning the current value still runs both hooks and reports a change to
            ' the tracker and to PropertyChanged listeners.
            OnClntIdChanging(value)
            ReportPropertyChanging("ClntId")
            ' For Nullable(Of Int32), SetValidValue passes the value through, Nothing included. To
            ' clear the column, assign Nothing.
            _ClntId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntId")
            OnClntIdChanged()
        End Set
    End Property
    ''' <summary>
    ''' Nothing here means the column is null, which is not the same as 0.
    ''' </summary>
    Private _ClntId As Nullable(Of Int32)
    Partial Private Sub OnClntIdChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnClntIdChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property PartId As Nullable(Of Int32)
        Get
            Return _PartId
        End Get
        Set(value As Nullable(Of Int32))
            ' The hooks receive the raw nullable value. An implementation must test HasValue
            ' before reading .Value, which throws InvalidOperationException when the value is
            ' Nothing.
            OnPartIdChanging(value)
            ReportPropertyChanging("PartId")
            _PartId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartId")
            OnPartIdChanged()
        End Set
    End Property
    ''' <summary>
    ''' This field is only ever written by the setter above, so every change to it passes through
    ''' the tracker notifications.
    ''' </summary>
    Private _PartId As Nullable(Of Int32)
    Partial Private Sub OnPartIdChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnPartIdChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CPolId As Nullable(Of Int32)
        Get
            Return _CPolId
        End Get
        Set(value As Nullable(Of Int32))
            ' Same five-step sequence as the other nullable Int32 columns. The hook names follow
            ' the property name exactly, OnCPolIdChanging and OnCPolIdChanged.
            OnCPolIdChanging(value)
            ReportPropertyChanging("CPolId")
            _CPolId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CPolId")
            OnCPolIdChanged()
        End Set
    End Property
    Private _CPolId As Nullable(Of Int32)
    Partial Private Sub OnCPolIdChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnCPolIdChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnRoleType As Nullable(Of Single)
        Get
            ' The getter returns the stored Nullable(Of Single) as is, without rounding.
            Return _CtrnRoleType
        End Get
        Set(value As Nullable(Of Single))
            OnCtrnRoleTypeChanging(value)
            ReportPropertyChanging("CtrnRoleType")
            ' Single is a single-precision float holding about seven significant decimal digits. A
            ' value such as 1.1 is therefore stored as the nearest binary fraction rather than
            ' exactly. Nothing still means null.
            _CtrnRoleType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnRoleType")
            OnCtrnRoleTypeChanged()
        End Set
    End Property
    Private _CtrnRoleType As Nullable(Of Single)
    Partial Private Sub OnCtrnRoleTypeChanging(value As Nullable(Of Single))
    End Sub
    Partial Private Sub OnCtrnRoleTypeChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property TranId As Nullable(Of Int32)
        Get
            Return _TranId
        End Get
        Set(value As Nullable(Of Int32))
            ' Like the other Id columns, this is a plain scalar. Setting it changes only this
            ' column and touches no navigation property.
            OnTranIdChanging(value)
            ReportPropertyChanging("TranId")
            _TranId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TranId")
            OnTranIdChanged()
        End Set
    End Property
    Private _TranId As Nullable(Of Int32)
    Partial Private Sub OnTranIdChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnTranIdChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property ProvId As Nullable(Of Int32)
        Get
            Return _ProvId
        End Get
        Set(value As Nullable(Of Int32))
            ' ProvId, ProvIdAdditional and ProvIdSignature are three independent nullable columns.
            ' Setting one leaves the other two exactly as they were.
            OnProvIdChanging(value)
            ReportPropertyChanging("ProvId")
            _ProvId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProvId")
            OnProvIdChanged()
        End Set
    End Property
    Private _ProvId As Nullable(Of Int32)
    Partial Private Sub OnProvIdChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnProvIdChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnDate As Nullable(Of Date)
        Get
            Return _CtrnDate
        End Get
        Set(value As Nullable(Of Date))
            ' Nullable(Of Date) keeps "no date" as Nothing rather than Date.MinValue. Code
            ' comparing these dates must check HasValue first.
            OnCtrnDateChanging(value)
            ReportPropertyChanging("CtrnDate")
            ' SetValidValue passes the value through unchanged, including its time-of-day part and
            ' its Kind.
            _CtrnDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnDate")
            OnCtrnDateChanged()
        End Set
    End Property
    Private _CtrnDate As Nullable(Of Date)
    Partial Private Sub OnCtrnDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCtrnDateChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property ProvIdAdditional As Nullable(Of Int32)
        Get
            Return _ProvIdAdditional
        End Get
        Set(value As Nullable(Of Int32))
            OnProvIdAdditionalChanging(value)
            ReportPropertyChanging("ProvIdAdditional")
            _ProvIdAdditional = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProvIdAdditional")
            OnProvIdAdditionalChanged()
        End Set
    End Property
    Private _ProvIdAdditional As Nullable(Of Int32)
    Partial Private Sub OnProvIdAdditionalChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnProvIdAdditionalChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnAmount As Nullable(Of Decimal)
        Get
            Return _CtrnAmount
        End Get
        Set(value As Nullable(Of Decimal))
            ' Decimal holds base-ten amounts exactly, so 0.10 plus 0.20 is exactly 0.30. Nothing
            ' stays distinct from 0D, so an unset amount and a zero amount can be told apart.
            OnCtrnAmountChanging(value)
            ReportPropertyChanging("CtrnAmount")
            _CtrnAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnAmount")
            OnCtrnAmountChanged()
        End Set
    End Property
    Private _CtrnAmount As Nullable(Of Decimal)
    Partial Private Sub OnCtrnAmountChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCtrnAmountChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnTime As Nullable(Of Date)
        Get
            ' This is a separate Date column from CtrnDate. The two are set independently, and
            ' nothing here keeps their date parts in step.
            Return _CtrnTime
        End Get
        Set(value As Nullable(Of Date))
            OnCtrnTimeChanging(value)
            ReportPropertyChanging("CtrnTime")
            _CtrnTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnTime")
            OnCtrnTimeChanged()
        End Set
    End Property
    Private _CtrnTime As Nullable(Of Date)
    Partial Private Sub OnCtrnTimeChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCtrnTimeChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnDuration As Nullable(Of Int16)
        Get
            ' Int16 limits this column to -32768 through 32767.
            Return _CtrnDuration
        End Get
        Set(value As Nullable(Of Int16))
            ' Callers holding an Integer must narrow it themselves. For example, CShort(40000)
            ' throws OverflowException before this setter is ever reached.
            OnCtrnDurationChanging(value)
            ReportPropertyChanging("CtrnDuration")
            _CtrnDuration = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnDuration")
            OnCtrnDurationChanged()
        End Set
    End Property
    Private _CtrnDuration As Nullable(Of Int16)
    Partial Private Sub OnCtrnDurationChanging(value As Nullable(Of Int16))
    End Sub
    Partial Private Sub OnCtrnDurationChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnFeeAdjustment As Nullable(Of Decimal)
        Get
            Return _CtrnFeeAdjustment
        End Get
        Set(value As Nullable(Of Decimal))
            ' The adjustment is stored as given. The setter neither adds it to nor subtracts it
            ' from CtrnAmount.
            OnCtrnFeeAdjustmentChanging(value)
            ReportPropertyChanging("CtrnFeeAdjustment")
            _CtrnFeeAdjustment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnFeeAdjustment")
            OnCtrnFeeAdjustmentChanged()
        End Set
    End Property
    Private _CtrnFeeAdjustment As Nullable(Of Decimal)
    Partial Private Sub OnCtrnFeeAdjustmentChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCtrnFeeAdjustmentChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnNotes As String
        Get
            Return _CtrnNotes
        End Get
        Set(value As String)
            OnCtrnNotesChanging(value)
            ReportPropertyChanging("CtrnNotes")
            ' The True argument tells SetValidValue that this string column is nullable, so
            ' Nothing is accepted. SetValidValue checks only nullness, never length or content.
            _CtrnNotes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnNotes")
            OnCtrnNotesChanged()
        End Set
    End Property
    Private _CtrnNotes As String
    Partial Private Sub OnCtrnNotesChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnNotesChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnReferenceNumber As String
        Get
            Return _CtrnReferenceNumber
        End Get
        Set(value As String)
            OnCtrnReferenceNumberChanging(value)
            ReportPropertyChanging("CtrnReferenceNumber")
            ' Same nullable-string rule as CtrnNotes: Nothing is stored as null and any other
            ' string is stored as given.
            _CtrnReferenceNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnReferenceNumber")
            OnCtrnReferenceNumberChanged()
        End Set
    End Property
    Private _CtrnReferenceNumber As String
    Partial Private Sub OnCtrnReferenceNumberChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnReferenceNumberChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property PMetId As Nullable(Of Int32)
        Get
            Return _PMetId
        End Get
        Set(value As Nullable(Of Int32))
            ' The hooks are named OnPMetIdChanging and OnPMetIdChanged, matching the property name
            ' letter for letter.
            OnPMetIdChanging(value)
            ReportPropertyChanging("PMetId")
            _PMetId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PMetId")
            OnPMetIdChanged()
        End Set
    End Property
    Private _PMetId As Nullable(Of Int32)
    Partial Private Sub OnPMetIdChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnPMetIdChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnDailySummaryDate As Nullable(Of Date)
        Get
            Return _CtrnDailySummaryDate
        End Get
        Set(value As Nullable(Of Date))
            ' An independent nullable date. No setter in this class derives it from CtrnDate or
            ' any other column.
            OnCtrnDailySummaryDateChanging(value)
            ReportPropertyChanging("CtrnDailySummaryDate")
            _CtrnDailySummaryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnDailySummaryDate")
            OnCtrnDailySummaryDateChanged()
        End Set
    End Property
    Private _CtrnDailySummaryDate As Nullable(Of Date)
    Partial Private Sub OnCtrnDailySummaryDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCtrnDailySummaryDateChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnMoveToHistoryDate As Nullable(Of Date)
        Get
            Return _CtrnMoveToHistoryDate
        End Get
        Set(value As Nullable(Of Date))
            ' Assigning a date here only records it. Nothing in this class moves, copies or
            ' deletes the row when it is set.
            OnCtrnMoveToHistoryDateChanging(value)
            ReportPropertyChanging("CtrnMoveToHistoryDate")
            _CtrnMoveToHistoryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnMoveToHistoryDate")
            OnCtrnMoveToHistoryDateChanged()
        End Set
    End Property
    Private _CtrnMoveToHistoryDate As Nullable(Of Date)
    Partial Private Sub OnCtrnMoveToHistoryDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCtrnMoveToHistoryDateChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnInsrFiledPrimeDate As Nullable(Of Date)
        Get
            Return _CtrnInsrFiledPrimeDate
        End Get
        Set(value As Nullable(Of Date))
            ' This date and CtrnInsrFiled2ndDate are separate columns with separate hooks. Setting
            ' one never clears or changes the other.
            OnCtrnInsrFiledPrimeDateChanging(value)
            ReportPropertyChanging("CtrnInsrFiledPrimeDate")
            _CtrnInsrFiledPrimeDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnInsrFiledPrimeDate")
            OnCtrnInsrFiledPrimeDateChanged()
        End Set
    End Property
    Private _CtrnInsrFiledPrimeDate As Nullable(Of Date)
    Partial Private Sub OnCtrnInsrFiledPrimeDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCtrnInsrFiledPrimeDateChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnInsrFiled2ndDate As Nullable(Of Date)
        Get
            Return _CtrnInsrFiled2ndDate
        End Get
        Set(value As Nullable(Of Date))
            ' Nothing is stored as null, which is distinct from any actual date.
            OnCtrnInsrFiled2ndDateChanging(value)
            ReportPropertyChanging("CtrnInsrFiled2ndDate")
            _CtrnInsrFiled2ndDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnInsrFiled2ndDate")
            OnCtrnInsrFiled2ndDateChanged()
        End Set
    End Property
    Private _CtrnInsrFiled2ndDate As Nullable(Of Date)
    Partial Private Sub OnCtrnInsrFiled2ndDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCtrnInsrFiled2ndDateChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnAmountPaid As Nullable(Of Decimal)
        Get
            Return _CtrnAmountPaid
        End Get
        Set(value As Nullable(Of Decimal))
            ' Stored independently of CtrnAmount. The setter performs no comparison against the
            ' charged amount.
            OnCtrnAmountPaidChanging(value)
            ReportPropertyChanging("CtrnAmountPaid")
            _CtrnAmountPaid = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnAmountPaid")
            OnCtrnAmountPaidChanged()
        End Set
    End Property
    Private _CtrnAmountPaid As Nullable(Of Decimal)
    Partial Private Sub OnCtrnAmountPaidChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCtrnAmountPaidChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnAmountUnallocated As Nullable(Of Decimal)
        Get
            Return _CtrnAmountUnallocated
        End Get
        Set(value As Nullable(Of Decimal))
            ' The setter does no arithmetic. With CtrnAmount 100 and CtrnAmountPaid 60, this
            ' column still holds whatever a caller last assigned, not 40.
            OnCtrnAmountUnallocatedChanging(value)
            ReportPropertyChanging("CtrnAmountUnallocated")
            _CtrnAmountUnallocated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnAmountUnallocated")
            OnCtrnAmountUnallocatedChanged()
        End Set
    End Property
    Private _CtrnAmountUnallocated As Nullable(Of Decimal)
    Partial Private Sub OnCtrnAmountUnallocatedChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCtrnAmountUnallocatedChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnBillingDate As Nullable(Of Date)
        Get
            Return _CtrnBillingDate
        End Get
        Set(value As Nullable(Of Date))
            ' An independent nullable date with the standard hook pair and tracker notifications.
            OnCtrnBillingDateChanging(value)
            ReportPropertyChanging("CtrnBillingDate")
            _CtrnBillingDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnBillingDate")
            OnCtrnBillingDateChanged()
        End Set
    End Property
    Private _CtrnBillingDate As Nullable(Of Date)
    Partial Private Sub OnCtrnBillingDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCtrnBillingDateChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnSumOfCCDIAdjustment As Nullable(Of Decimal)
        Get
            Return _CtrnSumOfCCDIAdjustment
        End Get
        Set(value As Nullable(Of Decimal))
            ' Like the other CtrnSumOfCCDI columns, this holds whatever total a caller assigns.
            ' Nothing in this class sums the Distributions collection into it.
            OnCtrnSumOfCCDIAdjustmentChanging(value)
            ReportPropertyChanging("CtrnSumOfCCDIAdjustment")
            _CtrnSumOfCCDIAdjustment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnSumOfCCDIAdjustment")
            OnCtrnSumOfCCDIAdjustmentChanged()
        End Set
    End Property
    Private _CtrnSumOfCCDIAdjustment As Nullable(Of Decimal)
    Partial Private Sub OnCtrnSumOfCCDIAdjustmentChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCtrnSumOfCCDIAdjustmentChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property UserIdCreated As Nullable(Of Int32)
        Get
            Return _UserIdCreated
        End Get
        Set(value As Nullable(Of Int32))
            ' No default is filled in. An object built by CreateClientTransaction leaves this
            ' Nothing until a caller sets it.
            OnUserIdCreatedChanging(value)
            ReportPropertyChanging("UserIdCreated")
            _UserIdCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdCreated")
            OnUserIdCreatedChanged()
        End Set
    End Property
    Private _UserIdCreated As Nullable(Of Int32)
    Partial Private Sub OnUserIdCreatedChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnUserIdCreatedChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnSumOfCCDIAmountPaid As Nullable(Of Decimal)
        Get
            Return _CtrnSumOfCCDIAmountPaid
        End Get
        Set(value As Nullable(Of Decimal))
            ' Stored as assigned. It is not recomputed when related Distributions or
            ' PaymentAllocations change.
            OnCtrnSumOfCCDIAmountPaidChanging(value)
            ReportPropertyChanging("CtrnSumOfCCDIAmountPaid")
            _CtrnSumOfCCDIAmountPaid = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnSumOfCCDIAmountPaid")
            OnCtrnSumOfCCDIAmountPaidChanged()
        End Set
    End Property
    Private _CtrnSumOfCCDIAmountPaid As Nullable(Of Decimal)
    Partial Private Sub OnCtrnSumOfCCDIAmountPaidChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCtrnSumOfCCDIAmountPaidChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property DateCreated As Nullable(Of Date)
        Get
            Return _DateCreated
        End Get
        Set(value As Nullable(Of Date))
            ' A new object from the factory leaves this Nothing. No setter here stamps the current
            ' time.
            OnDateCreatedChanging(value)
            ReportPropertyChanging("DateCreated")
            _DateCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DateCreated")
            OnDateCreatedChanged()
        End Set
    End Property
    Private _DateCreated As Nullable(Of Date)
    Partial Private Sub OnDateCreatedChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnDateCreatedChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnSumOfCCDIAmountDue As Nullable(Of Decimal)
        Get
            Return _CtrnSumOfCCDIAmountDue
        End Get
        Set(value As Nullable(Of Decimal))
            ' One of four CtrnSumOfCCDI totals, each with its own field and hooks. Setting one
            ' does not recompute the others.
            OnCtrnSumOfCCDIAmountDueChanging(value)
            ReportPropertyChanging("CtrnSumOfCCDIAmountDue")
            _CtrnSumOfCCDIAmountDue = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnSumOfCCDIAmountDue")
            OnCtrnSumOfCCDIAmountDueChanged()
        End Set
    End Property
    Private _CtrnSumOfCCDIAmountDue As Nullable(Of Decimal)
    Partial Private Sub OnCtrnSumOfCCDIAmountDueChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCtrnSumOfCCDIAmountDueChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property UserIdLastModified As Nullable(Of Int32)
        Get
            Return _UserIdLastModified
        End Get
        Set(value As Nullable(Of Int32))
            ' Editing any other property does not update this value. It changes only when assigned
            ' directly.
            OnUserIdLastModifiedChanging(value)
            ReportPropertyChanging("UserIdLastModified")
            _UserIdLastModified = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdLastModified")
            OnUserIdLastModifiedChanged()
        End Set
    End Property
    Private _UserIdLastModified As Nullable(Of Int32)
    Partial Private Sub OnUserIdLastModifiedChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnUserIdLastModifiedChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnSumOfCCDINetDue As Nullable(Of Decimal)
        Get
            Return _CtrnSumOfCCDINetDue
        End Get
        Set(value As Nullable(Of Decimal))
            ' The net figure is stored, not derived. For example, CtrnSumOfCCDIAmountDue 50 and
            ' CtrnSumOfCCDIAdjustment 10 do not yield 40 here unless a caller assigns 40.
            OnCtrnSumOfCCDINetDueChanging(value)
            ReportPropertyChanging("CtrnSumOfCCDINetDue")
            _CtrnSumOfCCDINetDue = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnSumOfCCDINetDue")
            OnCtrnSumOfCCDINetDueChanged()
        End Set
    End Property
    Private _CtrnSumOfCCDINetDue As Nullable(Of Decimal)
    Partial Private Sub OnCtrnSumOfCCDINetDueChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCtrnSumOfCCDINetDueChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property LastModifiedDate As Nullable(Of Date)
        Get
            Return _LastModifiedDate
        End Get
        Set(value As Nullable(Of Date))
            ' Not touched by the other setters. Changing CtrnAmount, for example, leaves this date
            ' as it was.
            OnLastModifiedDateChanging(value)
            ReportPropertyChanging("LastModifiedDate")
            _LastModifiedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastModifiedDate")
            OnLastModifiedDateChanged()
        End Set
    End Property
    Private _LastModifiedDate As Nullable(Of Date)
    Partial Private Sub OnLastModifiedDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnLastModifiedDateChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnDiagnosisPointer As Nullable(Of Int16)
        Get
            Return _CtrnDiagnosisPointer
        End Get
        Set(value As Nullable(Of Int16))
            ' A single Int16 value, limited to -32768 through 32767. It is stored separately from
            ' the string column CtrnDiagnosisPointers.
            OnCtrnDiagnosisPointerChanging(value)
            ReportPropertyChanging("CtrnDiagnosisPointer")
            _CtrnDiagnosisPointer = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnDiagnosisPointer")
            OnCtrnDiagnosisPointerChanged()
        End Set
    End Property
    Private _CtrnDiagnosisPointer As Nullable(Of Int16)
    Partial Private Sub OnCtrnDiagnosisPointerChanging(value As Nullable(Of Int16))
    End Sub
    Partial Private Sub OnCtrnDiagnosisPointerChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnDiagnosisPointers As String
        Get
            Return _CtrnDiagnosisPointers
        End Get
        Set(value As String)
            OnCtrnDiagnosisPointersChanging(value)
            ReportPropertyChanging("CtrnDiagnosisPointers")
            ' This string is nullable and unrelated in code to CtrnDiagnosisPointer. Setting one
            ' never rewrites the other.
            _CtrnDiagnosisPointers = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnDiagnosisPointers")
            OnCtrnDiagnosisPointersChanged()
        End Set
    End Property
    Private _CtrnDiagnosisPointers As String
    Partial Private Sub OnCtrnDiagnosisPointersChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnDiagnosisPointersChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property PosyId As Nullable(Of Int32)
        Get
            Return _PosyId
        End Get
        Set(value As Nullable(Of Int32))
            ' A plain nullable Int32 column. Assigning it does not change the
            ' PlaceOfServiceOverride reference, which goes through its own association.
            OnPosyIdChanging(value)
            ReportPropertyChanging("PosyId")
            _PosyId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PosyId")
            OnPosyIdChanged()
        End Set
    End Property
    Private _PosyId As Nullable(Of Int32)
    Partial Private Sub OnPosyIdChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnPosyIdChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property TosyId As Nullable(Of Int32)
        Get
            Return _TosyId
        End Get
        Set(value As Nullable(Of Int32))
            ' A plain nullable Int32 column. Assigning it does not change the
            ' TypeOfServiceOverride reference, which goes through its own association.
            OnTosyIdChanging(value)
            ReportPropertyChanging("TosyId")
            _TosyId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TosyId")
            OnTosyIdChanged()
        End Set
    End Property
    Private _TosyId As Nullable(Of Int32)
    Partial Private Sub OnTosyIdChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnTosyIdChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property ProvIdSignature As Nullable(Of Int32)
        Get
            Return _ProvIdSignature
        End Get
        Set(value As Nullable(Of Int32))
            ' A separate column from ProvId and from both Provider navigation properties. Each is
            ' written only through its own setter.
            OnProvIdSignatureChanging(value)
            ReportPropertyChanging("ProvIdSignature")
            _ProvIdSignature = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProvIdSignature")
            OnProvIdSignatureChanged()
        End Set
    End Property
    Private _ProvIdSignature As Nullable(Of Int32)
    Partial Private Sub OnProvIdSignatureChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnProvIdSignatureChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnEPSDTFamilyPlan As String
        Get
            Return _CtrnEPSDTFamilyPlan
        End Get
        Set(value As String)
            OnCtrnEPSDTFamilyPlanChanging(value)
            ReportPropertyChanging("CtrnEPSDTFamilyPlan")
            ' A nullable string. Nothing is accepted, and no value list or format is checked here.
            _CtrnEPSDTFamilyPlan = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnEPSDTFamilyPlan")
            OnCtrnEPSDTFamilyPlanChanged()
        End Set
    End Property
    Private _CtrnEPSDTFamilyPlan As String
    Partial Private Sub OnCtrnEPSDTFamilyPlanChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnEPSDTFamilyPlanChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnEMG As String
        Get
            Return _CtrnEMG
        End Get
        Set(value As String)
            OnCtrnEMGChanging(value)
            ReportPropertyChanging("CtrnEMG")
            ' Same nullable-string handling: SetValidValue(value, True) accepts Nothing and stores
            ' any other string unchanged.
            _CtrnEMG = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnEMG")
            OnCtrnEMGChanged()
        End Set
    End Property
    Private _CtrnEMG As String
    Partial Private Sub OnCtrnEMGChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnEMGChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnCOB As String
        Get
            Return _CtrnCOB
        End Get
        Set(value As String)
            OnCtrnCOBChanging(value)
            ReportPropertyChanging("CtrnCOB")
            ' A nullable string with its own OnCtrnCOBChanging and OnCtrnCOBChanged hooks.
            _CtrnCOB = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnCOB")
            OnCtrnCOBChanged()
        End Set
    End Property
    Private _CtrnCOB As String
    Partial Private Sub OnCtrnCOBChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnCOBChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnServExceptionCode As String
        Get
            Return _CtrnServExceptionCode
        End Get
        Set(value As String)
            OnCtrnServExceptionCodeChanging(value)
            ReportPropertyChanging("CtrnServExceptionCode")
            ' Stored as given. No code list is checked when the value is set.
            _CtrnServExceptionCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnServExceptionCode")
            OnCtrnServExceptionCodeChanged()
        End Set
    End Property
    Private _CtrnServExceptionCode As String
    Partial Private Sub OnCtrnServExceptionCodeChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnServExceptionCodeChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property RecurTranID As Nullable(Of Int32)
        Get
            Return _RecurTranID
        End Get
        Set(value As Nullable(Of Int32))
            ' A nullable Int32 stored as given. Nothing in this class follows it to load another
            ' transaction.
            OnRecurTranIDChanging(value)
            ReportPropertyChanging("RecurTranID")
            _RecurTranID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RecurTranID")
            OnRecurTranIDChanged()
        End Set
    End Property
    Private _RecurTranID As Nullable(Of Int32)
    Partial Private Sub OnRecurTranIDChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnRecurTranIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property ctrn24KP As String
        Get
            Return _ctrn24KP
        End Get
        Set(value As String)
            ' The hook names differ from the property name. This setter calls OnctrnKPChanging and
            ' OnctrnKPChanged, so an implementation must use those names, not OnCtrn24KPChanging.
            OnctrnKPChanging(value)
            ' The string passed to ReportPropertyChanging must be the property name ctrn24KP, and
            ' it is. A misspelled name here makes the tracker throw at runtime.
            ReportPropertyChanging("ctrn24KP")
            _ctrn24KP = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ctrn24KP")
            OnctrnKPChanged()
        End Set
    End Property
    Private _ctrn24KP As String
    Partial Private Sub OnctrnKPChanging(value As String)
    End Sub
    Partial Private Sub OnctrnKPChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property ctrn24KS As String
        Get
            Return _ctrn24KS
        End Get
        Set(value As String)
            ' The hooks are OnctrnKSChanging and OnctrnKSChanged, without the 24, unlike the
            ' property name ctrn24KS.
            OnctrnKSChanging(value)
            ReportPropertyChanging("ctrn24KS")
            _ctrn24KS = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ctrn24KS")
            OnctrnKSChanged()
        End Set
    End Property
    Private _ctrn24KS As String
    Partial Private Sub OnctrnKSChanging(value As String)
    End Sub
    Partial Private Sub OnctrnKSChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property Ctrn10dClaimsCode As String
        Get
            Return _Ctrn10dClaimsCode
        End Get
        Set(value As String)
            ' A nullable string stored as given. The leading digits in the name are part of the
            ' property name only.
            OnCtrn10dClaimsCodeChanging(value)
            ReportPropertyChanging("Ctrn10dClaimsCode")
            _Ctrn10dClaimsCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Ctrn10dClaimsCode")
            OnCtrn10dClaimsCodeChanged()
        End Set
    End Property
    Private _Ctrn10dClaimsCode As String
    Partial Private Sub OnCtrn10dClaimsCodeChanging(value As String)
    End Sub
    Partial Private Sub OnCtrn10dClaimsCodeChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property Ctrn11bOtherClaimID As String
        Get
            Return _Ctrn11bOtherClaimID
        End Get
        Set(value As String)
            ' Accepts Nothing. Any other string is stored without trimming or validation.
            OnCtrn11bOtherClaimIDChanging(value)
            ReportPropertyChanging("Ctrn11bOtherClaimID")
            _Ctrn11bOtherClaimID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Ctrn11bOtherClaimID")
            OnCtrn11bOtherClaimIDChanged()
        End Set
    End Property
    Private _Ctrn11bOtherClaimID As String
    Partial Private Sub OnCtrn11bOtherClaimIDChanging(value As String)
    End Sub
    Partial Private Sub OnCtrn11bOtherClaimIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property Ctrn19AdditionalClaimInfo As String
        Get
            Return _Ctrn19AdditionalClaimInfo
        End Get
        Set(value As String)
            ' Accepts Nothing. SetValidValue checks nullness only, never length or content.
            OnCtrn19AdditionalClaimInfoChanging(value)
            ReportPropertyChanging("Ctrn19AdditionalClaimInfo")
            _Ctrn19AdditionalClaimInfo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Ctrn19AdditionalClaimInfo")
            OnCtrn19AdditionalClaimInfoChanged()
        End Set
    End Property
    Private _Ctrn19AdditionalClaimInfo As String
    Partial Private Sub OnCtrn19AdditionalClaimInfoChanging(value As String)
    End Sub
    Partial Private Sub OnCtrn19AdditionalClaimInfoChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property ctrnQuickPayRef As String
        Get
            Return _ctrnQuickPayRef
        End Get
        Set(value As String)
            ' The lowercase ctrn prefix carries through to the hook names,
            ' OnctrnQuickPayRefChanging and OnctrnQuickPayRefChanged.
            OnctrnQuickPayRefChanging(value)
            ReportPropertyChanging("ctrnQuickPayRef")
            _ctrnQuickPayRef = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ctrnQuickPayRef")
            OnctrnQuickPayRefChanged()
        End Set
    End Property
    Private _ctrnQuickPayRef As String
    Partial Private Sub OnctrnQuickPayRefChanging(value As String)
    End Sub
    Partial Private Sub OnctrnQuickPayRefChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property ctrn24Sup As String
        Get
            Return _ctrn24Sup
        End Get
        Set(value As String)
            ' The hooks are OnctrnSupChanging and OnctrnSupChanged, without the 24 that appears in
            ' the property name ctrn24Sup.
            OnctrnSupChanging(value)
            ReportPropertyChanging("ctrn24Sup")
            _ctrn24Sup = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ctrn24Sup")
            OnctrnSupChanged()
        End Set
    End Property
    Private _ctrn24Sup As String
    Partial Private Sub OnctrnSupChanging(value As String)
    End Sub
    Partial Private Sub OnctrnSupChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property QDSessionID As Nullable(Of Int32)
        Get
            Return _QDSessionID
        End Get
        Set(value As Nullable(Of Int32))
            ' A nullable Int32 with the standard hook pair and notifications.
            OnQDSessionIDChanging(value)
            ReportPropertyChanging("QDSessionID")
            _QDSessionID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("QDSessionID")
            OnQDSessionIDChanged()
        End Set
    End Property
    Private _QDSessionID As Nullable(Of Int32)
    Partial Private Sub OnQDSessionIDChanging(value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnQDSessionIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property isICDBlock12 As Nullable(Of Boolean)
        Get
            ' Returns the stored Nullable(Of Boolean), which has three states: True, False and
            ' Nothing.
            Return _isICDBlock12
        End Get
        Set(value As Nullable(Of Boolean))
            ' Setting Nothing records "unset", which is neither True nor False. Callers wanting a
            ' plain Boolean should use GetValueOrDefault, which turns Nothing into False.
            OnisICDBlock12Changing(value)
            ReportPropertyChanging("isICDBlock12")
            _isICDBlock12 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("isICDBlock12")
            OnisICDBlock12Changed()
        End Set
    End Property
    Private _isICDBlock12 As Nullable(Of Boolean)
    Partial Private Sub OnisICDBlock12Changing(value As Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnisICDBlock12Changed()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnCallstatus As String
        Get
            Return _CtrnCallstatus
        End Get
        Set(value As String)
            OnCtrnCallstatusChanging(value)
            ReportPropertyChanging("CtrnCallstatus")
            ' A nullable string, separate from the required CtrnStatus column. Nothing is allowed
            ' here but not there.
            _CtrnCallstatus = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnCallstatus")
            OnCtrnCallstatusChanged()
        End Set
    End Property
    Private _CtrnCallstatus As String
    Partial Private Sub OnCtrnCallstatusChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnCallstatusChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property Appt_status As Nullable(Of Int16)
        Get
            Return _Appt_status
        End Get
        Set(value As Nullable(Of Int16))
            ' An Int16 range applies, -32768 through 32767. Nothing stays null.
            OnAppt_statusChanging(value)
            ReportPropertyChanging("Appt_status")
            _Appt_status = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Appt_status")
            OnAppt_statusChanged()
        End Set
    End Property
    Private _Appt_status As Nullable(Of Int16)
    Partial Private Sub OnAppt_statusChanging(value As Nullable(Of Int16))
    End Sub
    Partial Private Sub OnAppt_statusChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property GroupCtrnId As Nullable(Of Int16)
        Get
            Return _GroupCtrnId
        End Get
        Set(value As Nullable(Of Int16))
            ' Int16, unlike the Int32 CtrnId. A value above 32767 cannot be held, so narrowing a
            ' larger Integer throws OverflowException before this setter runs.
            OnGroupCtrnIdChanging(value)
            ReportPropertyChanging("GroupCtrnId")
            _GroupCtrnId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GroupCtrnId")
            OnGroupCtrnIdChanged()
        End Set
    End Property
    Private _GroupCtrnId As Nullable(Of Int16)
    Partial Private Sub OnGroupCtrnIdChanging(value As Nullable(Of Int16))
    End Sub
    Partial Private Sub OnGroupCtrnIdChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property GroupName As String
        Get
            Return _GroupName
        End Get
        Set(value As String)
            OnGroupNameChanging(value)
            ReportPropertyChanging("GroupName")
            ' A nullable string, stored independently of GroupCtrnId. Setting one does not change
            ' the other.
            _GroupName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("GroupName")
            OnGroupNameChanged()
        End Set
    End Property
    Private _GroupName As String
    Partial Private Sub OnGroupNameChanging(value As String)
    End Sub
    Partial Private Sub OnGroupNameChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=False)> _
    <DataMember()> _
    Public Property CtrnStatus As String
        Get
            ' A plain read. After construction without the factory, this returns Nothing until the
            ' property is assigned.
            Return _CtrnStatus
        End Get
        Set(value As String)
            OnCtrnStatusChanging(value)
            ReportPropertyChanging("CtrnStatus")
            ' False makes SetValidValue throw ConstraintException on Nothing, matching
            ' IsNullable:=False in the attribute. The check sits after ReportPropertyChanging, so
            ' a rejected value leaves the field unchanged and the Changed notification and hook
            ' never run.
            _CtrnStatus = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("CtrnStatus")
            OnCtrnStatusChanged()
        End Set
    End Property
    Private _CtrnStatus As String
    Partial Private Sub OnCtrnStatusChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnStatusChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property ClaimSubmStatus As Nullable(Of Int16)
        Get
            Return _ClaimSubmStatus
        End Get
        Set(value As Nullable(Of Int16))
            ' An Int16 status, stored separately from both CtrnStatus and CtrnCallstatus.
            OnClaimSubmStatusChanging(value)
            ReportPropertyChanging("ClaimSubmStatus")
            _ClaimSubmStatus = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClaimSubmStatus")
            OnClaimSubmStatusChanged()
        End Set
    End Property
    Private _ClaimSubmStatus As Nullable(Of Int16)
    Partial Private Sub OnClaimSubmStatusChanging(value As Nullable(Of Int16))
    End Sub
    Partial Private Sub OnClaimSubmStatusChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnFacilityOne As String
        Get
            Return _CtrnFacilityOne
        End Get
        Set(value As String)
            OnCtrnFacilityOneChanging(value)
            ReportPropertyChanging("CtrnFacilityOne")
            ' CtrnFacilityOne through CtrnFacilityFour are four independent nullable strings. None
            ' is derived from or copied into another.
            _CtrnFacilityOne = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnFacilityOne")
            OnCtrnFacilityOneChanged()
        End Set
    End Property
    Private _CtrnFacilityOne As String
    Partial Private Sub OnCtrnFacilityOneChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnFacilityOneChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnFacilityTwo As String
        Get
            Return _CtrnFacilityTwo
        End Get
        Set(value As String)
            OnCtrnFacilityTwoChanging(value)
            ReportPropertyChanging("CtrnFacilityTwo")
            ' Accepts Nothing. Setting this column does not shift or clear CtrnFacilityOne,
            ' CtrnFacilityThree or CtrnFacilityFour.
            _CtrnFacilityTwo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnFacilityTwo")
            OnCtrnFacilityTwoChanged()
        End Set
    End Property
    Private _CtrnFacilityTwo As String
    Partial Private Sub OnCtrnFacilityTwoChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnFacilityTwoChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnFacilityThree As String
        Get
            Return _CtrnFacilityThree
        End Get
        Set(value As String)
            OnCtrnFacilityThreeChanging(value)
            ReportPropertyChanging("CtrnFacilityThree")
            ' Same nullable-string rule as the other facility columns, with its own hook pair.
            _CtrnFacilityThree = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnFacilityThree")
            OnCtrnFacilityThreeChanged()
        End Set
    End Property
    Private _CtrnFacilityThree As String
    Partial Private Sub OnCtrnFacilityThreeChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnFacilityThreeChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnFacilityFour As String
        Get
            Return _CtrnFacilityFour
        End Get
        Set(value As String)
            OnCtrnFacilityFourChanging(value)
            ReportPropertyChanging("CtrnFacilityFour")
            ' Stored as given. No setter here combines the four facility lines.
            _CtrnFacilityFour = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnFacilityFour")
            OnCtrnFacilityFourChanged()
        End Set
    End Property
    Private _CtrnFacilityFour As String
    Partial Private Sub OnCtrnFacilityFourChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnFacilityFourChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CtrnFacilityNPI As String
        Get
            Return _CtrnFacilityNPI
        End Get
        Set(value As String)
            OnCtrnFacilityNPIChanging(value)
            ReportPropertyChanging("CtrnFacilityNPI")
            ' A nullable string. No format or length check is made here.
            _CtrnFacilityNPI = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtrnFacilityNPI")
            OnCtrnFacilityNPIChanged()
        End Set
    End Property
    Private _CtrnFacilityNPI As String
    Partial Private Sub OnCtrnFacilityNPIChanging(value As String)
    End Sub
    Partial Private Sub OnCtrnFacilityNPIChanged()
    End Sub

    #End Region
    #Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("OTModel", "ClientClientTransaction", "Client")> _
    Public Property Client As Client
        Get
            ' No field is read. GetRelatedReference finds or creates the EntityReference for the
            ' ClientClientTransaction association and Client role, and .Value is the related
            ' Client, or Nothing when none is attached or loaded. The association and role strings
            ' must match OTModel exactly, or the call throws.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Client)("OTModel.ClientClientTransaction", "Client").Value
        End Get
        Set
            ' Assigning through .Value links this transaction to the given Client in the
            ' relationship manager, and assigning Nothing removes the link. The getter and setter
            ' must use identical association and role strings.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Client)("OTModel.ClientClientTransaction", "Client").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Browsable(False) hides the raw reference from design-time property grids, while DataMember
    ''' keeps it in the data contract alongside the Client property.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property ClientReference() As EntityReference(Of Client)
        Get
            ' Returns the EntityReference itself. It exposes Load, IsLoaded and EntityKey, so a
            ' caller can load the Client explicitly or relate it by key without fetching it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Client)("OTModel.ClientClientTransaction", "Client")
        End Get
        Set(value As EntityReference(Of Client))
            ' Nothing is ignored, so assigning Nothing here leaves the current reference in place
            ' rather than clearing it.
            If value IsNot Nothing Then
                ' InitializeRelatedReference wires the supplied EntityReference into this entity's
                ' RelationshipManager. This is the path a deserializer takes to restore the link
                ' on a detached entity.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Client)("OTModel.ClientClientTransaction", "Client", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("OTModel", "ClientTransactionTransactionCode", "TransactionCode")> _
    Public Property TransactionCode As TransactionCode
        Get
            ' Same pattern as Client, but for the ClientTransactionTransactionCode association and
            ' TransactionCode role. It yields Nothing when no code is related or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionCode)("OTModel.ClientTransactionTransactionCode", "TransactionCode").Value
        End Get
        Set
            ' Replaces or clears the related TransactionCode through the reference's Value
            ' property.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionCode)("OTModel.ClientTransactionTransactionCode", "TransactionCode").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Hidden from property grids but still a DataMember, so the reference travels with the
    ''' serialized transaction.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property TransactionCodeReference() As EntityReference(Of TransactionCode)
        Get
            ' Returns the EntityReference for explicit Load or EntityKey access without going
            ' through Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionCode)("OTModel.ClientTransactionTransactionCode", "TransactionCode")
        End Get
        Set(value As EntityReference(Of TransactionCode))
            ' Ignores Nothing, keeping the existing reference.
            If value IsNot Nothing Then
                ' Restores the reference into the RelationshipManager under the same association
                ' and role strings the getter uses.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TransactionCode)("OTModel.ClientTransactionTransactionCode", "TransactionCode", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("OTModel", "ClientTransactionBillRendProvider", "Provider")> _
    Public Property BillRenderingProvider As Provider
        Get
            ' This property and OverrideProvider both return a Provider, but through different
            ' associations: ClientTransactionBillRendProvider and
            ' ClientTransactionOverrideProvider. The two links are independent, and the role name
            ' Provider alone does not tell them apart.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("OTModel.ClientTransactionBillRendProvider", "Provider").Value
        End Get
        Set
            ' Sets only the billing-and-rendering link. OverrideProvider and the ProvId columns
            ' are left as they were.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("OTModel.ClientTransactionBillRendProvider", "Provider").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposed to DataContract serialization and hidden from designers, like the other reference
    ''' properties.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property BillRenderingProviderReference() As EntityReference(Of Provider)
        Get
            ' The returned EntityReference belongs to the BillRendProvider association only.
            ' Calling Load on it fetches that Provider, not the override.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("OTModel.ClientTransactionBillRendProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            ' Ignores Nothing, so deserializing a null reference does not wipe an existing link.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("OTModel.ClientTransactionBillRendProvider", "Provider", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("OTModel", "ClientTransactionCtrnChargeDistribution", "CtrnChargeDistribution")> _
    Public Property Distributions As EntityCollection(Of Distributions)
        Get
            ' GetRelatedCollection returns the live EntityCollection for the association. It is
            ' never Nothing, but it stays empty until related rows are loaded or added. Add and
            ' Remove on it create or break links in the tracker.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Distributions)("OTModel.ClientTransactionCtrnChargeDistribution", "CtrnChargeDistribution")
        End Get
        Set
            ' Collections have no Value to assign, so this setter only initializes from a
            ' collection that is not Nothing. Nothing is ignored and the existing collection
            ' stays.
            If value IsNot Nothing Then
                ' InitializeRelatedCollection attaches the given EntityCollection under the
                ' ClientTransactionCtrnChargeDistribution association. The role string
                ' CtrnChargeDistribution must match the getter's.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Distributions)("OTModel.ClientTransactionCtrnChargeDistribution", "CtrnChargeDistribution", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("OTModel", "ClientTransactionOverrideProvider", "Provider")> _
    Public Property OverrideProvider As Provider
        Get
            ' Reads the Provider on the ClientTransactionOverrideProvider association. It is
            ' Nothing when no override is related or loaded, independent of BillRenderingProvider.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("OTModel.ClientTransactionOverrideProvider", "Provider").Value
        End Get
        Set
            ' Sets or clears the override link only. The billing-and-rendering Provider link is
            ' left untouched.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("OTModel.ClientTransactionOverrideProvider", "Provider").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Hidden from designers and serialized as a DataMember, like the other references.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property OverrideProviderReference() As EntityReference(Of Provider)
        Get
            ' Returns the override association's EntityReference, whose EntityKey can relate a
            ' Provider without loading it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("OTModel.ClientTransactionOverrideProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            ' Ignores Nothing, keeping whatever override reference is already wired.
            If value IsNot Nothing Then
                ' Re-wires the supplied reference under the same override association and role
                ' strings the getter reads.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("OTModel.ClientTransactionOverrideProvider", "Provider", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("OTModel", "ClientTransactionPlaceOfServiceCode", "PlaceOfServiceCode")> _
    Public Property PlaceOfServiceOverride As PlaceOfServiceCode
        Get
            ' Reads the PlaceOfServiceCode on the ClientTransactionPlaceOfServiceCode association,
            ' or Nothing when none is related or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PlaceOfServiceCode)("OTModel.ClientTransactionPlaceOfServiceCode", "PlaceOfServiceCode").Value
        End Get
        Set
            ' Changes only this association. The PosyId scalar column is not written by this
            ' setter.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PlaceOfServiceCode)("OTModel.ClientTransactionPlaceOfServiceCode", "PlaceOfServiceCode").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Kept in the data contract and hidden from property grids.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property PlaceOfServiceOverrideReference() As EntityReference(Of PlaceOfServiceCode)
        Get
            ' Exposes the EntityReference for explicit loading or key-based linking of the
            ' place-of-service code.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PlaceOfServiceCode)("OTModel.ClientTransactionPlaceOfServiceCode", "PlaceOfServiceCode")
        End Get
        Set(value As EntityReference(Of PlaceOfServiceCode))
            ' Ignores Nothing, leaving the current reference in place.
            If value IsNot Nothing Then
                ' Restores the reference with the same association and role strings as the getter.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PlaceOfServiceCode)("OTModel.ClientTransactionPlaceOfServiceCode", "PlaceOfServiceCode", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("OTModel", "ClientTransactionTypeOfServiceCode", "TypeOfServiceCode")> _
    Public Property TypeOfServiceOverride As TypeOfServiceCode
        Get
            ' Reads the TypeOfServiceCode on the ClientTransactionTypeOfServiceCode association,
            ' or Nothing when none is related or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TypeOfServiceCode)("OTModel.ClientTransactionTypeOfServiceCode", "TypeOfServiceCode").Value
        End Get
        Set
            ' Changes only this association. The TosyId scalar column is not written by this
            ' setter.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TypeOfServiceCode)("OTModel.ClientTransactionTypeOfServiceCode", "TypeOfServiceCode").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Serialized as a DataMember and hidden from designers.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property TypeOfServiceOverrideReference() As EntityReference(Of TypeOfServiceCode)
        Get
            ' Returns the EntityReference, whose IsLoaded tells whether Value reflects the stored
            ' relationship yet.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TypeOfServiceCode)("OTModel.ClientTransactionTypeOfServiceCode", "TypeOfServiceCode")
        End Get
        Set(value As EntityReference(Of TypeOfServiceCode))
            ' Ignores Nothing, so the existing reference survives.
            If value IsNot Nothing Then
                ' Wires the supplied reference under the ClientTransactionTypeOfServiceCode
                ' association and TypeOfServiceCode role.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TypeOfServiceCode)("OTModel.ClientTransactionTypeOfServiceCode", "TypeOfServiceCode", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("OTModel", "ClientTransactionPaymentAllocation", "PaymentAllocation")> _
    Public Property PaymentAllocations As EntityCollection(Of PaymentAllocation)
        Get
            ' Returns the live PaymentAllocation collection. It is never Nothing and stays empty
            ' until allocations are loaded or added. CtrnAmountPaid and CtrnAmountUnallocated are
            ' not recomputed from it here.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PaymentAllocation)("OTModel.ClientTransactionPaymentAllocation", "PaymentAllocation")
        End Get
        Set
            ' As with Distributions, only a collection that is not Nothing is accepted, and
            ' Nothing leaves the current collection as it is.
            If value IsNot Nothing Then
                ' Attaches the collection under the ClientTransactionPaymentAllocation
                ' association. Its role string must match the one the getter passes.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PaymentAllocation)("OTModel.ClientTransactionPaymentAllocation", "PaymentAllocation", value)
            End If
        End Set
    End Property

    #End Region
End Class
