' Represents one row of the RemitsModel RemitServiceLineAdjustment entity as an Entity Framework
' EntityObject, holding an integer key, a nullable ServiceLineKey, two nullable string codes, a
' nullable decimal amount and nullable integer units. Every scalar setter wraps its assignment in
' ReportPropertyChanging and ReportPropertyChanged, so the base class and any attached object
' context can track the change. The RemitServiceLineDetail and RemitServiceLineDetailReference
' properties both reach the same many-to-one link through the RelationshipManager, so a change
' through either one shows through the other.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="RemitsModel", Name:="RemitServiceLineAdjustment"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class RemitServiceLineAdjustment
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new RemitServiceLineAdjustment object.
    '''</summary>
    '''<param name="serviceLineAdjKey">Initial value of the ServiceLineAdjKey property.</param>
    Public Shared Function CreateRemitServiceLineAdjustment(ByVal serviceLineAdjKey As Global.System.Int32) As RemitServiceLineAdjustment
        ' A new instance starts with ServiceLineAdjKey at 0 and every nullable member at Nothing,
        ' and the key is then assigned through the property setter rather than the field.
        Dim remitServiceLineAdjustment As New RemitServiceLineAdjustment()
        remitServiceLineAdjustment.ServiceLineAdjKey = serviceLineAdjKey
        Return remitServiceLineAdjustment
    End Function

    #End Region

    #Region "Primitive Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=false), DataMemberAttribute()> _
    Public Property ServiceLineAdjKey() As Global.System.Int32
        Get
            Return Me._ServiceLineAdjKey
        End Get
        Set
            ' Change notifications fire only when the key really differs: from a fresh 0,
            ' CreateRemitServiceLineAdjustment(0) raises nothing and leaves 0, while
            ' CreateRemitServiceLineAdjustment(42) raises both events and stores 42.
            If (Me._ServiceLineAdjKey <> value) Then
                ' Changing must come before the field is overwritten so a tracking context can
                ' capture the old value; for an entity already attached to a context, Entity
                ' Framework rejects a change to a key property at this point.
                Me.ReportPropertyChanging("ServiceLineAdjKey")
                Me._ServiceLineAdjKey = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ServiceLineAdjKey")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field of the entity key; Int32 defaults to 0 until assigned.
    ''' </summary>
    Private _ServiceLineAdjKey As Global.System.Int32
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true), DataMemberAttribute()> _
    Public Property ServiceLineKey() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._ServiceLineKey
        End Get
        Set
            ' Unlike the key, this setter reports a change even when the new value equals the old
            ' one; assigning it does not alter the RemitServiceLineDetail navigation property.
            Me.ReportPropertyChanging("ServiceLineKey")
            Me._ServiceLineKey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceLineKey")
        End Set
    End Property
    Private _ServiceLineKey As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true), DataMemberAttribute()> _
    Public Property AdjCode_2110_CAS01() As Global.System.String
        Get
            Return Me._AdjCode_2110_CAS01
        End Get
        Set
            Me.ReportPropertyChanging("AdjCode_2110_CAS01")
            ' The second argument marks the string as nullable, so Nothing is stored as is instead
            ' of raising a constraint error.
            Me._AdjCode_2110_CAS01 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AdjCode_2110_CAS01")
        End Set
    End Property
    Private _AdjCode_2110_CAS01 As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true), DataMemberAttribute()> _
    Public Property AdjReasonCode_2110_CAS02() As Global.System.String
        Get
            Return Me._AdjReasonCode_2110_CAS02
        End Get
        Set
            Me.ReportPropertyChanging("AdjReasonCode_2110_CAS02")
            Me._AdjReasonCode_2110_CAS02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AdjReasonCode_2110_CAS02")
        End Set
    End Property
    Private _AdjReasonCode_2110_CAS02 As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true), DataMemberAttribute()> _
    Public Property AdjAmount_2110_CAS03() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._AdjAmount_2110_CAS03
        End Get
        Set
            Me.ReportPropertyChanging("AdjAmount_2110_CAS03")
            ' A Nothing amount passes through unchanged, since the property and its backing field
            ' are both nullable.
            Me._AdjAmount_2110_CAS03 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AdjAmount_2110_CAS03")
        End Set
    End Property
    Private _AdjAmount_2110_CAS03 As Global.System.Nullable(Of Global.System.Decimal)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true), DataMemberAttribute()> _
    Public Property AdjUnits_2110_CAS04() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._AdjUnits_2110_CAS04
        End Get
        Set
            Me.ReportPropertyChanging("AdjUnits_2110_CAS04")
            Me._AdjUnits_2110_CAS04 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AdjUnits_2110_CAS04")
        End Set
    End Property
    Private _AdjUnits_2110_CAS04 As Global.System.Nullable(Of Global.System.Int32)

    #End Region

    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitServiceLineDetailRemitServiceLineAdjustment", "RemitServiceLineDetail")> _
    Public Property RemitServiceLineDetail() As RemitServiceLineDetail
        Get
            ' Reads the related detail from the EntityReference kept by the RelationshipManager;
            ' the result is Nothing when no detail is linked or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailRemitServiceLineAdjustment", "RemitServiceLineDetail").Value
        End Get
        Set
    
            ' Assigning Value on the reference updates the relationship in the
            ' RelationshipManager, and assigning Nothing removes the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailRemitServiceLineAdjustment", "RemitServiceLineDetail").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),DataMemberAttribute()> _
    Public Property RemitServiceLineDetailReference() As EntityReference(Of RemitServiceLineDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailRemitServiceLineAdjustment", "RemitServiceLineDetail")
        End Get
        Set
            ' A Nothing value is ignored, keeping the existing reference; a non-null one is handed
            ' to InitializeRelatedReference, which attaches an EntityReference supplied from
            ' outside, for example by deserialization.
            If (Not(value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailRemitServiceLineAdjustment", "RemitServiceLineDetail", value)
            End If
        End Set
    End Property

    #End Region

End Class
