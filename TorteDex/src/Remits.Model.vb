' Defines an Entity Framework entity for a remark record tied to a remit service line detail in
' the RemitsModel conceptual model. Each scalar property wraps a private field. Each setter
' brackets the write with ReportPropertyChanging and ReportPropertyChanged so the object context's
' change tracker sees the edit. The single navigation property and its Reference companion both
' resolve through the RelationshipManager, using the same relationship name and target role. The
' factory method builds an instance with only its key set, ready to be added to a context.
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True makes DataContract serialization preserve object identity, so a remark and its
''' related detail can round-trip without duplicating objects or looping on the cycle.
''' </summary>
<Serializable()> _
<EdmEntityType(NamespaceName:="RemitsModel", Name:="RemitServiceLineRemark")> _
<DataContract(IsReference:=True)> _
Public Class RemitServiceLineRemark
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new RemitServiceLineRemark object.
    ''' </summary>
    ''' <param name="serviceLineRemarkKey">Initial value of the ServiceLineRemarkKey property.</param>
    Public Shared Function CreateRemitServiceLineRemark(serviceLineRemarkKey As Integer) As RemitServiceLineRemark
        Dim newRemark As New RemitServiceLineRemark()
        ' Only the key is assigned here; ServiceLineKey and both remark strings stay Nothing until
        ' set.
        newRemark.ServiceLineRemarkKey = serviceLineRemarkKey
        Return newRemark
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property ServiceLineRemarkKey() As Integer
        Get
            Return _ServiceLineRemarkKey
        End Get
        Set(value As Integer)
            ' Assigning the same key again is skipped, so no change notification is raised for the
            ' entity key.
            If _ServiceLineRemarkKey <> value Then
                ReportPropertyChanging("ServiceLineRemarkKey")
                _ServiceLineRemarkKey = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ServiceLineRemarkKey")
            End If
        End Set
    End Property
    Private _ServiceLineRemarkKey As Integer

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ServiceLineKey() As Nullable(Of Integer)
        Get
            Return _ServiceLineKey
        End Get
        Set(value As Nullable(Of Integer))
            ' No equality check here, so assigning an unchanged value still reports a change to
            ' the tracker.
            ReportPropertyChanging("ServiceLineKey")
            _ServiceLineKey = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ServiceLineKey")
        End Set
    End Property
    Private _ServiceLineKey As Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property RemarkCodeQual_2110_LQ01() As String
        Get
            Return _RemarkCodeQual_2110_LQ01
        End Get
        Set(value As String)
            ReportPropertyChanging("RemarkCodeQual_2110_LQ01")
            ' The True argument marks the value as nullable, so Nothing is stored rather than
            ' rejected.
            _RemarkCodeQual_2110_LQ01 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RemarkCodeQual_2110_LQ01")
        End Set
    End Property
    Private _RemarkCodeQual_2110_LQ01 As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property RemarkCode_2110_LQ02() As String
        Get
            Return _RemarkCode_2110_LQ02
        End Get
        Set(value As String)
            ReportPropertyChanging("RemarkCode_2110_LQ02")
            _RemarkCode_2110_LQ02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RemarkCode_2110_LQ02")
        End Set
    End Property
    Private _RemarkCode_2110_LQ02 As String

#End Region

#Region "Navigation Properties"

    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("RemitsModel", "RemitServiceLineDetailRemitServiceLineRemark", "RemitServiceLineDetail")> _
    Public Property RemitServiceLineDetail() As RemitServiceLineDetail
        Get
            ' Returns Nothing when no related detail is attached or loaded.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailRemitServiceLineRemark", "RemitServiceLineDetail").Value
        End Get
        Set(value As RemitServiceLineDetail)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailRemitServiceLineRemark", "RemitServiceLineDetail").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference itself, which gives access to loading the related detail and to
    ''' its EntityKey without touching the navigation value.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMember()> _
    Public Property RemitServiceLineDetailReference() As EntityReference(Of RemitServiceLineDetail)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailRemitServiceLineRemark", "RemitServiceLineDetail")
        End Get
        Set(value As EntityReference(Of RemitServiceLineDetail))
            ' A Nothing value is ignored, so the existing reference is kept. A non-null reference
            ' is bound to this entity through InitializeRelatedReference, which supports
            ' rebuilding the link after deserialization.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailRemitServiceLineRemark", "RemitServiceLineDetail", value)
            End If
        End Set
    End Property

#End Region

End Class
