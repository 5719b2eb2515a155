' Maps a RemitClaimAmount row of RemitsModel onto an Entity Framework EntityObject that
' RemitsEntities can track and save. It is built like the adjustment entity: backed fields, change
' notifications around each write, and one parent RemitClaimDetail that is reached through the
' RemitClaimDetailRemitClaimAmount association.
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

<EdmEntityTypeAttribute(NamespaceName:="RemitsModel", Name:="RemitClaimAmount")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class RemitClaimAmount
    Inherits EntityObject
    '''<summary>
    '''Create a new RemitClaimAmount object.
    '''</summary>
    '''<param name="claimAmtKey">Initial value of the ClaimAmtKey property.</param>
    Public Shared Function CreateRemitClaimAmount(ByVal claimAmtKey As Integer) As RemitClaimAmount
        ' The factory fills only ClaimAmtKey, so the code and amount start as Nothing and no
        ' parent is linked.
        Dim remitClaimAmount As New RemitClaimAmount()
        remitClaimAmount.ClaimAmtKey = claimAmtKey
        Return remitClaimAmount
    End Function
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property ClaimAmtKey() As Integer
        Get
            Return Me._ClaimAmtKey
        End Get
        Set(ByVal value As Integer)
            ' The key setter raises notifications only on a real change, so setting 7 over 7 is
            ' silent.
            If (Me._ClaimAmtKey <> value) Then
                Me.ReportPropertyChanging("ClaimAmtKey")
                Me._ClaimAmtKey = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ClaimAmtKey")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Entity key value, which defaults to 0 before the factory or a query sets it.
    ''' </summary>
    Private _ClaimAmtKey As Integer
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
            ' This setter reports a change on every assignment, even when the value is the same.
            Me.ReportPropertyChanging("ClaimDetailsKey")
            Me._ClaimDetailsKey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClaimDetailsKey")
        End Set
    End Property
    ''' <summary>
    ''' Nullable key value that is stored separately from the RemitClaimDetail navigation property;
    ''' this class does not keep the two in step.
    ''' </summary>
    Private _ClaimDetailsKey As Nullable(Of Integer)
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property AmtCode_2100_AMT01() As String
        Get
            Return Me._AmtCode_2100_AMT01
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("AmtCode_2100_AMT01")
            ' The True flag permits Nothing for this nullable column; with False, SetValidValue
            ' would throw a ConstraintException on Nothing.
            Me._AmtCode_2100_AMT01 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AmtCode_2100_AMT01")
        End Set
    End Property
    Private _AmtCode_2100_AMT01 As String
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property AmtAmount_2100_AMT02() As Nullable(Of Decimal)
        Get
            Return Me._AmtAmount_2100_AMT02
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("AmtAmount_2100_AMT02")
            ' Nothing and any Decimal value are accepted as they are.
            Me._AmtAmount_2100_AMT02 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AmtAmount_2100_AMT02")
        End Set
    End Property
    Private _AmtAmount_2100_AMT02 As Nullable(Of Decimal)
    ''' <summary>
    ''' Only data contract serialization follows this link; the XML and SOAP serializers skip it.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitClaimDetailRemitClaimAmount", "RemitClaimDetail")>
    Public Property RemitClaimDetail() As RemitClaimDetail
        Get
            ' Reading Value can trigger a lazy load of the parent when the entity is attached to a
            ' RemitsEntities context.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitClaimDetail)("RemitsModel.RemitClaimDetailRemitClaimAmount", "RemitClaimDetail").Value
        End Get
        Set(ByVal value As RemitClaimDetail)
            ' Setting Nothing detaches the parent link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitClaimDetail)("RemitsModel.RemitClaimDetailRemitClaimAmount", "RemitClaimDetail").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the underlying EntityReference for explicit loading or key inspection, and is hidden
    ''' from property browsers.
    ''' </summary>
    <BrowsableAttribute(false)>
    <DataMemberAttribute()>
    Public Property RemitClaimDetailReference() As EntityReference(Of RemitClaimDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitClaimDetail)("RemitsModel.RemitClaimDetailRemitClaimAmount", "RemitClaimDetail")
        End Get
        Set(ByVal value As EntityReference(Of RemitClaimDetail))
            ' Nothing is ignored, so the reference already held is kept; a non-null reference is
            ' initialized into this entity's relationship manager.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RemitClaimDetail)("RemitsModel.RemitClaimDetailRemitClaimAmount", "RemitClaimDetail", value)
            End If
        End Set
    End Property
End Class
