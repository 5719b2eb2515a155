' Defines the OTModel InsrHCFAOverride entity, which relates an InsuranceCompany to an HCFAField
' and carries IHorLeaveBlankInd, IHorOverrideText and a HFldIdCopyFrom value. Beside the scalars
' InsrId, HFldId and HFldIdCopyFrom, it has three single-valued references: InsuranceCompany,
' HCFAFieldDetails and CopyFromFieldDetails. Each reference has a matching EntityReference
' property. The object properties read and write EntityReference.Value, while the Reference
' properties expose the reference itself for loading or for attaching one supplied from outside.
' Scalar setters notify the inherited change tracker around each write.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="InsrHCFAOverride")> _
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class InsrHCFAOverride
    Inherits System.Data.Objects.DataClasses.EntityObject

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    '''<summary>
    '''There are no comments for Property IHorId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IHorId() As Integer

        Get
            Return Me._IHorId
        End Get
        Set
            ' Only a changed key is reported. A new instance holds 0, so CreateInsrHCFAOverride(0)
            ' reports nothing, and CreateInsrHCFAOverride(7) reports a change from 0 to 7.
            If (Me._IHorId <> value) Then
                Me.ReportPropertyChanging("IHorId")
                Me._IHorId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IHorId")
            End If
        End Set
    End Property
    Private _IHorId As Integer

    '''<summary>
    '''There are no comments for Property InsrId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property InsrId() As Nullable(Of Integer)

        Get
            Return Me._InsrId
        End Get
        Set
            ' Accepts Nothing. Like the other non-key setters, it reports on every assignment,
            ' even of the current value.
            Me.ReportPropertyChanging("InsrId")
            Me._InsrId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InsrId")
        End Set
    End Property
    Private _InsrId As Nullable(Of Integer)

    '''<summary>
    '''There are no comments for Property HFldId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HFldId() As Nullable(Of Integer)

        Get
            Return Me._HFldId
        End Get
        Set
            ' HFldId and HFldIdCopyFrom are separate scalars: either, both or neither may be
            ' Nothing, and nothing here requires them to differ.
            Me.ReportPropertyChanging("HFldId")
            Me._HFldId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HFldId")
        End Set
    End Property
    Private _HFldId As Nullable(Of Integer)

    '''<summary>
    '''There are no comments for Property IHorLeaveBlankInd in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IHorLeaveBlankInd() As Nullable(Of Single)

        Get
            Return Me._IHorLeaveBlankInd
        End Get
        Set
            ' There is no range check, so any Single value or Nothing is kept as given.
            Me.ReportPropertyChanging("IHorLeaveBlankInd")
            Me._IHorLeaveBlankInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IHorLeaveBlankInd")
        End Set
    End Property
    Private _IHorLeaveBlankInd As Nullable(Of Single)

    '''<summary>
    '''There are no comments for Property HFldIdCopyFrom in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HFldIdCopyFrom() As Nullable(Of Integer)

        Get
            Return Me._HFldIdCopyFrom
        End Get
        Set
            Me.ReportPropertyChanging("HFldIdCopyFrom")
            Me._HFldIdCopyFrom = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HFldIdCopyFrom")
        End Set
    End Property
    Private _HFldIdCopyFrom As Nullable(Of Integer)

    '''<summary>
    '''There are no comments for Property IHorOverrideText in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IHorOverrideText() As String

        Get
            Return Me._IHorOverrideText
        End Get
        Set
            Me.ReportPropertyChanging("IHorOverrideText")
            ' True permits Nothing for this nullable text; no length or content check is made
            ' here.
            Me._IHorOverrideText = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("IHorOverrideText")
        End Set
    End Property
    Private _IHorOverrideText As String

    #Region "Factory Method"

    '''<summary>
    '''Create a new InsrHCFAOverride object.
    '''</summary>
    Public Shared Function CreateInsrHCFAOverride(iHorId As Integer) As InsrHCFAOverride

        ' Only IHorId is set. Every other scalar and all three references start empty, so a caller
        ' links the company and fields afterwards.
        Dim newOverride As New InsrHCFAOverride()
        newOverride.IHorId = iHorId
        Return newOverride
    End Function

    #End Region

    #Region "Navigation Properties"

    '''<summary>
    '''There are no comments for InsuranceCompany in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "InsuranceCompanyInsrHCFAOverride", "InsuranceCompany")>  _
    Public Property InsuranceCompany() As InsuranceCompany

        Get
            ' Returns Nothing when the reference holds no entity, including when it has not been
            ' loaded. InsuranceCompanyReference.Load fetches it for an attached entity.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsuranceCompany)("OTModel.InsuranceCompanyInsrHCFAOverride", "InsuranceCompany").Value
        End Get
        Set
            ' Assigning Nothing removes the current company link. Assigning an entity replaces the
            ' link, and the relationship change is recorded by the tracker.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsuranceCompany)("OTModel.InsuranceCompanyInsrHCFAOverride", "InsuranceCompany").Value = value
        End Set
    End Property
    ''' <summary>
    ''' BrowsableAttribute(false) hides this from designer property grids. This property exposes the
    ''' EntityReference itself, with its loading state and Load, whereas InsuranceCompany only reads
    ''' and writes its Value.
    ''' </summary>
    <DataMemberAttribute(),  _
     BrowsableAttribute(false)>  _
    Public Property InsuranceCompanyReference() As System.Data.Objects.DataClasses.EntityReference(Of InsuranceCompany)

        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsuranceCompany)("OTModel.InsuranceCompanyInsrHCFAOverride", "InsuranceCompany")
        End Get
        Set
            ' A Nothing value is ignored. Otherwise the given reference is attached as this end of
            ' the association, as happens during deserialization.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of InsuranceCompany)("OTModel.InsuranceCompanyInsrHCFAOverride", "InsuranceCompany", value)
            End If
        End Set
    End Property

    '''<summary>
    '''There are no comments for HCFAFieldDetails in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "HCFAFieldInsrHCFAOverride", "HCFAField")>  _
    Public Property HCFAFieldDetails() As HCFAField

        Get
            ' Reads the HCFAFieldInsrHCFAOverride association, the same one
            ' HCFAField.InsrHCFAOverrides uses. Relationship fix-up therefore places this override
            ' in that field's collection when the reference is set.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HCFAField)("OTModel.HCFAFieldInsrHCFAOverride", "HCFAField").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HCFAField)("OTModel.HCFAFieldInsrHCFAOverride", "HCFAField").Value = value
        End Set
    End Property
    <DataMemberAttribute(),  _
     BrowsableAttribute(false)>  _
    Public Property HCFAFieldDetailsReference() As System.Data.Objects.DataClasses.EntityReference(Of HCFAField)

        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HCFAField)("OTModel.HCFAFieldInsrHCFAOverride", "HCFAField")
        End Get
        Set
            ' As with the company reference, Nothing leaves the current reference in place.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of HCFAField)("OTModel.HCFAFieldInsrHCFAOverride", "HCFAField", value)
            End If
        End Set
    End Property

    '''<summary>
    '''There are no comments for CopyFromFieldDetails in the schema.
    '''</summary>
    <DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "InsrHCFAOverrideHCFAField", "HCFAField"), _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()> _
    Public Property CopyFromFieldDetails() As HCFAField

        Get
            ' Goes through InsrHCFAOverrideHCFAField, the association paired with
            ' HCFAField.CopyFromOverrides. It can therefore name a different field from
            ' HCFAFieldDetails on the same override.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HCFAField)("OTModel.InsrHCFAOverrideHCFAField", "HCFAField").Value
        End Get
        Set
            ' Assigning Nothing clears only this copy-from link. HCFAFieldDetails belongs to a
            ' separate association and is unaffected.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HCFAField)("OTModel.InsrHCFAOverrideHCFAField", "HCFAField").Value = value
        End Set
    End Property
    <DataMemberAttribute(),  _
     BrowsableAttribute(false)>  _
    Public Property CopyFromFieldDetailsReference() As System.Data.Objects.DataClasses.EntityReference(Of HCFAField)

        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HCFAField)("OTModel.InsrHCFAOverrideHCFAField", "HCFAField")
        End Get
        Set
            ' Nothing is ignored here too, so this property cannot clear the link; assigning
            ' Nothing to CopyFromFieldDetails does that.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of HCFAField)("OTModel.InsrHCFAOverrideHCFAField", "HCFAField", value)
            End If
        End Set
    End Property
    #End Region

End Class
