' Defines an Entity Framework entity for the OTModel ClientParty type. A record is keyed by
' PartId, carries mostly optional string, date and number columns, and links to one Client, one
' PartyRole and a collection of InsurancePolicy entities. CreateClientParty fills the four members
' the model marks non-nullable. Each scalar setter wraps its field write in ReportPropertyChanging
' and ReportPropertyChanged, so the inherited EntityObject change tracking and PropertyChanged
' notification see every assignment. Navigation properties keep no fields of their own and go
' through the RelationshipManager with relationship and role names that must match the model
' attributes. DataContract with IsReference lets graphs with back-references keep object identity
' when serialized.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityType(NamespaceName:="OTModel", Name:="ClientParty")> _
<Serializable()> _
<DataContract(IsReference:=True)> _
Public Class ClientParty
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new ClientParty object.
    ''' </summary>
    ''' <param name="partId">Initial value of PartId.</param>
    ''' <param name="clntId">Initial value of ClntId.</param>
    ''' <param name="partName">Initial value of PartName.</param>
    ''' <param name="roleId">Initial value of RoleId.</param>
    Public Shared Function CreateClientParty(partId As Integer, clntId As Integer, partName As String, roleId As Integer) As ClientParty
        ' The object is built detached, with no context attached. Only the four non-nullable
        ' members are set here, so every optional string, date and number starts as Nothing until
        ' a caller assigns it.
        Dim newClientParty As New ClientParty()
        ' The key is assigned through its property, so the equality guard in the setter applies.
        ' On a new object the field starts at 0, so a partId of 0 leaves it untouched and raises
        ' no notifications at all.
        newClientParty.PartId = partId
        newClientParty.ClntId = clntId
        ' PartName is the only string whose setter rejects Nothing, so CreateClientParty(1, 2,
        ' Nothing, 3) throws here rather than returning a half-filled object.
        newClientParty.PartName = partName
        newClientParty.RoleId = roleId
        Return newClientParty
    End Function

    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=False, EntityKeyProperty:=True)> _
    <DataMember()> _
    Public Property PartId() As Integer
        Get
            Return _PartId
        End Get
        Set(value As Integer)
            ' Only the key setter compares before reporting. Entity Framework does not let the key
            ' member of a tracked entity be changed, so the guard keeps a same-value assignment
            ' from going through the change-reporting path at all.
            If _PartId <> value Then
                ReportPropertyChanging("PartId")
                ' For a non-nullable Integer this validation passes the value through as is. It is
                ' kept so every scalar setter has the same three-step shape.
                _PartId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("PartId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds the entity key that identifies the row. It is 0 until the factory, the setter or
    ''' materialization from the store assigns it.
    ''' </summary>
    Private _PartId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=False, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property ClntId() As Integer
        Get
            Return _ClntId
        End Get
        Set(value As Integer)
            ' Unlike PartId there is no equality check. Assigning the value ClntId already holds
            ' still raises both notifications, so listeners and the change tracker see an update
            ' even when nothing differs.
            ReportPropertyChanging("ClntId")
            _ClntId = StructuralObject.SetValidValue(value)
            ' The order matters. Changing must run before the field write so the tracker can
            ' capture the old value, and Changed after it so listeners read the new one. Swapping
            ' them or skipping either leaves tracking out of step with the field.
            ReportPropertyChanged("ClntId")
        End Set
    End Property
    Private _ClntId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=False, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartName() As String
        Get
            Return _PartName
        End Get
        Set(value As String)
            ReportPropertyChanging("PartName")
            ' The False argument marks the column as non-nullable. Nothing raises a
            ' ConstraintException before the field changes, because Changing has already been
            ' reported but Changed never is. An empty string is accepted.
            _PartName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("PartName")
        End Set
    End Property
    Private _PartName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartMr() As String
        Get
            Return _PartMr
        End Get
        Set(value As String)
            ReportPropertyChanging("PartMr")
            ' True allows Nothing, so clearing PartMr stores Nothing rather than an empty string.
            ' Callers that compare or concatenate these optional strings must handle both cases.
            _PartMr = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartMr")
        End Set
    End Property
    Private _PartMr As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartFirstName() As String
        Get
            Return _PartFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("PartFirstName")
            ' The same nullable-string pattern as PartMr. Repeated calls with Nothing each still
            ' raise both notifications because these setters never compare values.
            _PartFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartFirstName")
        End Set
    End Property
    Private _PartFirstName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartLastName() As String
        Get
            Return _PartLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("PartLastName")
            _PartLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartLastName")
        End Set
    End Property
    Private _PartLastName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartMiddleInitial() As String
        Get
            Return _PartMiddleInitial
        End Get
        Set(value As String)
            ReportPropertyChanging("PartMiddleInitial")
            _PartMiddleInitial = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartMiddleInitial")
        End Set
    End Property
    Private _PartMiddleInitial As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartSuffix() As String
        Get
            Return _PartSuffix
        End Get
        Set(value As String)
            ReportPropertyChanging("PartSuffix")
            _PartSuffix = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartSuffix")
        End Set
    End Property
    Private _PartSuffix As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartAddressOne() As String
        Get
            Return _PartAddressOne
        End Get
        Set(value As String)
            ReportPropertyChanging("PartAddressOne")
            ' The two address lines are independent columns. Nothing here copies, trims or joins
            ' them, so whatever the caller assigns is stored as is.
            _PartAddressOne = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartAddressOne")
        End Set
    End Property
    Private _PartAddressOne As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartAddressTwo() As String
        Get
            Return _PartAddressTwo
        End Get
        Set(value As String)
            ReportPropertyChanging("PartAddressTwo")
            _PartAddressTwo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartAddressTwo")
        End Set
    End Property
    Private _PartAddressTwo As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartCity() As String
        Get
            Return _PartCity
        End Get
        Set(value As String)
            ReportPropertyChanging("PartCity")
            _PartCity = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartCity")
        End Set
    End Property
    Private _PartCity As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartState() As String
        Get
            Return _PartState
        End Get
        Set(value As String)
            ReportPropertyChanging("PartState")
            _PartState = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartState")
        End Set
    End Property
    Private _PartState As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartZipCode() As String
        Get
            Return _PartZipCode
        End Get
        Set(value As String)
            ReportPropertyChanging("PartZipCode")
            _PartZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartZipCode")
        End Set
    End Property
    Private _PartZipCode As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartHomePhone() As String
        Get
            Return _PartHomePhone
        End Get
        Set(value As String)
            ReportPropertyChanging("PartHomePhone")
            ' The phone and extension values are plain nullable strings with no format or length
            ' check in this setter. Any length limit comes from the store when changes are saved.
            _PartHomePhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartHomePhone")
        End Set
    End Property
    Private _PartHomePhone As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartHomeExt() As String
        Get
            Return _PartHomeExt
        End Get
        Set(value As String)
            ReportPropertyChanging("PartHomeExt")
            _PartHomeExt = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartHomeExt")
        End Set
    End Property
    Private _PartHomeExt As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartWorkPhone() As String
        Get
            Return _PartWorkPhone
        End Get
        Set(value As String)
            ReportPropertyChanging("PartWorkPhone")
            _PartWorkPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartWorkPhone")
        End Set
    End Property
    Private _PartWorkPhone As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartWorkExt() As String
        Get
            Return _PartWorkExt
        End Get
        Set(value As String)
            ReportPropertyChanging("PartWorkExt")
            _PartWorkExt = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartWorkExt")
        End Set
    End Property
    Private _PartWorkExt As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=False, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property RoleId() As Integer
        Get
            Return _RoleId
        End Get
        Set(value As Integer)
            ' RoleId is non-nullable and set by the factory. Within this class, assigning it does
            ' not change the PartyRole navigation property below, and changing PartyRole does not
            ' write this field.
            ReportPropertyChanging("RoleId")
            _RoleId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RoleId")
        End Set
    End Property
    Private _RoleId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartSex() As String
        Get
            Return _PartSex
        End Get
        Set(value As String)
            ReportPropertyChanging("PartSex")
            _PartSex = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartSex")
        End Set
    End Property
    Private _PartSex As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartSSN() As String
        Get
            Return _PartSSN
        End Get
        Set(value As String)
            ReportPropertyChanging("PartSSN")
            ' Stored and serialized like every other string here, through DataMember, with no
            ' masking or transformation in the getter or setter.
            _PartSSN = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartSSN")
        End Set
    End Property
    Private _PartSSN As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartEmployer() As String
        Get
            Return _PartEmployer
        End Get
        Set(value As String)
            ReportPropertyChanging("PartEmployer")
            _PartEmployer = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartEmployer")
        End Set
    End Property
    Private _PartEmployer As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartBirthDate() As System.Nullable(Of Date)
        Get
            Return _PartBirthDate
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("PartBirthDate")
            ' For a Nullable(Of Date) the value passes through, and Nothing clears the birth date.
            ' A Date with Kind or time parts is stored exactly as given.
            _PartBirthDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartBirthDate")
        End Set
    End Property
    Private _PartBirthDate As System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartNotes() As String
        Get
            Return _PartNotes
        End Get
        Set(value As String)
            ReportPropertyChanging("PartNotes")
            _PartNotes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartNotes")
        End Set
    End Property
    Private _PartNotes As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartSameAddressInd() As System.Nullable(Of Single)
        Get
            Return _PartSameAddressInd
        End Get
        Set(value As System.Nullable(Of Single))
            ReportPropertyChanging("PartSameAddressInd")
            ' A nullable Single, so three states are possible: Nothing, 0 and any other number.
            ' Code that treats this as a flag must decide what Nothing means.
            _PartSameAddressInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartSameAddressInd")
        End Set
    End Property
    Private _PartSameAddressInd As System.Nullable(Of Single)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartPrintBill() As System.Nullable(Of Single)
        Get
            Return _PartPrintBill
        End Get
        Set(value As System.Nullable(Of Single))
            ReportPropertyChanging("PartPrintBill")
            ' Same three-state Nullable(Of Single) shape as PartSameAddressInd. Setting Nothing is
            ' distinct from setting 0.
            _PartPrintBill = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartPrintBill")
        End Set
    End Property
    Private _PartPrintBill As System.Nullable(Of Single)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property BLayId() As System.Nullable(Of Integer)
        Get
            Return _BLayId
        End Get
        Set(value As System.Nullable(Of Integer))
            ReportPropertyChanging("BLayId")
            ' BLayId is an optional Integer with no navigation property in this class. It is just
            ' a stored number, and setting it links nothing through the RelationshipManager.
            _BLayId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BLayId")
        End Set
    End Property
    Private _BLayId As System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property UserIdCreated() As System.Nullable(Of Integer)
        Get
            Return _UserIdCreated
        End Get
        Set(value As System.Nullable(Of Integer))
            ReportPropertyChanging("UserIdCreated")
            ' Nothing in this class fills the audit members automatically. UserIdCreated and
            ' DateCreated hold only what a caller assigns, and both stay Nothing after
            ' CreateClientParty.
            _UserIdCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    Private _UserIdCreated As System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property DateCreated() As System.Nullable(Of Date)
        Get
            Return _DateCreated
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("DateCreated")
            _DateCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DateCreated")
        End Set
    End Property
    Private _DateCreated As System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartPortionBalance() As System.Nullable(Of Decimal)
        Get
            Return _PartPortionBalance
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("PartPortionBalance")
            ' Nothing and 0 are different values here, so a balance of 0 is recorded explicitly
            ' while Nothing means no value was set. The Decimal is stored as given.
            _PartPortionBalance = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartPortionBalance")
        End Set
    End Property
    Private _PartPortionBalance As System.Nullable(Of Decimal)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property UserIdLastModified() As System.Nullable(Of Integer)
        Get
            Return _UserIdLastModified
        End Get
        Set(value As System.Nullable(Of Integer))
            ReportPropertyChanging("UserIdLastModified")
            ' The same caller-assigned audit pattern as UserIdCreated. Updating other properties
            ' does not touch UserIdLastModified or LastModifiedDate.
            _UserIdLastModified = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdLastModified")
        End Set
    End Property
    Private _UserIdLastModified As System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return _LastModifiedDate
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("LastModifiedDate")
            ' A caller that wants a modification stamp must set this itself before saving. Setting
            ' it raises its own change notifications like any other scalar.
            _LastModifiedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    Private _LastModifiedDate As System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(IsNullable:=True, EntityKeyProperty:=False)> _
    <DataMember()> _
    Public Property PartCellPhone() As String
        Get
            Return _PartCellPhone
        End Get
        Set(value As String)
            ReportPropertyChanging("PartCellPhone")
            ' The cell phone is declared last among the scalars but follows the same
            ' nullable-string rule as the other phone fields.
            _PartCellPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartCellPhone")
        End Set
    End Property
    Private _PartCellPhone As String

    #End Region

    #Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("OTModel", "ClientPartyClient", "Client")> _
    Public Property Client() As Client
        Get
            ' XmlIgnore and SoapIgnore keep XML and SOAP serializers from walking into the related
            ' Client, while DataMember keeps it for data-contract serialization. The getter
            ' returns the reference's Value, which is Nothing when no related Client is present in
            ' that reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Client)("OTModel.ClientPartyClient", "Client").Value
        End Get
        Set(value As Client)
            ' Assigning a Client creates or replaces the relationship through the manager, and
            ' assigning Nothing removes it. The relationship name and role must match the
            ' EdmRelationshipNavigationProperty attribute, or the lookup fails at run time.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Client)("OTModel.ClientPartyClient", "Client").Value = value
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Browsable(False)> _
    <DataMember()> _
    Public Property ClientReference() As EntityReference(Of Client)
        Get
            ' Returns the EntityReference itself rather than its Value. This exposes members such
            ' as Load, IsLoaded and EntityKey, which the plain Client property hides.
            ' Browsable(False) keeps it out of designer property grids.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Client)("OTModel.ClientPartyClient", "Client")
        End Get
        Set(value As EntityReference(Of Client))
            ' Nothing is ignored, so a serializer or caller passing Nothing leaves the current
            ' reference in place. A non-null reference is handed to InitializeRelatedReference,
            ' which is how a deserialized reference is attached to this entity.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Client)("OTModel.ClientPartyClient", "Client", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("OTModel", "ClientPartyInsurancePolicy", "InsurancePolicy")> _
    Public Property InsurancePolicies() As EntityCollection(Of InsurancePolicy)
        Get
            ' Returns the live collection owned by the RelationshipManager, which creates it on
            ' first request. Adding or removing InsurancePolicy items here changes the
            ' relationship directly, and there is no setter-side copy.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of InsurancePolicy)("OTModel.ClientPartyInsurancePolicy", "InsurancePolicy")
        End Get
        Set(value As EntityCollection(Of InsurancePolicy))
            If value IsNot Nothing Then
                ' As with ClientReference, Nothing is skipped. Only a supplied collection is
                ' passed to InitializeRelatedCollection, which is the path deserialization uses to
                ' restore the related policies.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of InsurancePolicy)("OTModel.ClientPartyInsurancePolicy", "InsurancePolicy", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("OTModel", "ClientPartyPartyRole", "PartyRole")> _
    Public Property PartyRole() As PartyRole
        Get
            ' Same pattern as Client, with a different relationship name and role string. Returns
            ' Nothing when the reference holds no PartyRole.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PartyRole)("OTModel.ClientPartyPartyRole", "PartyRole").Value
        End Get
        Set(value As PartyRole)
            ' Setting PartyRole changes only the relationship through the manager. As noted on
            ' RoleId, this setter does not write the RoleId field.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PartyRole)("OTModel.ClientPartyPartyRole", "PartyRole").Value = value
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Browsable(False)> _
    <DataMember()> _
    Public Property PartyRoleReference() As EntityReference(Of PartyRole)
        Get
            ' Gives direct access to the PartyRole EntityReference, for example to load or inspect
            ' it, without going through Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PartyRole)("OTModel.ClientPartyPartyRole", "PartyRole")
        End Get
        Set(value As EntityReference(Of PartyRole))
            If value IsNot Nothing Then
                ' The non-null guard mirrors ClientReference, so assigning Nothing is a silent
                ' no-op that keeps any relationship already present.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PartyRole)("OTModel.ClientPartyPartyRole", "PartyRole", value)
            End If
        End Set
    End Property

    #End Region

End Class
