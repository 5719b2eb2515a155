' Defines the abstract Entity Framework base type for the distribution rows of a client
' transaction. It holds the percentage, fixed, adjustment, net, paid and due amounts, a completion
' indicator, a service line key and audit fields. InsuranceDistribution, ClientDistribution and
' PartyDistribution are declared as known subtypes. The class has no factory method, so instances
' come only from those subtypes. Scalar setters notify the EntityObject change tracker around each
' write. One navigation reference leads to the owning ClientTransaction, and one collection holds
' the related PaymentAllocation entities, both resolved through the RelationshipManager.
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' MustInherit prevents direct instantiation. The KnownType attributes let the
''' DataContractSerializer recognize the three named subtypes when a member is declared as
''' Distributions, such as a related reference typed to the base class.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="Distributions"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 KnownTypeAttribute(GetType(Global.FenneTor.InsuranceDistribution)),  _
 KnownTypeAttribute(GetType(Global.FenneTor.ClientDistribution)),  _
 KnownTypeAttribute(GetType(Global.FenneTor.PartyDistribution))>  _
Public MustInherit Class Distributions
    Inherits EntityObject
    
    ''' <summary>
    ''' Backing field for the entity key, shared by every subtype. It is 0 until assigned.
    ''' </summary>
    Private _CCDiId As Int32
    ''' <summary>
    ''' The transaction id field cannot be null, so it defaults to 0 and is not optional like the
    ''' amounts below.
    ''' </summary>
    Private _CtrnId As Int32
    ''' <summary>
    ''' The percentage is held as a nullable Single, while every money field below is a nullable
    ''' Decimal. Nothing is stored when a value is absent, instead of zero.
    ''' </summary>
    Private _CCDiPercentDue As Nullable(Of Single)
    Private _CCDiFixedAmount As Nullable(Of Decimal)
    Private _CCDiAdjustment As Nullable(Of Decimal)
    Private _CCDiNetDue As Nullable(Of Decimal)
    Private _CCDiAmountPaid As Nullable(Of Decimal)
    Private _CCDiAmountDue As Nullable(Of Decimal)
    Private _CCDiCompletedInd As Nullable(Of Single)
    Private _UserIdCreated As Nullable(Of Int32)
    Private _DateCreated As Nullable(Of Date)
    Private _UserIdLastModified As Nullable(Of Int32)
    Private _LastModifiedDate As Nullable(Of Date)
    ''' <summary>
    ''' Nullable link value for a service line. It is stored as a plain integer, and this class does
    ''' not expose it as a navigation property.
    ''' </summary>
    Private _ServiceLineKey As Nullable(Of Int32)
    
    '''<summary>
    '''There are no comments for Property CCDiId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDiId() As Int32
        Get
            Return Me._CCDiId
        End Get
        Set
            ' Only a different key value is reported. Assigning the current key again leaves the
            ' change tracker untouched.
            If (Me._CCDiId <> value) Then
                Me.ReportPropertyChanging("CCDiId")
                Me._CCDiId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CCDiId")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CtrnId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CtrnId() As Int32
        Get
            Return Me._CtrnId
        End Get
        Set
            ' Although CtrnId is not nullable, its setter has no equality guard. Every assignment
            ' is reported, including one that sets 0 or repeats the current value.
            Me.ReportPropertyChanging("CtrnId")
            Me._CtrnId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnId")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CCDiPercentDue in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDiPercentDue() As Nullable(Of Single)
        Get
            Return Me._CCDiPercentDue
        End Get
        Set
            ' No range check is applied, so values such as 150 or -5 are stored unchanged, and
            ' nothing here ties the percentage to the amount fields.
            Me.ReportPropertyChanging("CCDiPercentDue")
            Me._CCDiPercentDue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiPercentDue")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CCDiFixedAmount in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDiFixedAmount() As Nullable(Of Decimal)
        Get
            Return Me._CCDiFixedAmount
        End Get
        Set
            Me.ReportPropertyChanging("CCDiFixedAmount")
            Me._CCDiFixedAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiFixedAmount")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CCDiAdjustment in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDiAdjustment() As Nullable(Of Decimal)
        Get
            Return Me._CCDiAdjustment
        End Get
        Set
            Me.ReportPropertyChanging("CCDiAdjustment")
            Me._CCDiAdjustment = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiAdjustment")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CCDiNetDue in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDiNetDue() As Nullable(Of Decimal)
        Get
            Return Me._CCDiNetDue
        End Get
        Set
            ' The net amount is stored exactly as assigned. No property in this class computes it
            ' from the fixed amount, the adjustment or the payments.
            Me.ReportPropertyChanging("CCDiNetDue")
            Me._CCDiNetDue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiNetDue")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CCDiAmountPaid in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDiAmountPaid() As Nullable(Of Decimal)
        Get
            Return Me._CCDiAmountPaid
        End Get
        Set
            Me.ReportPropertyChanging("CCDiAmountPaid")
            Me._CCDiAmountPaid = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiAmountPaid")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CCDiAmountDue in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDiAmountDue() As Nullable(Of Decimal)
        Get
            Return Me._CCDiAmountDue
        End Get
        Set
            Me.ReportPropertyChanging("CCDiAmountDue")
            Me._CCDiAmountDue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiAmountDue")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CCDiCompletedInd in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDiCompletedInd() As Nullable(Of Single)
        Get
            Return Me._CCDiCompletedInd
        End Get
        Set
            Me.ReportPropertyChanging("CCDiCompletedInd")
            Me._CCDiCompletedInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiCompletedInd")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property UserIdCreated in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property UserIdCreated() As Nullable(Of Int32)
        Get
            Return Me._UserIdCreated
        End Get
        Set
            Me.ReportPropertyChanging("UserIdCreated")
            Me._UserIdCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property DateCreated in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property DateCreated() As Nullable(Of Date)
        Get
            Return Me._DateCreated
        End Get
        Set
            Me.ReportPropertyChanging("DateCreated")
            Me._DateCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateCreated")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property UserIdLastModified in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property UserIdLastModified() As Nullable(Of Int32)
        Get
            Return Me._UserIdLastModified
        End Get
        Set
            Me.ReportPropertyChanging("UserIdLastModified")
            Me._UserIdLastModified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdLastModified")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property LastModifiedDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property LastModifiedDate() As Nullable(Of Date)
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property ServiceLineKey in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property ServiceLineKey() As Nullable(Of Int32)
        Get
            Return Me._ServiceLineKey
        End Get
        Set
            Me.ReportPropertyChanging("ServiceLineKey")
            Me._ServiceLineKey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceLineKey")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ClientTransaction in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientTransactionCtrnChargeDistribution", "ClientTransaction")>  _
    Public Property ClientTransaction() As ClientTransaction
        Get
            ' Returns the owning transaction through the ClientTransactionCtrnChargeDistribution
            ' relationship. It is Nothing until that relationship is loaded or set.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("OTModel.ClientTransactionCtrnChargeDistribution", "ClientTransaction").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("OTModel.ClientTransactionCtrnChargeDistribution", "ClientTransaction").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ClientTransactionReference() As EntityReference(Of ClientTransaction)
        Get
            ' Exposes the EntityReference itself, so callers can check IsLoaded, call Load or read
            ' the EntityKey without pulling in the transaction.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("OTModel.ClientTransactionCtrnChargeDistribution", "ClientTransaction")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ClientTransaction)("OTModel.ClientTransactionCtrnChargeDistribution", "ClientTransaction", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PaymentAllocations in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "DisributionsPaymentAllocation", "PaymentAllocation")>  _
    Public Property PaymentAllocations() As EntityCollection(Of PaymentAllocation)
        Get
            ' Returns the collection of payment allocations for this distribution from the
            ' DisributionsPaymentAllocation relationship. The name string must match the model
            ' exactly as spelled, or the relationship manager cannot resolve it.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PaymentAllocation)("OTModel.DisributionsPaymentAllocation", "PaymentAllocation")
        End Get
        Set
            ' A Nothing value leaves the current collection in place. Any other collection is
            ' attached to this entity's relationship manager, which is how deserialized allocation
            ' collections are rejoined to the entity.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PaymentAllocation)("OTModel.DisributionsPaymentAllocation", "PaymentAllocation", value)
            End If
        End Set
    End Property
    
End Class
