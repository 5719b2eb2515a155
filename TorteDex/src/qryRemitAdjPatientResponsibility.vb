' Maps rows of the qryRemitAdjPatientResponsibility type in RemitsModel onto an Entity Framework
' EntityObject. Each row carries adjustment fields and a link to one RemitServiceLineDetail.
' ServiceLineKey is the entity key, while ServiceLineAdjKey is an ordinary nullable value, so
' object identity in a RemitsEntities context follows the service line. Property writes go through
' ReportPropertyChanging and ReportPropertyChanged, which is how the change tracker learns of
' them. The parent is reached through the RemitServiceLineDetailqryRemitAdjPatientResponsibility
' association.
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

''' <summary>
''' IsReference True keeps shared references intact under data contract serialization, so a service
''' line detail and this entity serialize as one graph.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="RemitsModel", Name:="qryRemitAdjPatientResponsibility")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class qryRemitAdjPatientResponsibility
    Inherits EntityObject
    '''<summary>
    '''Create a new qryRemitAdjPatientResponsibility object.
    '''</summary>
    '''<param name="serviceLineKey">Initial value of the ServiceLineKey property.</param>
    Public Shared Function CreateqryRemitAdjPatientResponsibility(ByVal serviceLineKey As Integer) As qryRemitAdjPatientResponsibility
        ' The factory sets only ServiceLineKey; ServiceLineAdjKey and the adjustment fields start
        ' as Nothing.
        Dim qryRemitAdjPatientResponsibility As New qryRemitAdjPatientResponsibility()
        qryRemitAdjPatientResponsibility.ServiceLineKey = serviceLineKey
        Return qryRemitAdjPatientResponsibility
    End Function
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property ServiceLineAdjKey() As Nullable(Of Integer)
        Get
            Return Me._ServiceLineAdjKey
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Because this property is not part of the key, it can change on a tracked entity;
            ' every assignment reports a change, even when the value is the same.
            Me.ReportPropertyChanging("ServiceLineAdjKey")
            Me._ServiceLineAdjKey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceLineAdjKey")
        End Set
    End Property
    ''' <summary>
    ''' Nullable, so an entity may have no adjustment key at all.
    ''' </summary>
    Private _ServiceLineAdjKey As Nullable(Of Integer)
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property ServiceLineKey() As Integer
        Get
            Return Me._ServiceLineKey
        End Get
        Set(ByVal value As Integer)
            ' Reports only real changes: with the field at 0, setting 0 raises nothing, while
            ' setting 12 raises both notifications.
            If (Me._ServiceLineKey <> value) Then
                Me.ReportPropertyChanging("ServiceLineKey")
                Me._ServiceLineKey = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ServiceLineKey")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Entity key, so two entities in one context cannot share a value here.
    ''' </summary>
    Private _ServiceLineKey As Integer
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property AdjCode_2110_CAS01() As String
        Get
            Return Me._AdjCode_2110_CAS01
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("AdjCode_2110_CAS01")
            ' True allows Nothing, which matches the column's IsNullable true; with False,
            ' SetValidValue would throw a ConstraintException on Nothing.
            Me._AdjCode_2110_CAS01 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AdjCode_2110_CAS01")
        End Set
    End Property
    Private _AdjCode_2110_CAS01 As String
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property AdjReasonCode_2110_CAS02() As String
        Get
            Return Me._AdjReasonCode_2110_CAS02
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("AdjReasonCode_2110_CAS02")
            Me._AdjReasonCode_2110_CAS02 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AdjReasonCode_2110_CAS02")
        End Set
    End Property
    Private _AdjReasonCode_2110_CAS02 As String
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property AdjAmount_2110_CAS03() As Nullable(Of Decimal)
        Get
            Return Me._AdjAmount_2110_CAS03
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("AdjAmount_2110_CAS03")
            ' Nullable Decimal values pass through SetValidValue as they are.
            Me._AdjAmount_2110_CAS03 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AdjAmount_2110_CAS03")
        End Set
    End Property
    Private _AdjAmount_2110_CAS03 As Nullable(Of Decimal)
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property AdjUnits_2110_CAS04() As Nullable(Of Integer)
        Get
            Return Me._AdjUnits_2110_CAS04
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("AdjUnits_2110_CAS04")
            ' Nothing is accepted, so an entity can have no unit count.
            Me._AdjUnits_2110_CAS04 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AdjUnits_2110_CAS04")
        End Set
    End Property
    Private _AdjUnits_2110_CAS04 As Nullable(Of Integer)
    ''' <summary>
    ''' Data contract serialization follows this link, while the XmlIgnore and SoapIgnore attributes
    ''' keep the XML and SOAP serializers off it.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitServiceLineDetailqryRemitAdjPatientResponsibility", "RemitServiceLineDetail")>
    Public Property RemitServiceLineDetail() As RemitServiceLineDetail
        Get
            ' On an attached entity with lazy loading on, as every RemitsEntities constructor
            ' sets, reading Value loads the parent service line detail if it is not loaded yet.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailqryRemitAdjPatientResponsibility", "RemitServiceLineDetail").Value
        End Get
        Set(ByVal value As RemitServiceLineDetail)
            ' Assigning Nothing drops the link to the service line detail.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailqryRemitAdjPatientResponsibility", "RemitServiceLineDetail").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Gives direct access to the EntityReference for Load, IsLoaded or EntityKey, and is hidden
    ''' from property browsers.
    ''' </summary>
    <BrowsableAttribute(false)>
    <DataMemberAttribute()>
    Public Property RemitServiceLineDetailReference() As EntityReference(Of RemitServiceLineDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailqryRemitAdjPatientResponsibility", "RemitServiceLineDetail")
        End Get
        Set(ByVal value As EntityReference(Of RemitServiceLineDetail))
            ' A Nothing assignment does nothing and keeps the current reference; a non-null one is
            ' initialized into this entity's relationship manager.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailqryRemitAdjPatientResponsibility", "RemitServiceLineDetail", value)
            End If
        End Set
    End Property
End Class
