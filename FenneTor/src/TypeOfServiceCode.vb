' Maps the OTModel TypeOfServiceCode entity, keyed by TosyId, with a required code and name plus
' four audit members, for Entity Framework tracking and DataContract serialization. Scalar setters
' follow the same order as in TransactionCode: changing hook, ReportPropertyChanging,
' SetValidValue, ReportPropertyChanged, then changed hook. Only the key setter skips identical
' values. Its two collections are the many ends of two associations: one to ClientTransaction
' rows, and one shared with TransactionCode.TypeOfService. Relationship changes made from either
' side of that shared association show on both once the entities are attached.
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(), DataContract(IsReference:=True), EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="TypeOfServiceCode")> _
Partial Public Class TypeOfServiceCode
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new TypeOfServiceCode object.
    '''</summary>
    '''<param name="tosyId">Initial value of TosyId.</param>
    '''<param name="tosyCode">Initial value of TosyCode.</param>
    '''<param name="tosyName">Initial value of TosyName.</param>
    Public Shared Function CreateTypeOfServiceCode(tosyId As Integer, tosyCode As String, tosyName As String) As TypeOfServiceCode
        ' The factory requires all three non-nullable members. Nothing for tosyCode or tosyName
        ' throws a ConstraintException from the setter, so no partly built instance is returned.
        ' For example, CreateTypeOfServiceCode(3, "B", "Basic") yields a detached entity with key
        ' 3 and empty collections.
        Dim result As New TypeOfServiceCode()
        result.TosyId = tosyId
        result.TosyCode = tosyCode
        result.TosyName = tosyName
        Return result
    End Function

#End Region
#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property TosyId() As Integer
        Get
            Return _TosyId
        End Get
        Set(value As Integer)
            ' Equality guard: reassigning the current key does nothing, so no change is reported
            ' on the key. Any different value goes through ReportPropertyChanging, which the
            ' change tracker refuses for the key of an attached entity.
            If _TosyId <> value Then
                OnTosyIdChanging(value)
                ReportPropertyChanging("TosyId")
                _TosyId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("TosyId")
                OnTosyIdChanged()
            End If
        End Set
    End Property
    Private _TosyId As Integer
    Partial Private Sub OnTosyIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnTosyIdChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property TosyCode() As String
        Get
            Return _TosyCode
        End Get
        Set(value As String)
            OnTosyCodeChanging(value)
            ReportPropertyChanging("TosyCode")
            ' False marks the code as required, so Nothing is rejected while an empty string is
            ' stored. The name setter below follows the same rule, and uniqueness among codes is
            ' not checked here.
            _TosyCode = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("TosyCode")
            OnTosyCodeChanged()
        End Set
    End Property
    Private _TosyCode As String
    Partial Private Sub OnTosyCodeChanging(value As String)
    End Sub
    Partial Private Sub OnTosyCodeChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property TosyName() As String
        Get
            Return _TosyName
        End Get
        Set(value As String)
            OnTosyNameChanging(value)
            ReportPropertyChanging("TosyName")
            _TosyName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("TosyName")
            OnTosyNameChanged()
        End Set
    End Property
    Private _TosyName As String
    Partial Private Sub OnTosyNameChanging(value As String)
    End Sub
    Partial Private Sub OnTosyNameChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property UserIdCreated() As Nullable(Of Integer)
        Get
            Return _UserIdCreated
        End Get
        Set(value As Nullable(Of Integer))
            OnUserIdCreatedChanging(value)
            ReportPropertyChanging("UserIdCreated")
            ' The audit values are not set automatically by this class. A new instance leaves them
            ' at Nothing until a caller or loaded data supplies them.
            _UserIdCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdCreated")
            OnUserIdCreatedChanged()
        End Set
    End Property
    Private _UserIdCreated As Nullable(Of Integer)
    Partial Private Sub OnUserIdCreatedChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnUserIdCreatedChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property DateCreated() As Nullable(Of Date)
        Get
            Return _DateCreated
        End Get
        Set(value As Nullable(Of Date))
            OnDateCreatedChanging(value)
            ReportPropertyChanging("DateCreated")
            _DateCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DateCreated")
            OnDateCreatedChanged()
        End Set
    End Property
    Private _DateCreated As Nullable(Of Date)
    Partial Private Sub OnDateCreatedChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnDateCreatedChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property UserIdLastModified() As Nullable(Of Integer)
        Get
            Return _UserIdLastModified
        End Get
        Set(value As Nullable(Of Integer))
            OnUserIdLastModifiedChanging(value)
            ReportPropertyChanging("UserIdLastModified")
            _UserIdLastModified = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdLastModified")
            OnUserIdLastModifiedChanged()
        End Set
    End Property
    Private _UserIdLastModified As Nullable(Of Integer)
    Partial Private Sub OnUserIdLastModifiedChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnUserIdLastModifiedChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property LastModifiedDate() As Nullable(Of Date)
        Get
            Return _LastModifiedDate
        End Get
        Set(value As Nullable(Of Date))
            OnLastModifiedDateChanging(value)
            ReportPropertyChanging("LastModifiedDate")
            _LastModifiedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastModifiedDate")
            OnLastModifiedDateChanged()
        End Set
    End Property
    Private _LastModifiedDate As Nullable(Of Date)
    Partial Private Sub OnLastModifiedDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnLastModifiedDateChanged()
    End Sub

#End Region
#Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientTransactionTypeOfServiceCode", "ClientTransaction")> _
    Public Property ClientTransactions() As EntityCollection(Of ClientTransaction)
        Get
            ' Lists ClientTransaction rows related through ClientTransactionTypeOfServiceCode. An
            ' empty collection can mean none exist or none are loaded yet.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClientTransaction)("OTModel.ClientTransactionTypeOfServiceCode", "ClientTransaction")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClientTransaction)("OTModel.ClientTransactionTypeOfServiceCode", "ClientTransaction", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("OTModel", "TransactionCodeTypeOfServiceCode", "TransactionCode")> _
    Public Property TransactionCodes() As EntityCollection(Of TransactionCode)
        Get
            ' Reads the TransactionCode end of TransactionCodeTypeOfServiceCode, the same
            ' association that TransactionCode.TypeOfService uses, so both views reflect one
            ' relationship. The association and role literals must match the OTModel definitions
            ' exactly.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TransactionCode)("OTModel.TransactionCodeTypeOfServiceCode", "TransactionCode")
        End Get
        Set
            ' Nothing is ignored. A non-null collection, such as one restored by DataContract
            ' deserialization, is attached through InitializeRelatedCollection.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TransactionCode)("OTModel.TransactionCodeTypeOfServiceCode", "TransactionCode", value)
            End If
        End Set
    End Property

#End Region

End Class
