' Defines an Entity Framework entity for the TorteDex model's BillingInfo type, holding one
' billing row as private backing fields exposed through scalar properties. Each scalar setter
' brackets its write with ReportPropertyChanging and ReportPropertyChanged, so the EntityObject
' base can tell the object context which member changed. The Header and SubscriberInfoes
' navigation properties hold no fields of their own. They read and write through the
' RelationshipManager using the relationship names "TorteDex.HeaderBillingInfo" and
' "TorteDex.BillingInfoSubscriberInfo". CreateBillingInfo builds an instance with only its key
' set.
Option Strict Off
Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=true makes the DataContractSerializer write shared objects once and refer back to
''' them, so a graph that links a Header to this BillingInfo and back can be serialized without
''' looping. Serializable covers the binary formatter path.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="TorteDex", Name:="BillingInfo"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class BillingInfo
    Inherits EntityObject
    
    ''' <summary>
    ''' Backing field for the entity key, the only property whose attribute has IsNullable:=false;
    ''' as an Integer it holds 0 until a key is assigned.
    ''' </summary>
    Private _Billingkey As Integer
    ''' <summary>
    ''' Stored independently of the Header navigation property below; nothing in this class copies
    ''' one into the other.
    ''' </summary>
    Private _Headerkey As Nullable(Of Integer)
    ''' <summary>
    ''' These identifier fields are nullable, so Nothing is a valid stored value distinct from 0.
    ''' </summary>
    Private _OTBillProvID As Nullable(Of Integer)
    Private _OTRendProvID As Nullable(Of Integer)
    Private _OTDestPayerID As Nullable(Of Integer)
    ''' <summary>
    ''' Every String field starts as Nothing, and the setters accept Nothing because each passes
    ''' true as the nullability argument to SetValidValue.
    ''' </summary>
    Private _BillQlfr As String
    Private _BillCompanyName As String
    Private _BillProvFirstName As String
    Private _BillProvLastName As String
    Private _BillNPI As String
    Private _BillTaxIDType As String
    Private _BillTaxID As String
    Private _BillAddress1 As String
    Private _BillAddress2 As String
    Private _BillCity As String
    Private _BillState As String
    Private _BillZip As String
    Private _PayToQlfr As String
    Private _PayToAddress1 As String
    Private _PayToAddress2 As String
    Private _PayToCity As String
    Private _PayToState As String
    Private _PayToZip As String
    Private _BillTaxonomy As String
    '''<summary>
    '''There are no comments for BillingInfo in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Billingkey() As Integer
        Get
            ' Getters read the field directly and raise no notification; only setters take part in
            ' change tracking.
            Return Me._Billingkey
        End Get
        Set
            ' Unlike the other scalar setters, this one is guarded: for a new object (key 0),
            ' assigning 0 skips all three steps, and no change is reported for the key.
            If (Me._Billingkey <> value) Then
                ' Must run before the field is written so the framework can capture the state
                ' prior to the change.
                Me.ReportPropertyChanging("Billingkey")
                ' For a plain Integer, SetValidValue has nothing to reject and returns the value
                ' unchanged.
                Me._Billingkey = StructuralObject.SetValidValue(value)
                ' Runs after the write so the tracker sees the new value; dropping either report
                ' would leave the context unaware of the edit.
                Me.ReportPropertyChanged("Billingkey")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Headerkey in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Headerkey() As Nullable(Of Integer)
        Get
            Return Me._Headerkey
        End Get
        Set
            ' No equality guard here, so assigning the current value still raises both
            ' notifications.
            Me.ReportPropertyChanging("Headerkey")
            ' The nullable overload passes Nothing through, so clearing Headerkey is allowed.
            Me._Headerkey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Headerkey")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OTBillProvID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OTBillProvID() As Nullable(Of Integer)
        Get
            Return Me._OTBillProvID
        End Get
        Set
            Me.ReportPropertyChanging("OTBillProvID")
            Me._OTBillProvID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OTBillProvID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OTRendProvID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OTRendProvID() As Nullable(Of Integer)
        Get
            Return Me._OTRendProvID
        End Get
        Set
            Me.ReportPropertyChanging("OTRendProvID")
            Me._OTRendProvID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OTRendProvID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OTDestPayerID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OTDestPayerID() As Nullable(Of Integer)
        Get
            Return Me._OTDestPayerID
        End Get
        Set
            Me.ReportPropertyChanging("OTDestPayerID")
            ' Follows the same changing, write, changed order as the other nullable identifiers;
            ' reordering these three lines would report the change around the wrong value.
            Me._OTDestPayerID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OTDestPayerID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillQlfr in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillQlfr() As String
        Get
            Return Me._BillQlfr
        End Get
        Set
            Me.ReportPropertyChanging("BillQlfr")
            ' The second argument true is what allows Nothing here, matching IsNullable:=true in
            ' the attribute above; passing false would make a Nothing value be rejected.
            Me._BillQlfr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillQlfr")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillCompanyName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillCompanyName() As String
        Get
            Return Me._BillCompanyName
        End Get
        Set
            Me.ReportPropertyChanging("BillCompanyName")
            ' The literal passed to ReportPropertyChanging and ReportPropertyChanged must match
            ' the property name exactly; renaming a property means updating both strings in its
            ' setter.
            Me._BillCompanyName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillCompanyName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillProvFirstName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillProvFirstName() As String
        Get
            Return Me._BillProvFirstName
        End Get
        Set
            Me.ReportPropertyChanging("BillProvFirstName")
            Me._BillProvFirstName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillProvFirstName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillProvLastName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillProvLastName() As String
        Get
            Return Me._BillProvLastName
        End Get
        Set
            Me.ReportPropertyChanging("BillProvLastName")
            Me._BillProvLastName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillProvLastName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillNPI in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillNPI() As String
        Get
            Return Me._BillNPI
        End Get
        Set
            Me.ReportPropertyChanging("BillNPI")
            ' Stored as given, with no length or format check in this class.
            Me._BillNPI = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillNPI")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillTaxIDType in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillTaxIDType() As String
        Get
            Return Me._BillTaxIDType
        End Get
        Set
            Me.ReportPropertyChanging("BillTaxIDType")
            ' Nothing here ties BillTaxIDType to BillTaxID; each can be set or cleared on its own.
            Me._BillTaxIDType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillTaxIDType")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillTaxID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillTaxID() As String
        Get
            Return Me._BillTaxID
        End Get
        Set
            Me.ReportPropertyChanging("BillTaxID")
            Me._BillTaxID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillTaxID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillAddress1 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillAddress1() As String
        Get
            Return Me._BillAddress1
        End Get
        Set
            Me.ReportPropertyChanging("BillAddress1")
            Me._BillAddress1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillAddress1")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillAddress2 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillAddress2() As String
        Get
            Return Me._BillAddress2
        End Get
        Set
            Me.ReportPropertyChanging("BillAddress2")
            Me._BillAddress2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillAddress2")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillCity in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillCity() As String
        Get
            Return Me._BillCity
        End Get
        Set
            Me.ReportPropertyChanging("BillCity")
            Me._BillCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillCity")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillState in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillState() As String
        Get
            Return Me._BillState
        End Get
        Set
            Me.ReportPropertyChanging("BillState")
            Me._BillState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillState")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillZip in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillZip() As String
        Get
            Return Me._BillZip
        End Get
        Set
            Me.ReportPropertyChanging("BillZip")
            ' Zip codes are kept as String, so a value such as "02134" keeps its leading zero,
            ' which an Integer field would lose.
            Me._BillZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillZip")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PayToQlfr in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PayToQlfr() As String
        Get
            Return Me._PayToQlfr
        End Get
        Set
            Me.ReportPropertyChanging("PayToQlfr")
            ' The pay-to fields form a separate address from the Bill fields; no setter copies one
            ' group into the other.
            Me._PayToQlfr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayToQlfr")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PayToAddress1 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PayToAddress1() As String
        Get
            Return Me._PayToAddress1
        End Get
        Set
            Me.ReportPropertyChanging("PayToAddress1")
            Me._PayToAddress1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayToAddress1")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PayToAddress2 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PayToAddress2() As String
        Get
            Return Me._PayToAddress2
        End Get
        Set
            Me.ReportPropertyChanging("PayToAddress2")
            Me._PayToAddress2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayToAddress2")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PayToCity in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PayToCity() As String
        Get
            Return Me._PayToCity
        End Get
        Set
            Me.ReportPropertyChanging("PayToCity")
            Me._PayToCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayToCity")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PayToState in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PayToState() As String
        Get
            Return Me._PayToState
        End Get
        Set
            Me.ReportPropertyChanging("PayToState")
            Me._PayToState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayToState")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PayToZip in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PayToZip() As String
        Get
            Return Me._PayToZip
        End Get
        Set
            Me.ReportPropertyChanging("PayToZip")
            Me._PayToZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayToZip")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillTaxonomy in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BillTaxonomy() As String
        Get
            Return Me._BillTaxonomy
        End Get
        Set
            Me.ReportPropertyChanging("BillTaxonomy")
            ' Like every string setter, this reports both notifications unconditionally, even when
            ' the new text equals the old.
            Me._BillTaxonomy = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BillTaxonomy")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Header in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "HeaderBillingInfo", "Header")>  _
    Public Property Header() As Header
        Get
            ' Resolves the relationship end named "Header" and returns its Value; that is Nothing
            ' when no Header is associated or loaded into the context.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager,RelationshipManager).GetRelatedReference(Of Header)("TorteDex.HeaderBillingInfo", "Header").Value
        End Get
        Set
            ' Assigning through the same EntityReference lets the RelationshipManager update both
            ' ends; assigning Nothing removes the association.
            CType(CType(Me,IEntityWithRelationships).RelationshipManager,RelationshipManager).GetRelatedReference(Of Header)("TorteDex.HeaderBillingInfo", "Header").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' BrowsableAttribute(false) hides this plumbing property from designers and property grids.
    ''' DataMemberAttribute keeps it in data-contract serialization, so the reference, including its
    ''' key, travels with the object.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property HeaderReference() As EntityReference(Of Header)
        Get
            ' Returns the EntityReference object itself rather than the related Header, giving
            ' access to the reference's key and loading operations without going through Value.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager,RelationshipManager).GetRelatedReference(Of Header)("TorteDex.HeaderBillingInfo", "Header")
        End Get
        Set
            ' A Nothing argument is ignored silently, so this setter cannot be used to detach the
            ' reference.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedReference attaches an externally created reference, such as one
                ' rebuilt by the deserializer, to this object's RelationshipManager under the same
                ' relationship name the getter uses.
                CType(CType(Me,IEntityWithRelationships).RelationshipManager,RelationshipManager).InitializeRelatedReference(Of Header)("TorteDex.HeaderBillingInfo", "Header", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for SubscriberInfoes in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "BillingInfoSubscriberInfo", "SubscriberInfo")>  _
    Public Property SubscriberInfoes() As EntityCollection(Of SubscriberInfo)
        Get
            ' GetRelatedCollection returns the collection for this relationship end, so callers
            ' get an EntityCollection to add to rather than Nothing.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager,RelationshipManager).GetRelatedCollection(Of SubscriberInfo)("TorteDex.BillingInfoSubscriberInfo", "SubscriberInfo")
        End Get
        Set
            ' As with HeaderReference, Nothing is ignored; the setter exists so a deserializer can
            ' hand back a rebuilt collection.
            If (Not (value) Is Nothing) Then
                ' Attaches the supplied collection under "TorteDex.BillingInfoSubscriberInfo" and
                ' end "SubscriberInfo"; these strings must match the getter's for both to reach
                ' the same collection.
                CType(CType(Me,IEntityWithRelationships).RelationshipManager,RelationshipManager).InitializeRelatedCollection(Of SubscriberInfo)("TorteDex.BillingInfoSubscriberInfo", "SubscriberInfo", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''Create a new BillingInfo object.
    '''</summary>
    '''<param name="billingkey">Initial value of the Billingkey property.</param>
    Public Shared Function CreateBillingInfo(ByVal billingkey As Integer) As BillingInfo
        ' Only the key is taken as an argument because Billingkey is the only property marked
        ' IsNullable:=false; every other field stays Nothing.
        Dim newBillingInfo As BillingInfo = New BillingInfo()
        ' Goes through the property setter, so its equality guard applies: CreateBillingInfo(42)
        ' stores 42 with notifications, while CreateBillingInfo(0) matches the default and raises
        ' none.
        newBillingInfo.Billingkey = billingkey
        ' The new object is not attached to any context; it must be added to one before its
        ' changes are tracked or saved.
        Return newBillingInfo
    End Function
End Class
