' Represents one RemitsModel RemitClaimHeader row for the Entity Framework ObjectContext API: an
' integer key, nullable count and amount columns, two text columns and two relationships. Each
' scalar setter reports the change, stores the value through StructuralObject.SetValidValue, then
' reports completion, so the context's change tracker and PropertyChanged listeners see the write.
' Related rows are not kept in fields. The navigation properties ask the RelationshipManager for
' the RemitClaimDetail collection and the single RemitHeader reference, looked up by relationship
' and role name. CreateRemitClaimHeader fills only the key, the one column declared non-nullable.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="RemitsModel", Name:="RemitClaimHeader")>
<Serializable()>
<DataContract(IsReference:=True)>
Partial Public Class RemitClaimHeader
    Inherits EntityObject

    ''' <summary>
    ''' Builds a detached entity with only its key set; every other property stays Nothing until
    ''' assigned, which the model allows because each is declared IsNullable:=True.
    ''' </summary>
    Shared Function CreateRemitClaimHeader(claimHeaderKey As Integer) As RemitClaimHeader

        Dim remitClaimHeader As New RemitClaimHeader
        ' Goes through the property rather than the field so the change is reported; for example
        ' CreateRemitClaimHeader(42) yields ClaimHeaderKey 42 with HeaderKey and all totals
        ' Nothing, while passing 0 matches the field's default and raises no notifications.
        remitClaimHeader.ClaimHeaderKey = claimHeaderKey
        Return remitClaimHeader

    End Function

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ClaimHeaderKey() As Integer
        Get
            Return _ClaimHeaderKey
        End Get
        Set(value As Integer)
            ' Unlike the other setters, the key setter skips the Changing/Changed pair when the
            ' value is unchanged, so re-assigning the current key does not touch the tracker.
            If _ClaimHeaderKey <> value Then
                ' ReportPropertyChanging must come before the field write so the change tracker
                ' can capture the original value; for a key property on an entity the context
                ' already tracks, the tracker rejects the change at this point.
                ReportPropertyChanging("ClaimHeaderKey")
                ' SetValidValue on a non-nullable Integer returns the value as given.
                _ClaimHeaderKey = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ClaimHeaderKey")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HeaderKey() As Nullable(Of Integer)
        Get
            Return _HeaderKey
        End Get
        Set(value As Nullable(Of Integer))
            ' No equality check here, so assigning the value HeaderKey already holds still raises
            ' both notifications and can mark the property modified.
            ReportPropertyChanging("HeaderKey")
            ' For Nullable(Of Integer) SetValidValue accepts Nothing and passes the value through.
            _HeaderKey = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("HeaderKey")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderID_2000_TS301() As String
        Get
            Return _ProviderID_2000_TS301
        End Get
        Set(value As String)
            ReportPropertyChanging("ProviderID_2000_TS301")
            ' The True argument tells SetValidValue that Nothing is permitted; with False, a
            ' Nothing string would raise a ConstraintException instead of being stored.
            _ProviderID_2000_TS301 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderID_2000_TS301")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FacilityCode_2000_TS302() As String
        Get
            Return _FacilityCode_2000_TS302
        End Get
        Set(value As String)
            ReportPropertyChanging("FacilityCode_2000_TS302")
            ' Same nullable string handling as ProviderID_2000_TS301, and the property name passed
            ' to both reports must match the property exactly for the tracker to find it.
            _FacilityCode_2000_TS302 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FacilityCode_2000_TS302")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalClaimCount_2000_TS304() As Nullable(Of Integer)
        Get
            Return _TotalClaimCount_2000_TS304
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("TotalClaimCount_2000_TS304")
            ' Count columns are Nullable(Of Integer), so Nothing means no value was recorded,
            ' which is distinct from a count of zero.
            _TotalClaimCount_2000_TS304 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalClaimCount_2000_TS304")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalChargeAmt_2000_TS305() As Nullable(Of Decimal)
        Get
            Return _TotalChargeAmt_2000_TS305
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalChargeAmt_2000_TS305")
            ' Amount columns use Nullable(Of Decimal); the value is stored as given, with no
            ' rounding or range check in this setter.
            _TotalChargeAmt_2000_TS305 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalChargeAmt_2000_TS305")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalMSPAmt_2000_TS313() As Nullable(Of Decimal)
        Get
            Return _TotalMSPAmt_2000_TS313
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalMSPAmt_2000_TS313")
            _TotalMSPAmt_2000_TS313 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalMSPAmt_2000_TS313")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalNonLabAmt_2000_TS315() As Nullable(Of Decimal)
        Get
            Return _TotalNonLabAmt_2000_TS315
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalNonLabAmt_2000_TS315")
            _TotalNonLabAmt_2000_TS315 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalNonLabAmt_2000_TS315")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalHCPCSChargeAmt_2000_TS317() As Nullable(Of Decimal)
        Get
            Return _TotalHCPCSChargeAmt_2000_TS317
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalHCPCSChargeAmt_2000_TS317")
            _TotalHCPCSChargeAmt_2000_TS317 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalHCPCSChargeAmt_2000_TS317")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalHCPCSPayAmt_2000_TS318() As Nullable(Of Decimal)
        Get
            Return _TotalHCPCSPayAmt_2000_TS318
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalHCPCSPayAmt_2000_TS318")
            _TotalHCPCSPayAmt_2000_TS318 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalHCPCSPayAmt_2000_TS318")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalProfCompCmt_2000_TS320() As Nullable(Of Decimal)
        Get
            Return _TotalProfCompCmt_2000_TS320
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalProfCompCmt_2000_TS320")
            _TotalProfCompCmt_2000_TS320 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalProfCompCmt_2000_TS320")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalPatLiabMetAmt_2000_TS321() As Nullable(Of Decimal)
        Get
            Return _TotalPatLiabMetAmt_2000_TS321
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalPatLiabMetAmt_2000_TS321")
            _TotalPatLiabMetAmt_2000_TS321 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalPatLiabMetAmt_2000_TS321")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalPatReimbAmt_2000_TS322() As Nullable(Of Decimal)
        Get
            Return _TotalPatReimbAmt_2000_TS322
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalPatReimbAmt_2000_TS322")
            _TotalPatReimbAmt_2000_TS322 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalPatReimbAmt_2000_TS322")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalPIPCount_2000_TS323() As Nullable(Of Integer)
        Get
            Return _TotalPIPCount_2000_TS323
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("TotalPIPCount_2000_TS323")
            ' Stored through the same Changing, SetValidValue, Changed sequence as the other
            ' nullable counts.
            _TotalPIPCount_2000_TS323 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalPIPCount_2000_TS323")
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalPIPAdjAmt_2000_TS324() As Nullable(Of Decimal)
        Get
            Return _TotalPIPAdjAmt_2000_TS324
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalPIPAdjAmt_2000_TS324")
            ' This is the last scalar property; any new column added to the entity needs the same
            ' three-step setter to stay visible to change tracking.
            _TotalPIPAdjAmt_2000_TS324 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalPIPAdjAmt_2000_TS324")
        End Set
    End Property
    ''' <summary>
    ''' Backing fields hold only scalar values; an Integer starts at 0 and every Nullable and String
    ''' field starts as Nothing until a setter or the context's materializer fills it.
    ''' </summary>
    Private _ClaimHeaderKey As Integer
    Private _HeaderKey As Nullable(Of Integer)
    Private _ProviderID_2000_TS301 As String
    Private _FacilityCode_2000_TS302 As String
    Private _TotalClaimCount_2000_TS304 As Nullable(Of Integer)
    Private _TotalChargeAmt_2000_TS305 As Nullable(Of Decimal)
    Private _TotalMSPAmt_2000_TS313 As Nullable(Of Decimal)
    Private _TotalNonLabAmt_2000_TS315 As Nullable(Of Decimal)
    Private _TotalHCPCSChargeAmt_2000_TS317 As Nullable(Of Decimal)
    Private _TotalHCPCSPayAmt_2000_TS318 As Nullable(Of Decimal)
    Private _TotalProfCompCmt_2000_TS320 As Nullable(Of Decimal)
    Private _TotalPatLiabMetAmt_2000_TS321 As Nullable(Of Decimal)
    Private _TotalPatReimbAmt_2000_TS322 As Nullable(Of Decimal)
    Private _TotalPIPCount_2000_TS323 As Nullable(Of Integer)
    Private _TotalPIPAdjAmt_2000_TS324 As Nullable(Of Decimal)

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitClaimHeaderRemitClaimDetail", "RemitClaimDetail")>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    Public Property RemitClaimDetails() As EntityCollection(Of RemitClaimDetail)
        Get
            ' The collection is owned by the RelationshipManager and found by the fully qualified
            ' relationship name plus the target role, so both strings must match the model or the
            ' lookup fails.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RemitClaimDetail)("RemitsModel.RemitClaimHeaderRemitClaimDetail", "RemitClaimDetail")
        End Get
        Set(value As EntityCollection(Of RemitClaimDetail))
            ' A Nothing assignment is ignored, so this setter cannot detach the collection; it
            ' exists to hand a collection to the RelationshipManager, as happens when the entity
            ' is deserialized.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedCollection binds the supplied collection to this entity's
                ' relationship instead of copying items into the current one.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RemitClaimDetail)("RemitsModel.RemitClaimHeaderRemitClaimDetail", "RemitClaimDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitHeaderRemitClaimHeader", "RemitHeader")>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    Public Property RemitHeader() As RemitHeader
        Get
            ' Returns the Value of the reference, which is Nothing when no RemitHeader is attached
            ' or loaded; the NavigationProperty attribute above ties this to the RemitHeader role.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitHeader)("RemitsModel.RemitHeaderRemitClaimHeader", "RemitHeader").Value
        End Get
        Set(value As RemitHeader)
            ' Assigning through the EntityReference updates the relationship in the tracker, and
            ' assigning Nothing removes this claim header's link to its RemitHeader.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitHeader)("RemitsModel.RemitHeaderRemitClaimHeader", "RemitHeader").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property RemitHeaderReference() As EntityReference(Of RemitHeader)
        Get
            ' Exposes the EntityReference itself so callers can call Load or read its EntityKey
            ' without going through Value; Browsable False keeps it out of designer property
            ' grids.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitHeader)("RemitsModel.RemitHeaderRemitClaimHeader", "RemitHeader")
        End Get
        Set(value As EntityReference(Of RemitHeader))
            ' As with the collection setter, Nothing is ignored so an existing reference is never
            ' cleared here.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedReference attaches the given reference to this entity's
                ' relationship, the counterpart of InitializeRelatedCollection for the
                ' single-valued RemitHeader end.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RemitHeader)("RemitsModel.RemitHeaderRemitClaimHeader", "RemitHeader", value)
            End If
        End Set
    End Property

#End Region

End Class
