' Holds a place-of-service code entry keyed by PosyId, with a required name, an optional code,
' audit fields and two links to many client transactions and transaction codes. Scalar setters
' report every change to the tracking context around the store. The collection properties return
' the relationship manager's sets for the ClientTransactionPlaceOfServiceCode and
' TransactionCodePlaceOfServiceCode associations.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="PlaceOfServiceCode"),  _
 DataContract(IsReference:=true)>  _
Public Class PlaceOfServiceCode
    Inherits EntityObject
    '''<summary>
    '''Create a new PlaceOfServiceCode object.
    '''</summary>
    '''<param name="posyId">Initial value of the PosyId property.</param>
    '''<param name="posyName">Initial value of the PosyName property.</param>
    Public Shared Function CreatePlaceOfServiceCode(ByVal posyId As Global.System.Int32, ByVal posyName As Global.System.String) As PlaceOfServiceCode
        ' Both required values are set here, and passing Nothing for posyName makes the PosyName
        ' setter throw, so the factory cannot build an entity without a name. For example,
        ' CreatePlaceOfServiceCode(11, "Office") gives PosyId 11, PosyName "Office" and every
        ' other field Nothing.
        Dim placeOfServiceCode As New PlaceOfServiceCode()
        placeOfServiceCode.PosyId = posyId
        placeOfServiceCode.PosyName = posyName
        Return placeOfServiceCode
    End Function

    '''<summary>
    '''There are no comments for PosyId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PosyId() As Global.System.Int32
        Get
            Return Me._PosyId
        End Get
        Set
            ' An equal key returns early with no notifications. A different key is reported
            ' through ReportPropertyChanging, which the framework refuses for key members of
            ' entities a context already tracks.
            If Me._PosyId <> value Then
                Me.ReportPropertyChanging("PosyId")
                Me._PosyId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("PosyId")
            End If
        End Set
    End Property
    Private _PosyId As Global.System.Int32

    '''<summary>
    '''There are no comments for PosyCode in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PosyCode() As Global.System.String
        Get
            Return Me._PosyCode
        End Get
        Set
            Me.ReportPropertyChanging("PosyCode")
            ' The true argument marks PosyCode nullable, so Nothing is accepted and stored.
            Me._PosyCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PosyCode")
        End Set
    End Property
    Private _PosyCode As Global.System.String

    '''<summary>
    '''There are no comments for PosyName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PosyName() As Global.System.String
        Get
            Return Me._PosyName
        End Get
        Set
            Me.ReportPropertyChanging("PosyName")
            ' The false argument makes SetValidValue throw a ConstraintException for Nothing. By
            ' then ReportPropertyChanging has already run, but the field keeps its old value and
            ' ReportPropertyChanged is never reached.
            Me._PosyName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PosyName")
        End Set
    End Property
    Private _PosyName As Global.System.String

    '''<summary>
    '''There are no comments for UserIdCreated in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserIdCreated() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._UserIdCreated
        End Get
        Set
            Me.ReportPropertyChanging("UserIdCreated")
            ' The class never fills the audit fields. They carry only what callers assign and
            ' start as Nothing from the factory.
            Me._UserIdCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    Private _UserIdCreated As Global.System.Nullable(Of Global.System.Int32)

    '''<summary>
    '''There are no comments for DateCreated in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DateCreated() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._DateCreated
        End Get
        Set
            Me.ReportPropertyChanging("DateCreated")
            Me._DateCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateCreated")
        End Set
    End Property
    Private _DateCreated As Global.System.Nullable(Of Global.System.DateTime)

    '''<summary>
    '''There are no comments for UserIdLastModified in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserIdLastModified() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._UserIdLastModified
        End Get
        Set
            Me.ReportPropertyChanging("UserIdLastModified")
            Me._UserIdLastModified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdLastModified")
        End Set
    End Property
    Private _UserIdLastModified As Global.System.Nullable(Of Global.System.Int32)

    '''<summary>
    '''There are no comments for LastModifiedDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            ' LastModifiedDate is not compared with DateCreated, so either may be Nothing or out
            ' of order.
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    Private _LastModifiedDate As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' The link is left out of XML and SOAP serialization but kept as a data member, so
    ''' data-contract output can carry the related transactions.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientTransactionPlaceOfServiceCode", "ClientTransaction"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ClientTransactions() As EntityCollection(Of ClientTransaction)
        Get
            ' Returns the relationship manager's collection for this end, created on first access.
            ' Adding or removing a ClientTransaction here changes which transactions are linked to
            ' this code.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClientTransaction)("OTModel.ClientTransactionPlaceOfServiceCode", "ClientTransaction")
        End Get
        Set
            ' A Nothing value is ignored, so assigning Nothing cannot detach the existing set. A
            ' non-null collection is attached through InitializeRelatedCollection.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClientTransaction)("OTModel.ClientTransactionPlaceOfServiceCode", "ClientTransaction", value)
            End If
        End Set
    End Property

    <EdmRelationshipNavigationPropertyAttribute("OTModel", "TransactionCodePlaceOfServiceCode", "TransactionCode"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property TransactionCodes() As EntityCollection(Of TransactionCode)
        Get
            ' Follows the same pattern for TransactionCodePlaceOfServiceCode. The association and
            ' role strings must match the model exactly, or the lookup fails at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TransactionCode)("OTModel.TransactionCodePlaceOfServiceCode", "TransactionCode")
        End Get
        Set
            ' Nothing is ignored here too, leaving the current transaction-code set in place.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TransactionCode)("OTModel.TransactionCodePlaceOfServiceCode", "TransactionCode", value)
            End If
        End Set
    End Property
End Class
