' Records one allocation of a payment amount that links a client transaction to a distribution, as
' an Entity Framework entity keyed by PallId. Scalar setters report each change to the tracking
' context before and after storing the value. The two single-valued links each expose both the
' related entity and its EntityReference, resolved through the RelationshipManager by association
' name. CtrnId and CCDiId are plain required integers held beside those references, and nothing in
' the class keeps them in step with the linked ClientTransaction or Distributions object.
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="PaymentAllocation"),  _
 DataContract(IsReference:=true)>  _
Public Class PaymentAllocation
    Inherits EntityObject
    '''<summary>
    '''Create a new PaymentAllocation object.
    '''</summary>
    '''<param name="pallId">Initial value of the PallId property.</param>
    '''<param name="ctrnId">Initial value of the CtrnId property.</param>
    '''<param name="cCDiId">Initial value of the CCDiId property.</param>
    Public Shared Function CreatePaymentAllocation(ByVal pallId As Global.System.Int32, ByVal ctrnId As Global.System.Int32, ByVal cCDiId As Global.System.Int32) As PaymentAllocation
        ' Fills the three non-nullable integers, while amounts, audit users and dates stay Nothing
        ' until assigned. For example, CreatePaymentAllocation(10, 4, 7) yields PallId 10, CtrnId
        ' 4, CCDiId 7 and PallAmount Nothing.
        Dim paymentAllocation As New PaymentAllocation()
        paymentAllocation.PallId = pallId
        paymentAllocation.CtrnId = ctrnId
        paymentAllocation.CCDiId = cCDiId
        Return paymentAllocation
    End Function

    '''<summary>
    '''There are no comments for PallId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PallId() As Global.System.Int32
        Get
            Return Me._PallId
        End Get
        Set
            ' Re-assigning the same key skips both notifications. The framework would reject those
            ' notifications for a key member of an entity already attached to a context.
            If Me._PallId <> value Then
                Me.ReportPropertyChanging("PallId")
                Me._PallId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("PallId")
            End If
        End Set
    End Property
    Private _PallId As Global.System.Int32

    '''<summary>
    '''There are no comments for CtrnId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CtrnId() As Global.System.Int32
        Get
            Return Me._CtrnId
        End Get
        Set
            ' Unlike PallId, this setter has no equality check, so even an unchanged value raises
            ' both notifications.
            Me.ReportPropertyChanging("CtrnId")
            Me._CtrnId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnId")
        End Set
    End Property
    Private _CtrnId As Global.System.Int32

    '''<summary>
    '''There are no comments for CCDiId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDiId() As Global.System.Int32
        Get
            Return Me._CCDiId
        End Get
        Set
            Me.ReportPropertyChanging("CCDiId")
            Me._CCDiId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiId")
        End Set
    End Property
    Private _CCDiId As Global.System.Int32

    '''<summary>
    '''There are no comments for PallAmount in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PallAmount() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._PallAmount
        End Get
        Set
            ' Nothing and zero are distinct values here: Nothing leaves the amount unset, while 0D
            ' records an allocation of zero. SetValidValue passes either through as given.
            Me.ReportPropertyChanging("PallAmount")
            Me._PallAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PallAmount")
        End Set
    End Property
    Private _PallAmount As Global.System.Nullable(Of Global.System.Decimal)

    '''<summary>
    '''There are no comments for PallAmountToDeductible in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PallAmountToDeductible() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._PallAmountToDeductible
        End Get
        Set
            ' No relation to PallAmount is enforced, so the deductible portion may be set without
            ' PallAmount or may exceed it.
            Me.ReportPropertyChanging("PallAmountToDeductible")
            Me._PallAmountToDeductible = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PallAmountToDeductible")
        End Set
    End Property
    Private _PallAmountToDeductible As Global.System.Nullable(Of Global.System.Decimal)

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
            ' This class never fills the audit fields. They hold only what callers assign and are
            ' Nothing after the factory.
            Me.ReportPropertyChanging("UserIdCreated")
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
            ' No check ties LastModifiedDate to DateCreated, so either may be Nothing or earlier
            ' than the other.
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    Private _LastModifiedDate As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the linked distribution out of XML and SOAP output. DataMember
    ''' still sends it through data-contract serialization, where IsReference:=true on the class
    ''' lets linked entities that point back at each other be written once.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "DisributionsPaymentAllocation", "Disributions"),  _
     DataMemberAttribute()>  _
    Public Property Disribution() As Distributions
        Get
            ' Reads Value from the reference for the DisributionsPaymentAllocation association,
            ' which is Nothing when no distribution is linked or loaded. The association and role
            ' strings must match the model exactly as spelled, or the lookup fails at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Distributions)("OTModel.DisributionsPaymentAllocation", "Disributions").Value
        End Get
        Set
            ' Assigning Value relinks this allocation to another distribution, and assigning
            ' Nothing removes the current link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Distributions)("OTModel.DisributionsPaymentAllocation", "Disributions").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property DisributionReference() As EntityReference(Of Distributions)
        Get
            ' Exposes the EntityReference itself so that callers can load the distribution or read
            ' its EntityKey without going through Value. BrowsableAttribute(false) keeps it out of
            ' designer property grids.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Distributions)("OTModel.DisributionsPaymentAllocation", "Disributions")
        End Get
        Set
            ' A Nothing value is ignored and the existing reference stays. A non-null reference is
            ' attached as this end of the association through InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Distributions)("OTModel.DisributionsPaymentAllocation", "Disributions", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientTransactionPaymentAllocation", "ClientTransaction"),  _
     DataMemberAttribute()>  _
    Public Property ClientTransaction() As ClientTransaction
        Get
            ' Follows the same pattern as Disribution for the ClientTransactionPaymentAllocation
            ' association, so Value is Nothing when no transaction is linked or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("OTModel.ClientTransactionPaymentAllocation", "ClientTransaction").Value
        End Get
        Set
            ' Setting Nothing here drops the link to the transaction but leaves the CtrnId integer
            ' as it was.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("OTModel.ClientTransactionPaymentAllocation", "ClientTransaction").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ClientTransactionReference() As EntityReference(Of ClientTransaction)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("OTModel.ClientTransactionPaymentAllocation", "ClientTransaction")
        End Get
        Set
            ' As with DisributionReference, assigning Nothing leaves the current reference
            ' untouched.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ClientTransaction)("OTModel.ClientTransactionPaymentAllocation", "ClientTransaction", value)
            End If
        End Set
    End Property

End Class
