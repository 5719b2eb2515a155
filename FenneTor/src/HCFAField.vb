' Defines the OTModel HCFAField entity, made up of an integer key HFldId, an optional name, two
' optional Single-valued Ind properties and an optional sort order. It also holds two collections
' of InsrHCFAOverride entities. Each collection belongs to a different association,
' HCFAFieldInsrHCFAOverride and InsrHCFAOverrideHCFAField, matched on the override side by
' HCFAFieldDetails and CopyFromFieldDetails respectively. Scalars live in private fields and pass
' through the inherited change-tracking calls on write, while related entities live only in the
' RelationshipManager. DataContract with IsReference keeps object identity, so field-to-override
' cycles serialize each object once.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="HCFAField")> _
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class HCFAField
    Inherits System.Data.Objects.DataClasses.EntityObject

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    '''<summary>
    '''There are no comments for Property HFldId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property HFldId() As Integer

        Get
            Return Me._HFldId
        End Get
        Set
            ' Key writes are reported only when the value differs. A fresh instance holds 0, so
            ' CreateHCFAField(0) leaves the tracker untouched, while CreateHCFAField(5) reports a
            ' change from 0 to 5.
            If (Me._HFldId <> value) Then
                Me.ReportPropertyChanging("HFldId")
                Me._HFldId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("HFldId")
            End If
        End Set
    End Property
    Private _HFldId As Integer

    '''<summary>
    '''There are no comments for Property HFldName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HFldName() As String

        Get
            Return Me._HFldName
        End Get
        Set
            Me.ReportPropertyChanging("HFldName")
            ' The True argument lets Nothing through for this nullable string; any other value is
            ' stored as given.
            Me._HFldName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HFldName")
        End Set
    End Property
    Private _HFldName As String

    '''<summary>
    '''There are no comments for Property HFldOverrideInd in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HFldOverrideInd() As Nullable(Of Single)

        Get
            Return Me._HFldOverrideInd
        End Get
        Set
            ' As with the other non-key setters, notifications fire on every assignment, whether
            ' or not the value is equal. Any Single or Nothing is accepted.
            Me.ReportPropertyChanging("HFldOverrideInd")
            Me._HFldOverrideInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HFldOverrideInd")
        End Set
    End Property
    Private _HFldOverrideInd As Nullable(Of Single)

    '''<summary>
    '''There are no comments for Property HFldCanCopyInd in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HFldCanCopyInd() As Nullable(Of Single)

        Get
            Return Me._HFldCanCopyInd
        End Get
        Set
            Me.ReportPropertyChanging("HFldCanCopyInd")
            Me._HFldCanCopyInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HFldCanCopyInd")
        End Set
    End Property
    Private _HFldCanCopyInd As Nullable(Of Single)

    '''<summary>
    '''There are no comments for Property HFldSortOrder in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HFldSortOrder() As Nullable(Of Integer)

        Get
            Return Me._HFldSortOrder
        End Get
        Set
            ' No range is enforced here, so negative numbers and Nothing are stored and reported
            ' as given.
            Me.ReportPropertyChanging("HFldSortOrder")
            Me._HFldSortOrder = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HFldSortOrder")
        End Set
    End Property
    Private _HFldSortOrder As Nullable(Of Integer)

    #Region "Factory Method"

    '''<summary>
    '''Create a new HCFAField object.
    '''</summary>
    Public Shared Function CreateHCFAField(hFldId As Integer) As HCFAField

        ' Only the key is set; HFldName, both Ind values and HFldSortOrder stay Nothing until
        ' assigned.
        Dim newField As New HCFAField()
        newField.HFldId = hFldId
        Return newField
    End Function

    #End Region


    #Region "Navigation Properties"

    ''' <summary>
    ''' There are no comments for InsrHCFAOverrides in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "HCFAFieldInsrHCFAOverride", "InsrHCFAOverride")>  _
    Public Property InsrHCFAOverrides() As System.Data.Objects.DataClasses.EntityCollection(Of InsrHCFAOverride)

        Get
            ' Reads overrides linked through HCFAFieldInsrHCFAOverride, the association whose
            ' other end is InsrHCFAOverride.HCFAFieldDetails. Because the copy-from link is a
            ' separate association, one override can appear here and also in CopyFromOverrides of
            ' another field.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of InsrHCFAOverride)("OTModel.HCFAFieldInsrHCFAOverride", "InsrHCFAOverride")
        End Get
        Set
            ' Assigning Nothing does nothing. A non-Nothing collection is passed to
            ' InitializeRelatedCollection to become this end of the association.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of InsrHCFAOverride)("OTModel.HCFAFieldInsrHCFAOverride", "InsrHCFAOverride", value)
            End If
        End Set
    End Property


    ''' <summary>
    ''' Uses the separate InsrHCFAOverrideHCFAField association, so these overrides reach this field
    ''' through their CopyFromFieldDetails reference rather than HCFAFieldDetails. XmlIgnore and
    ''' SoapIgnore keep the collection out of XML and SOAP output, while DataMember keeps it in
    ''' data-contract output.
    ''' </summary>
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("OTModel", "InsrHCFAOverrideHCFAField", "InsrHCFAOverride"), _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()> _
    Public Property CopyFromOverrides() As System.Data.Objects.DataClasses.EntityCollection(Of InsrHCFAOverride)

        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of InsrHCFAOverride)("OTModel.InsrHCFAOverrideHCFAField", "InsrHCFAOverride")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of InsrHCFAOverride)("OTModel.InsrHCFAOverrideHCFAField", "InsrHCFAOverride", value)
            End If
        End Set
    End Property
    #End Region

End Class
