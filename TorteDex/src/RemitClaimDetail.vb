' Maps one RemitClaimDetail entity of the RemitsModel conceptual model onto an Entity Framework
' EntityObject. It holds claim-level values as scalar properties and links to one RemitClaimHeader
' and to collections of adjustments, amounts and service line details. Every scalar setter wraps
' its store between ReportPropertyChanging and ReportPropertyChanged, so an ObjectContext tracking
' the entity records the change and bound listeners get PropertyChanged. Navigation properties
' keep no fields; they read and write through the RelationshipManager using the association and
' role names in their attributes, and those strings must match the model. CreateRemitClaimDetail
' sets only the key and leaves every other property at Nothing. Option Strict Off lets implicit
' narrowing conversions and late binding compile anywhere in this file.
Option Strict Off
Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="RemitsModel", Name:="RemitClaimDetail")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class RemitClaimDetail
    Inherits EntityObject
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ClaimDetailsKey() As Integer
        Get
            Return Me._ClaimDetailsKey
        End Get
        Set
            ' Only the key setter compares before reporting. Assigning the same key, for example
            ' 42 over 42, skips both notifications, while every other setter here reports even an
            ' unchanged value. Entity Framework refuses a key change on an entity attached to a
            ' context, so this guard lets code re-assign an identical key without reaching that
            ' check.
            If (Me._ClaimDetailsKey <> Value) Then
                ' ReportPropertyChanging has to run before the field changes so the tracker sees
                ' the old value. The string passed must name a mapped property of this entity.
                Me.ReportPropertyChanging("ClaimDetailsKey")
                ' SetValidValue returns a plain Integer unchanged, so the stored key equals the
                ' argument.
                Me._ClaimDetailsKey = StructuralObject.SetValidValue(value)
                ' Runs after the store; it marks the key as changed for the tracker and raises
                ' PropertyChanged.
                Me.ReportPropertyChanged("ClaimDetailsKey")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Starts at 0 and keeps that value until the key setter or CreateRemitClaimDetail assigns one.
    ''' </summary>
    Private _ClaimDetailsKey As Integer
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClaimHeaderKey() As System.Nullable(Of Integer)
        Get
            Return Me._ClaimHeaderKey
        End Get
        Set
            ' There is no equality guard here, so writing 7 over 7 still reports ClaimHeaderKey as
            ' changed to the tracker.
            Me.ReportPropertyChanging("ClaimHeaderKey")
            ' A Nullable(Of Integer) passes through SetValidValue as given, Nothing included,
            ' because the attribute declares the column nullable.
            Me._ClaimHeaderKey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClaimHeaderKey")
        End Set
    End Property
    ''' <summary>
    ''' No code in this class copies between this field and the RemitClaimHeader navigation
    ''' property; each is set on its own.
    ''' </summary>
    Private _ClaimHeaderKey As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PatControlNum_2100_CLP01() As String
        Get
            Return Me._PatControlNum_2100_CLP01
        End Get
        Set
            ' Same bracket pattern as the key, but without a comparison, so every assignment
            ' counts as a change.
            Me.ReportPropertyChanging("PatControlNum_2100_CLP01")
            ' The True argument is the nullability flag. With True, SetValidValue lets Nothing
            ' through; with False it would raise a ConstraintException on Nothing. No trimming or
            ' length check is applied, so text longer than the column reaches the store untouched.
            Me._PatControlNum_2100_CLP01 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PatControlNum_2100_CLP01")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned. If the entity is saved without a value here, the store receives
    ''' NULL.
    ''' </summary>
    Private _PatControlNum_2100_CLP01 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClmStatusCode_2100_CLP02() As String
        Get
            Return Me._ClmStatusCode_2100_CLP02
        End Get
        Set
            ' The status is stored as text. A value such as "1" stays a string, and this class
            ' attaches no meaning to the code.
            Me.ReportPropertyChanging("ClmStatusCode_2100_CLP02")
            ' Any string is accepted, including Nothing, since the flag passed is True.
            Me._ClmStatusCode_2100_CLP02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ClmStatusCode_2100_CLP02")
        End Set
    End Property
    ''' <summary>
    ''' Holds whatever text was last assigned, or Nothing.
    ''' </summary>
    Private _ClmStatusCode_2100_CLP02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TotalChargeAmt_2100_CLP03() As System.Nullable(Of Decimal)
        Get
            Return Me._TotalChargeAmt_2100_CLP03
        End Get
        Set
            ' Decimal amounts are kept exactly as passed, with no rounding or scale applied here.
            ' For example, 125.456 keeps three places, and fitting it to the column's precision is
            ' left to the store.
            Me.ReportPropertyChanging("TotalChargeAmt_2100_CLP03")
            ' Nothing passes through for a Nullable(Of Decimal); the single-argument overload has
            ' no nullability flag to check.
            Me._TotalChargeAmt_2100_CLP03 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalChargeAmt_2100_CLP03")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned, which is different from an amount of zero.
    ''' </summary>
    Private _TotalChargeAmt_2100_CLP03 As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TotalPayAmt_2100_CLP04() As System.Nullable(Of Decimal)
        Get
            Return Me._TotalPayAmt_2100_CLP04
        End Get
        Set
            ' No relation between the charge, pay and patient responsibility amounts is enforced.
            ' A pay amount of 150 against a charge of 100 is stored as set.
            Me.ReportPropertyChanging("TotalPayAmt_2100_CLP04")
            ' Negative amounts pass through as well; SetValidValue checks no sign or range.
            Me._TotalPayAmt_2100_CLP04 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalPayAmt_2100_CLP04")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned; 0D and Nothing are separate states and reach the store as zero and
    ''' NULL.
    ''' </summary>
    Private _TotalPayAmt_2100_CLP04 As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TotalPatResp_2100_CLP05() As System.Nullable(Of Decimal)
        Get
            Return Me._TotalPatResp_2100_CLP05
        End Get
        Set
            ' Reported as changed on every assignment, so re-writing the same amount still marks
            ' the property for the next save.
            Me.ReportPropertyChanging("TotalPatResp_2100_CLP05")
            ' Nullable decimal, kept as passed, like the other amount properties.
            Me._TotalPatResp_2100_CLP05 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalPatResp_2100_CLP05")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _TotalPatResp_2100_CLP05 As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClaimFilingInd_2100_CLP06() As String
        Get
            Return Me._ClaimFilingInd_2100_CLP06
        End Get
        Set
            ' The indicator is free text; no list of allowed values is checked before storing.
            Me.ReportPropertyChanging("ClaimFilingInd_2100_CLP06")
            ' Nothing allowed because the nullability flag is True.
            Me._ClaimFilingInd_2100_CLP06 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ClaimFilingInd_2100_CLP06")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _ClaimFilingInd_2100_CLP06 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PayerClaimControlNum_2100_CLP07() As String
        Get
            Return Me._PayerClaimControlNum_2100_CLP07
        End Get
        Set
            ' The entity enforces no uniqueness on this value. Two details may carry the same
            ' number, and only ClaimDetailsKey identifies a row to the context.
            Me.ReportPropertyChanging("PayerClaimControlNum_2100_CLP07")
            ' Stored as given; comparisons elsewhere would be ordinal text comparisons, not
            ' numeric ones.
            Me._PayerClaimControlNum_2100_CLP07 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayerClaimControlNum_2100_CLP07")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _PayerClaimControlNum_2100_CLP07 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FacilityCode_2100_CLP08() As String
        Get
            Return Me._FacilityCode_2100_CLP08
        End Get
        Set
            ' Because the value is a String, leading zeros survive: "011" stays "011" rather than
            ' becoming 11.
            Me.ReportPropertyChanging("FacilityCode_2100_CLP08")
            ' Nothing passes because the flag is True.
            Me._FacilityCode_2100_CLP08 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FacilityCode_2100_CLP08")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _FacilityCode_2100_CLP08 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClaimFreqCode_2100_CLP09() As String
        Get
            Return Me._ClaimFreqCode_2100_CLP09
        End Get
        Set
            ' Free text with no check against a code list; any string, Nothing included, is
            ' accepted.
            Me.ReportPropertyChanging("ClaimFreqCode_2100_CLP09")
            Me._ClaimFreqCode_2100_CLP09 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ClaimFreqCode_2100_CLP09")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _ClaimFreqCode_2100_CLP09 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PatLastName_2100_NM103() As String
        Get
            Return Me._PatLastName_2100_NM103
        End Get
        Set
            ' Last, first and middle names are separate columns. This class never joins or trims
            ' them, so a trailing space in the input is stored.
            Me.ReportPropertyChanging("PatLastName_2100_NM103")
            ' Nothing accepted, as for every string property in this class.
            Me._PatLastName_2100_NM103 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PatLastName_2100_NM103")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _PatLastName_2100_NM103 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PatFirstName_2100_NM104() As String
        Get
            Return Me._PatFirstName_2100_NM104
        End Get
        Set
            ' Set on its own; assigning a first name leaves the last and middle names as they
            ' were.
            Me.ReportPropertyChanging("PatFirstName_2100_NM104")
            Me._PatFirstName_2100_NM104 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PatFirstName_2100_NM104")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _PatFirstName_2100_NM104 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PatMiddleName_2100_NM105() As String
        Get
            Return Me._PatMiddleName_2100_NM105
        End Get
        Set
            ' A middle name may be Nothing while first and last names hold values; no combination
            ' is required.
            Me.ReportPropertyChanging("PatMiddleName_2100_NM105")
            Me._PatMiddleName_2100_NM105 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PatMiddleName_2100_NM105")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _PatMiddleName_2100_NM105 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PatIDQual_2100_NM108() As String
        Get
            Return Me._PatIDQual_2100_NM108
        End Get
        Set
            ' The qualifier and the identifier are independent properties. Nothing ties one to the
            ' other, so either can be Nothing while the other holds a value.
            Me.ReportPropertyChanging("PatIDQual_2100_NM108")
            Me._PatIDQual_2100_NM108 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PatIDQual_2100_NM108")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _PatIDQual_2100_NM108 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PatID_2100_NM1109() As String
        Get
            Return Me._PatID_2100_NM1109
        End Get
        Set
            ' Stored as text, so identifiers with letters or leading zeros keep their exact form.
            Me.ReportPropertyChanging("PatID_2100_NM1109")
            Me._PatID_2100_NM1109 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PatID_2100_NM1109")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _PatID_2100_NM1109 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property InsrdLastName_2100_NM103() As String
        Get
            Return Me._InsrdLastName_2100_NM103
        End Get
        Set
            ' The Insrd fields mirror the Pat fields column for column. They may match or differ,
            ' and nothing here copies one set into the other.
            Me.ReportPropertyChanging("InsrdLastName_2100_NM103")
            Me._InsrdLastName_2100_NM103 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("InsrdLastName_2100_NM103")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _InsrdLastName_2100_NM103 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property InsrdFirstName_2100_NM104() As String
        Get
            Return Me._InsrdFirstName_2100_NM104
        End Get
        Set
            ' Reported as changed on every assignment, like the other string setters.
            Me.ReportPropertyChanging("InsrdFirstName_2100_NM104")
            Me._InsrdFirstName_2100_NM104 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("InsrdFirstName_2100_NM104")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _InsrdFirstName_2100_NM104 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property InsrdMiddleName_2100_NM105() As String
        Get
            Return Me._InsrdMiddleName_2100_NM105
        End Get
        Set
            Me.ReportPropertyChanging("InsrdMiddleName_2100_NM105")
            ' Nothing is accepted, so an absent middle name is stored as NULL.
            Me._InsrdMiddleName_2100_NM105 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("InsrdMiddleName_2100_NM105")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _InsrdMiddleName_2100_NM105 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property InsrdIDQual_2100_NM108() As String
        Get
            Return Me._InsrdIDQual_2100_NM108
        End Get
        Set
            Me.ReportPropertyChanging("InsrdIDQual_2100_NM108")
            ' Qualifier and ID are set independently, as with the Pat pair, and no check links
            ' them.
            Me._InsrdIDQual_2100_NM108 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("InsrdIDQual_2100_NM108")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _InsrdIDQual_2100_NM108 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property InsrdID_2100_NM109() As String
        Get
            Return Me._InsrdID_2100_NM109
        End Get
        Set
            Me.ReportPropertyChanging("InsrdID_2100_NM109")
            ' Kept as text exactly as passed.
            Me._InsrdID_2100_NM109 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("InsrdID_2100_NM109")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _InsrdID_2100_NM109 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvLastName_2100_NM103() As String
        Get
            Return Me._RendProvLastName_2100_NM103
        End Get
        Set
            ' RendProv name, qualifier and ID properties follow the same unguarded pattern. Each
            ' assignment raises both notifications even when the value is unchanged.
            Me.ReportPropertyChanging("RendProvLastName_2100_NM103")
            Me._RendProvLastName_2100_NM103 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvLastName_2100_NM103")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvLastName_2100_NM103 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvFirstName_2100_NM104() As String
        Get
            Return Me._RendProvFirstName_2100_NM104
        End Get
        Set
            Me.ReportPropertyChanging("RendProvFirstName_2100_NM104")
            ' Nothing accepted with the True flag.
            Me._RendProvFirstName_2100_NM104 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvFirstName_2100_NM104")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvFirstName_2100_NM104 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvIDQual_2100_NM108() As String
        Get
            Return Me._RendProvIDQual_2100_NM108
        End Get
        Set
            Me.ReportPropertyChanging("RendProvIDQual_2100_NM108")
            ' Free-text qualifier, not checked against any code list.
            Me._RendProvIDQual_2100_NM108 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvIDQual_2100_NM108")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvIDQual_2100_NM108 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvID_2100_NM109() As String
        Get
            Return Me._RendProvID_2100_NM109
        End Get
        Set
            Me.ReportPropertyChanging("RendProvID_2100_NM109")
            ' Stored as text, so leading zeros and letters keep their exact form.
            Me._RendProvID_2100_NM109 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvID_2100_NM109")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvID_2100_NM109 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherCarrierName_2100_NM103() As String
        Get
            Return Me._OtherCarrierName_2100_NM103
        End Get
        Set
            ' The OtherCarrier name, qualifier and code are three independent columns. Setting one
            ' leaves the other two as they were.
            Me.ReportPropertyChanging("OtherCarrierName_2100_NM103")
            Me._OtherCarrierName_2100_NM103 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherCarrierName_2100_NM103")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherCarrierName_2100_NM103 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherCarrierCodeQual_2100_NM108() As String
        Get
            Return Me._OtherCarrierCodeQual_2100_NM108
        End Get
        Set
            Me.ReportPropertyChanging("OtherCarrierCodeQual_2100_NM108")
            ' Nothing is accepted here as well.
            Me._OtherCarrierCodeQual_2100_NM108 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherCarrierCodeQual_2100_NM108")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherCarrierCodeQual_2100_NM108 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherCarrierCode_2100_NM109() As String
        Get
            Return Me._OtherCarrierCode_2100_NM109
        End Get
        Set
            Me.ReportPropertyChanging("OtherCarrierCode_2100_NM109")
            ' Kept as text, with no lookup or validation of the code.
            Me._OtherCarrierCode_2100_NM109 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherCarrierCode_2100_NM109")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherCarrierCode_2100_NM109 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PriorityPayerName_2100_NM103() As String
        Get
            Return Me._PriorityPayerName_2100_NM103
        End Get
        Set
            ' The PriorityPayer triple has the same shape as the OtherCarrier triple, but the two
            ' are stored separately and never copied from one to the other.
            Me.ReportPropertyChanging("PriorityPayerName_2100_NM103")
            Me._PriorityPayerName_2100_NM103 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PriorityPayerName_2100_NM103")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _PriorityPayerName_2100_NM103 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PriorityPayerCodeQual_2100_NM108() As String
        Get
            Return Me._PriorityPayerCodeQual_2100_NM108
        End Get
        Set
            Me.ReportPropertyChanging("PriorityPayerCodeQual_2100_NM108")
            ' Nothing accepted with the True flag.
            Me._PriorityPayerCodeQual_2100_NM108 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PriorityPayerCodeQual_2100_NM108")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _PriorityPayerCodeQual_2100_NM108 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PriorityPayerCode_2100_NM109() As String
        Get
            Return Me._PriorityPayerCode_2100_NM109
        End Get
        Set
            Me.ReportPropertyChanging("PriorityPayerCode_2100_NM109")
            ' Stored as text exactly as passed.
            Me._PriorityPayerCode_2100_NM109 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PriorityPayerCode_2100_NM109")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _PriorityPayerCode_2100_NM109 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubscrLastName_2100_NM103() As String
        Get
            Return Me._OtherSubscrLastName_2100_NM103
        End Get
        Set
            Me.ReportPropertyChanging("OtherSubscrLastName_2100_NM103")
            ' The OtherSubscr fields carry last and first names but no middle name. Each is set on
            ' its own.
            Me._OtherSubscrLastName_2100_NM103 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherSubscrLastName_2100_NM103")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherSubscrLastName_2100_NM103 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubscrFirstName_2100_NM104() As String
        Get
            Return Me._OtherSubscrFirstName_2100_NM104
        End Get
        Set
            Me.ReportPropertyChanging("OtherSubscrFirstName_2100_NM104")
            ' Nothing accepted, like the other name setters.
            Me._OtherSubscrFirstName_2100_NM104 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherSubscrFirstName_2100_NM104")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherSubscrFirstName_2100_NM104 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubscrIDQual_2100_NM108() As String
        Get
            Return Me._OtherSubscrIDQual_2100_NM108
        End Get
        Set
            Me.ReportPropertyChanging("OtherSubscrIDQual_2100_NM108")
            ' Qualifier and ID are independent, as with the other qualifier and ID pairs in this
            ' class.
            Me._OtherSubscrIDQual_2100_NM108 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherSubscrIDQual_2100_NM108")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherSubscrIDQual_2100_NM108 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubscrID_2100_NM109() As String
        Get
            Return Me._OtherSubscrID_2100_NM109
        End Get
        Set
            Me.ReportPropertyChanging("OtherSubscrID_2100_NM109")
            ' Kept as text exactly as passed.
            Me._OtherSubscrID_2100_NM109 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherSubscrID_2100_NM109")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherSubscrID_2100_NM109 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClaimStartDate_2100_DTM02() As System.Nullable(Of Date)
        Get
            Return Me._ClaimStartDate_2100_DTM02
        End Get
        Set
            ' Date values keep whatever time of day they carry; SetValidValue does not truncate
            ' them to a date.
            Me.ReportPropertyChanging("ClaimStartDate_2100_DTM02")
            ' Nothing passes through for a Nullable(Of Date), leaving the column empty on save.
            Me._ClaimStartDate_2100_DTM02 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClaimStartDate_2100_DTM02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _ClaimStartDate_2100_DTM02 As System.Nullable(Of Date)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClaimEndDate_2100_DTM02() As System.Nullable(Of Date)
        Get
            Return Me._ClaimEndDate_2100_DTM02
        End Get
        Set
            ' No order between the start and end dates is checked, so an end earlier than the
            ' start is stored as given.
            Me.ReportPropertyChanging("ClaimEndDate_2100_DTM02")
            ' Stored as passed, time of day included.
            Me._ClaimEndDate_2100_DTM02 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClaimEndDate_2100_DTM02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _ClaimEndDate_2100_DTM02 As System.Nullable(Of Date)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CoverageExpireDate_2100_DTM02() As System.Nullable(Of Date)
        Get
            Return Me._CoverageExpireDate_2100_DTM02
        End Get
        Set
            ' Set independently of the claim dates; no range relation to them is enforced.
            Me.ReportPropertyChanging("CoverageExpireDate_2100_DTM02")
            Me._CoverageExpireDate_2100_DTM02 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CoverageExpireDate_2100_DTM02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _CoverageExpireDate_2100_DTM02 As System.Nullable(Of Date)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClaimReceivedDate_2100_DTM02() As System.Nullable(Of Date)
        Get
            Return Me._ClaimReceivedDate_2100_DTM02
        End Get
        Set
            ' Accepted as given, with no comparison to the other dates on this entity.
            Me.ReportPropertyChanging("ClaimReceivedDate_2100_DTM02")
            Me._ClaimReceivedDate_2100_DTM02 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClaimReceivedDate_2100_DTM02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _ClaimReceivedDate_2100_DTM02 As System.Nullable(Of Date)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClaimContactName_2100_PER02() As String
        Get
            Return Me._ClaimContactName_2100_PER02
        End Get
        Set
            ' The contact name and the contact info are separate columns, and either may be
            ' Nothing on its own.
            Me.ReportPropertyChanging("ClaimContactName_2100_PER02")
            Me._ClaimContactName_2100_PER02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ClaimContactName_2100_PER02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _ClaimContactName_2100_PER02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClaimContactInfo_2100_PER04() As String
        Get
            Return Me._ClaimContactInfo_2100_PER04
        End Get
        Set
            ' Stored as a single text value; no format check is applied to the contact info.
            Me.ReportPropertyChanging("ClaimContactInfo_2100_PER04")
            Me._ClaimContactInfo_2100_PER04 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ClaimContactInfo_2100_PER04")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _ClaimContactInfo_2100_PER04 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherClaimPolicyNumID_2100_REF01() As String
        Get
            Return Me._OtherClaimPolicyNumID_2100_REF01
        End Get
        Set
            ' The eight OtherClaim REF01 values are separate columns, even though their names
            ' share REF01. Setting one leaves the rest untouched.
            Me.ReportPropertyChanging("OtherClaimPolicyNumID_2100_REF01")
            Me._OtherClaimPolicyNumID_2100_REF01 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherClaimPolicyNumID_2100_REF01")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherClaimPolicyNumID_2100_REF01 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherClaimMemberID_2100_REF01() As String
        Get
            Return Me._OtherClaimMemberID_2100_REF01
        End Get
        Set
            ' Nothing accepted with the True flag.
            Me.ReportPropertyChanging("OtherClaimMemberID_2100_REF01")
            Me._OtherClaimMemberID_2100_REF01 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherClaimMemberID_2100_REF01")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherClaimMemberID_2100_REF01 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherClaimEmpID_2100_REF01() As String
        Get
            Return Me._OtherClaimEmpID_2100_REF01
        End Get
        Set
            ' Kept as text exactly as passed.
            Me.ReportPropertyChanging("OtherClaimEmpID_2100_REF01")
            Me._OtherClaimEmpID_2100_REF01 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherClaimEmpID_2100_REF01")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherClaimEmpID_2100_REF01 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherClaimGroupNumID_2100_REF01() As String
        Get
            Return Me._OtherClaimGroupNumID_2100_REF01
        End Get
        Set
            ' Reported as changed even when the same value is re-assigned.
            Me.ReportPropertyChanging("OtherClaimGroupNumID_2100_REF01")
            Me._OtherClaimGroupNumID_2100_REF01 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherClaimGroupNumID_2100_REF01")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherClaimGroupNumID_2100_REF01 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherClaimMedRecID_2100_REF01() As String
        Get
            Return Me._OtherClaimMedRecID_2100_REF01
        End Get
        Set
            ' No format or length check is applied before storing.
            Me.ReportPropertyChanging("OtherClaimMedRecID_2100_REF01")
            Me._OtherClaimMedRecID_2100_REF01 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherClaimMedRecID_2100_REF01")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherClaimMedRecID_2100_REF01 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherClaimPriorAuthID_2100_REF01() As String
        Get
            Return Me._OtherClaimPriorAuthID_2100_REF01
        End Get
        Set
            ' Stored as given; several OtherClaim values may hold text at the same time.
            Me.ReportPropertyChanging("OtherClaimPriorAuthID_2100_REF01")
            Me._OtherClaimPriorAuthID_2100_REF01 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherClaimPriorAuthID_2100_REF01")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherClaimPriorAuthID_2100_REF01 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherClaimInsPolNumID_2100_REF01() As String
        Get
            Return Me._OtherClaimInsPolNumID_2100_REF01
        End Get
        Set
            ' Separate from OtherClaimPolicyNumID; the two are never compared or copied.
            Me.ReportPropertyChanging("OtherClaimInsPolNumID_2100_REF01")
            Me._OtherClaimInsPolNumID_2100_REF01 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherClaimInsPolNumID_2100_REF01")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherClaimInsPolNumID_2100_REF01 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherClaimSSNID_2100_REF01() As String
        Get
            Return Me._OtherClaimSSNID_2100_REF01
        End Get
        Set
            ' Stored as plain text with no masking or formatting applied.
            Me.ReportPropertyChanging("OtherClaimSSNID_2100_REF01")
            Me._OtherClaimSSNID_2100_REF01 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherClaimSSNID_2100_REF01")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _OtherClaimSSNID_2100_REF01 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvStateLicNum_2100_REF02() As String
        Get
            Return Me._RendProvStateLicNum_2100_REF02
        End Get
        Set
            ' The eleven RendProv REF02 properties are independent columns; any subset may hold
            ' values at once.
            Me.ReportPropertyChanging("RendProvStateLicNum_2100_REF02")
            Me._RendProvStateLicNum_2100_REF02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvStateLicNum_2100_REF02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvStateLicNum_2100_REF02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvBlueCrossProvNum_2100_REF02() As String
        Get
            Return Me._RendProvBlueCrossProvNum_2100_REF02
        End Get
        Set
            Me.ReportPropertyChanging("RendProvBlueCrossProvNum_2100_REF02")
            ' Nothing accepted with the True flag.
            Me._RendProvBlueCrossProvNum_2100_REF02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvBlueCrossProvNum_2100_REF02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvBlueCrossProvNum_2100_REF02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvBlueShieldProvNum_2100_REF02() As String
        Get
            Return Me._RendProvBlueShieldProvNum_2100_REF02
        End Get
        Set
            Me.ReportPropertyChanging("RendProvBlueShieldProvNum_2100_REF02")
            ' Kept as text exactly as passed.
            Me._RendProvBlueShieldProvNum_2100_REF02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvBlueShieldProvNum_2100_REF02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvBlueShieldProvNum_2100_REF02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvMedicareNum_2100_REF02() As String
        Get
            Return Me._RendProvMedicareNum_2100_REF02
        End Get
        Set
            Me.ReportPropertyChanging("RendProvMedicareNum_2100_REF02")
            ' Reported as changed on every assignment.
            Me._RendProvMedicareNum_2100_REF02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvMedicareNum_2100_REF02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvMedicareNum_2100_REF02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvMedicaidNum_2100_REF02() As String
        Get
            Return Me._RendProvMedicaidNum_2100_REF02
        End Get
        Set
            Me.ReportPropertyChanging("RendProvMedicaidNum_2100_REF02")
            ' Stored as text, so leading zeros survive.
            Me._RendProvMedicaidNum_2100_REF02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvMedicaidNum_2100_REF02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvMedicaidNum_2100_REF02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvUPINNum_2100_REF02() As String
        Get
            Return Me._RendProvUPINNum_2100_REF02
        End Get
        Set
            Me.ReportPropertyChanging("RendProvUPINNum_2100_REF02")
            ' No validation of the number's format is done here.
            Me._RendProvUPINNum_2100_REF02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvUPINNum_2100_REF02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvUPINNum_2100_REF02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvChampusNum_2100_REF02() As String
        Get
            Return Me._RendProvChampusNum_2100_REF02
        End Get
        Set
            Me.ReportPropertyChanging("RendProvChampusNum_2100_REF02")
            ' Nothing accepted.
            Me._RendProvChampusNum_2100_REF02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvChampusNum_2100_REF02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvChampusNum_2100_REF02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvFacilityIDNum_2100_REF02() As String
        Get
            Return Me._RendProvFacilityIDNum_2100_REF02
        End Get
        Set
            Me.ReportPropertyChanging("RendProvFacilityIDNum_2100_REF02")
            ' Set independently of FacilityCode; the two are never compared.
            Me._RendProvFacilityIDNum_2100_REF02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvFacilityIDNum_2100_REF02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvFacilityIDNum_2100_REF02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvCommercialNum_2100_REF02() As String
        Get
            Return Me._RendProvCommercialNum_2100_REF02
        End Get
        Set
            Me.ReportPropertyChanging("RendProvCommercialNum_2100_REF02")
            ' Kept as text exactly as passed.
            Me._RendProvCommercialNum_2100_REF02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvCommercialNum_2100_REF02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvCommercialNum_2100_REF02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvLocationNum_2100_REF02() As String
        Get
            Return Me._RendProvLocationNum_2100_REF02
        End Get
        Set
            Me.ReportPropertyChanging("RendProvLocationNum_2100_REF02")
            ' Nothing accepted with the True flag.
            Me._RendProvLocationNum_2100_REF02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvLocationNum_2100_REF02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvLocationNum_2100_REF02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RendProvPharmNum_2100_REF02() As String
        Get
            Return Me._RendProvPharmNum_2100_REF02
        End Get
        Set
            Me.ReportPropertyChanging("RendProvPharmNum_2100_REF02")
            ' Last of the REF02 group; stored as given, like the others.
            Me._RendProvPharmNum_2100_REF02 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RendProvPharmNum_2100_REF02")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _RendProvPharmNum_2100_REF02 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ChargesAssigned() As System.Nullable(Of Int16)
        Get
            ' Nullable Int16, as the smallint column it is stored in.
            Return Me._ChargesAssigned
        End Get
        Set
            ' The Int16 range is from -32768 to 32767. Under Option Strict Off an Integer such as
            ' 40000 can be assigned without a compile error, but its implicit narrowing raises an
            ' OverflowException at run time.
            Me.ReportPropertyChanging("ChargesAssigned")
            ' A Nullable(Of Int16) passes through SetValidValue, Nothing included.
            Me._ChargesAssigned = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChargesAssigned")
        End Set
    End Property
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _ChargesAssigned As System.Nullable(Of Int16)
    
    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitClaimHeaderRemitClaimDetail", "RemitClaimHeader")>  _
    Public Property RemitClaimHeader() As RemitClaimHeader
        Get
            ' Reads the EntityReference for the RemitClaimHeader role of
            ' RemitsModel.RemitClaimHeaderRemitClaimDetail. Value is Nothing when no header is
            ' related or loaded. XmlIgnore and SoapIgnore keep this property out of XML and SOAP
            ' output, while DataMember keeps it in DataContract serialization.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitClaimHeader)("RemitsModel.RemitClaimHeaderRemitClaimDetail", "RemitClaimHeader").Value
        End Get
        Set
            ' Assigning a header relates this detail to it through the relationship manager, and
            ' assigning Nothing removes the relationship. No ReportPropertyChanging call is
            ' involved.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitClaimHeader)("RemitsModel.RemitClaimHeaderRemitClaimDetail", "RemitClaimHeader").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property RemitClaimHeaderReference() As EntityReference(Of RemitClaimHeader)
        Get
            ' Returns the reference object itself, which lets callers load the header or read its
            ' key without touching Value. Browsable false keeps it out of property grids.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemitClaimHeader)("RemitsModel.RemitClaimHeaderRemitClaimDetail", "RemitClaimHeader")
        End Get
        Set
            ' Nothing is ignored, so the reference can never be replaced by Nothing. A non-null
            ' value goes to InitializeRelatedReference, which lets DataContract deserialization
            ' restore the reference because this property is a DataMember.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RemitClaimHeader)("RemitsModel.RemitClaimHeaderRemitClaimDetail", "RemitClaimHeader", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitClaimDetailRemitClaimAdjustment", "RemitClaimAdjustment")>  _
    Public Property RemitClaimAdjustments() As EntityCollection(Of RemitClaimAdjustment)
        Get
            ' The returned EntityCollection is live: adding a RemitClaimAdjustment to it relates
            ' that adjustment to this detail. It holds only adjustments added or loaded so far.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RemitClaimAdjustment)("RemitsModel.RemitClaimDetailRemitClaimAdjustment", "RemitClaimAdjustment")
        End Get
        Set
            ' Nothing is ignored, so the collection property always returns a collection object.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedCollection installs a whole collection, as DataContract
                ' deserialization of this DataMember needs.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RemitClaimAdjustment)("RemitsModel.RemitClaimDetailRemitClaimAdjustment", "RemitClaimAdjustment", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitClaimDetailRemitClaimAmount", "RemitClaimAmount")>  _
    Public Property RemitClaimAmounts() As EntityCollection(Of RemitClaimAmount)
        Get
            ' Live collection of RemitClaimAmount entities through the
            ' RemitClaimDetailRemitClaimAmount association. Adding or removing items changes the
            ' relationship, not a field of this class.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RemitClaimAmount)("RemitsModel.RemitClaimDetailRemitClaimAmount", "RemitClaimAmount")
        End Get
        Set
            ' Nothing is skipped, as in the other collection setters.
            If (Not (value) Is Nothing) Then
                ' Hands the deserialized collection to the relationship manager under the same
                ' association and role names the getter uses.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RemitClaimAmount)("RemitsModel.RemitClaimDetailRemitClaimAmount", "RemitClaimAmount", value)
            End If
        End Set
    End Property

    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitClaimDetailRemitServiceLineDetail", "RemitServiceLineDetail")>  _
    Public Property RemitServiceLineDetails() As EntityCollection(Of RemitServiceLineDetail)
        Get
            ' Live collection of RemitServiceLineDetail entities. It is empty until related lines
            ' are added or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RemitServiceLineDetail)("RemitsModel.RemitClaimDetailRemitServiceLineDetail", "RemitServiceLineDetail")
        End Get
        Set
            ' Nothing is ignored; only a real collection is passed on.
            If (Not (value) Is Nothing) Then
                ' Installs the collection under the RemitClaimDetailRemitServiceLineDetail
                ' association, matching the getter's names.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RemitServiceLineDetail)("RemitsModel.RemitClaimDetailRemitServiceLineDetail", "RemitServiceLineDetail", value)
            End If
        End Set
    End Property

    #End Region

    #Region "Factory Methods"
    
    ''' <summary>
    ''' Create a new RemitClaimDetail object.
    ''' </summary>
    ''' <param name="claimDetailsKey">Initial value of the ClaimDetailsKey property.</param>
    Public Shared Function CreateRemitClaimDetail(claimDetailsKey As Integer) As RemitClaimDetail
        ' The new object belongs to no context, so nothing is tracked until a caller adds it to
        ' one, and the key change below cannot meet the attached-key rule.
        Dim newRemitClaimDetail As New RemitClaimDetail()
        ' Goes through the property setter. With a key of 0 the guard sees 0 = 0 and skips the
        ' notifications, leaving the field at 0; with 5 it reports the change and stores 5.
        newRemitClaimDetail.ClaimDetailsKey = claimDetailsKey
        ' Every other scalar property is still Nothing, and the three collections are empty at
        ' this point.
        Return newRemitClaimDetail
    End Function

    #End Region

End Class
