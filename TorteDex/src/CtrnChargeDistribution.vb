' Represents one CtrnChargeDistribution row of the TutorRemitsModel model as an Entity Framework
' EntityObject, so an ObjectContext can materialize, track and save it. Each mapped scalar keeps
' its value in a private backing field, and its setter wraps the write in ReportPropertyChanging
' and ReportPropertyChanged, which is how a tracking context learns which columns changed. The
' shared factory sets the three non-nullable properties, and every other scalar starts as Nothing.
' The related ClientTransaction has no field of its own: it is reached through the
' RelationshipManager under one relationship name, both as the entity and as its EntityReference.
Imports System
Imports System.ComponentModel
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Linq
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="TutorRemitsModel", Name:="CtrnChargeDistribution"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class CtrnChargeDistribution
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new CtrnChargeDistribution object.
    '''</summary>
    '''<param name="cCDiId">Initial value of the CCDiId property.</param>
    '''<param name="ctrnId">Initial value of the CtrnId property.</param>
    '''<param name="cCDiType">Initial value of the CCDiType property.</param>
    Public Shared Function CreateCtrnChargeDistribution(ByVal cCDiId As Global.System.Int32, ByVal ctrnId As Global.System.Int32, ByVal cCDiType As Global.System.Int16) As CtrnChargeDistribution
        ' The entity is matched to the model by the TutorRemitsModel namespace and name in its
        ' attribute, not by the VB namespace TorteDex. Renaming the class or any mapped
        ' property without changing the model breaks metadata loading.
        Dim newCtrnChargeDistribution As New CtrnChargeDistribution()
        ' Each assignment goes through the property setter, so the change events fire even here,
        ' but nothing tracks the new object until it is added to a context.
        newCtrnChargeDistribution.CCDiId = cCDiId
        newCtrnChargeDistribution.CtrnId = ctrnId
        newCtrnChargeDistribution.CCDiType = cCDiType
        ' Only these three values are set, so every nullable property is still Nothing; for
        ' example, CreateCtrnChargeDistribution(5, 12, 1) gives CCDiId 5, CtrnId 12, CCDiType 1,
        ' and PartId, CPolId and all amounts Nothing.
        Return newCtrnChargeDistribution
    End Function
    
    #End Region
    #Region "Primitive Properties"
    
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDiId() As Global.System.Int32
        Get
            ' CCDiId is the entity key, so its value is also the identity the context uses to
            ' match this object to its stored row.
            Return Me._CCDiId
        End Get
        Set
            ' The equality guard exists because key properties are special: on a tracked entity,
            ' ReportPropertyChanging throws when a key property changes. With the guard, writing
            ' back the same id is a no-op instead of an error, while a different id on a tracked
            ' entity still fails.
            If (Me._CCDiId <> value) Then
                ' Changing is reported before the field is written so the tracker can keep the
                ' original value, and Changed is reported after it so it can read the new one;
                ' swapping the two would record the wrong original.
                Me.ReportPropertyChanging("CCDiId")
                ' For a non-nullable Int32, SetValidValue returns the value unchanged, so the call
                ' only keeps this setter in the same form as the others.
                Me._CCDiId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CCDiId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is 0 until the factory, the caller or materialization assigns it.
    ''' </summary>
    Private _CCDiId As Global.System.Int32
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CtrnId() As Global.System.Int32
        Get
            Return Me._CtrnId
        End Get
        Set
            ' Unlike the key setter, this one has no equality check, so assigning the same CtrnId
            ' again still reports a change, and a tracked entity then marks the property as
            ' modified.
            Me.ReportPropertyChanging("CtrnId")
            Me._CtrnId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnId")
        End Set
    End Property
    Private _CtrnId As Global.System.Int32
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PartId() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._PartId
        End Get
        Set
            ' PartId is declared nullable in its attribute, so Nothing is a valid value here and
            ' is stored as is rather than being turned into 0.
            Me.ReportPropertyChanging("PartId")
            Me._PartId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartId")
        End Set
    End Property
    Private _PartId As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolId() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._CPolId
        End Get
        Set
            Me.ReportPropertyChanging("CPolId")
            Me._CPolId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CPolId")
        End Set
    End Property
    Private _CPolId As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDiPercentDue() As Global.System.Nullable(Of Global.System.Single)
        Get
            ' CCDiPercentDue is Single while the amount properties are Decimal; in VB an
            ' expression mixing Single and Decimal is evaluated as Single, so convert with CDec
            ' before combining it with the amounts.
            Return Me._CCDiPercentDue
        End Get
        Set
            Me.ReportPropertyChanging("CCDiPercentDue")
            Me._CCDiPercentDue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiPercentDue")
        End Set
    End Property
    Private _CCDiPercentDue As Global.System.Nullable(Of Global.System.Single)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDiFixedAmount() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            ' Nothing and 0 are distinct values here: Nothing means no fixed amount was recorded,
            ' while 0 is a recorded zero.
            Return Me._CCDiFixedAmount
        End Get
        Set
            Me.ReportPropertyChanging("CCDiFixedAmount")
            Me._CCDiFixedAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiFixedAmount")
        End Set
    End Property
    Private _CCDiFixedAmount As Global.System.Nullable(Of Global.System.Decimal)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDiAdjustment() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            ' CCDiAdjustment is stored exactly as assigned; no code in this class adds it to, or
            ' subtracts it from, any other amount.
            Return Me._CCDiAdjustment
        End Get
        Set
            Me.ReportPropertyChanging("CCDiAdjustment")
            Me._CCDiAdjustment = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiAdjustment")
        End Set
    End Property
    Private _CCDiAdjustment As Global.System.Nullable(Of Global.System.Decimal)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDiType() As Global.System.Int16
        Get
            ' CCDiType is non-nullable, so an object built with New instead of the factory carries
            ' 0 here until it is set.
            Return Me._CCDiType
        End Get
        Set
            Me.ReportPropertyChanging("CCDiType")
            Me._CCDiType = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiType")
        End Set
    End Property
    Private _CCDiType As Global.System.Int16
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDiNetDue() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            ' CCDiNetDue, CCDiAmountPaid and CCDiAmountDue are stored independently, and nothing
            ' in this class derives one from another. A caller that changes one must update the
            ' related ones itself.
            Return Me._CCDiNetDue
        End Get
        Set
            Me.ReportPropertyChanging("CCDiNetDue")
            Me._CCDiNetDue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiNetDue")
        End Set
    End Property
    Private _CCDiNetDue As Global.System.Nullable(Of Global.System.Decimal)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDiAmountPaid() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._CCDiAmountPaid
        End Get
        Set
            Me.ReportPropertyChanging("CCDiAmountPaid")
            Me._CCDiAmountPaid = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiAmountPaid")
        End Set
    End Property
    Private _CCDiAmountPaid As Global.System.Nullable(Of Global.System.Decimal)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDiAmountDue() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._CCDiAmountDue
        End Get
        Set
            Me.ReportPropertyChanging("CCDiAmountDue")
            Me._CCDiAmountDue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiAmountDue")
        End Set
    End Property
    Private _CCDiAmountDue As Global.System.Nullable(Of Global.System.Decimal)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDiCompletedInd() As Global.System.Nullable(Of Global.System.Single)
        Get
            ' CCDiCompletedInd is a nullable Single rather than a Boolean, so a test against it
            ' has to handle Nothing as well as its numeric value.
            Return Me._CCDiCompletedInd
        End Get
        Set
            Me.ReportPropertyChanging("CCDiCompletedInd")
            Me._CCDiCompletedInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiCompletedInd")
        End Set
    End Property
    Private _CCDiCompletedInd As Global.System.Nullable(Of Global.System.Single)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserIdCreated() As Global.System.Nullable(Of Global.System.Int32)
        Get
            ' The audit properties UserIdCreated, DateCreated, UserIdLastModified and
            ' LastModifiedDate are plain settable values, and nothing in this class fills them in
            ' on create or on save.
            Return Me._UserIdCreated
        End Get
        Set
            Me.ReportPropertyChanging("UserIdCreated")
            Me._UserIdCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    Private _UserIdCreated As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadata Documentation available.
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
    ''' No Metadata Documentation available.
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
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    Private _LastModifiedDate As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ServiceLineKey() As Global.System.Nullable(Of Global.System.Int32)
        Get
            ' ServiceLineKey is a plain nullable Int32, and nothing in this class relates it to
            ' any navigation property.
            Return Me._ServiceLineKey
        End Get
        Set
            Me.ReportPropertyChanging("ServiceLineKey")
            Me._ServiceLineKey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceLineKey")
        End Set
    End Property
    Private _ServiceLineKey As Global.System.Nullable(Of Global.System.Int32)
    
    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TutorRemitsModel", "ClientTransactionCtrnChargeDistribution", "ClientTransaction")>  _
    Public Property ClientTransaction() As ClientTransaction
        Get
            ' The relationship name and role must match the
            ' EdmRelationshipNavigationPropertyAttribute and the model exactly, or the lookup
            ' fails at run time. XmlIgnore and SoapIgnore keep XML and SOAP serializers from
            ' following this link into the parent object.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("TutorRemitsModel.ClientTransactionCtrnChargeDistribution", "ClientTransaction").Value
        End Get
        Set
            ' Assigning an entity sets or replaces the one related ClientTransaction, and
            ' assigning Nothing removes the relationship from this side.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("TutorRemitsModel.ClientTransactionCtrnChargeDistribution", "ClientTransaction").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ClientTransactionReference() As EntityReference(Of ClientTransaction)
        Get
            ' This returns the EntityReference object itself rather than the entity, which gives
            ' callers Load, IsLoaded and EntityKey; it is hidden from designers but still a
            ' DataMember, so DataContract serialization carries it.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("TutorRemitsModel.ClientTransactionCtrnChargeDistribution", "ClientTransaction")
        End Get
        Set
            ' A Nothing reference is ignored, so a serializer that assigns an empty value leaves
            ' the existing reference in place.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedReference attaches a reference built outside this object, such
                ' as one produced during DataContract deserialization, to this entity's
                ' RelationshipManager under the same relationship name and role.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ClientTransaction)("TutorRemitsModel.ClientTransactionCtrnChargeDistribution", "ClientTransaction", value)
            End If
        End Set
    End Property
    
    #End Region

End Class
