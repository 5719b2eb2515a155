' Defines an Entity Framework entity keyed by an integer that holds a subscriber's name, address,
' birth date and identifiers, along with payer and policy details. Each scalar property wraps a
' private backing field. Each write is bracketed with ReportPropertyChanging and
' ReportPropertyChanged so the tracking context and any bound listeners see it. SetValidValue
' applies the nullability declared in the EDM attributes. Navigation properties store nothing
' themselves: they ask the relationship manager for the BillingInfo reference and the
' DependentInfo and ClaimDetail collections by relationship and role name. The attributes let the
' same object pass through data-contract serialization.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True makes the data-contract serializer write each object once and refer back to it
''' afterwards, so cycles that the navigation properties can form between related entities serialize
''' without endless recursion. The EdmEntityType namespace and name bind this class to the
''' conceptual-model entity that the mapping expects.
''' </summary>
<DataContract(IsReference:=True), _
 Serializable(), _
 EdmEntityType(NamespaceName:="TorteDex", Name:="SubscriberInfo")> _
Public Class SubscriberInfo
    Inherits EntityObject
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new SubscriberInfo object.
    ''' </summary>
    ''' <param name="subscriberkey">Initial value of the Subscriberkey property.</param>
    Public Shared Function CreateSubscriberInfo(ByVal subscriberkey As Int32) As SubscriberInfo
        ' The returned object belongs to no context; attaching or adding it is left to the caller.
        Dim newSubscriberInfo As New SubscriberInfo
        ' Only the key is assigned, so every other scalar stays Nothing and every relationship
        ' stays empty. Because the key setter skips equal values, CreateSubscriberInfo(0) leaves
        ' the default 0 in place and raises no change events, while CreateSubscriberInfo(42)
        ' raises exactly one changing/changed pair.
        newSubscriberInfo.Subscriberkey = subscriberkey
        Return newSubscriberInfo
    End Function

    #End Region
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' The key is declared non-nullable, so it always carries an Int32. The context and the
    ''' relationship manager use it to identify this entity.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=false), _
     DataMember()> _
    Public Property Subscriberkey As Int32
        Get
            Return Me._Subscriberkey
        End Get
        Set(ByVal value As Int32)
            ' This equality guard exists only on the key. Reassigning the current key therefore
            ' raises no notifications, whereas the other setters below notify on every assignment.
            If (Me._Subscriberkey <> value) Then
                ' Changing must come before the field write and Changed after it, so the tracker
                ' can capture the old value first and then record the new one; swapping or
                ' dropping either call breaks change tracking for this property.
                Me.ReportPropertyChanging("Subscriberkey")
                Me._Subscriberkey = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Subscriberkey")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The backing field for the key holds 0 until the factory or another caller assigns it.
    ''' </summary>
    Private _Subscriberkey As Int32
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property BillingKey As Nullable(Of Int32)
        Get
            Return Me._BillingKey
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ' Unlike the key, this setter has no equality check: assigning the same value,
            ' including Nothing twice, still raises a changing/changed pair.
            Me.ReportPropertyChanging("BillingKey")
            ' For a Nullable(Of Int32), SetValidValue passes the value through unchanged, so
            ' Nothing is stored as-is, in line with IsNullable:=true.
            Me._BillingKey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BillingKey")
        End Set
    End Property
    ''' <summary>
    ''' This field stays Nothing until assigned; the factory never sets it.
    ''' </summary>
    Private _BillingKey As Nullable(Of Int32)
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property OTDestPolID As Nullable(Of Int32)
        Get
            Return Me._OTDestPolID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("OTDestPolID")
            Me._OTDestPolID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OTDestPolID")
        End Set
    End Property
    Private _OTDestPolID As Nullable(Of Int32)
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PatRelToSubscriber As String
        Get
            Return Me._PatRelToSubscriber
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PatRelToSubscriber")
            ' The True argument tells SetValidValue that null is allowed, so Nothing is stored
            ' as-is. With False, a Nothing assignment would raise a ConstraintException instead,
            ' and that flag has to agree with the IsNullable value in the attribute above.
            Me._PatRelToSubscriber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PatRelToSubscriber")
        End Set
    End Property
    ''' <summary>
    ''' This setter applies no trimming, casing or length limit; the string is kept exactly as
    ''' assigned.
    ''' </summary>
    Private _PatRelToSubscriber As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property SubFirstName As String
        Get
            Return Me._SubFirstName
        End Get
        Set(ByVal value As String)
            ' The strings passed to ReportPropertyChanging and ReportPropertyChanged must equal
            ' the property name that the model declares. Renaming the property without updating
            ' both strings breaks change tracking for it at runtime, not at compile time.
            Me.ReportPropertyChanging("SubFirstName")
            Me._SubFirstName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubFirstName")
        End Set
    End Property
    Private _SubFirstName As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property SubLastName As String
        Get
            Return Me._SubLastName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("SubLastName")
            Me._SubLastName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubLastName")
        End Set
    End Property
    Private _SubLastName As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property SubMiddle As String
        Get
            Return Me._SubMiddle
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("SubMiddle")
            ' Every string property follows the same three-step pattern, so a new column added
            ' here needs all three steps in that order, plus matching EdmScalarProperty and
            ' DataMember attributes.
            Me._SubMiddle = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubMiddle")
        End Set
    End Property
    Private _SubMiddle As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property SubAddress1 As String
        Get
            Return Me._SubAddress1
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("SubAddress1")
            Me._SubAddress1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubAddress1")
        End Set
    End Property
    Private _SubAddress1 As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property SubAddress2 As String
        Get
            Return Me._SubAddress2
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("SubAddress2")
            Me._SubAddress2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubAddress2")
        End Set
    End Property
    Private _SubAddress2 As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property SubCity As String
        Get
            Return Me._SubCity
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("SubCity")
            ' An empty string and Nothing are distinct values here: SetValidValue only treats
            ' Nothing specially, so "" is stored as an empty string.
            Me._SubCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubCity")
        End Set
    End Property
    Private _SubCity As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property SubState As String
        Get
            Return Me._SubState
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("SubState")
            Me._SubState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubState")
        End Set
    End Property
    Private _SubState As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property SubZip As String
        Get
            Return Me._SubZip
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("SubZip")
            ' This value is kept as free text with no format or length check, so "12345" and
            ' "12345-6789" are both accepted unchanged.
            Me._SubZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubZip")
        End Set
    End Property
    Private _SubZip As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property SubDOB As Nullable(Of Date)
        Get
            Return Me._SubDOB
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("SubDOB")
            ' Nothing is a legal value because the attribute declares IsNullable:=true; a non-null
            ' Date is stored with whatever time portion the caller supplied.
            Me._SubDOB = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SubDOB")
        End Set
    End Property
    Private _SubDOB As Nullable(Of Date)
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property SubGender As String
        Get
            Return Me._SubGender
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("SubGender")
            Me._SubGender = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubGender")
        End Set
    End Property
    Private _SubGender As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property SubSSN As String
        Get
            Return Me._SubSSN
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("SubSSN")
            Me._SubSSN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubSSN")
        End Set
    End Property
    Private _SubSSN As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PayerName As String
        Get
            Return Me._PayerName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PayerName")
            ' Payer fields sit on this same entity, so changing any of them marks this row as
            ' modified rather than touching a separate record.
            Me._PayerName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayerName")
        End Set
    End Property
    Private _PayerName As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PayerAddr1 As String
        Get
            Return Me._PayerAddr1
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PayerAddr1")
            Me._PayerAddr1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayerAddr1")
        End Set
    End Property
    Private _PayerAddr1 As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PayerAddr2 As String
        Get
            Return Me._PayerAddr2
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PayerAddr2")
            Me._PayerAddr2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayerAddr2")
        End Set
    End Property
    Private _PayerAddr2 As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PayerCity As String
        Get
            Return Me._PayerCity
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PayerCity")
            Me._PayerCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayerCity")
        End Set
    End Property
    Private _PayerCity As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PayerState As String
        Get
            Return Me._PayerState
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PayerState")
            Me._PayerState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayerState")
        End Set
    End Property
    Private _PayerState As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PayerZip As String
        Get
            Return Me._PayerZip
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PayerZip")
            Me._PayerZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayerZip")
        End Set
    End Property
    Private _PayerZip As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property NationalPayerID As String
        Get
            Return Me._NationalPayerID
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NationalPayerID")
            Me._NationalPayerID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NationalPayerID")
        End Set
    End Property
    Private _NationalPayerID As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PayerSecIDValues As String
        Get
            Return Me._PayerSecIDValues
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PayerSecIDValues")
            ' The value is kept as one string; nothing in this setter splits or validates its
            ' contents.
            Me._PayerSecIDValues = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayerSecIDValues")
        End Set
    End Property
    Private _PayerSecIDValues As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PolType As String
        Get
            Return Me._PolType
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PolType")
            Me._PolType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PolType")
        End Set
    End Property
    Private _PolType As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PolGroupNo As String
        Get
            Return Me._PolGroupNo
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PolGroupNo")
            Me._PolGroupNo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PolGroupNo")
        End Set
    End Property
    Private _PolGroupNo As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PolGroupName As String
        Get
            Return Me._PolGroupName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PolGroupName")
            Me._PolGroupName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PolGroupName")
        End Set
    End Property
    Private _PolGroupName As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PolMedicareTypeCode As String
        Get
            Return Me._PolMedicareTypeCode
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PolMedicareTypeCode")
            ' Notifications are raised even for unchanged values, so code bound to PropertyChanged
            ' should tolerate repeated events with the same value.
            Me._PolMedicareTypeCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PolMedicareTypeCode")
        End Set
    End Property
    Private _PolMedicareTypeCode As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PolClaimFilingInd As String
        Get
            Return Me._PolClaimFilingInd
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PolClaimFilingInd")
            Me._PolClaimFilingInd = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PolClaimFilingInd")
        End Set
    End Property
    Private _PolClaimFilingInd As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PolMemberID As String
        Get
            Return Me._PolMemberID
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PolMemberID")
            Me._PolMemberID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PolMemberID")
        End Set
    End Property
    Private _PolMemberID As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PropCasClaimNum As String
        Get
            Return Me._PropCasClaimNum
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PropCasClaimNum")
            Me._PropCasClaimNum = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PropCasClaimNum")
        End Set
    End Property
    Private _PropCasClaimNum As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property BillProvSecIDValues As String
        Get
            Return Me._BillProvSecIDValues
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("BillProvSecIDValues")
            ' As with the other strings, this property is declared IsNullable:=true, and the True
            ' argument to SetValidValue must agree with that.
            Me._BillProvSecIDValues = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillProvSecIDValues")
        End Set
    End Property
    Private _BillProvSecIDValues As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PolSecID As String
        Get
            Return Me._PolSecID
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PolSecID")
            Me._PolSecID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PolSecID")
        End Set
    End Property
    Private _PolSecID As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property PolSecIDType As String
        Get
            Return Me._PolSecIDType
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PolSecIDType")
            ' The change-tracking calls use this property's exact name; copying a neighbouring
            ' property without changing the string would misreport the change as one to the other
            ' member.
            Me._PolSecIDType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PolSecIDType")
        End Set
    End Property
    Private _PolSecIDType As String
    
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMember()> _
    Public Property SubSuffix As String
        Get
            Return Me._SubSuffix
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("SubSuffix")
            ' SubSuffix is declared last here, but no DataMember Order is given, so the
            ' data-contract serializer emits members in alphabetical order regardless of
            ' declaration order.
            Me._SubSuffix = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubSuffix")
        End Set
    End Property
    Private _SubSuffix As String

    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from walking the object graph
    ''' through this property. DataMember still includes it for data-contract serialization, which
    ''' IsReference:=True makes cycle-tolerant.
    ''' </summary>
    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "BillingInfoSubscriberInfo", "BillingInfo")> _
    Public Property BillingInfo As BillingInfo
        Get
            ' There is no backing field: each read looks up the reference by relationship name and
            ' the BillingInfo role and returns its Value. That Value is Nothing when no related
            ' entity is attached or loaded. If the tracking context has lazy loading enabled, the
            ' first read may query the store.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingInfo)("TorteDex.BillingInfoSubscriberInfo", "BillingInfo").Value
        End Get
        Set(ByVal value As BillingInfo)
            ' The reference holds at most one entity, so assigning an entity replaces any current
            ' one, and assigning Nothing removes the relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingInfo)("TorteDex.BillingInfoSubscriberInfo", "BillingInfo").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(False), _
     DataMemberAttribute()> _
    Public Property BillingInfoReference As EntityReference(Of BillingInfo)
        Get
            ' This returns the EntityReference itself, so callers can use Load, IsLoaded or the
            ' related EntityKey without going through Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingInfo)("TorteDex.BillingInfoSubscriberInfo", "BillingInfo")
        End Get
        Set(ByVal value As EntityReference(Of BillingInfo))
            ' A Nothing value is ignored and the current reference stays. A non-null value is
            ' installed with InitializeRelatedReference, which is also the path a deserializer
            ' takes when it restores this data member.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of BillingInfo)("TorteDex.BillingInfoSubscriberInfo", "BillingInfo", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "SubscriberInfoDependentInfo", "DependentInfo")> _
    Public Property DependentInfoes As EntityCollection(Of DependentInfo)
        Get
            ' This returns the live related collection, so adding to or removing from it changes
            ' this subscriber's relationships in the tracking context. The relationship and role
            ' strings are resolved only at runtime and must match the model exactly.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DependentInfo)("TorteDex.SubscriberInfoDependentInfo", "DependentInfo")
        End Get
        Set(ByVal value As EntityCollection(Of DependentInfo))
            ' As with the reference, Nothing is ignored. A non-null collection is installed
            ' through InitializeRelatedCollection as a whole rather than being copied item by
            ' item.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DependentInfo)("TorteDex.SubscriberInfoDependentInfo", "DependentInfo", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "SubscriberInfoClaimDetail", "ClaimDetail")> _
    Public Property ClaimDetails As EntityCollection(Of ClaimDetail)
        Get
            ' This follows the same pattern for ClaimDetail, through the SubscriberInfoClaimDetail
            ' relationship and its ClaimDetail role.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClaimDetail)("TorteDex.SubscriberInfoClaimDetail", "ClaimDetail")
        End Get
        Set(ByVal value As EntityCollection(Of ClaimDetail))
            If (Not (value) Is Nothing) Then
                ' Only a non-null collection is installed; assigning Nothing leaves the existing
                ' ClaimDetails collection untouched.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClaimDetail)("TorteDex.SubscriberInfoClaimDetail", "ClaimDetail", value)
            End If
        End Set
    End Property

    #End Region

End Class
