' Defines the Entity Framework entity for one client charge distribution row, keyed by CDisId.
' Every property setter brackets its assignment with ReportPropertyChanging and
' ReportPropertyChanged. That lets an attached ObjectContext track which columns to write on
' SaveChanges. The shared factory fills the three non-nullable columns, and callers set the
' nullable ones through the properties. The DataContract and DataMember attributes let the entity
' serialize with WCF's DataContractSerializer, and Serializable covers binary serialization.
Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses

''' <summary>
''' IsReference:=True makes DataContractSerializer keep object identity, so an instance referenced
''' twice in a graph is written once and restored as one object.
''' </summary>
<DataContract(IsReference:=True)>
<Serializable()>
<EdmEntityType(NamespaceName:="ClientChargeModel", Name:="ClientChargeDistribution")>
Public Class ClientChargeDistribution
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Sets only the non-nullable columns, and the nullable ones stay Nothing. For example,
    ''' CreateClientChargeDistribution(5, 12, 1) gives CDisId 5, ClntId 12, CDisType 1 and PartId
    ''' Nothing. The assignments go through the property setters, so they raise the same change
    ''' notifications as any caller's assignment.
    ''' </summary>
    Public Shared Function CreateClientChargeDistribution(ByVal cDisId As Integer, ByVal clntId As Integer, ByVal cDisType As Short) As ClientChargeDistribution
        Dim distribution As ClientChargeDistribution = New ClientChargeDistribution()
        distribution.CDisId = cDisId
        distribution.ClntId = clntId
        distribution.CDisType = cDisType
        Return distribution
    End Function

    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' EntityKeyProperty:=True makes CDisId the entity key that Entity Framework uses to identify
    ''' and match this row.
    ''' </summary>
    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property CDisId() As Integer
        Get
            Return _CDisId
        End Get
        Set
            ' Only this setter compares before reporting. Assigning the value already held, such
            ' as 5 over 5, raises no change notifications and leaves the key untouched.
            If _CDisId <> Value Then
                ReportPropertyChanging("CDisId")
                _CDisId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CDisId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key, which is 0 until assigned.
    ''' </summary>
    Private _CDisId As Integer

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property ClntId() As Integer
        Get
            Return _ClntId
        End Get
        Set
            ' This setter has no equality check, so assigning the same value still reports a
            ' change. Every setter below it behaves the same way.
            ReportPropertyChanging("ClntId")
            _ClntId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClntId")
        End Set
    End Property
    Private _ClntId As Integer

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property PartId() As Nullable(Of Integer)
        Get
            Return _PartId
        End Get
        Set
            ' Nothing is a valid value here and maps to a NULL column, as IsNullable:=True
            ' declares.
            ReportPropertyChanging("PartId")
            _PartId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartId")
        End Set
    End Property
    Private _PartId As Nullable(Of Integer)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property CPolId() As Nullable(Of Integer)
        Get
            Return _CPolId
        End Get
        Set
            ReportPropertyChanging("CPolId")
            _CPolId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CPolId")
        End Set
    End Property
    Private _CPolId As Nullable(Of Integer)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property CDisPercentDue() As Nullable(Of Single)
        Get
            Return _CDisPercentDue
        End Get
        Set
            ReportPropertyChanging("CDisPercentDue")
            _CDisPercentDue = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CDisPercentDue")
        End Set
    End Property
    Private _CDisPercentDue As Nullable(Of Single)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property CDisFixedAmount() As Nullable(Of Decimal)
        Get
            Return _CDisFixedAmount
        End Get
        Set
            ReportPropertyChanging("CDisFixedAmount")
            _CDisFixedAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CDisFixedAmount")
        End Set
    End Property
    Private _CDisFixedAmount As Nullable(Of Decimal)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property CDisAdjustment() As Nullable(Of Decimal)
        Get
            Return _CDisAdjustment
        End Get
        Set
            ReportPropertyChanging("CDisAdjustment")
            _CDisAdjustment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CDisAdjustment")
        End Set
    End Property
    Private _CDisAdjustment As Nullable(Of Decimal)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property CDisType() As Short
        Get
            Return _CDisType
        End Get
        Set
            ReportPropertyChanging("CDisType")
            _CDisType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CDisType")
        End Set
    End Property
    Private _CDisType As Short

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property UserIdCreated() As Nullable(Of Integer)
        Get
            Return _UserIdCreated
        End Get
        Set
            ReportPropertyChanging("UserIdCreated")
            _UserIdCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    Private _UserIdCreated As Nullable(Of Integer)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property DateCreated() As Nullable(Of Date)
        Get
            Return _DateCreated
        End Get
        Set
            ReportPropertyChanging("DateCreated")
            _DateCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DateCreated")
        End Set
    End Property
    Private _DateCreated As Nullable(Of Date)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property UserIdLastModified() As Nullable(Of Integer)
        Get
            Return _UserIdLastModified
        End Get
        Set
            ReportPropertyChanging("UserIdLastModified")
            _UserIdLastModified = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdLastModified")
        End Set
    End Property
    Private _UserIdLastModified As Nullable(Of Integer)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property LastModifiedDate() As Nullable(Of Date)
        Get
            Return _LastModifiedDate
        End Get
        Set
            ReportPropertyChanging("LastModifiedDate")
            _LastModifiedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    Private _LastModifiedDate As Nullable(Of Date)

    #End Region

End Class
