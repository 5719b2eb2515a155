' Maps one RemitServiceLineDetail entity of the RemitsModel conceptual model onto an Entity
' Framework EntityObject, so that an object context can track, save and load it. Each scalar
' property wraps a private backing field. Every write is bracketed by ReportPropertyChanging and
' ReportPropertyChanged, which is how the context's change tracker learns of edits. The navigation
' properties hold no state of their own; they delegate to the RelationshipManager. It links one
' line to a RemitClaimDetail, a qryRemitAdjPatientResponsibility, and collections of adjustments,
' remarks and amounts.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

''' <summary>
''' NamespaceName and Name must match the entity type in the RemitsModel conceptual model exactly,
''' because the mapping is resolved by these strings at run time. IsReference on the data contract
''' lets DataContractSerializer write this object once and refer to it afterwards, so the two-way
''' links between a line and its related entities serialize as references instead of looping
''' forever.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="RemitsModel", Name:="RemitServiceLineDetail")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class RemitServiceLineDetail
    Inherits EntityObject
    #Region "Factory Method"

    '''<summary>
    '''Create a new RemitServiceLineDetail object.
    '''</summary>
    '''<param name="serviceLineKey">Initial value of ServiceLineKey.</param>
    Public Shared Function CreateRemitServiceLineDetail(serviceLineKey As Integer) As RemitServiceLineDetail
        ' An object made with New belongs to no object context, so nothing about it is tracked
        ' until a caller adds or attaches it.
        Dim newServiceLineDetail As New RemitServiceLineDetail()
        ' Only the key is set here; every other property is a Nullable or a String and starts as
        ' Nothing. For example, CreateRemitServiceLineDetail(12) yields a line whose
        ' ServiceLineKey is 12 and whose amounts, dates and identifiers are all Nothing.
        newServiceLineDetail.ServiceLineKey = serviceLineKey
        Return newServiceLineDetail
    End Function
    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' EntityKeyProperty marks this as the entity key. IsNullable False tells the model a value is
    ''' required, but an Integer always holds one, so an object built with New instead of the
    ''' factory carries key 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ServiceLineKey As Integer
        Get
            Return _ServiceLineKey
        End Get
        Set
            ' Only this setter compares before writing. Assigning 5 to a key that already holds 5
            ' raises no events and leaves tracking untouched. The other setters below raise both
            ' events on every assignment, equal or not.
            If _ServiceLineKey <> value Then
                ' On an entity attached to a context, the tracker refuses a change to a key
                ' property, so a different key can only be set before the object is added or
                ' attached. Changing must also precede the write so that the original value can be
                ' captured.
                ReportPropertyChanging("ServiceLineKey")
                _ServiceLineKey = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ServiceLineKey")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Writing this field directly instead of through the property would skip both change events,
    ''' so the context would never see the edit.
    ''' </summary>
    Private _ServiceLineKey As Integer

    ''' <summary>
    ''' A Nullable(Of Integer) matches IsNullable True in the attribute, so both Nothing and any
    ''' Integer are accepted and stored unchanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ClaimDetailsKey As Nullable(Of Integer)
        Get
            Return _ClaimDetailsKey
        End Get
        Set
            ' No equality check here. Setting ClaimDetailsKey to 7 when it is already 7 still
            ' raises both events, and a tracked entity can then be reported as having this
            ' property modified.
            ReportPropertyChanging("ClaimDetailsKey")
            _ClaimDetailsKey = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClaimDetailsKey")
        End Set
    End Property
    Private _ClaimDetailsKey As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProcedureCode_2110_SVC01 As String
        Get
            Return _ProcedureCode_2110_SVC01
        End Get
        Set
            ReportPropertyChanging("ProcedureCode_2110_SVC01")
            ' The True argument to SetValidValue declares the string nullable, so Nothing is
            ' stored as is; with False the call would throw on Nothing. Every string setter in
            ' this class passes True, and none trims, checks length or checks format.
            _ProcedureCode_2110_SVC01 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProcedureCode_2110_SVC01")
        End Set
    End Property
    Private _ProcedureCode_2110_SVC01 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProcedureCodeMod_2110_SVC01 As String
        Get
            Return _ProcedureCodeMod_2110_SVC01
        End Get
        Set
            ReportPropertyChanging("ProcedureCodeMod_2110_SVC01")
            _ProcedureCodeMod_2110_SVC01 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProcedureCodeMod_2110_SVC01")
        End Set
    End Property
    Private _ProcedureCodeMod_2110_SVC01 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LineChargeAmount_2110_SVC02 As Nullable(Of Decimal)
        Get
            Return _LineChargeAmount_2110_SVC02
        End Get
        Set
            ReportPropertyChanging("LineChargeAmount_2110_SVC02")
            ' SetValidValue adds no range check for a Nullable(Of Decimal), so negative or zero
            ' charges are stored as given.
            _LineChargeAmount_2110_SVC02 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LineChargeAmount_2110_SVC02")
        End Set
    End Property
    Private _LineChargeAmount_2110_SVC02 As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LinePaymentAmount_2110_SVC03 As Nullable(Of Decimal)
        Get
            Return _LinePaymentAmount_2110_SVC03
        End Get
        Set
            ' Nothing in this class relates the payment to the charge. A payment of 120 against a
            ' charge of 100, or a payment with no charge at all, is accepted without complaint.
            ReportPropertyChanging("LinePaymentAmount_2110_SVC03")
            _LinePaymentAmount_2110_SVC03 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LinePaymentAmount_2110_SVC03")
        End Set
    End Property
    Private _LinePaymentAmount_2110_SVC03 As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NUBCRevenueCode_2110_SVC04 As String
        Get
            Return _NUBCRevenueCode_2110_SVC04
        End Get
        Set
            ReportPropertyChanging("NUBCRevenueCode_2110_SVC04")
            _NUBCRevenueCode_2110_SVC04 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NUBCRevenueCode_2110_SVC04")
        End Set
    End Property
    Private _NUBCRevenueCode_2110_SVC04 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LineUnits_2110_SVC05 As Nullable(Of Integer)
        Get
            Return _LineUnits_2110_SVC05
        End Get
        Set
            ReportPropertyChanging("LineUnits_2110_SVC05")
            ' Units are whole numbers here, so a fractional unit count must be converted by the
            ' caller before assignment; Nothing means no count is held.
            _LineUnits_2110_SVC05 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LineUnits_2110_SVC05")
        End Set
    End Property
    Private _LineUnits_2110_SVC05 As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OrigProcedureCode_2110_SVC06 As String
        Get
            Return _OrigProcedureCode_2110_SVC06
        End Get
        Set
            ReportPropertyChanging("OrigProcedureCode_2110_SVC06")
            _OrigProcedureCode_2110_SVC06 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OrigProcedureCode_2110_SVC06")
        End Set
    End Property
    Private _OrigProcedureCode_2110_SVC06 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OrigProcedureCodeMod_2110_SVC06 As String
        Get
            Return _OrigProcedureCodeMod_2110_SVC06
        End Get
        Set
            ReportPropertyChanging("OrigProcedureCodeMod_2110_SVC06")
            _OrigProcedureCodeMod_2110_SVC06 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OrigProcedureCodeMod_2110_SVC06")
        End Set
    End Property
    Private _OrigProcedureCodeMod_2110_SVC06 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OrigLineUnits_2110_SVC07 As Nullable(Of Integer)
        Get
            Return _OrigLineUnits_2110_SVC07
        End Get
        Set
            ReportPropertyChanging("OrigLineUnits_2110_SVC07")
            ' Kept separately from LineUnits_2110_SVC05. The two unit counts are never compared or
            ' copied into each other, so either can be set without the other.
            _OrigLineUnits_2110_SVC07 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OrigLineUnits_2110_SVC07")
        End Set
    End Property
    Private _OrigLineUnits_2110_SVC07 As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ServiceStartDate_2110_DTM02 As Nullable(Of Date)
        Get
            Return _ServiceStartDate_2110_DTM02
        End Get
        Set
            ReportPropertyChanging("ServiceStartDate_2110_DTM02")
            ' The start, end and single dates are three independent properties. A line can carry
            ' any combination of them, or none, and an end date earlier than the start date is
            ' accepted.
            _ServiceStartDate_2110_DTM02 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ServiceStartDate_2110_DTM02")
        End Set
    End Property
    Private _ServiceStartDate_2110_DTM02 As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ServiceEndDate_2110_DTM02 As Nullable(Of Date)
        Get
            Return _ServiceEndDate_2110_DTM02
        End Get
        Set
            ReportPropertyChanging("ServiceEndDate_2110_DTM02")
            _ServiceEndDate_2110_DTM02 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ServiceEndDate_2110_DTM02")
        End Set
    End Property
    Private _ServiceEndDate_2110_DTM02 As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ServiceSingleDate_2110_DTM02 As Nullable(Of Date)
        Get
            Return _ServiceSingleDate_2110_DTM02
        End Get
        Set
            ReportPropertyChanging("ServiceSingleDate_2110_DTM02")
            ' Setting the single date clears neither the start nor the end date, so code reading
            ' these must decide which one to trust when several are filled.
            _ServiceSingleDate_2110_DTM02 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ServiceSingleDate_2110_DTM02")
        End Set
    End Property
    Private _ServiceSingleDate_2110_DTM02 As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PriorAuth_2110_REF02 As String
        Get
            Return _PriorAuth_2110_REF02
        End Get
        Set
            ReportPropertyChanging("PriorAuth_2110_REF02")
            ' Like every string column here, an empty string and Nothing are both stored and stay
            ' distinct; no setter converts one into the other.
            _PriorAuth_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PriorAuth_2110_REF02")
        End Set
    End Property
    Private _PriorAuth_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LineItemControlNum_2110_REF02 As String
        Get
            Return _LineItemControlNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("LineItemControlNum_2110_REF02")
            _LineItemControlNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LineItemControlNum_2110_REF02")
        End Set
    End Property
    Private _LineItemControlNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HealthPolicyID_2110_REF02 As String
        Get
            Return _HealthPolicyID_2110_REF02
        End Get
        Set
            ReportPropertyChanging("HealthPolicyID_2110_REF02")
            _HealthPolicyID_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("HealthPolicyID_2110_REF02")
        End Set
    End Property
    Private _HealthPolicyID_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvStateLicNum_2110_REF02 As String
        Get
            Return _RendProvStateLicNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvStateLicNum_2110_REF02")
            _RendProvStateLicNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvStateLicNum_2110_REF02")
        End Set
    End Property
    Private _RendProvStateLicNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvBlueCrossNum_2110_REF02 As String
        Get
            Return _RendProvBlueCrossNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvBlueCrossNum_2110_REF02")
            _RendProvBlueCrossNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvBlueCrossNum_2110_REF02")
        End Set
    End Property
    Private _RendProvBlueCrossNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvBlueShieldNum_2110_REF02 As String
        Get
            Return _RendProvBlueShieldNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvBlueShieldNum_2110_REF02")
            _RendProvBlueShieldNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvBlueShieldNum_2110_REF02")
        End Set
    End Property
    Private _RendProvBlueShieldNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvMedicareNum_2110_REF02 As String
        Get
            Return _RendProvMedicareNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvMedicareNum_2110_REF02")
            _RendProvMedicareNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvMedicareNum_2110_REF02")
        End Set
    End Property
    Private _RendProvMedicareNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvMedicaidNum_2110_REF02 As String
        Get
            Return _RendProvMedicaidNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvMedicaidNum_2110_REF02")
            _RendProvMedicaidNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvMedicaidNum_2110_REF02")
        End Set
    End Property
    Private _RendProvMedicaidNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvUPINNum_2110_REF02 As String
        Get
            Return _RendProvUPINNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvUPINNum_2110_REF02")
            _RendProvUPINNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvUPINNum_2110_REF02")
        End Set
    End Property
    Private _RendProvUPINNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvChampusNum_2110_REF02 As String
        Get
            Return _RendProvChampusNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvChampusNum_2110_REF02")
            _RendProvChampusNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvChampusNum_2110_REF02")
        End Set
    End Property
    Private _RendProvChampusNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvFacilityID_2110_REF02 As String
        Get
            Return _RendProvFacilityID_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvFacilityID_2110_REF02")
            _RendProvFacilityID_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvFacilityID_2110_REF02")
        End Set
    End Property
    Private _RendProvFacilityID_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvPharmNum_2110_REF02 As String
        Get
            Return _RendProvPharmNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvPharmNum_2110_REF02")
            _RendProvPharmNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvPharmNum_2110_REF02")
        End Set
    End Property
    Private _RendProvPharmNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvCommercialNum_2110_REF02 As String
        Get
            Return _RendProvCommercialNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvCommercialNum_2110_REF02")
            _RendProvCommercialNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvCommercialNum_2110_REF02")
        End Set
    End Property
    Private _RendProvCommercialNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvHNPI_2110_REF02 As String
        Get
            Return _RendProvHNPI_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvHNPI_2110_REF02")
            _RendProvHNPI_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvHNPI_2110_REF02")
        End Set
    End Property
    Private _RendProvHNPI_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvSSN_2110_REF02 As String
        Get
            Return _RendProvSSN_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvSSN_2110_REF02")
            _RendProvSSN_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvSSN_2110_REF02")
        End Set
    End Property
    Private _RendProvSSN_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RendProvTaxIDNum_2110_REF02 As String
        Get
            Return _RendProvTaxIDNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("RendProvTaxIDNum_2110_REF02")
            _RendProvTaxIDNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RendProvTaxIDNum_2110_REF02")
        End Set
    End Property
    Private _RendProvTaxIDNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AuthNum_2110_REF02 As String
        Get
            Return _AuthNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("AuthNum_2110_REF02")
            _AuthNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AuthNum_2110_REF02")
        End Set
    End Property
    Private _AuthNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LocationNum_2110_REF02 As String
        Get
            Return _LocationNum_2110_REF02
        End Get
        Set
            ReportPropertyChanging("LocationNum_2110_REF02")
            _LocationNum_2110_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LocationNum_2110_REF02")
        End Set
    End Property
    Private _LocationNum_2110_REF02 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProcessedOn As Nullable(Of Date)
        Get
            Return _ProcessedOn
        End Get
        Set
            ' ProcessedOn and ProcessedBy are ordinary nullable columns. Nothing in this class
            ' sets them, so they stay Nothing until a caller assigns them.
            ReportPropertyChanging("ProcessedOn")
            _ProcessedOn = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProcessedOn")
        End Set
    End Property
    Private _ProcessedOn As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProcessedBy As String
        Get
            Return _ProcessedBy
        End Get
        Set
            ReportPropertyChanging("ProcessedBy")
            _ProcessedBy = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProcessedBy")
        End Set
    End Property
    Private _ProcessedBy As String

    #End Region
    #Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore stop the XML and SOAP serializers from following this link, which
    ''' they would otherwise walk from the line to its claim detail and back. DataMember keeps it in
    ''' DataContract serialization, where IsReference on the class handles the cycle.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitClaimDetailRemitServiceLineDetail", "RemitClaimDetail")>
    Public Property RemitClaimDetail As RemitClaimDetail
        Get
            ' The getter returns the Value of the EntityReference, which is Nothing when no claim
            ' detail is linked or loaded. Whether reading it triggers a load depends on the
            ' context's lazy-loading setting.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitClaimDetail)("RemitsModel.RemitClaimDetailRemitServiceLineDetail", "RemitClaimDetail").Value
        End Get
        Set
            ' Assigning Value goes through the RelationshipManager, so the relationship is changed
            ' on both ends. Assigning Nothing removes the link to the current claim detail.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitClaimDetail)("RemitsModel.RemitClaimDetailRemitServiceLineDetail", "RemitClaimDetail").Value = value
        End Set
    End Property

    ''' <summary>
    ''' This exposes the EntityReference itself rather than the entity it points to, giving callers
    ''' its Load method and its EntityKey. Browsable False hides it from designers and property
    ''' grids.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property RemitClaimDetailReference As EntityReference(Of RemitClaimDetail)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitClaimDetail)("RemitsModel.RemitClaimDetailRemitServiceLineDetail", "RemitClaimDetail")
        End Get
        Set
            ' Nothing is ignored, so this property can replace the reference but never clear it. A
            ' non-empty value, such as one restored by DataContract deserialization, is attached
            ' to this object with InitializeRelatedReference.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RemitClaimDetail)("RemitsModel.RemitClaimDetailRemitServiceLineDetail", "RemitClaimDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Adjustments, remarks and amounts are collections reached through the same pattern of a
    ''' namespace-qualified relationship name and a role name. Both strings must match the model, or
    ''' the RelationshipManager throws when the property is used.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitServiceLineDetailRemitServiceLineAdjustment", "RemitServiceLineAdjustment")>
    Public Property RemitServiceLineAdjustments As EntityCollection(Of RemitServiceLineAdjustment)
        Get
            ' The RelationshipManager supplies the collection. Adding to it or removing from it
            ' changes which adjustments the context will save as belonging to this line.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RemitServiceLineAdjustment)("RemitsModel.RemitServiceLineDetailRemitServiceLineAdjustment", "RemitServiceLineAdjustment")
        End Get
        Set
            ' A Nothing value is skipped, leaving the current collection in place. Otherwise
            ' InitializeRelatedCollection attaches the supplied collection, which is how a
            ' deserialized line gets its adjustments back.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RemitServiceLineAdjustment)("RemitsModel.RemitServiceLineDetailRemitServiceLineAdjustment", "RemitServiceLineAdjustment", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitServiceLineDetailRemitServiceLineRemark", "RemitServiceLineRemark")>
    Public Property RemitServiceLineRemarks As EntityCollection(Of RemitServiceLineRemark)
        Get
            ' A line with no remarks yields an empty collection. Code can iterate the result
            ' without first testing it for Nothing.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RemitServiceLineRemark)("RemitsModel.RemitServiceLineDetailRemitServiceLineRemark", "RemitServiceLineRemark")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RemitServiceLineRemark)("RemitsModel.RemitServiceLineDetailRemitServiceLineRemark", "RemitServiceLineRemark", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitServiceLineDetailRemitServiceLineAmount", "RemitServiceLineAmount")>
    Public Property RemitServiceLineAmounts As EntityCollection(Of RemitServiceLineAmount)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RemitServiceLineAmount)("RemitsModel.RemitServiceLineDetailRemitServiceLineAmount", "RemitServiceLineAmount")
        End Get
        Set
            If value IsNot Nothing Then
                ' The relationship and role strings appear in both the getter and the setter.
                ' Renaming the relationship in the model means changing both places together, or
                ' reads and deserialization will disagree.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RemitServiceLineAmount)("RemitsModel.RemitServiceLineDetailRemitServiceLineAmount", "RemitServiceLineAmount", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Modeled as a single reference, unlike the three collections above, so a line relates to at
    ''' most one qryRemitAdjPatientResponsibility at a time.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitServiceLineDetailqryRemitAdjPatientResponsibility", "qryRemitAdjPatientResponsibility")>
    Public Property qryRemitAdjPatientResponsibility As qryRemitAdjPatientResponsibility
        Get
            ' Returns Nothing when no related row is linked or loaded. A caller that needs it on a
            ' detached line must load it before the line leaves its context.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of qryRemitAdjPatientResponsibility)("RemitsModel.RemitServiceLineDetailqryRemitAdjPatientResponsibility", "qryRemitAdjPatientResponsibility").Value
        End Get
        Set
            ' Assignment goes through the same reference that the getter reads, so setting Nothing
            ' removes the link and setting another object replaces it.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of qryRemitAdjPatientResponsibility)("RemitsModel.RemitServiceLineDetailqryRemitAdjPatientResponsibility", "qryRemitAdjPatientResponsibility").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property qryRemitAdjPatientResponsibilityReference As EntityReference(Of qryRemitAdjPatientResponsibility)
        Get
            ' Gives callers the reference object for explicit loading or for reading the related
            ' key without fetching the entity; Browsable False again keeps it out of designers.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of qryRemitAdjPatientResponsibility)("RemitsModel.RemitServiceLineDetailqryRemitAdjPatientResponsibility", "qryRemitAdjPatientResponsibility")
        End Get
        Set
            ' As with RemitClaimDetailReference, Nothing is skipped. Only a non-empty reference is
            ' attached, and that is the path deserialization uses to restore the link.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of qryRemitAdjPatientResponsibility)("RemitsModel.RemitServiceLineDetailqryRemitAdjPatientResponsibility", "qryRemitAdjPatientResponsibility", value)
            End If
        End Set
    End Property

    #End Region
End Class
