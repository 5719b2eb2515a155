' Maps one row of the RemitClaimAdjustment entity type in RemitsModel onto an Entity Framework
' EntityObject, so that an ObjectContext such as RemitsEntities can query, track and save it. Each
' scalar property keeps its value in a private field and wraps every write in
' ReportPropertyChanging and ReportPropertyChanged, which is how the change tracker and any
' PropertyChanged listeners learn of edits. The parent RemitClaimDetail is reached through the
' relationship manager under the RemitClaimDetailRemitClaimAdjustment association. Both navigation
' properties address that same EntityReference.
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

''' <summary>
''' DataContract with IsReference True makes the DataContractSerializer keep object identity, so a
''' detail and its adjustments that point at each other serialize without duplication or endless
''' recursion.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="RemitsModel", Name:="RemitClaimAdjustment")>
<DataContractAttribute(IsReference:=True)>
Public Class RemitClaimAdjustment
    Inherits EntityObject
    '''<summary>
    '''Create a new RemitClaimAdjustment object.
    '''</summary>
    '''<param name="claimAdjKey">Initial value of the ClaimAdjKey property.</param>
    Public Shared Function CreateRemitClaimAdjustment(ByVal claimAdjKey As Integer) As RemitClaimAdjustment
        ' Only the key is set here; every other property stays Nothing and no parent is linked,
        ' and the object stays detached until it is passed to AddToRemitClaimAdjustments.
        Dim remitClaimAdjustment As New RemitClaimAdjustment()
        remitClaimAdjustment.ClaimAdjKey = claimAdjKey
        Return remitClaimAdjustment
    End Function
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property ClaimAdjKey() As Integer
        Get
            Return Me._ClaimAdjKey
        End Get
        Set(ByVal value As Integer)
            ' The equality guard skips both notifications when the key is unchanged: a new object
            ' holds 0, so CreateRemitClaimAdjustment(0) reports nothing, while
            ' CreateRemitClaimAdjustment(5) reports a change from 0 to 5.
            If (Me._ClaimAdjKey <> value) Then
                Me.ReportPropertyChanging("ClaimAdjKey")
                ' For a non-nullable Integer, SetValidValue returns the value as given.
                Me._ClaimAdjKey = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ClaimAdjKey")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Entity key value, which is 0 until assigned.
    ''' </summary>
    Private _ClaimAdjKey As Integer
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property ClaimDetailsKey() As Nullable(Of Integer)
        Get
            Return Me._ClaimDetailsKey
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Unlike the key setter, there is no equality check, so assigning the current value
            ' still raises both notifications.
            Me.ReportPropertyChanging("ClaimDetailsKey")
            Me._ClaimDetailsKey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClaimDetailsKey")
        End Set
    End Property
    ''' <summary>
    ''' Nullable, so an adjustment may carry no detail key; nothing in this class copies this value
    ''' to or from the RemitClaimDetail navigation property.
    ''' </summary>
    Private _ClaimDetailsKey As Nullable(Of Integer)
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property AdjCode_2100_CAS01() As String
        Get
            Return Me._AdjCode_2100_CAS01
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("AdjCode_2100_CAS01")
            ' Passing True lets Nothing through, matching IsNullable true; with False,
            ' SetValidValue would throw a ConstraintException on Nothing.
            Me._AdjCode_2100_CAS01 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AdjCode_2100_CAS01")
        End Set
    End Property
    Private _AdjCode_2100_CAS01 As String
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property AdjReasonCode_2100_CAS02() As String
        Get
            Return Me._AdjReasonCode_2100_CAS02
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("AdjReasonCode_2100_CAS02")
            Me._AdjReasonCode_2100_CAS02 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AdjReasonCode_2100_CAS02")
        End Set
    End Property
    Private _AdjReasonCode_2100_CAS02 As String
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property AdjAmount_2100_CAS03() As Nullable(Of Decimal)
        Get
            Return Me._AdjAmount_2100_CAS03
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("AdjAmount_2100_CAS03")
            ' Nothing is a legal value here, as the attribute declares IsNullable true.
            Me._AdjAmount_2100_CAS03 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AdjAmount_2100_CAS03")
        End Set
    End Property
    Private _AdjAmount_2100_CAS03 As Nullable(Of Decimal)
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property AdjUnits_2100_CAS04() As Nullable(Of Integer)
        Get
            Return Me._AdjUnits_2100_CAS04
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("AdjUnits_2100_CAS04")
            Me._AdjUnits_2100_CAS04 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AdjUnits_2100_CAS04")
        End Set
    End Property
    Private _AdjUnits_2100_CAS04 As Nullable(Of Integer)
    ''' <summary>
    ''' XmlIgnore and SoapIgnore stop the XML and SOAP serializers from following this link, while
    ''' DataMember still lets the data contract serializer carry it.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitClaimDetailRemitClaimAdjustment", "RemitClaimDetail")>
    <DataMemberAttribute()>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    Public Property RemitClaimDetail() As RemitClaimDetail
        Get
            ' With lazy loading switched on by every RemitsEntities constructor, reading Value on
            ' an attached entity whose reference has not been loaded issues a query for the
            ' parent.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitClaimDetail)("RemitsModel.RemitClaimDetailRemitClaimAdjustment", "RemitClaimDetail").Value
        End Get
        Set(ByVal value As RemitClaimDetail)
            ' Assigning Nothing removes the link to the parent; assigning an entity replaces it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitClaimDetail)("RemitsModel.RemitClaimDetailRemitClaimAdjustment", "RemitClaimDetail").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Hidden from designers and property grids; it exposes the EntityReference itself, so callers
    ''' can use Load, IsLoaded or EntityKey without touching Value.
    ''' </summary>
    <BrowsableAttribute(false)>
    <DataMemberAttribute()>
    Public Property RemitClaimDetailReference() As EntityReference(Of RemitClaimDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitClaimDetail)("RemitsModel.RemitClaimDetailRemitClaimAdjustment", "RemitClaimDetail")
        End Get
        Set(ByVal value As EntityReference(Of RemitClaimDetail))
            ' A Nothing assignment is ignored and leaves the current reference in place; otherwise
            ' the supplied reference, for example one rebuilt by deserialization, is bound to this
            ' entity's relationship manager.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RemitClaimDetail)("RemitsModel.RemitClaimDetailRemitClaimAdjustment", "RemitClaimDetail", value)
            End If
        End Set
    End Property
End Class
