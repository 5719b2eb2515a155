' Maps the OTModel TransactionCode entity, keyed by TranId, for Entity Framework change tracking
' and DataContract serialization. Each scalar setter runs changing hook, ReportPropertyChanging,
' SetValidValue, ReportPropertyChanged, then changed hook, so that when the entity is attached the
' state manager sees the original value before the field changes. Only the key setter adds an
' equality guard. The navigation properties hold no fields of their own: each reads and writes
' through the RelationshipManager by association name and target role. Through them the entity
' links to many ClientTransaction rows and to at most one ProcedureCode, one PlaceOfServiceCode
' and one TypeOfServiceCode.
Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(), DataContract(IsReference:=True), EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="TransactionCode")> _
Partial Public Class TransactionCode
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new TransactionCode object.
    '''</summary>
    '''<param name="tranId">Initial value of TranId.</param>
    '''<param name="tranName">Initial value of TranName.</param>
    Public Shared Function CreateTransactionCode(tranId As Integer, tranName As String) As TransactionCode
        ' A new instance starts detached, with every nullable member at Nothing. The factory sets
        ' only the key and the required name, so passing Nothing for tranName throws before the
        ' entity can be added to a context. For example, CreateTransactionCode(5, "Visit") gives
        ' TranId 5 and TranName "Visit", with no related entities.
        Dim result As New TransactionCode()
        result.TranId = tranId
        result.TranName = tranName
        Return result
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' This key property is the only setter in the class with an equality test. Assigning the value
    ''' it already holds is skipped entirely, so no hooks run and no change is reported. Assigning a
    ''' different value to the key of an entity that a context is tracking is refused by the change
    ''' tracker when ReportPropertyChanging runs.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property TranId() As Integer
        Get
            Return _TranId
        End Get
        Set(value As Integer)
            ' This uses plain Integer inequality, so setting an unset key (0) to 0 again does
            ' nothing, while any other value proceeds to the notifications.
            If _TranId <> value Then
                OnTranIdChanging(value)
                ReportPropertyChanging("TranId")
                _TranId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("TranId")
                OnTranIdChanged()
            End If
        End Set
    End Property
    Private _TranId As Integer
    Partial Private Sub OnTranIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnTranIdChanged()
    End Sub

    ''' <summary>
    ''' Required name: SetValidValue with False throws a ConstraintException on Nothing after the
    ''' changing notification has already been raised, leaving the old name in place. An empty
    ''' string passes.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property TranName() As String
        Get
            Return _TranName
        End Get
        Set(value As String)
            OnTranNameChanging(value)
            ReportPropertyChanging("TranName")
            _TranName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("TranName")
            OnTranNameChanged()
        End Set
    End Property
    Private _TranName As String
    Partial Private Sub OnTranNameChanging(value As String)
    End Sub
    Partial Private Sub OnTranNameChanged()
    End Sub

    ''' <summary>
    ''' The nullable strings in this class (description, type, modifier, tran24Sup) pass True to
    ''' SetValidValue. Nothing is therefore stored as is, and no value is checked against a list of
    ''' allowed codes.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TranDescription() As String
        Get
            Return _TranDescription
        End Get
        Set(value As String)
            OnTranDescriptionChanging(value)
            ReportPropertyChanging("TranDescription")
            _TranDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TranDescription")
            OnTranDescriptionChanged()
        End Set
    End Property
    Private _TranDescription As String
    Partial Private Sub OnTranDescriptionChanging(value As String)
    End Sub
    Partial Private Sub OnTranDescriptionChanged()
    End Sub

    '''<summary>
    ''' Indicates the origin of the charges - procedure code, absence, other 
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TranType() As String
        Get
            Return _TranType
        End Get
        Set(value As String)
            OnTranTypeChanging(value)
            ReportPropertyChanging("TranType")
            _TranType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TranType")
            OnTranTypeChanged()
        End Set
    End Property
    Private _TranType As String
    Partial Private Sub OnTranTypeChanging(value As String)
    End Sub
    Partial Private Sub OnTranTypeChanged()
    End Sub

    '''<summary>
    ''' Indicates whether the charges should be printed on the claim/invoice or encounter form - Y or N ?
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TranPrintChargesInd() As Nullable(Of Short)
        Get
            Return _TranPrintChargesInd
        End Get
        Set(value As Nullable(Of Short))
            OnTranPrintChargesIndChanging(value)
            ReportPropertyChanging("TranPrintChargesInd")
            ' Any Short or Nothing is accepted. SetValidValue performs no range check on value
            ' types, so no particular numeric meaning is enforced here.
            _TranPrintChargesInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TranPrintChargesInd")
            OnTranPrintChargesIndChanged()
        End Set
    End Property
    Private _TranPrintChargesInd As Nullable(Of Short)
    Partial Private Sub OnTranPrintChargesIndChanging(value As Nullable(Of Short))
    End Sub
    Partial Private Sub OnTranPrintChargesIndChanged()
    End Sub

    '''<summary>
    ''' If the transaction is tied to a procedure code, this is the default number of days/units
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TranDaysOrUnits() As Nullable(Of Double)
        Get
            Return _TranDaysOrUnits
        End Get
        Set(value As Nullable(Of Double))
            OnTranDaysOrUnitsChanging(value)
            ReportPropertyChanging("TranDaysOrUnits")
            ' A Double allows fractional days or units, and Nothing for no default. A value such
            ' as 1.5 is kept exactly as given, with no rounding.
            _TranDaysOrUnits = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TranDaysOrUnits")
            OnTranDaysOrUnitsChanged()
        End Set
    End Property
    Private _TranDaysOrUnits As Nullable(Of Double)
    Partial Private Sub OnTranDaysOrUnitsChanging(value As Nullable(Of Double))
    End Sub
    Partial Private Sub OnTranDaysOrUnitsChanged()
    End Sub

    '''<summary>
    ''' The procedure code modifier (if applicable)
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TranRegularModifier() As String
        Get
            Return _TranRegularModifier
        End Get
        Set(value As String)
            OnTranRegularModifierChanging(value)
            ReportPropertyChanging("TranRegularModifier")
            _TranRegularModifier = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TranRegularModifier")
            OnTranRegularModifierChanged()
        End Set
    End Property
    Private _TranRegularModifier As String
    Partial Private Sub OnTranRegularModifierChanging(value As String)
    End Sub
    Partial Private Sub OnTranRegularModifierChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ProcIdRegular() As Nullable(Of Integer)
        Get
            Return _ProcIdRegular
        End Get
        Set(value As Nullable(Of Integer))
            OnProcIdRegularChanging(value)
            ReportPropertyChanging("ProcIdRegular")
            _ProcIdRegular = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProcIdRegular")
            OnProcIdRegularChanged()
        End Set
    End Property
    Private _ProcIdRegular As Nullable(Of Integer)
    Partial Private Sub OnProcIdRegularChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnProcIdRegularChanged()
    End Sub

    '''<summary>
    ''' datatype is decimal - not impemented in this .edmx as yet
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TranPctToProv() As Nullable(Of Double)
        Get
            Return _TranPctToProv
        End Get
        Set(value As Nullable(Of Double))
            OnTranPctToProvChanging(value)
            ReportPropertyChanging("TranPctToProv")
            ' Held as Double, so a percentage such as 12.5 is stored in binary floating point.
            ' Values like 0.1 are not exact, and sums of several percentages can show small
            ' rounding differences.
            _TranPctToProv = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TranPctToProv")
            OnTranPctToProvChanged()
        End Set
    End Property
    Private _TranPctToProv As Nullable(Of Double)
    Partial Private Sub OnTranPctToProvChanging(value As Nullable(Of Double))
    End Sub
    Partial Private Sub OnTranPctToProvChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PosyId() As Nullable(Of Integer)
        Get
            Return _PosyId
        End Get
        Set(value As Nullable(Of Integer))
            OnPosyIdChanging(value)
            ReportPropertyChanging("PosyId")
            _PosyId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PosyId")
            OnPosyIdChanged()
        End Set
    End Property
    Private _PosyId As Nullable(Of Integer)
    Partial Private Sub OnPosyIdChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnPosyIdChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TosyId() As Nullable(Of Integer)
        Get
            Return _TosyId
        End Get
        Set(value As Nullable(Of Integer))
            OnTosyIdChanging(value)
            ReportPropertyChanging("TosyId")
            _TosyId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TosyId")
            OnTosyIdChanged()
        End Set
    End Property
    Private _TosyId As Nullable(Of Integer)
    Partial Private Sub OnTosyIdChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnTosyIdChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property UserIdCreated() As Nullable(Of Integer)
        Get
            Return _UserIdCreated
        End Get
        Set(value As Nullable(Of Integer))
            OnUserIdCreatedChanging(value)
            ReportPropertyChanging("UserIdCreated")
            ' The audit members (creator, created date, last modifier, modified date) are plain
            ' nullable values. Nothing in this class fills them on insert or update, so they hold
            ' whatever callers or loaded data supplied.
            _UserIdCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdCreated")
            OnUserIdCreatedChanged()
        End Set
    End Property
    Private _UserIdCreated As Nullable(Of Integer)
    Partial Private Sub OnUserIdCreatedChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnUserIdCreatedChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property DateCreated() As Nullable(Of Date)
        Get
            Return _DateCreated
        End Get
        Set(value As Nullable(Of Date))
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property UserIdLastModified() As Nullable(Of Integer)
        Get
            Return _UserIdLastModified
        End Get
        Set(value As Nullable(Of Integer))
            OnUserIdLastModifiedChanging(value)
            ReportPropertyChanging("UserIdLastModified")
            _UserIdLastModified = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdLastModified")
            OnUserIdLastModifiedChanged()
        End Set
    End Property
    Private _UserIdLastModified As Nullable(Of Integer)
    Partial Private Sub OnUserIdLastModifiedChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnUserIdLastModifiedChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property LastModifiedDate() As Nullable(Of Date)
        Get
            Return _LastModifiedDate
        End Get
        Set(value As Nullable(Of Date))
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

    '''<summary>
    ''' fer support of 24 week detail
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property tran24Sup() As String
        Get
            Return _tran24Sup
        End Get
        Set(value As String)
            OnTran24SupChanging(value)
            ReportPropertyChanging("tran24Sup")
            _tran24Sup = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("tran24Sup")
            OnTran24SupChanged()
        End Set
    End Property
    Private _tran24Sup As String
    Partial Private Sub OnTran24SupChanging(value As String)
    End Sub
    Partial Private Sub OnTran24SupChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property LookIdTPOS() As Nullable(Of Integer)
        Get
            Return _LookIdTPOS
        End Get
        Set(value As Nullable(Of Integer))
            OnLookIdTPOSChanging(value)
            ReportPropertyChanging("LookIdTPOS")
            _LookIdTPOS = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LookIdTPOS")
            OnLookIdTPOSChanged()
        End Set
    End Property
    Private _LookIdTPOS As Nullable(Of Integer)
    Partial Private Sub OnLookIdTPOSChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnLookIdTPOSChanged()
    End Sub

#End Region
#Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientTransactionTransactionCode", "ClientTransaction")> _
    Public Property ClientTransactions() As EntityCollection(Of ClientTransaction)
        Get
            ' XmlIgnore and SoapIgnore keep the navigation members out of XML and SOAP
            ' serialization, while DataMember keeps them in DataContract serialization. There,
            ' IsReference on the class lets cycles such as TransactionCode to TypeOfServiceCode
            ' and back write each object once. The collection returned here holds only the related
            ' rows that have been loaded or attached, so an empty collection can mean none exist
            ' or none are loaded yet.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClientTransaction)("OTModel.ClientTransactionTransactionCode", "ClientTransaction")
        End Get
        Set
            ' A Nothing assignment is ignored, so the existing collection is kept. A non-null
            ' collection is handed to InitializeRelatedCollection, which attaches a collection
            ' built elsewhere, such as a deserialized one, to this entity.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClientTransaction)("OTModel.ClientTransactionTransactionCode", "ClientTransaction", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("OTModel", "TransactionCodeProcedureCode", "ProcedureCode")> _
    Public Property ProcedureCode() As ProcedureCode
        Get
            ' Value is Nothing both when no ProcedureCode is related and when the related one has
            ' not been loaded. Check ProcedureCodeReference.IsLoaded to tell the two apart.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProcedureCode)("OTModel.TransactionCodeProcedureCode", "ProcedureCode").Value
        End Get
        Set
            ' Assigning here changes the relationship through the reference: a new ProcedureCode
            ' replaces any current one, and Nothing removes the relationship. Each change is
            ' tracked if the entity is attached.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProcedureCode)("OTModel.TransactionCodeProcedureCode", "ProcedureCode").Value = value
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property ProcedureCodeReference() As EntityReference(Of ProcedureCode)
        Get
            ' Exposes the EntityReference itself, so callers can call Load, check IsLoaded or read
            ' its EntityKey without touching the related entity. Browsable(False) keeps it out of
            ' design-time property grids.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProcedureCode)("OTModel.TransactionCodeProcedureCode", "ProcedureCode")
        End Get
        Set
            ' Same guard as the collection setter: Nothing is ignored, and a non-null reference is
            ' attached through InitializeRelatedReference, as happens when a deserialized
            ' reference is restored onto this entity.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProcedureCode)("OTModel.TransactionCodeProcedureCode", "ProcedureCode", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("OTModel", "TransactionCodePlaceOfServiceCode", "PlaceOfServiceCode")> _
    Public Property PlaceOfService() As PlaceOfServiceCode
        Get
            ' Same reference pattern as ProcedureCode, over the TransactionCodePlaceOfServiceCode
            ' association. The property name differs from the role name PlaceOfServiceCode in the
            ' lookup string, so renaming either must keep the string literal matching the model.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PlaceOfServiceCode)("OTModel.TransactionCodePlaceOfServiceCode", "PlaceOfServiceCode").Value
        End Get
        Set
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PlaceOfServiceCode)("OTModel.TransactionCodePlaceOfServiceCode", "PlaceOfServiceCode").Value = value
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property PlaceOfServiceReference() As EntityReference(Of PlaceOfServiceCode)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PlaceOfServiceCode)("OTModel.TransactionCodePlaceOfServiceCode", "PlaceOfServiceCode")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PlaceOfServiceCode)("OTModel.TransactionCodePlaceOfServiceCode", "PlaceOfServiceCode", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("OTModel", "TransactionCodeTypeOfServiceCode", "TypeOfServiceCode")> _
    Public Property TypeOfService() As TypeOfServiceCode
        Get
            ' The other end of this association is TypeOfServiceCode.TransactionCodes. Setting
            ' this reference on attached entities therefore also makes this TransactionCode appear
            ' in that collection on the related TypeOfServiceCode, and removing it takes it out.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TypeOfServiceCode)("OTModel.TransactionCodeTypeOfServiceCode", "TypeOfServiceCode").Value
        End Get
        Set
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TypeOfServiceCode)("OTModel.TransactionCodeTypeOfServiceCode", "TypeOfServiceCode").Value = value
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property TypeOfServiceReference() As EntityReference(Of TypeOfServiceCode)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TypeOfServiceCode)("OTModel.TransactionCodeTypeOfServiceCode", "TypeOfServiceCode")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TypeOfServiceCode)("OTModel.TransactionCodeTypeOfServiceCode", "TypeOfServiceCode", value)
            End If
        End Set
    End Property

#End Region

End Class
