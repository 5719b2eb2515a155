' Maps one row of the ClientTransaction entity in the TutorRemitsModel Entity Framework model onto
' a serializable object whose scalar values sit in private backing fields. Each scalar setter
' wraps its field write between ReportPropertyChanging and ReportPropertyChanged, so the
' ObjectContext change tracker captures the old value before it is replaced and learns of the
' change afterwards; SaveChanges builds its update from that order of steps.
' CreateClientTransaction is the entry point for new rows and fills in only the key, leaving every
' other column Nothing. The three navigation properties reach related collections through the
' RelationshipManager inherited from EntityObject rather than through fields of this class, so
' they share no state with the scalar members. Option Strict Off allows implicit narrowing
' conversions and late binding throughout.
Option Strict Off
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable permits runtime serialization, and DataContract with IsReference true makes the
''' data contract serializer write each instance once and refer back to it afterwards, so a graph
''' that loops from a transaction to its related rows and back serializes without endless recursion.
''' EdmEntityTypeAttribute binds the class to the ClientTransaction type in the TutorRemitsModel
''' namespace, and both strings must match the conceptual model for the context to materialize rows
''' into it. EntityObject supplies EntityKey, EntityState and the RelationshipManager used by the
''' navigation properties.
''' </summary>
<Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="TutorRemitsModel", Name:="ClientTransaction"), _
 DataContractAttribute(IsReference:=true)> _
Public Class ClientTransaction
    Inherits EntityObject
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new ClientTransaction object.
    ''' </summary>
    ''' <param name='ctrnId'>Initial value of the CtrnId property.</param>
    Public Shared Function CreateClientTransaction(ctrnId As Integer) As ClientTransaction
        ' The parameterless constructor leaves the object detached, with every nullable column and
        ' every string Nothing and CtrnId at 0.
        Dim newTransaction As New ClientTransaction()
        ' Assigning through the property rather than the field runs the equality guard. For ctrnId
        ' 42 the stored 0 differs, so both notifications fire; for ctrnId 0 they are skipped
        ' because the field already holds 0. The object is not yet in any context, so nothing is
        ' tracked until it is added.
        newTransaction.CtrnId = ctrnId
        ' The caller must still add the returned object to a context, for example with AddObject,
        ' before SaveChanges inserts it; columns never assigned afterwards are sent as null.
        Return newTransaction
    End Function

    #End Region
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' CtrnId is the entity key and is declared non-nullable, so it is a plain Integer. The context
    ''' identifies the object by this value, and two objects with the same CtrnId cannot both be
    ''' attached to one context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property CtrnId() As Integer
        Get
            Return Me._CtrnId
        End Get
        Set
            ' Only this setter compares before notifying. Entity Framework rejects a key change on
            ' an attached entity that is not in the Added state by throwing from the changing
            ' notification, so skipping equal values lets code reassign the current key without
            ' tripping that check; a real change on such an entity still throws.
            If (Not (Me._CtrnId = value)) Then
                ' This is raised before the write so the tracker can record the original value,
                ' and the string must equal the property name known to the model.
                Me.ReportPropertyChanging("CtrnId")
                ' For a non-nullable Integer, SetValidValue returns the value unchanged; the call
                ' keeps the same shape as the other setters.
                Me._CtrnId = StructuralObject.SetValidValue(value)
                ' This is raised after the write, so PropertyChanged listeners and the tracker see
                ' the new key.
                Me.ReportPropertyChanged("CtrnId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is the backing field for the key and holds 0 until assigned. Code that writes it
    ''' directly bypasses both notifications, and the tracker never sees the change; the same holds
    ''' for every backing field below.
    ''' </summary>
    Private _CtrnId As Integer
    
    ''' <summary>
    ''' From here on, every scalar is nullable in the model and its setter notifies on every
    ''' assignment, whether or not the value differs, so assigning the current value still reports a
    ''' change to the tracker and still raises PropertyChanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property ClntId() As System.Nullable(Of Integer)
        Get
            Return Me._ClntId
        End Get
        Set
            ' Changing must come first because it captures the current value as the original one;
            ' if it were swapped with the write, the tracker would record the new value as the
            ' original.
            Me.ReportPropertyChanging("ClntId")
            ' For Nullable(Of Integer), SetValidValue passes the value through, Nothing included,
            ' because the column is declared nullable.
            Me._ClntId = StructuralObject.SetValidValue(value)
            ' Once this runs on a tracked entity, ClntId is flagged as modified and the next
            ' SaveChanges includes it in the update.
            Me.ReportPropertyChanged("ClntId")
        End Set
    End Property
    ''' <summary>
    ''' Nothing means the column holds no value; check HasValue before reading Value, which throws
    ''' InvalidOperationException when the field is empty.
    ''' </summary>
    Private _ClntId As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property PartId() As System.Nullable(Of Integer)
        Get
            Return Me._PartId
        End Get
        Set
            Me.ReportPropertyChanging("PartId")
            Me._PartId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartId")
        End Set
    End Property
    Private _PartId As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CPolId() As System.Nullable(Of Integer)
        Get
            Return Me._CPolId
        End Get
        Set
            Me.ReportPropertyChanging("CPolId")
            Me._CPolId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CPolId")
        End Set
    End Property
    Private _CPolId As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' CtrnRoleType is a Single, a 32-bit floating type, so not every whole number above 16,777,216
    ''' (2^24) can be held exactly; assigning 16,777,217 stores 16,777,216.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnRoleType() As System.Nullable(Of Single)
        Get
            Return Me._CtrnRoleType
        End Get
        Set
            Me.ReportPropertyChanging("CtrnRoleType")
            ' SetValidValue passes the Single through as given, and no range or rounding check
            ' happens here.
            Me._CtrnRoleType = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnRoleType")
        End Set
    End Property
    Private _CtrnRoleType As System.Nullable(Of Single)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property TranId() As System.Nullable(Of Integer)
        Get
            Return Me._TranId
        End Get
        Set
            Me.ReportPropertyChanging("TranId")
            Me._TranId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TranId")
        End Set
    End Property
    Private _TranId As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' ProvId, ProvIdAdditional and ProvIdSignature are three independent nullable Integer columns,
    ''' and nothing in this class keeps them equal or distinct.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property ProvId() As System.Nullable(Of Integer)
        Get
            Return Me._ProvId
        End Get
        Set
            Me.ReportPropertyChanging("ProvId")
            Me._ProvId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvId")
        End Set
    End Property
    Private _ProvId As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Like CtrnTime below, this is a full Date value carrying both a date and a time of day, and
    ''' nothing in this class keeps the two properties in step.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnDate() As System.Nullable(Of Date)
        Get
            Return Me._CtrnDate
        End Get
        Set
            Me.ReportPropertyChanging("CtrnDate")
            ' No check here ties CtrnDate to any other date column, so any ordering between dates
            ' must be enforced by the caller or the database.
            Me._CtrnDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnDate")
        End Set
    End Property
    Private _CtrnDate As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property ProvIdAdditional() As System.Nullable(Of Integer)
        Get
            Return Me._ProvIdAdditional
        End Get
        Set
            Me.ReportPropertyChanging("ProvIdAdditional")
            Me._ProvIdAdditional = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvIdAdditional")
        End Set
    End Property
    Private _ProvIdAdditional As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Decimal keeps amounts exact in base ten, so 0.1 plus 0.2 stores exactly 0.3 here, which a
    ''' Single would not.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnAmount() As System.Nullable(Of Decimal)
        Get
            Return Me._CtrnAmount
        End Get
        Set
            Me.ReportPropertyChanging("CtrnAmount")
            Me._CtrnAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnAmount")
        End Set
    End Property
    Private _CtrnAmount As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnTime() As System.Nullable(Of Date)
        Get
            Return Me._CtrnTime
        End Get
        Set
            Me.ReportPropertyChanging("CtrnTime")
            Me._CtrnTime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnTime")
        End Set
    End Property
    Private _CtrnTime As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Short limits CtrnDuration to -32,768 through 32,767. With Option Strict Off, assigning an
    ''' Integer such as 40,000 compiles, and under VB's default overflow checking the conversion
    ''' throws OverflowException before this setter runs.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnDuration() As System.Nullable(Of Short)
        Get
            Return Me._CtrnDuration
        End Get
        Set
            Me.ReportPropertyChanging("CtrnDuration")
            Me._CtrnDuration = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnDuration")
        End Set
    End Property
    Private _CtrnDuration As System.Nullable(Of Short)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnFeeAdjustment() As System.Nullable(Of Decimal)
        Get
            Return Me._CtrnFeeAdjustment
        End Get
        Set
            Me.ReportPropertyChanging("CtrnFeeAdjustment")
            Me._CtrnFeeAdjustment = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnFeeAdjustment")
        End Set
    End Property
    Private _CtrnFeeAdjustment As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' String setters call the two-argument SetValidValue with true, which allows Nothing; passing
    ''' false would make the same call throw on Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnStatus() As String
        Get
            Return Me._CtrnStatus
        End Get
        Set
            Me.ReportPropertyChanging("CtrnStatus")
            ' An empty string is stored as an empty string and is not turned into Nothing, so the
            ' two stay distinct when saved.
            Me._CtrnStatus = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CtrnStatus")
        End Set
    End Property
    ''' <summary>
    ''' This stays Nothing until assigned, so comparisons against it should allow for Nothing as
    ''' well as for an empty string.
    ''' </summary>
    Private _CtrnStatus As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnNotes() As String
        Get
            Return Me._CtrnNotes
        End Get
        Set
            Me.ReportPropertyChanging("CtrnNotes")
            Me._CtrnNotes = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CtrnNotes")
        End Set
    End Property
    Private _CtrnNotes As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnReferenceNumber() As String
        Get
            Return Me._CtrnReferenceNumber
        End Get
        Set
            Me.ReportPropertyChanging("CtrnReferenceNumber")
            Me._CtrnReferenceNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CtrnReferenceNumber")
        End Set
    End Property
    Private _CtrnReferenceNumber As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property PMetId() As System.Nullable(Of Integer)
        Get
            Return Me._PMetId
        End Get
        Set
            Me.ReportPropertyChanging("PMetId")
            Me._PMetId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PMetId")
        End Set
    End Property
    Private _PMetId As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnDailySummaryDate() As System.Nullable(Of Date)
        Get
            Return Me._CtrnDailySummaryDate
        End Get
        Set
            Me.ReportPropertyChanging("CtrnDailySummaryDate")
            Me._CtrnDailySummaryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnDailySummaryDate")
        End Set
    End Property
    Private _CtrnDailySummaryDate As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnMoveToHistoryDate() As System.Nullable(Of Date)
        Get
            Return Me._CtrnMoveToHistoryDate
        End Get
        Set
            Me.ReportPropertyChanging("CtrnMoveToHistoryDate")
            Me._CtrnMoveToHistoryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnMoveToHistoryDate")
        End Set
    End Property
    Private _CtrnMoveToHistoryDate As System.Nullable(Of Date)
    
    ''' <summary>
    ''' The prime and 2nd filed dates are separate nullable columns, and setting one leaves the
    ''' other untouched.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnInsrFiledPrimeDate() As System.Nullable(Of Date)
        Get
            Return Me._CtrnInsrFiledPrimeDate
        End Get
        Set
            Me.ReportPropertyChanging("CtrnInsrFiledPrimeDate")
            Me._CtrnInsrFiledPrimeDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnInsrFiledPrimeDate")
        End Set
    End Property
    Private _CtrnInsrFiledPrimeDate As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnInsrFiled2ndDate() As System.Nullable(Of Date)
        Get
            Return Me._CtrnInsrFiled2ndDate
        End Get
        Set
            Me.ReportPropertyChanging("CtrnInsrFiled2ndDate")
            Me._CtrnInsrFiled2ndDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnInsrFiled2ndDate")
        End Set
    End Property
    Private _CtrnInsrFiled2ndDate As System.Nullable(Of Date)
    
    ''' <summary>
    ''' CtrnAmountPaid and CtrnAmountUnallocated are stored as assigned. This class derives neither
    ''' of them from CtrnAmount or from the PaymentAllocations rows, so any totals must be kept
    ''' consistent by the code that sets them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnAmountPaid() As System.Nullable(Of Decimal)
        Get
            Return Me._CtrnAmountPaid
        End Get
        Set
            Me.ReportPropertyChanging("CtrnAmountPaid")
            Me._CtrnAmountPaid = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnAmountPaid")
        End Set
    End Property
    Private _CtrnAmountPaid As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnAmountUnallocated() As System.Nullable(Of Decimal)
        Get
            Return Me._CtrnAmountUnallocated
        End Get
        Set
            Me.ReportPropertyChanging("CtrnAmountUnallocated")
            Me._CtrnAmountUnallocated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnAmountUnallocated")
        End Set
    End Property
    Private _CtrnAmountUnallocated As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnBillingDate() As System.Nullable(Of Date)
        Get
            Return Me._CtrnBillingDate
        End Get
        Set
            Me.ReportPropertyChanging("CtrnBillingDate")
            Me._CtrnBillingDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnBillingDate")
        End Set
    End Property
    Private _CtrnBillingDate As System.Nullable(Of Date)
    
    ''' <summary>
    ''' The CtrnSumOf columns are likewise plain stored values, not sums computed here from
    ''' CtrnChargeDistributions; after related rows change, these keep their old values until
    ''' something assigns them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnSumOfCCDIAdjustment() As System.Nullable(Of Decimal)
        Get
            Return Me._CtrnSumOfCCDIAdjustment
        End Get
        Set
            Me.ReportPropertyChanging("CtrnSumOfCCDIAdjustment")
            Me._CtrnSumOfCCDIAdjustment = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnSumOfCCDIAdjustment")
        End Set
    End Property
    Private _CtrnSumOfCCDIAdjustment As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' UserIdCreated, DateCreated, UserIdLastModified and LastModifiedDate are ordinary properties
    ''' with no automatic stamping in this class, so they change only when code assigns them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property UserIdCreated() As System.Nullable(Of Integer)
        Get
            Return Me._UserIdCreated
        End Get
        Set
            Me.ReportPropertyChanging("UserIdCreated")
            Me._UserIdCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    Private _UserIdCreated As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnSumOfCCDIAmountPaid() As System.Nullable(Of Decimal)
        Get
            Return Me._CtrnSumOfCCDIAmountPaid
        End Get
        Set
            Me.ReportPropertyChanging("CtrnSumOfCCDIAmountPaid")
            Me._CtrnSumOfCCDIAmountPaid = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnSumOfCCDIAmountPaid")
        End Set
    End Property
    Private _CtrnSumOfCCDIAmountPaid As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property DateCreated() As System.Nullable(Of Date)
        Get
            Return Me._DateCreated
        End Get
        Set
            Me.ReportPropertyChanging("DateCreated")
            Me._DateCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateCreated")
        End Set
    End Property
    Private _DateCreated As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnSumOfCCDIAmountDue() As System.Nullable(Of Decimal)
        Get
            Return Me._CtrnSumOfCCDIAmountDue
        End Get
        Set
            Me.ReportPropertyChanging("CtrnSumOfCCDIAmountDue")
            Me._CtrnSumOfCCDIAmountDue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnSumOfCCDIAmountDue")
        End Set
    End Property
    Private _CtrnSumOfCCDIAmountDue As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property UserIdLastModified() As System.Nullable(Of Integer)
        Get
            Return Me._UserIdLastModified
        End Get
        Set
            Me.ReportPropertyChanging("UserIdLastModified")
            Me._UserIdLastModified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdLastModified")
        End Set
    End Property
    Private _UserIdLastModified As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnSumOfCCDINetDue() As System.Nullable(Of Decimal)
        Get
            Return Me._CtrnSumOfCCDINetDue
        End Get
        Set
            Me.ReportPropertyChanging("CtrnSumOfCCDINetDue")
            Me._CtrnSumOfCCDINetDue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnSumOfCCDINetDue")
        End Set
    End Property
    Private _CtrnSumOfCCDINetDue As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    Private _LastModifiedDate As System.Nullable(Of Date)
    
    ''' <summary>
    ''' CtrnDiagnosisPointer, a Short, and CtrnDiagnosisPointers, a String further below, are
    ''' separate columns, and nothing here derives one from the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnDiagnosisPointer() As System.Nullable(Of Short)
        Get
            Return Me._CtrnDiagnosisPointer
        End Get
        Set
            Me.ReportPropertyChanging("CtrnDiagnosisPointer")
            Me._CtrnDiagnosisPointer = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnDiagnosisPointer")
        End Set
    End Property
    Private _CtrnDiagnosisPointer As System.Nullable(Of Short)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property PosyId() As System.Nullable(Of Integer)
        Get
            Return Me._PosyId
        End Get
        Set
            Me.ReportPropertyChanging("PosyId")
            Me._PosyId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PosyId")
        End Set
    End Property
    Private _PosyId As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property TosyId() As System.Nullable(Of Integer)
        Get
            Return Me._TosyId
        End Get
        Set
            Me.ReportPropertyChanging("TosyId")
            Me._TosyId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TosyId")
        End Set
    End Property
    Private _TosyId As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property ProvIdSignature() As System.Nullable(Of Integer)
        Get
            Return Me._ProvIdSignature
        End Get
        Set
            Me.ReportPropertyChanging("ProvIdSignature")
            Me._ProvIdSignature = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvIdSignature")
        End Set
    End Property
    Private _ProvIdSignature As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' This and the string columns that follow accept any text. These setters apply no length limit
    ''' and no allowed-value check, so a value too long for its database column fails only when
    ''' SaveChanges reaches the database.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnEPSDTFamilyPlan() As String
        Get
            Return Me._CtrnEPSDTFamilyPlan
        End Get
        Set
            Me.ReportPropertyChanging("CtrnEPSDTFamilyPlan")
            Me._CtrnEPSDTFamilyPlan = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CtrnEPSDTFamilyPlan")
        End Set
    End Property
    Private _CtrnEPSDTFamilyPlan As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnEMG() As String
        Get
            Return Me._CtrnEMG
        End Get
        Set
            Me.ReportPropertyChanging("CtrnEMG")
            Me._CtrnEMG = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CtrnEMG")
        End Set
    End Property
    Private _CtrnEMG As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnCOB() As String
        Get
            Return Me._CtrnCOB
        End Get
        Set
            Me.ReportPropertyChanging("CtrnCOB")
            Me._CtrnCOB = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CtrnCOB")
        End Set
    End Property
    Private _CtrnCOB As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnServExceptionCode() As String
        Get
            Return Me._CtrnServExceptionCode
        End Get
        Set
            Me.ReportPropertyChanging("CtrnServExceptionCode")
            Me._CtrnServExceptionCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CtrnServExceptionCode")
        End Set
    End Property
    Private _CtrnServExceptionCode As String
    
    ''' <summary>
    ''' The property name ends in a capital ID, unlike TranId, and the literal passed to the
    ''' notifications must keep this exact casing to match the model's member name.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property RecurTranID() As System.Nullable(Of Integer)
        Get
            Return Me._RecurTranID
        End Get
        Set
            Me.ReportPropertyChanging("RecurTranID")
            Me._RecurTranID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RecurTranID")
        End Set
    End Property
    Private _RecurTranID As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property ctrn24KP() As String
        Get
            Return Me._ctrn24KP
        End Get
        Set
            ' The literal matches the property's lower-case spelling exactly, because Entity
            ' Framework compares member names case-sensitively.
            Me.ReportPropertyChanging("ctrn24KP")
            Me._ctrn24KP = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ctrn24KP")
        End Set
    End Property
    Private _ctrn24KP As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property ctrn24KS() As String
        Get
            Return Me._ctrn24KS
        End Get
        Set
            Me.ReportPropertyChanging("ctrn24KS")
            Me._ctrn24KS = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ctrn24KS")
        End Set
    End Property
    Private _ctrn24KS As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property ctrnQuickPayRef() As String
        Get
            Return Me._ctrnQuickPayRef
        End Get
        Set
            Me.ReportPropertyChanging("ctrnQuickPayRef")
            Me._ctrnQuickPayRef = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ctrnQuickPayRef")
        End Set
    End Property
    Private _ctrnQuickPayRef As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property ctrn24Sup() As String
        Get
            Return Me._ctrn24Sup
        End Get
        Set
            Me.ReportPropertyChanging("ctrn24Sup")
            Me._ctrn24Sup = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ctrn24Sup")
        End Set
    End Property
    Private _ctrn24Sup As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property QDSessionID() As System.Nullable(Of Integer)
        Get
            Return Me._QDSessionID
        End Get
        Set
            Me.ReportPropertyChanging("QDSessionID")
            Me._QDSessionID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("QDSessionID")
        End Set
    End Property
    Private _QDSessionID As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnCallstatus() As String
        Get
            Return Me._CtrnCallstatus
        End Get
        Set
            Me.ReportPropertyChanging("CtrnCallstatus")
            Me._CtrnCallstatus = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CtrnCallstatus")
        End Set
    End Property
    Private _CtrnCallstatus As String
    
    ''' <summary>
    ''' This is a Short, like CtrnDuration, so values outside -32,768 to 32,767 cannot be stored.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property Appt_status() As System.Nullable(Of Short)
        Get
            Return Me._Appt_status
        End Get
        Set
            Me.ReportPropertyChanging("Appt_status")
            Me._Appt_status = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Appt_status")
        End Set
    End Property
    Private _Appt_status As System.Nullable(Of Short)
    
    ''' <summary>
    ''' Unlike the Integer key, GroupCtrnId is a Short, so an Integer such as 40,000 exceeds its
    ''' 32,767 maximum and cannot be stored here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property GroupCtrnId() As System.Nullable(Of Short)
        Get
            Return Me._GroupCtrnId
        End Get
        Set
            Me.ReportPropertyChanging("GroupCtrnId")
            Me._GroupCtrnId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GroupCtrnId")
        End Set
    End Property
    Private _GroupCtrnId As System.Nullable(Of Short)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property GroupName() As String
        Get
            Return Me._GroupName
        End Get
        Set
            Me.ReportPropertyChanging("GroupName")
            ' Nothing and empty text are both accepted and kept distinct, as for the other string
            ' columns.
            Me._GroupName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("GroupName")
        End Set
    End Property
    Private _GroupName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property CtrnDiagnosisPointers() As String
        Get
            Return Me._CtrnDiagnosisPointers
        End Get
        Set
            Me.ReportPropertyChanging("CtrnDiagnosisPointers")
            Me._CtrnDiagnosisPointers = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CtrnDiagnosisPointers")
        End Set
    End Property
    Private _CtrnDiagnosisPointers As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property ClaimSubmStatus() As System.Nullable(Of Short)
        Get
            Return Me._ClaimSubmStatus
        End Get
        Set
            Me.ReportPropertyChanging("ClaimSubmStatus")
            Me._ClaimSubmStatus = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClaimSubmStatus")
        End Set
    End Property
    Private _ClaimSubmStatus As System.Nullable(Of Short)

    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' Navigation properties have no backing field because the RelationshipManager holds the
    ''' related objects. XmlIgnore and SoapIgnore keep the collection out of XML and SOAP
    ''' serialization, while DataMember keeps it in data contract serialization, where IsReference
    ''' on the class handles the references back from the related rows.
    ''' </summary>
    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("TutorRemitsModel", "ClientTransactionCtrnChargeDistribution", "CtrnChargeDistribution")> _
    Public Property CtrnChargeDistributions() As EntityCollection(Of CtrnChargeDistribution)
        Get
            ' GetRelatedCollection returns the collection for this association end, creating it on
            ' first use. The relationship name here is namespace-qualified, while the attribute
            ' above passes the namespace and the name separately, and both must match the model's
            ' association. Whether it holds rows depends on how the context loaded this entity.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CtrnChargeDistribution)("TutorRemitsModel.ClientTransactionCtrnChargeDistribution", "CtrnChargeDistribution")
        End Get
        Set
            ' VB's Is binds tighter than Not, so this reads as value IsNot Nothing; assigning
            ' Nothing is ignored and leaves the current collection in place.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedCollection registers a collection that was built elsewhere,
                ' such as by a deserializer, as this end of the association instead of copying its
                ' items.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CtrnChargeDistribution)("TutorRemitsModel.ClientTransactionCtrnChargeDistribution", "CtrnChargeDistribution", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("TutorRemitsModel", "ClientTransactionPaymentAllocation", "PaymentAllocation")> _
    Public Property PaymentAllocations() As EntityCollection(Of PaymentAllocation)
        Get
            ' This follows the same pattern for PaymentAllocation rows. Adding an allocation to
            ' this collection also points that allocation back at this transaction, because the
            ' RelationshipManager keeps both ends of an association in step.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PaymentAllocation)("TutorRemitsModel.ClientTransactionPaymentAllocation", "PaymentAllocation")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' As with the other navigation setters, only a collection that is not Nothing is
                ' registered.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PaymentAllocation)("TutorRemitsModel.ClientTransactionPaymentAllocation", "PaymentAllocation", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("TutorRemitsModel", "ClientTransactionETransaction", "ETransaction")> _
    Public Property ETransactions() As EntityCollection(Of ETransaction)
        Get
            ' Removing an ETransaction from this collection only breaks the relationship in the
            ' context; whether that deletes the row or clears a reference is decided by the
            ' model's association at SaveChanges, not here.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ETransaction)("TutorRemitsModel.ClientTransactionETransaction", "ETransaction")
        End Get
        Set
            ' The same precedence applies here as in the other navigation setters: Nothing is
            ' skipped, so this setter can never clear the relationship.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ETransaction)("TutorRemitsModel.ClientTransactionETransaction", "ETransaction", value)
            End If
        End Set
    End Property

    #End Region
End Class
