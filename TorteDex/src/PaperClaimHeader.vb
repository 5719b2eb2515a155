' Defines the PaperClaimHeader entity of the TorteDex model as an Entity Framework EntityObject
' with one key, three nullable values and a collection of related PaperClaimBilling entities. Each
' property setter reports the change before and after writing its field, so an ObjectContext
' tracking the object can record the change for SaveChanges. The related collection has no field
' and is kept by the relationship manager.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization

''' <summary>
''' IsReference keeps object identity in DataContract serialization, so a graph that reaches the
''' same object twice, such as through the billing relationship, is written as references instead of
''' copies.
''' </summary>
<Serializable()>
<DataContract(IsReference:=True)>
<EdmEntityType(NamespaceName:="TorteDex", Name:="PaperClaimHeader")>
Public Class PaperClaimHeader
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new PaperClaimHeader object.
    ''' </summary>
    ''' <param name="headerKey">Initial value of HeaderKey.</param>
    Public Shared Function CreatePaperClaimHeader(headerKey As Integer) As PaperClaimHeader
        ' Only the non-nullable key has to be supplied; every other property starts as Nothing.
        Dim paperClaimHeader As New PaperClaimHeader()
        paperClaimHeader.HeaderKey = headerKey
        Return paperClaimHeader
    End Function

    #End Region
    #Region "Primitive Properties"

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property HeaderKey As Integer
        Get
            Return _HeaderKey
        End Get
        Set(value As Integer)
            ' Reporting is skipped when the key is unchanged, because the change tracker rejects
            ' key changes on an object it tracks; reassigning the same key therefore does not
            ' throw.
            If (_HeaderKey <> value) Then
                ReportPropertyChanging("HeaderKey")
                _HeaderKey = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("HeaderKey")
            End If
        End Set
    End Property
    Private _HeaderKey As Integer

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property BatchDate As Nullable(Of DateTime)
        Get
            Return _BatchDate
        End Get
        Set(value As Nullable(Of DateTime))
            ' Unlike the key, this setter reports even when the same value is assigned again.
            ReportPropertyChanging("BatchDate")
            _BatchDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BatchDate")
        End Set
    End Property
    Private _BatchDate As Nullable(Of DateTime)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property PaperFormType As Nullable(Of Integer)
        Get
            Return _PaperFormType
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("PaperFormType")
            _PaperFormType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaperFormType")
        End Set
    End Property
    Private _PaperFormType As Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property UserIdCreated As Nullable(Of Integer)
        Get
            Return _UserIdCreated
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("UserIdCreated")
            _UserIdCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    Private _UserIdCreated As Nullable(Of Integer)

    #End Region
    #Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore leave the collection out of XML and SOAP serialization, while
    ''' DataMember keeps it for DataContract serialization.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("TorteDex", "PaperClaimHeaderPaperClaimBilling", "PaperClaimBilling")>
    Public Property PaperClaimBillings As EntityCollection(Of PaperClaimBilling)
        Get
            ' The collection is looked up by relationship and role name, and both strings must
            ' match the model; with lazy loading on, the first read may query the database.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PaperClaimBilling)("TorteDex.PaperClaimHeaderPaperClaimBilling", "PaperClaimBilling")
        End Get
        Set
            ' An assignment of Nothing is ignored; a non-null collection is attached to this
            ' entity through InitializeRelatedCollection, which lets a serializer restore it.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PaperClaimBilling)("TorteDex.PaperClaimHeaderPaperClaimBilling", "PaperClaimBilling", value)
            End If
        End Set
    End Property

    #End Region

End Class
