' Maps one Client row of the OTModel Entity Framework model to a CLR object that an ObjectContext
' can track and that WCF and other serializers can send. The shared CreateClient factory sets the
' two non-nullable columns, ClntId and ProvId, and every other scalar starts as Nothing. Each
' scalar setter calls ReportPropertyChanging, stores the value in a private backing field through
' StructuralObject.SetValidValue, then calls ReportPropertyChanged, so the change tracker and
' PropertyChanged listeners see the write; ClntId does this only when the value actually differs.
' The four navigation properties hold no state of their own and read or initialize collections
' kept by the entity's RelationshipManager under OTModel relationship names.
Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization

''' <summary>
''' Entity Framework entity for one row of the OTModel Client entity set. DataContract with
''' IsReference set to True makes WCF write each object once and then refer back to it. Without
''' that, the cycle from a Client to its transactions, policies, parties and diagnoses and back
''' to the Client could not be serialized. The CLR namespace FenneTor differs from the model
''' namespace OTModel. Attribute and relationship strings must use OTModel, whatever the CLR
''' namespace is called.
''' </summary>
<Serializable(), DataContract(IsReference:=True), EdmEntityType(NamespaceName:="OTModel", Name:="Client")> _
Public Class Client
    Inherits EntityObject
    #Region "Factory Method"
''' <summary>
''' Create a new Client object.
''' </summary>
''' <param name="clntId">Initial value of the ClntId property.</param>
''' <param name="provId">Initial value of the ProvId property.</param>
    Public Shared Function CreateClient(ByVal clntId As Int32, ByVal provId As Int32) As Client
        ' A parameterless New leaves ClntId and ProvId at 0 and every other scalar at Nothing. The
        ' navigation collections are not built here; the RelationshipManager supplies them when
        ' they are first read.
        Dim newClient As New Client()
        ' The assignment goes through the property rather than the field, so the tracking events
        ' fire. _ClntId starts at 0 and the ClntId setter skips equal values, so CreateClient(0,
        ' 5) raises no ClntId events, while CreateClient(7, 5) raises one PropertyChanging and one
        ' PropertyChanged for ClntId.
        newClient.ClntId = clntId
        ' ProvId has no equality check, so this line reports a change even when provId is 0 and
        ' the field already holds 0.
        newClient.ProvId = provId
        ' The object comes back detached. No context knows it, so the reports above only raise the
        ' PropertyChanging and PropertyChanged events, and it is not saved until it is added to an
        ' ObjectContext.
        Return newClient
    End Function
    #End Region
    #Region "Primitive Properties"
        ''' <summary>
        ''' EntityKeyProperty True makes ClntId the entity key the context uses to tell one Client
        ''' from another. IsNullable False matches the plain Int32 type. DataMember sends the key
        ''' with the object, so a receiver can identify the same row.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), DataMember()> _
        Public Property ClntId As Int32
        Get
            Return _ClntId
        End Get
        Set(ByVal value As Int32)
            ' Only this setter compares before writing. Assigning the key it already holds returns
            ' without any event, so re-setting an unchanged key on an attached entity leaves its
            ' state alone.
            If (_ClntId <> value) Then
                ' This call has to run before the field changes, because the tracker reads the old
                ' value here. For an entity attached in any state other than Added, Entity
                ' Framework refuses a change to a key property at this call by throwing
                ' InvalidOperationException, and _ClntId keeps its old value.
                ReportPropertyChanging("ClntId")
                ' For a plain Int32, SetValidValue returns the value unchanged, so any integer,
                ' including 0 and negative numbers, is stored as given.
                _ClntId = StructuralObject.SetValidValue(value)
                ' This call runs after the assignment so that PropertyChanged handlers and the
                ' tracker see the new key.
                ReportPropertyChanged("ClntId")
            End If
        End Set
        End Property
        ''' <summary>
        ''' Backing store for ClntId. A write to this field that bypassed the property would skip
        ''' both reports, leaving the tracker and bound listeners with the old value.
        ''' </summary>
        Private _ClntId As Int32

        ''' <summary>
        ''' EdmScalarProperty with no arguments marks a column that is outside the key and may be
        ''' null, which matches the Nullable(Of Single) type. The same pairing of bare attribute and
        ''' nullable or String type holds for every later scalar except ProvId.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntActiveInd As Nullable(Of Single)
        Get
            ' The getter only returns the field. Reading a property never reports anything to the
            ' tracker and never marks the entity changed.
            Return _ClntActiveInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ' Unlike ClntId, there is no comparison here. Assigning the value already held, for
            ' example 1 over 1, still raises PropertyChanging and PropertyChanged and tells an
            ' attached context that the column was touched.
            ReportPropertyChanging("ClntActiveInd")
            ' Nothing, 0 and any other Single are three distinct stored states. SetValidValue
            ' passes a Nullable through unchanged, so no range check and no rounding beyond Single
            ' precision is applied.
            _ClntActiveInd = StructuralObject.SetValidValue(value)
            ' PropertyChanged is raised after the field holds the new value, so a data-bound
            ' handler that reads ClntActiveInd gets the updated value, not the old one.
            ReportPropertyChanged("ClntActiveInd")
        End Set
        End Property
        Private _ClntActiveInd As Nullable(Of Single)

        ''' <summary>
        ''' This is the first String column. Every String setter in this class passes True to
        ''' SetValidValue, which accepts Nothing, and an empty string and Nothing stay two different
        ''' stored values.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntMr As String
        Get
            Return _ClntMr
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntMr")
            ' Because the flag is True, assigning Nothing clears the column instead of failing.
            ' With False, SetValidValue would raise a ConstraintException for Nothing.
            _ClntMr = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntMr")
        End Set
        End Property
        Private _ClntMr As String

        ''' <summary>
        ''' ClntPurgeInd is a Nullable(Of Int32). Most other columns ending in Ind are Nullable(Of
        ''' Single), a few are Int16 and a few are String, so each must be compared with its own
        ''' declared type: 1 as an Int32 here, but as a Single for ClntActiveInd.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPurgeInd As Nullable(Of Int32)
        Get
            Return _ClntPurgeInd
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("ClntPurgeInd")
            _ClntPurgeInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntPurgeInd")
        End Set
        End Property
        Private _ClntPurgeInd As Nullable(Of Int32)

        ''' <summary>
        ''' The string passed to both Report calls must match the property name exactly. Entity
        ''' Framework finds the tracked member by that name, so renaming a property without updating
        ''' these strings makes the reports fail once the entity is attached.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFirstName As String
        Get
            Return _ClntFirstName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntFirstName")
            _ClntFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntFirstName")
        End Set
        End Property
        Private _ClntFirstName As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntLastName As String
        Get
            Return _ClntLastName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntLastName")
            _ClntLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntLastName")
        End Set
        End Property
        Private _ClntLastName As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntMiddleInitial As String
        Get
            Return _ClntMiddleInitial
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntMiddleInitial")
            ' Nothing in this class limits the length of ClntMiddleInitial or of any other String
            ' column. A multi-character value is stored as given.
            _ClntMiddleInitial = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntMiddleInitial")
        End Set
        End Property
        Private _ClntMiddleInitial As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSuffix As String
        Get
            Return _ClntSuffix
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSuffix")
            _ClntSuffix = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSuffix")
        End Set
        End Property
        Private _ClntSuffix As String

        ''' <summary>
        ''' DateTime values are stored exactly as assigned, including the time of day and the Kind.
        ''' Nothing here strips the time or converts between local time and UTC.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntBirthDate As Nullable(Of DateTime)
        Get
            Return _ClntBirthDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntBirthDate")
            _ClntBirthDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntBirthDate")
        End Set
        End Property
        Private _ClntBirthDate As Nullable(Of DateTime)

        ''' <summary>
        ''' ProvId is required, being a plain Int32 with IsNullable False. EntityKeyProperty False
        ''' states that it is not part of the key, even though CreateClient asks for it. A Client
        ''' made with New and never given a ProvId holds 0.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False),  DataMember()> _
        Public Property ProvId As Int32
        Get
            Return _ProvId
        End Get
        Set(ByVal value As Int32)
            ' ProvId has no equality check, so reassigning the same provider id still reports the
            ' column as changed on an attached entity.
            ReportPropertyChanging("ProvId")
            _ProvId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProvId")
        End Set
        End Property
        Private _ProvId As Int32

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntAddressOne As String
        Get
            Return _ClntAddressOne
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntAddressOne")
            _ClntAddressOne = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntAddressOne")
        End Set
        End Property
        Private _ClntAddressOne As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntAddressTwo As String
        Get
            Return _ClntAddressTwo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntAddressTwo")
            _ClntAddressTwo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntAddressTwo")
        End Set
        End Property
        Private _ClntAddressTwo As String

        ''' <summary>
        ''' Unlike ProvId, ProvIdAdditional may be Nothing. The two are separate columns, and
        ''' setting one never changes the other.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ProvIdAdditional As Nullable(Of Int32)
        Get
            Return _ProvIdAdditional
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("ProvIdAdditional")
            _ProvIdAdditional = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProvIdAdditional")
        End Set
        End Property
        Private _ProvIdAdditional As Nullable(Of Int32)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntCity As String
        Get
            Return _ClntCity
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntCity")
            _ClntCity = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntCity")
        End Set
        End Property
        Private _ClntCity As String

        ''' <summary>
        ''' ClntState is free text. No list of allowed values or length is enforced, so any string,
        ''' or Nothing, is accepted.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntState As String
        Get
            Return _ClntState
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntState")
            _ClntState = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntState")
        End Set
        End Property
        Private _ClntState As String

        ''' <summary>
        ''' ClntZipCode and the phone and extension columns after it are Strings, so leading zeros,
        ''' dashes and spaces are kept exactly as given and no format is checked.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntZipCode As String
        Get
            Return _ClntZipCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntZipCode")
            _ClntZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntZipCode")
        End Set
        End Property
        Private _ClntZipCode As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntHomePhone As String
        Get
            Return _ClntHomePhone
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntHomePhone")
            _ClntHomePhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntHomePhone")
        End Set
        End Property
        Private _ClntHomePhone As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntHomeExt As String
        Get
            Return _ClntHomeExt
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntHomeExt")
            _ClntHomeExt = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntHomeExt")
        End Set
        End Property
        Private _ClntHomeExt As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntWorkPhone As String
        Get
            Return _ClntWorkPhone
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntWorkPhone")
            _ClntWorkPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntWorkPhone")
        End Set
        End Property
        Private _ClntWorkPhone As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntWorkExt As String
        Get
            Return _ClntWorkExt
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntWorkExt")
            _ClntWorkExt = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntWorkExt")
        End Set
        End Property
        Private _ClntWorkExt As String

        ''' <summary>
        ''' ClntSex is a String with no allowed-value check in this class; any text or Nothing is
        ''' stored.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSex As String
        Get
            Return _ClntSex
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSex")
            _ClntSex = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSex")
        End Set
        End Property
        Private _ClntSex As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFirstVisitDate As Nullable(Of DateTime)
        Get
            Return _ClntFirstVisitDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntFirstVisitDate")
            _ClntFirstVisitDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntFirstVisitDate")
        End Set
        End Property
        Private _ClntFirstVisitDate As Nullable(Of DateTime)

        ''' <summary>
        ''' ClntOtherNumberOne is text, separate from the numeric LookIdNUMBOne below. Setting
        ''' either one leaves the other unchanged.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntOtherNumberOne As String
        Get
            Return _ClntOtherNumberOne
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntOtherNumberOne")
            _ClntOtherNumberOne = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntOtherNumberOne")
        End Set
        End Property
        Private _ClntOtherNumberOne As String

        ''' <summary>
        ''' LookIdNUMBOne holds only a number. The class has no navigation property for it, so
        ''' reading it loads no related row, and a value with no matching row is not detected here.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property LookIdNUMBOne As Nullable(Of Int32)
        Get
            Return _LookIdNUMBOne
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("LookIdNUMBOne")
            _LookIdNUMBOne = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LookIdNUMBOne")
        End Set
        End Property
        Private _LookIdNUMBOne As Nullable(Of Int32)

        ''' <summary>
        ''' TranIdQuickCharge is a plain number, independent of the ClientTransactions collection
        ''' below. Setting it does not add, remove or load any transaction.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property TranIdQuickCharge As Nullable(Of Int32)
        Get
            Return _TranIdQuickCharge
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("TranIdQuickCharge")
            _TranIdQuickCharge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TranIdQuickCharge")
        End Set
        End Property
        Private _TranIdQuickCharge As Nullable(Of Int32)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntOtherNumberTwo As String
        Get
            Return _ClntOtherNumberTwo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntOtherNumberTwo")
            _ClntOtherNumberTwo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntOtherNumberTwo")
        End Set
        End Property
        Private _ClntOtherNumberTwo As String

        ''' <summary>
        ''' Money columns use Nullable(Of Decimal), so an amount such as 0.10 is held exactly,
        ''' without binary rounding. SetValidValue passes the value through, and Nothing stays
        ''' distinct from 0.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntUsualFee As Nullable(Of Decimal)
        Get
            Return _ClntUsualFee
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("ClntUsualFee")
            _ClntUsualFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntUsualFee")
        End Set
        End Property
        Private _ClntUsualFee As Nullable(Of Decimal)

        ''' <summary>
        ''' ClntFeeAdjustment is stored on its own. No code in this class combines it with
        ''' ClntUsualFee or with any balance.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFeeAdjustment As Nullable(Of Decimal)
        Get
            Return _ClntFeeAdjustment
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("ClntFeeAdjustment")
            _ClntFeeAdjustment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntFeeAdjustment")
        End Set
        End Property
        Private _ClntFeeAdjustment As Nullable(Of Decimal)

        <EdmScalarProperty(),  DataMember()> _
        Public Property LookIdNUMBTwo As Nullable(Of Int32)
        Get
            Return _LookIdNUMBTwo
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("LookIdNUMBTwo")
            _LookIdNUMBTwo = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LookIdNUMBTwo")
        End Set
        End Property
        Private _LookIdNUMBTwo As Nullable(Of Int32)

        ''' <summary>
        ''' ClntCurrentBalance is a stored value, not a derived one. Adding or removing items in
        ''' ClientTransactions does not change it, and nothing in this class recomputes it.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntCurrentBalance As Nullable(Of Decimal)
        Get
            Return _ClntCurrentBalance
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("ClntCurrentBalance")
            _ClntCurrentBalance = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntCurrentBalance")
        End Set
        End Property
        Private _ClntCurrentBalance As Nullable(Of Decimal)

        ''' <summary>
        ''' ClntBalanceForward is likewise a stored figure, independent of ClntCurrentBalance.
        ''' Setting one leaves the other as it was.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntBalanceForward As Nullable(Of Decimal)
        Get
            Return _ClntBalanceForward
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("ClntBalanceForward")
            _ClntBalanceForward = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntBalanceForward")
        End Set
        End Property
        Private _ClntBalanceForward As Nullable(Of Decimal)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSSN As String
        Get
            Return _ClntSSN
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSSN")
            _ClntSSN = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSSN")
        End Set
        End Property
        Private _ClntSSN As String

        ''' <summary>
        ''' LookIdEMPL and the ClntEmployer text below are separate columns. Assigning one does not
        ''' fill or clear the other.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property LookIdEMPL As Nullable(Of Int32)
        Get
            Return _LookIdEMPL
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("LookIdEMPL")
            _LookIdEMPL = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LookIdEMPL")
        End Set
        End Property
        Private _LookIdEMPL As Nullable(Of Int32)

        ''' <summary>
        ''' Unlike the other LookId columns, which are Nullable(Of Int32), LookIdMARS is a String.
        ''' It takes text and cannot be compared numerically with them.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property LookIdMARS As String
        Get
            Return _LookIdMARS
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("LookIdMARS")
            _LookIdMARS = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LookIdMARS")
        End Set
        End Property
        Private _LookIdMARS As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntEmployer As String
        Get
            Return _ClntEmployer
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntEmployer")
            _ClntEmployer = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntEmployer")
        End Set
        End Property
        Private _ClntEmployer As String

        ''' <summary>
        ''' Each accident flag is a separate nullable Single. Nothing stops ClntAutoAccidentInd,
        ''' ClntWorkAccidentInd and ClntOtherAccidentInd from all being set at once, and
        ''' ClntAutoAccidentState is not cleared when the auto flag is.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntAutoAccidentInd As Nullable(Of Single)
        Get
            Return _ClntAutoAccidentInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntAutoAccidentInd")
            _ClntAutoAccidentInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntAutoAccidentInd")
        End Set
        End Property
        Private _ClntAutoAccidentInd As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntWorkAccidentInd As Nullable(Of Single)
        Get
            Return _ClntWorkAccidentInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntWorkAccidentInd")
            _ClntWorkAccidentInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntWorkAccidentInd")
        End Set
        End Property
        Private _ClntWorkAccidentInd As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntAutoAccidentState As String
        Get
            Return _ClntAutoAccidentState
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntAutoAccidentState")
            _ClntAutoAccidentState = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntAutoAccidentState")
        End Set
        End Property
        Private _ClntAutoAccidentState As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntOtherAccidentInd As Nullable(Of Single)
        Get
            Return _ClntOtherAccidentInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntOtherAccidentInd")
            _ClntOtherAccidentInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntOtherAccidentInd")
        End Set
        End Property
        Private _ClntOtherAccidentInd As Nullable(Of Single)

        ''' <summary>
        ''' ClntSignatureInd, ClntSignatureDate and ClntSignatureSource are three independent
        ''' columns. Setting the flag does not stamp a date, and clearing it leaves the date and
        ''' source in place.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSignatureInd As Nullable(Of Single)
        Get
            Return _ClntSignatureInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntSignatureInd")
            _ClntSignatureInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntSignatureInd")
        End Set
        End Property
        Private _ClntSignatureInd As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntAssignBenefitsInd As Nullable(Of Single)
        Get
            Return _ClntAssignBenefitsInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntAssignBenefitsInd")
            _ClntAssignBenefitsInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntAssignBenefitsInd")
        End Set
        End Property
        Private _ClntAssignBenefitsInd As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntIllnessDate As Nullable(Of DateTime)
        Get
            Return _ClntIllnessDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntIllnessDate")
            _ClntIllnessDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntIllnessDate")
        End Set
        End Property
        Private _ClntIllnessDate As Nullable(Of DateTime)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSameIllnessDate As Nullable(Of DateTime)
        Get
            Return _ClntSameIllnessDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntSameIllnessDate")
            _ClntSameIllnessDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntSameIllnessDate")
        End Set
        End Property
        Private _ClntSameIllnessDate As Nullable(Of DateTime)

        ''' <summary>
        ''' The From and To columns carry no cross-check. Each setter stores its own value, so a To
        ''' date earlier than its From date, or only one of the pair, is accepted.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntUnableToWorkFromDate As Nullable(Of DateTime)
        Get
            Return _ClntUnableToWorkFromDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntUnableToWorkFromDate")
            _ClntUnableToWorkFromDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntUnableToWorkFromDate")
        End Set
        End Property
        Private _ClntUnableToWorkFromDate As Nullable(Of DateTime)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntUnableToWorkToDate As Nullable(Of DateTime)
        Get
            Return _ClntUnableToWorkToDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntUnableToWorkToDate")
            _ClntUnableToWorkToDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntUnableToWorkToDate")
        End Set
        End Property
        Private _ClntUnableToWorkToDate As Nullable(Of DateTime)

        ''' <summary>
        ''' The referring-doctor name, number, type and date columns are independent Strings and
        ''' dates. RefrId below is a separate number, and setting it does not fill these columns.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntReferringMDName As String
        Get
            Return _ClntReferringMDName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntReferringMDName")
            _ClntReferringMDName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntReferringMDName")
        End Set
        End Property
        Private _ClntReferringMDName As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntReferringMDNumber As String
        Get
            Return _ClntReferringMDNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntReferringMDNumber")
            _ClntReferringMDNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntReferringMDNumber")
        End Set
        End Property
        Private _ClntReferringMDNumber As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSignatureDate As Nullable(Of DateTime)
        Get
            Return _ClntSignatureDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntSignatureDate")
            _ClntSignatureDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntSignatureDate")
        End Set
        End Property
        Private _ClntSignatureDate As Nullable(Of DateTime)

        ''' <summary>
        ''' The hospitalization dates follow the same rule as the other From and To pairs: either
        ''' may be Nothing while the other is set, and their order is not checked.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntHospitalizationFromDate As Nullable(Of DateTime)
        Get
            Return _ClntHospitalizationFromDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntHospitalizationFromDate")
            _ClntHospitalizationFromDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntHospitalizationFromDate")
        End Set
        End Property
        Private _ClntHospitalizationFromDate As Nullable(Of DateTime)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntHospitalizationToDate As Nullable(Of DateTime)
        Get
            Return _ClntHospitalizationToDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntHospitalizationToDate")
            _ClntHospitalizationToDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntHospitalizationToDate")
        End Set
        End Property
        Private _ClntHospitalizationToDate As Nullable(Of DateTime)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntOutsideLabInd As Nullable(Of Single)
        Get
            Return _ClntOutsideLabInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntOutsideLabInd")
            _ClntOutsideLabInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntOutsideLabInd")
        End Set
        End Property
        Private _ClntOutsideLabInd As Nullable(Of Single)

        ''' <summary>
        ''' ClntOutsideLabCharges does not depend on ClntOutsideLabInd. An amount can be stored
        ''' while the flag is Nothing or 0.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntOutsideLabCharges As Nullable(Of Decimal)
        Get
            Return _ClntOutsideLabCharges
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("ClntOutsideLabCharges")
            _ClntOutsideLabCharges = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntOutsideLabCharges")
        End Set
        End Property
        Private _ClntOutsideLabCharges As Nullable(Of Decimal)

        ''' <summary>
        ''' The two resubmission columns are plain text with no format check, and either can be set
        ''' without the other.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntMedicaidResubmissionCode As String
        Get
            Return _ClntMedicaidResubmissionCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntMedicaidResubmissionCode")
            _ClntMedicaidResubmissionCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntMedicaidResubmissionCode")
        End Set
        End Property
        Private _ClntMedicaidResubmissionCode As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntMedicaidResubmissionRefNo As String
        Get
            Return _ClntMedicaidResubmissionRefNo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntMedicaidResubmissionRefNo")
            _ClntMedicaidResubmissionRefNo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntMedicaidResubmissionRefNo")
        End Set
        End Property
        Private _ClntMedicaidResubmissionRefNo As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntAcceptAssignmentInd As Nullable(Of Single)
        Get
            Return _ClntAcceptAssignmentInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntAcceptAssignmentInd")
            _ClntAcceptAssignmentInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntAcceptAssignmentInd")
        End Set
        End Property
        Private _ClntAcceptAssignmentInd As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFacilityUseProvInd As Nullable(Of Single)
        Get
            Return _ClntFacilityUseProvInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntFacilityUseProvInd")
            _ClntFacilityUseProvInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntFacilityUseProvInd")
        End Set
        End Property
        Private _ClntFacilityUseProvInd As Nullable(Of Single)

        ''' <summary>
        ''' Nullable(Of Int16) limits this column and the other Int16 columns to -32768 through
        ''' 32767. A wider number cannot be stored without first narrowing it to Short.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntReferringMDIDType As Nullable(Of Int16)
        Get
            Return _ClntReferringMDIDType
        End Get
        Set(ByVal value As Nullable(Of Int16))
            ReportPropertyChanging("ClntReferringMDIDType")
            _ClntReferringMDIDType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntReferringMDIDType")
        End Set
        End Property
        Private _ClntReferringMDIDType As Nullable(Of Int16)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntReferringMDSCode As String
        Get
            Return _ClntReferringMDSCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntReferringMDSCode")
            _ClntReferringMDSCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntReferringMDSCode")
        End Set
        End Property
        Private _ClntReferringMDSCode As String

        ''' <summary>
        ''' ClntFacilityOne through ClntFacilityFour are four separate String columns. Nothing
        ''' requires them to be filled in order, so ClntFacilityThree can hold text while
        ''' ClntFacilityOne is Nothing.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFacilityOne As String
        Get
            Return _ClntFacilityOne
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntFacilityOne")
            _ClntFacilityOne = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntFacilityOne")
        End Set
        End Property
        Private _ClntFacilityOne As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFacilityTwo As String
        Get
            Return _ClntFacilityTwo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntFacilityTwo")
            _ClntFacilityTwo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntFacilityTwo")
        End Set
        End Property
        Private _ClntFacilityTwo As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntReferringMDDate As Nullable(Of DateTime)
        Get
            Return _ClntReferringMDDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntReferringMDDate")
            _ClntReferringMDDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntReferringMDDate")
        End Set
        End Property
        Private _ClntReferringMDDate As Nullable(Of DateTime)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFacilityThree As String
        Get
            Return _ClntFacilityThree
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntFacilityThree")
            _ClntFacilityThree = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntFacilityThree")
        End Set
        End Property
        Private _ClntFacilityThree As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFacilityFour As String
        Get
            Return _ClntFacilityFour
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntFacilityFour")
            _ClntFacilityFour = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntFacilityFour")
        End Set
        End Property
        Private _ClntFacilityFour As String

        ''' <summary>
        ''' ClntMonthsWithoutPay is stored as given. It is not computed from
        ''' ClntUnableToWorkFromDate or ClntUnableToWorkToDate.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntMonthsWithoutPay As Nullable(Of Int16)
        Get
            Return _ClntMonthsWithoutPay
        End Get
        Set(ByVal value As Nullable(Of Int16))
            ReportPropertyChanging("ClntMonthsWithoutPay")
            _ClntMonthsWithoutPay = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntMonthsWithoutPay")
        End Set
        End Property
        Private _ClntMonthsWithoutPay As Nullable(Of Int16)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntNotes As String
        Get
            Return _ClntNotes
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntNotes")
            _ClntNotes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntNotes")
        End Set
        End Property
        Private _ClntNotes As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntIncludeInProcessInd As Nullable(Of Single)
        Get
            Return _ClntIncludeInProcessInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntIncludeInProcessInd")
            _ClntIncludeInProcessInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntIncludeInProcessInd")
        End Set
        End Property
        Private _ClntIncludeInProcessInd As Nullable(Of Single)

        ''' <summary>
        ''' ClntPortionBalance and ClntPortionBalanceOT2 are two separate stored amounts. Neither is
        ''' derived from the other or from ClntCurrentBalance in this class.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPortionBalance As Nullable(Of Decimal)
        Get
            Return _ClntPortionBalance
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("ClntPortionBalance")
            _ClntPortionBalance = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntPortionBalance")
        End Set
        End Property
        Private _ClntPortionBalance As Nullable(Of Decimal)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPortionBalanceOT2 As Nullable(Of Decimal)
        Get
            Return _ClntPortionBalanceOT2
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("ClntPortionBalanceOT2")
            _ClntPortionBalanceOT2 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntPortionBalanceOT2")
        End Set
        End Property
        Private _ClntPortionBalanceOT2 As Nullable(Of Decimal)

        ''' <summary>
        ''' RefrId is a nullable number with no navigation property here. Changing it loads nothing
        ''' and does not touch the ClntReferringMD columns.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property RefrId As Nullable(Of Int32)
        Get
            Return _RefrId
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("RefrId")
            _RefrId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RefrId")
        End Set
        End Property
        Private _RefrId As Nullable(Of Int32)

        ''' <summary>
        ''' ClntPrintBill and the ClntPrint...Ind columns after it are independent nullable Singles.
        ''' Setting one leaves the others unchanged, and Nothing, 0 and 1 are all distinct stored
        ''' states.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPrintBill As Nullable(Of Single)
        Get
            Return _ClntPrintBill
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntPrintBill")
            _ClntPrintBill = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntPrintBill")
        End Set
        End Property
        Private _ClntPrintBill As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPrintChargesOnlyInd As Nullable(Of Single)
        Get
            Return _ClntPrintChargesOnlyInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntPrintChargesOnlyInd")
            _ClntPrintChargesOnlyInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntPrintChargesOnlyInd")
        End Set
        End Property
        Private _ClntPrintChargesOnlyInd As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPrintLateMessagesInd As Nullable(Of Single)
        Get
            Return _ClntPrintLateMessagesInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntPrintLateMessagesInd")
            _ClntPrintLateMessagesInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntPrintLateMessagesInd")
        End Set
        End Property
        Private _ClntPrintLateMessagesInd As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPrintCPTInd As Nullable(Of Single)
        Get
            Return _ClntPrintCPTInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntPrintCPTInd")
            _ClntPrintCPTInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntPrintCPTInd")
        End Set
        End Property
        Private _ClntPrintCPTInd As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPrintClntNameInd As Nullable(Of Single)
        Get
            Return _ClntPrintClntNameInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntPrintClntNameInd")
            _ClntPrintClntNameInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntPrintClntNameInd")
        End Set
        End Property
        Private _ClntPrintClntNameInd As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPrintAxisInd As Nullable(Of Single)
        Get
            Return _ClntPrintAxisInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntPrintAxisInd")
            _ClntPrintAxisInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntPrintAxisInd")
        End Set
        End Property
        Private _ClntPrintAxisInd As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPrintFirstVisitInd As Nullable(Of Single)
        Get
            Return _ClntPrintFirstVisitInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntPrintFirstVisitInd")
            _ClntPrintFirstVisitInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntPrintFirstVisitInd")
        End Set
        End Property
        Private _ClntPrintFirstVisitInd As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPrintProvNameInd As Nullable(Of Single)
        Get
            Return _ClntPrintProvNameInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntPrintProvNameInd")
            _ClntPrintProvNameInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntPrintProvNameInd")
        End Set
        End Property
        Private _ClntPrintProvNameInd As Nullable(Of Single)

        ''' <summary>
        ''' The audit columns UserIdCreated, DateCreated, UserIdLastModified and LastModifiedDate
        ''' are not filled in by this class. They hold only what is assigned to them directly.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property UserIdCreated As Nullable(Of Int32)
        Get
            Return _UserIdCreated
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("UserIdCreated")
            _UserIdCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdCreated")
        End Set
        End Property
        Private _UserIdCreated As Nullable(Of Int32)

        ''' <summary>
        ''' BLayId is a nullable number with no related navigation property here. Reading it never
        ''' loads another row.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property BLayId As Nullable(Of Int32)
        Get
            Return _BLayId
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("BLayId")
            _BLayId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BLayId")
        End Set
        End Property
        Private _BLayId As Nullable(Of Int32)

        <EdmScalarProperty(),  DataMember()> _
        Public Property DateCreated As Nullable(Of DateTime)
        Get
            Return _DateCreated
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("DateCreated")
            _DateCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DateCreated")
        End Set
        End Property
        Private _DateCreated As Nullable(Of DateTime)

        <EdmScalarProperty(),  DataMember()> _
        Public Property UserIdLastModified As Nullable(Of Int32)
        Get
            Return _UserIdLastModified
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("UserIdLastModified")
            _UserIdLastModified = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdLastModified")
        End Set
        End Property
        Private _UserIdLastModified As Nullable(Of Int32)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFeeChangeReminderInd As Nullable(Of Single)
        Get
            Return _ClntFeeChangeReminderInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntFeeChangeReminderInd")
            _ClntFeeChangeReminderInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntFeeChangeReminderInd")
        End Set
        End Property
        Private _ClntFeeChangeReminderInd As Nullable(Of Single)

        ''' <summary>
        ''' LastModifiedDate stays unchanged when other properties are set. Each setter reports and
        ''' writes only its own column.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property LastModifiedDate As Nullable(Of DateTime)
        Get
            Return _LastModifiedDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("LastModifiedDate")
            _LastModifiedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastModifiedDate")
        End Set
        End Property
        Private _LastModifiedDate As Nullable(Of DateTime)

        ''' <summary>
        ''' The fee-change text, date, session count and reminder flag are four separate columns. No
        ''' link between them is enforced here.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFeeChangeReminder As String
        Get
            Return _ClntFeeChangeReminder
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntFeeChangeReminder")
            _ClntFeeChangeReminder = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntFeeChangeReminder")
        End Set
        End Property
        Private _ClntFeeChangeReminder As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFeeChangeDate As Nullable(Of DateTime)
        Get
            Return _ClntFeeChangeDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntFeeChangeDate")
            _ClntFeeChangeDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntFeeChangeDate")
        End Set
        End Property
        Private _ClntFeeChangeDate As Nullable(Of DateTime)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFeeChangeSessions As Nullable(Of Int16)
        Get
            Return _ClntFeeChangeSessions
        End Get
        Set(ByVal value As Nullable(Of Int16))
            ReportPropertyChanging("ClntFeeChangeSessions")
            _ClntFeeChangeSessions = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntFeeChangeSessions")
        End Set
        End Property
        Private _ClntFeeChangeSessions As Nullable(Of Int16)

        ''' <summary>
        ''' ClntEmailAddress is stored as plain text. No address format is checked in this class.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntEmailAddress As String
        Get
            Return _ClntEmailAddress
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntEmailAddress")
            _ClntEmailAddress = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntEmailAddress")
        End Set
        End Property
        Private _ClntEmailAddress As String

        ''' <summary>
        ''' ClntFacilityLabNPI and ClntFacilityLabNPIType are separate Strings, and neither is
        ''' required when the other is set.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFacilityLabNPI As String
        Get
            Return _ClntFacilityLabNPI
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntFacilityLabNPI")
            _ClntFacilityLabNPI = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntFacilityLabNPI")
        End Set
        End Property
        Private _ClntFacilityLabNPI As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPatientGeneration As String
        Get
            Return _ClntPatientGeneration
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntPatientGeneration")
            _ClntPatientGeneration = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntPatientGeneration")
        End Set
        End Property
        Private _ClntPatientGeneration As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntTypeOfResidence As String
        Get
            Return _ClntTypeOfResidence
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntTypeOfResidence")
            _ClntTypeOfResidence = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntTypeOfResidence")
        End Set
        End Property
        Private _ClntTypeOfResidence As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntTypeOfClaim As String
        Get
            Return _ClntTypeOfClaim
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntTypeOfClaim")
            _ClntTypeOfClaim = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntTypeOfClaim")
        End Set
        End Property
        Private _ClntTypeOfClaim As String

        ''' <summary>
        ''' ClntLegalRepInd, ClntResponsibilityInd and ClntAbuseInd are Strings, even though their
        ''' names end in Ind. They take text values and Nothing rather than numbers.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntLegalRepInd As String
        Get
            Return _ClntLegalRepInd
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntLegalRepInd")
            _ClntLegalRepInd = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntLegalRepInd")
        End Set
        End Property
        Private _ClntLegalRepInd As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntOriginCode As String
        Get
            Return _ClntOriginCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntOriginCode")
            _ClntOriginCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntOriginCode")
        End Set
        End Property
        Private _ClntOriginCode As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSignatureSource As String
        Get
            Return _ClntSignatureSource
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSignatureSource")
            _ClntSignatureSource = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSignatureSource")
        End Set
        End Property
        Private _ClntSignatureSource As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntExternalCauseOfAccident As String
        Get
            Return _ClntExternalCauseOfAccident
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntExternalCauseOfAccident")
            _ClntExternalCauseOfAccident = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntExternalCauseOfAccident")
        End Set
        End Property
        Private _ClntExternalCauseOfAccident As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntResponsibilityInd As String
        Get
            Return _ClntResponsibilityInd
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntResponsibilityInd")
            _ClntResponsibilityInd = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntResponsibilityInd")
        End Set
        End Property
        Private _ClntResponsibilityInd As String

        ''' <summary>
        ''' ClntAccidentHour is stored as text, not as a number or a time, so no range check applies
        ''' to it.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntAccidentHour As String
        Get
            Return _ClntAccidentHour
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntAccidentHour")
            _ClntAccidentHour = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntAccidentHour")
        End Set
        End Property
        Private _ClntAccidentHour As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntAbuseInd As String
        Get
            Return _ClntAbuseInd
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntAbuseInd")
            _ClntAbuseInd = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntAbuseInd")
        End Set
        End Property
        Private _ClntAbuseInd As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntFacilityLabNPIType As String
        Get
            Return _ClntFacilityLabNPIType
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntFacilityLabNPIType")
            _ClntFacilityLabNPIType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntFacilityLabNPIType")
        End Set
        End Property
        Private _ClntFacilityLabNPIType As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntDisabilityType As String
        Get
            Return _ClntDisabilityType
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntDisabilityType")
            _ClntDisabilityType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntDisabilityType")
        End Set
        End Property
        Private _ClntDisabilityType As String

        ''' <summary>
        ''' The admission and discharge dates are independent. A discharge earlier than the
        ''' admission is stored as given.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntAdmissionDate As Nullable(Of DateTime)
        Get
            Return _ClntAdmissionDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntAdmissionDate")
            _ClntAdmissionDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntAdmissionDate")
        End Set
        End Property
        Private _ClntAdmissionDate As Nullable(Of DateTime)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntDischargeDate As Nullable(Of DateTime)
        Get
            Return _ClntDischargeDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntDischargeDate")
            _ClntDischargeDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntDischargeDate")
        End Set
        End Property
        Private _ClntDischargeDate As Nullable(Of DateTime)

        ''' <summary>
        ''' The ClntSupvProv columns and the ClntEMTParamedic columns are sets of separate Strings.
        ''' Nothing requires a group to be filled together.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSupvProvNPI As String
        Get
            Return _ClntSupvProvNPI
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSupvProvNPI")
            _ClntSupvProvNPI = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSupvProvNPI")
        End Set
        End Property
        Private _ClntSupvProvNPI As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSupvProvLastName As String
        Get
            Return _ClntSupvProvLastName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSupvProvLastName")
            _ClntSupvProvLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSupvProvLastName")
        End Set
        End Property
        Private _ClntSupvProvLastName As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSupvProvFirstName As String
        Get
            Return _ClntSupvProvFirstName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSupvProvFirstName")
            _ClntSupvProvFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSupvProvFirstName")
        End Set
        End Property
        Private _ClntSupvProvFirstName As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSupvProvMI As String
        Get
            Return _ClntSupvProvMI
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSupvProvMI")
            _ClntSupvProvMI = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSupvProvMI")
        End Set
        End Property
        Private _ClntSupvProvMI As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSupvProvState As String
        Get
            Return _ClntSupvProvState
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSupvProvState")
            _ClntSupvProvState = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSupvProvState")
        End Set
        End Property
        Private _ClntSupvProvState As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntEMTParamedicLastName As String
        Get
            Return _ClntEMTParamedicLastName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntEMTParamedicLastName")
            _ClntEMTParamedicLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntEMTParamedicLastName")
        End Set
        End Property
        Private _ClntEMTParamedicLastName As String

        ''' <summary>
        ''' ClntPatientAccountNumber is free text and plays no part in the entity key. Two Clients
        ''' may hold the same value here, since only ClntId identifies a row.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntPatientAccountNumber As String
        Get
            Return _ClntPatientAccountNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntPatientAccountNumber")
            _ClntPatientAccountNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntPatientAccountNumber")
        End Set
        End Property
        Private _ClntPatientAccountNumber As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntEMTParamedicFirstName As String
        Get
            Return _ClntEMTParamedicFirstName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntEMTParamedicFirstName")
            _ClntEMTParamedicFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntEMTParamedicFirstName")
        End Set
        End Property
        Private _ClntEMTParamedicFirstName As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntEMTParamedicMI As String
        Get
            Return _ClntEMTParamedicMI
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntEMTParamedicMI")
            _ClntEMTParamedicMI = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntEMTParamedicMI")
        End Set
        End Property
        Private _ClntEMTParamedicMI As String

        ''' <summary>
        ''' ClntBillAddInterestInd is another nullable Single flag. It is not linked to
        ''' ClntCurrentBalance or any other amount in this class.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntBillAddInterestInd As Nullable(Of Single)
        Get
            Return _ClntBillAddInterestInd
        End Get
        Set(ByVal value As Nullable(Of Single))
            ReportPropertyChanging("ClntBillAddInterestInd")
            _ClntBillAddInterestInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntBillAddInterestInd")
        End Set
        End Property
        Private _ClntBillAddInterestInd As Nullable(Of Single)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSupvProvNPIType As String
        Get
            Return _ClntSupvProvNPIType
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSupvProvNPIType")
            _ClntSupvProvNPIType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSupvProvNPIType")
        End Set
        End Property
        Private _ClntSupvProvNPIType As String

        ''' <summary>
        ''' ClntHCFABox19 and Clnt19AdditionalClaimInfo are separate String columns. Setting one
        ''' does not copy into the other.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntHCFABox19 As String
        Get
            Return _ClntHCFABox19
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntHCFABox19")
            _ClntHCFABox19 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntHCFABox19")
        End Set
        End Property
        Private _ClntHCFABox19 As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntReferringMDSecID As String
        Get
            Return _ClntReferringMDSecID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntReferringMDSecID")
            _ClntReferringMDSecID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntReferringMDSecID")
        End Set
        End Property
        Private _ClntReferringMDSecID As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSpecialProgramCode As String
        Get
            Return _ClntSpecialProgramCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSpecialProgramCode")
            _ClntSpecialProgramCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSpecialProgramCode")
        End Set
        End Property
        Private _ClntSpecialProgramCode As String

        ''' <summary>
        ''' ClntRefMDLastSeenDate is independent of ClntReferringMDDate. Each date holds only what
        ''' is assigned to it.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntRefMDLastSeenDate As Nullable(Of DateTime)
        Get
            Return _ClntRefMDLastSeenDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("ClntRefMDLastSeenDate")
            _ClntRefMDLastSeenDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntRefMDLastSeenDate")
        End Set
        End Property
        Private _ClntRefMDLastSeenDate As Nullable(Of DateTime)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSupvProvSecID As String
        Get
            Return _ClntSupvProvSecID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSupvProvSecID")
            _ClntSupvProvSecID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSupvProvSecID")
        End Set
        End Property
        Private _ClntSupvProvSecID As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntSupvProvSecIDType As String
        Get
            Return _ClntSupvProvSecIDType
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntSupvProvSecIDType")
            _ClntSupvProvSecIDType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntSupvProvSecIDType")
        End Set
        End Property
        Private _ClntSupvProvSecIDType As String

        ''' <summary>
        ''' Entity Framework matches the CLR property name to the model property, so the lower-case
        ''' clnt at the start of this property and the next must be kept in the name and in both
        ''' Report strings.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property clntFacilityOtherID As String
        Get
            Return _clntFacilityOtherID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("clntFacilityOtherID")
            _clntFacilityOtherID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("clntFacilityOtherID")
        End Set
        End Property
        Private _clntFacilityOtherID As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property clntFacilityOtherIDType As String
        Get
            Return _clntFacilityOtherIDType
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("clntFacilityOtherIDType")
            _clntFacilityOtherIDType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("clntFacilityOtherIDType")
        End Set
        End Property
        Private _clntFacilityOtherIDType As String

        ''' <summary>
        ''' The ClntCall columns are independent. ClntCallPhoneNumber and ClntCallTextNumber may
        ''' differ or be Nothing, and ClntExcludCallInd below does not clear them.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntCallLanguage As String
        Get
            Return _ClntCallLanguage
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntCallLanguage")
            _ClntCallLanguage = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntCallLanguage")
        End Set
        End Property
        Private _ClntCallLanguage As String

        ''' <summary>
        ''' ClntExcludCallInd, ClntCallReminderType, ClntReferringMDType and ClntWaitListInd use
        ''' Nullable(Of Int16), unlike the Single flags above, so each must be compared as a Short.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntExcludCallInd As Nullable(Of Int16)
        Get
            Return _ClntExcludCallInd
        End Get
        Set(ByVal value As Nullable(Of Int16))
            ReportPropertyChanging("ClntExcludCallInd")
            _ClntExcludCallInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntExcludCallInd")
        End Set
        End Property
        Private _ClntExcludCallInd As Nullable(Of Int16)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntCallPhoneNumber As String
        Get
            Return _ClntCallPhoneNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntCallPhoneNumber")
            _ClntCallPhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntCallPhoneNumber")
        End Set
        End Property
        Private _ClntCallPhoneNumber As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntCallTextNumber As String
        Get
            Return _ClntCallTextNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntCallTextNumber")
            _ClntCallTextNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntCallTextNumber")
        End Set
        End Property
        Private _ClntCallTextNumber As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntCallReminderType As Nullable(Of Int16)
        Get
            Return _ClntCallReminderType
        End Get
        Set(ByVal value As Nullable(Of Int16))
            ReportPropertyChanging("ClntCallReminderType")
            _ClntCallReminderType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntCallReminderType")
        End Set
        End Property
        Private _ClntCallReminderType As Nullable(Of Int16)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntReferringMDType As Nullable(Of Int16)
        Get
            Return _ClntReferringMDType
        End Get
        Set(ByVal value As Nullable(Of Int16))
            ReportPropertyChanging("ClntReferringMDType")
            _ClntReferringMDType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntReferringMDType")
        End Set
        End Property
        Private _ClntReferringMDType As Nullable(Of Int16)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntWaitListInd As Nullable(Of Int16)
        Get
            Return _ClntWaitListInd
        End Get
        Set(ByVal value As Nullable(Of Int16))
            ReportPropertyChanging("ClntWaitListInd")
            _ClntWaitListInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntWaitListInd")
        End Set
        End Property
        Private _ClntWaitListInd As Nullable(Of Int16)

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntDateIllnessQual As String
        Get
            Return _ClntDateIllnessQual
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntDateIllnessQual")
            _ClntDateIllnessQual = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntDateIllnessQual")
        End Set
        End Property
        Private _ClntDateIllnessQual As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntDateOtherQual As String
        Get
            Return _ClntDateOtherQual
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntDateOtherQual")
            _ClntDateOtherQual = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntDateOtherQual")
        End Set
        End Property
        Private _ClntDateOtherQual As String

        <EdmScalarProperty(),  DataMember()> _
        Public Property ClntReferralQual As String
        Get
            Return _ClntReferralQual
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ClntReferralQual")
            _ClntReferralQual = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntReferralQual")
        End Set
        End Property
        Private _ClntReferralQual As String

        ''' <summary>
        ''' The digits in Clnt19AdditionalClaimInfo are part of both the property name and the
        ''' reported member name, so the two must stay identical.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property Clnt19AdditionalClaimInfo As String
        Get
            Return _Clnt19AdditionalClaimInfo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Clnt19AdditionalClaimInfo")
            _Clnt19AdditionalClaimInfo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Clnt19AdditionalClaimInfo")
        End Set
        End Property
        Private _Clnt19AdditionalClaimInfo As String

        ''' <summary>
        ''' Deceased is a Nullable(Of Int16). Nothing, 0 and other values are distinct, and setting
        ''' it changes no other column.
        ''' </summary>
        <EdmScalarProperty(),  DataMember()> _
        Public Property Deceased As Nullable(Of Int16)
        Get
            Return _Deceased
        End Get
        Set(ByVal value As Nullable(Of Int16))
            ReportPropertyChanging("Deceased")
            _Deceased = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Deceased")
        End Set
        End Property
        Private _Deceased As Nullable(Of Int16)

    #End Region
    #Region "Navigation Properties"

        ''' <summary>
        ''' DataMember carries the collection in DataContract output. XmlIgnore and SoapIgnore keep
        ''' XmlSerializer and SOAP formatting from following the reference from a Client into its
        ''' transactions and back.
        ''' </summary>
        <DataMemberAttribute()> _
        <XmlIgnoreAttribute()> _
        <SoapIgnoreAttribute()> _
        <EdmRelationshipNavigationProperty("OTModel", "ClientClientTransaction", "ClientTransaction")> _
        Public Property ClientTransactions() As EntityCollection(Of ClientTransaction)
        Get
            ' No field in this class holds the collection. The getter asks the RelationshipManager
            ' for the EntityCollection kept under relationship OTModel.ClientClientTransaction and
            ' role ClientTransaction, so every Client reads its own collection from there.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClientTransaction)("OTModel.ClientClientTransaction", "ClientTransaction")
        End Get
        Set(value As EntityCollection(Of ClientTransaction))
            ' A Nothing value is ignored, so the property can never be cleared this way, and the
            ' getter keeps returning the manager's collection.
            If (value IsNot Nothing) Then
                ' InitializeRelatedCollection adopts a collection supplied from outside, such as
                ' one a serializer builds when a Client is read back. It ties that collection to
                ' this entity under the same relationship and role strings the getter uses.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClientTransaction)("OTModel.ClientClientTransaction", "ClientTransaction", value)
            End If
        End Set
        End Property

        ''' <summary>
        ''' The three strings in EdmRelationshipNavigationProperty are the model namespace, the
        ''' relationship name and the target role. They must match the strings passed to the
        ''' RelationshipManager in the getter and setter below.
        ''' </summary>
        <DataMemberAttribute()> _
        <XmlIgnoreAttribute()> _
        <SoapIgnoreAttribute()> _
        <EdmRelationshipNavigationProperty("OTModel", "ClientInsurancePolicy", "InsurancePolicy")> _
        Public Property InsurancePolicies() As EntityCollection(Of InsurancePolicy)
        Get
            ' This follows the same pattern as ClientTransactions, keyed by relationship
            ' OTModel.ClientInsurancePolicy and role InsurancePolicy. The getter and setter
            ' strings must be identical, or the two would address different collections.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of InsurancePolicy)("OTModel.ClientInsurancePolicy", "InsurancePolicy")
        End Get
        Set(value As EntityCollection(Of InsurancePolicy))
            ' As with the other navigation setters, Nothing is skipped and the existing collection
            ' stays in place.
            If (value IsNot Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of InsurancePolicy)("OTModel.ClientInsurancePolicy", "InsurancePolicy", value)
            End If
        End Set
        End Property

        ''' <summary>
        ''' The property ClientParty is named in the singular but returns a collection. Its
        ''' relationship is named ClientPartyClient, with the ClientParty end first, and these names
        ''' must be used exactly as written.
        ''' </summary>
        <DataMemberAttribute()> _
        <XmlIgnoreAttribute()> _
        <SoapIgnoreAttribute()> _
        <EdmRelationshipNavigationProperty("OTModel", "ClientPartyClient", "ClientParty")> _
        Public Property ClientParty() As EntityCollection(Of ClientParty)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClientParty)("OTModel.ClientPartyClient", "ClientParty")
        End Get
        Set(value As EntityCollection(Of ClientParty))
            If (value IsNot Nothing) Then
                ' The relationship and role strings match the getter above, so a collection handed
                ' in here is the one the getter then returns.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClientParty)("OTModel.ClientPartyClient", "ClientParty", value)
            End If
        End Set
        End Property

        ''' <summary>
        ''' The relationship and role names end in Diagnosi, while the element type is
        ''' ClientDiagnosis. The strings must stay as written, because they are looked up in the
        ''' OTModel model and not derived from the CLR type name.
        ''' </summary>
        <DataMemberAttribute()> _
        <XmlIgnoreAttribute()> _
        <SoapIgnoreAttribute()> _
        <EdmRelationshipNavigationProperty("OTModel", "ClientClientDiagnosi", "ClientDiagnosi")> _
        Public Property ClientDiagnosisList() As EntityCollection(Of ClientDiagnosis)
        Get
            ' The getter reads the collection kept for OTModel.ClientClientDiagnosi, role
            ' ClientDiagnosi, from the RelationshipManager, the same way the other navigation
            ' properties do.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClientDiagnosis)("OTModel.ClientClientDiagnosi", "ClientDiagnosi")
        End Get
        Set(value As EntityCollection(Of ClientDiagnosis))
            ' A Nothing value is skipped here too, so the getter never starts returning Nothing
            ' after an assignment.
            If (value IsNot Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClientDiagnosis)("OTModel.ClientClientDiagnosi", "ClientDiagnosi", value)
            End If
        End Set
        End Property

    #End Region
End Class
