' Represents one row of the RemitsModel RemitServiceLineAmount entity as an Entity Framework
' EntityObject, with an integer key, a nullable ServiceLineKey, a nullable string code and a
' nullable decimal amount. Scalar setters bracket each assignment with change notifications for
' the base class and any tracking context. The RemitServiceLineDetail navigation property and
' RemitServiceLineDetailReference share one EntityReference from the RelationshipManager, under
' the RemitServiceLineDetailRemitServiceLineAmount relationship.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="RemitsModel", Name:="RemitServiceLineAmount"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class RemitServiceLineAmount
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new RemitServiceLineAmount object.
    '''</summary>
    '''<param name="serviceLineAmtkey">Initial value of the ServiceLineAmtkey property.</param>
    Public Shared Function CreateRemitServiceLineAmount(ByVal serviceLineAmtkey As Global.System.Int32) As RemitServiceLineAmount
        Dim remitServiceLineAmount As New RemitServiceLineAmount()
        ' The key is set through the property, so a nonzero key raises change notifications while
        ' a key of 0 leaves the default untouched and raises none.
        remitServiceLineAmount.ServiceLineAmtkey = serviceLineAmtkey
        Return remitServiceLineAmount
    End Function

    #End Region

    #Region "Primitive Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=false), DataMemberAttribute()> _
    Public Property ServiceLineAmtkey() As Global.System.Int32
        Get
            Return Me._ServiceLineAmtkey
        End Get
        Set
            ' The inequality guard skips notifications for an unchanged key: setting 7 twice
            ' reports a change only on the first assignment.
            If (Me._ServiceLineAmtkey <> value) Then
                Me.ReportPropertyChanging("ServiceLineAmtkey")
                Me._ServiceLineAmtkey = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ServiceLineAmtkey")
            End If
        End Set
    End Property
    Private _ServiceLineAmtkey As Global.System.Int32
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true), DataMemberAttribute()> _
    Public Property ServiceLineKey() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._ServiceLineKey
        End Get
        Set
            ' This setter notifies unconditionally, even when the same value is reassigned, and
            ' changes only this field, not the navigation property.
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
    Public Property AmtCode_2110_AMT01() As Global.System.String
        Get
            Return Me._AmtCode_2110_AMT01
        End Get
        Set
            Me.ReportPropertyChanging("AmtCode_2110_AMT01")
            ' Passing true lets Nothing through; with false, SetValidValue would throw a
            ' constraint exception for a null string.
            Me._AmtCode_2110_AMT01 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AmtCode_2110_AMT01")
        End Set
    End Property
    Private _AmtCode_2110_AMT01 As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true), DataMemberAttribute()> _
    Public Property AmtAmount_2110_AMT02() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._AmtAmount_2110_AMT02
        End Get
        Set
            Me.ReportPropertyChanging("AmtAmount_2110_AMT02")
            ' Nullable decimal values, Nothing included, are stored as given.
            Me._AmtAmount_2110_AMT02 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AmtAmount_2110_AMT02")
        End Set
    End Property
    Private _AmtAmount_2110_AMT02 As Global.System.Nullable(Of Global.System.Decimal)

    #End Region

    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitServiceLineDetailRemitServiceLineAmount", "RemitServiceLineDetail")> _
    Public Property RemitServiceLineDetail() As RemitServiceLineDetail
        Get
            ' XmlIgnore and SoapIgnore keep this related object out of XML and SOAP output, while
            ' DataMember keeps it in data-contract serialization, where IsReference on the class
            ' preserves shared references.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailRemitServiceLineAmount", "RemitServiceLineDetail").Value
        End Get
        Set
    
            ' Assigning through Value links this amount to the given detail in the
            ' RelationshipManager; Nothing unlinks it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailRemitServiceLineAmount", "RemitServiceLineDetail").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMemberAttribute(),BrowsableAttribute(false)> _
    Public Property RemitServiceLineDetailReference() As EntityReference(Of RemitServiceLineDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailRemitServiceLineAmount", "RemitServiceLineDetail")
        End Get
        Set
            ' Nothing is skipped so an existing reference is never cleared here; only a non-null
            ' reference is initialized into the relationship.
            If (Not(value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RemitServiceLineDetail)("RemitsModel.RemitServiceLineDetailRemitServiceLineAmount", "RemitServiceLineDetail", value)
            End If
        End Set
    End Property

    #End Region

End Class
