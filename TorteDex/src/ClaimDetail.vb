Option Strict Off
Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=true makes DataContractSerializer write each instance once and refer back to it by
''' id afterwards. An entity reached more than once through the navigation properties is therefore
''' not duplicated, and a cycle in the graph does not recurse without end. The NamespaceName and
''' Name in EdmEntityTypeAttribute must match the entity type in the conceptual model. Renaming the
''' class or namespace here without changing the model breaks the mapping at run time.
''' </summary>
<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="TorteDex", Name:="ClaimDetail")>  _
Public Class ClaimDetail
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new ClaimDetail object.
    '''</summary>
    '''<param name="claimskey">Initial value of the Claimskey property.</param>
    Public Shared Function CreateClaimDetail(claimskey As Integer) As ClaimDetail
        ' The returned object is not attached to any context. Every property except Claimskey is
        ' Nothing, and ServiceInfoes is empty until items are added.
        Dim newClaimDetail As New ClaimDetail()
        ' Assigned through the property, so the key setter's equality check applies. With
        ' claimskey 0 the field already holds 0 and no notification is raised.
        newClaimDetail.Claimskey = claimskey
        ' Only Claimskey is taken as an argument because it is the one scalar declared with
        ' IsNullable:=false, and every other column accepts Nothing, so the new instance needs no
        ' further value before it is returned. No ObjectContext tracks the object yet, so the key
        ' assignment above could raise only the PropertyChanging and PropertyChanged events.
        ' Nothing can have subscribed to a freshly built instance. The caller must add or attach
        ' the object to a context before SaveChanges will see it.
        Return newClaimDetail
    End Function

    #End Region
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' The key is a non-nullable Integer, so its setter calls SetValidValue without the nullable
    ''' flag. It also differs from every other setter by guarding against unchanged values.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Claimskey() As Integer
        Get
            ' Reads the backing field with no notification and no database access. An instance
            ' built with New and never given a key returns 0, the Integer default, exactly as one
            ' given 0 on purpose does, and the getter cannot tell the two apart.
            Return _Claimskey
        End Get
        Set
            ' Claimskey is the entity key. Once the object is attached to an ObjectContext, Entity
            ' Framework rejects any change to a key property with an InvalidOperationException.
            ' This equality check lets callers assign the key it already holds without that
            ' exception, and without raising change events. Only a different value reaches the
            ' notifications below. A new object starts at 0, so assigning 0 to a fresh instance
            ' does nothing and raises no events.
            If (_Claimskey <> Value) Then
                ' ReportPropertyChanging must run before the field is written and
                ' ReportPropertyChanged after it. The context takes the original value on the
                ' first call and the current value on the second. Swapping the two, or writing the
                ' field outside the pair, leaves the tracked state out of step with the object.
                ' The string must be the exact conceptual-model property name. The compiler does
                ' not check it, so a wrong name fails only at run time, inside the setter, on a
                ' tracked entity.
                ReportPropertyChanging("Claimskey")
                ' Worked trace on a detached object holding 7: assigning 9 passes the inequality
                ' test, reports Claimskey as changing, stores 9 here, then reports it changed.
                ' Assigning 9 again stops at the test and raises no events. For a non-nullable
                ' Integer, SetValidValue has nothing to reject and hands back Value itself, so
                ' this line cannot throw.
                _Claimskey = StructuralObject.SetValidValue(Value)
                ' Runs after the write, so a PropertyChanged handler that reads Claimskey sees the
                ' new key. If ReportPropertyChanging threw on an attached entity, neither the
                ' write above nor this line is reached, and the key keeps its old value.
                ReportPropertyChanged("Claimskey")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Always write through the property, never this field directly. A direct write skips both
    ''' notifications, so the context never sees the change and SaveChanges does not persist it. The
    ''' same holds for every backing field in this class.
    ''' </summary>
    Private _Claimskey As Integer
    
    ''' <summary>
    ''' Every scalar property from here down carries EntityKeyProperty:=false and IsNullable:=true,
    ''' so none of them takes part in the entity key and each accepts Nothing. The attribute values
    ''' are read when the model is loaded and must agree with the conceptual model's definition of
    ''' the same property.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Subscriberkey() As System.Nullable(Of Integer)
        Get
            ' Returns the stored Nullable(Of Integer) as it is. A caller that reads .Value on it
            ' without first checking HasValue gets an InvalidOperationException when no subscriber
            ' key was set or loaded.
            Return _Subscriberkey
        End Get
        Set
            ' Unlike the key setter, this setter and every other non-key setter here have no
            ' equality check. Assigning the value the property already holds still raises both
            ' notifications. On an attached entity that marks the property as modified, so the
            ' column is written in the next UPDATE even though nothing changed. Compare before
            ' assigning if a no-op write must stay out of the UPDATE.
            ReportPropertyChanging("Subscriberkey")
            ' Nothing keeps "no value" distinct from 0 for this Nullable(Of Integer).
            ' SetValidValue returns the value unchanged, with no range check.
            _Subscriberkey = StructuralObject.SetValidValue(Value)
            ' The field already holds the new value here. A PropertyChanging handler ran before
            ' the write and would have read the previous Subscriberkey through the getter, while a
            ' PropertyChanged handler reads the new one.
            ReportPropertyChanged("Subscriberkey")
        End Set
    End Property
    ''' <summary>
    ''' A new instance starts with this field empty, as Nothing, and it stays that way until it is
    ''' assigned or filled when the entity is materialized.
    ''' </summary>
    Private _Subscriberkey As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' No code in this class reads DependentKey. The DependentInfo navigation property further down
    ''' is resolved by the relationship manager from association and role names, not from this
    ''' value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DependentKey() As System.Nullable(Of Integer)
        Get
            ' Like every scalar getter in this class, this returns the backing field directly.
            ' Scalar columns are never lazily loaded, so the value is whatever was materialized,
            ' deserialized or last assigned.
            Return _DependentKey
        End Get
        Set
            ' A data binding that listens for DependentKey refreshes only when this exact string
            ' is raised. A misspelling here would leave bound controls stale even though the value
            ' itself still changes.
            ReportPropertyChanging("DependentKey")
            _DependentKey = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("DependentKey")
        End Set
    End Property
    ''' <summary>
    ''' Because the class is marked Serializable, BinaryFormatter writes private fields such as this
    ''' one directly. Reading them back restores the fields without going through the setters, so no
    ''' change notification is raised for those values.
    ''' </summary>
    Private _DependentKey As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' A plain nullable integer column. No navigation property in this class follows it, and
    ''' nothing here checks that a row with this value exists.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OTOtherPolID() As System.Nullable(Of Integer)
        Get
            ' Returns Nothing unless a value was set or loaded. This class never derives
            ' OTOtherPolID from the other-policy string columns such as OtherPolGroupNo or
            ' OtherPolMemberID.
            Return _OTOtherPolID
        End Get
        Set
            ReportPropertyChanging("OTOtherPolID")
            _OTOtherPolID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("OTOtherPolID")
        End Set
    End Property
    Private _OTOtherPolID As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PatientAccountNo() As String
        Get
            ' Returns the string exactly as stored, with no trimming or case change. For example,
            ' "  A1 " and "A1" are kept, and compared, as different values.
            Return _PatientAccountNo
        End Get
        Set
            ReportPropertyChanging("PatientAccountNo")
            ' The second argument True lets SetValidValue accept Nothing, which matches
            ' IsNullable:=true in the attribute above. If the column is made non-nullable, change
            ' both together. With False, SetValidValue throws a ConstraintException when given
            ' Nothing. An empty string is not Nothing and is kept as given. The same pairing
            ' applies to every String property in this class.
            _PatientAccountNo = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("PatientAccountNo")
        End Set
    End Property
    Private _PatientAccountNo As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PlaceOfServiceCode() As String
        Get
            Return _PlaceOfServiceCode
        End Get
        Set
            ReportPropertyChanging("PlaceOfServiceCode")
            ' PlaceOfServiceCode is a free String. No list of allowed codes is checked here, so
            ' any text, an empty string included, is stored and later saved as given.
            _PlaceOfServiceCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("PlaceOfServiceCode")
        End Set
    End Property
    Private _PlaceOfServiceCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClaimFreqCode() As String
        Get
            ' An unset code reads Nothing. Code that calls a String method such as Trim on the
            ' result must test for Nothing first, or it gets a NullReferenceException.
            Return _ClaimFreqCode
        End Get
        Set
            ReportPropertyChanging("ClaimFreqCode")
            ' Nothing in this class compares ClaimFreqCode with ClaimRefNumber, so either one can
            ' be set with or without the other.
            _ClaimFreqCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("ClaimFreqCode")
        End Set
    End Property
    Private _ClaimFreqCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClaimRefNumber() As String
        Get
            Return _ClaimRefNumber
        End Get
        Set
            ReportPropertyChanging("ClaimRefNumber")
            _ClaimRefNumber = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("ClaimRefNumber")
        End Set
    End Property
    Private _ClaimRefNumber As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderAssignmentCode() As String
        Get
            Return _ProviderAssignmentCode
        End Get
        Set
            ReportPropertyChanging("ProviderAssignmentCode")
            ' ProviderAssignmentCode and BenefitAssignmentCode are independent columns. Setting
            ' one does not change the other, and each raises its own pair of notifications.
            _ProviderAssignmentCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("ProviderAssignmentCode")
        End Set
    End Property
    Private _ProviderAssignmentCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BenefitAssignmentCode() As String
        Get
            Return _BenefitAssignmentCode
        End Get
        Set
            ReportPropertyChanging("BenefitAssignmentCode")
            _BenefitAssignmentCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("BenefitAssignmentCode")
        End Set
    End Property
    Private _BenefitAssignmentCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReleaseOfInfoCode() As String
        Get
            Return _ReleaseOfInfoCode
        End Get
        Set
            ReportPropertyChanging("ReleaseOfInfoCode")
            _ReleaseOfInfoCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("ReleaseOfInfoCode")
        End Set
    End Property
    Private _ReleaseOfInfoCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PatSignSourceCode() As String
        Get
            Return _PatSignSourceCode
        End Get
        Set
            ReportPropertyChanging("PatSignSourceCode")
            _PatSignSourceCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("PatSignSourceCode")
        End Set
    End Property
    Private _PatSignSourceCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AccidentIndCode() As String
        Get
            Return _AccidentIndCode
        End Get
        Set
            ReportPropertyChanging("AccidentIndCode")
            ' AccidentIndCode and AccidentState are not checked against each other here. A state
            ' can be stored with no accident indicator, and the reverse.
            _AccidentIndCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("AccidentIndCode")
        End Set
    End Property
    Private _AccidentIndCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AccidentState() As String
        Get
            Return _AccidentState
        End Get
        Set
            ReportPropertyChanging("AccidentState")
            ' Stored as the text given, so a two-letter value and a longer spelled-out name are
            ' both accepted. This setter applies no length limit, and any limit the store column
            ' has is not checked here.
            _AccidentState = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("AccidentState")
        End Set
    End Property
    Private _AccidentState As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SpecialProgramCode() As String
        Get
            Return _SpecialProgramCode
        End Get
        Set
            ReportPropertyChanging("SpecialProgramCode")
            _SpecialProgramCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("SpecialProgramCode")
        End Set
    End Property
    Private _SpecialProgramCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LastSeenDate() As System.Nullable(Of Date)
        Get
            ' Returns the Nullable(Of Date) with any time-of-day part it was given. Nothing in
            ' this class strips the time, so two values on the same day but at different times
            ' compare as unequal.
            Return _LastSeenDate
        End Get
        Set
            ReportPropertyChanging("LastSeenDate")
            ' Dates are stored as given. This class does not compare LastSeenDate,
            ' CurrentIllnessDate, AdmissionDate or DischargeDate with each other, so any order
            ' between them is accepted.
            _LastSeenDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("LastSeenDate")
        End Set
    End Property
    Private _LastSeenDate As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CurrentIllnessDate() As System.Nullable(Of Date)
        Get
            Return _CurrentIllnessDate
        End Get
        Set
            ReportPropertyChanging("CurrentIllnessDate")
            _CurrentIllnessDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("CurrentIllnessDate")
        End Set
    End Property
    Private _CurrentIllnessDate As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AdmissionDate() As System.Nullable(Of Date)
        Get
            ' Returns Nothing when no admission date is set. In VB, subtracting two Nullable(Of
            ' Date) values where either one is Nothing yields Nothing rather than an error, so
            ' date arithmetic on these properties must handle that result.
            Return _AdmissionDate
        End Get
        Set
            ReportPropertyChanging("AdmissionDate")
            ' The Date is stored with whatever Kind it carries. No conversion between local time
            ' and UTC is made here.
            _AdmissionDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("AdmissionDate")
        End Set
    End Property
    Private _AdmissionDate As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DischargeDate() As System.Nullable(Of Date)
        Get
            Return _DischargeDate
        End Get
        Set
            ReportPropertyChanging("DischargeDate")
            _DischargeDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("DischargeDate")
        End Set
    End Property
    Private _DischargeDate As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClaimSupplementalInfoCode() As String
        Get
            Return _ClaimSupplementalInfoCode
        End Get
        Set
            ReportPropertyChanging("ClaimSupplementalInfoCode")
            _ClaimSupplementalInfoCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("ClaimSupplementalInfoCode")
        End Set
    End Property
    Private _ClaimSupplementalInfoCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ContractInfoCode() As String
        Get
            ' ContractInfoCode, ClaimSupplementalInfoCode and ServAuthExcpCode are neighbouring
            ' code columns that share only this setter pattern. No validation links any of them.
            Return _ContractInfoCode
        End Get
        Set
            ReportPropertyChanging("ContractInfoCode")
            _ContractInfoCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("ContractInfoCode")
        End Set
    End Property
    Private _ContractInfoCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ServAuthExcpCode() As String
        Get
            Return _ServAuthExcpCode
        End Get
        Set
            ReportPropertyChanging("ServAuthExcpCode")
            _ServAuthExcpCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("ServAuthExcpCode")
        End Set
    End Property
    Private _ServAuthExcpCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PriorAuthNumber() As String
        Get
            Return _PriorAuthNumber
        End Get
        Set
            ReportPropertyChanging("PriorAuthNumber")
            ' PriorAuthNumber is a String, so an authorization number with leading zeros, such as
            ' 00123, keeps them. Stored as a number, it would become 123.
            _PriorAuthNumber = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("PriorAuthNumber")
        End Set
    End Property
    Private _PriorAuthNumber As String
    
    ''' <summary>
    ''' No DataMember here sets Order, so DataContractSerializer writes members in alphabetical
    ''' order, not declaration order. DiagnosisCode1 is followed by DiagnosisCode10, DiagnosisCode11
    ''' and DiagnosisCode12, and only then by DiagnosisCode2. Any consumer that reads the serialized
    ''' form by position must allow for that.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagnosisCode1() As String
        Get
            ' Each diagnosis slot has its own backing field. Reading DiagnosisCode1 never looks at
            ' DiagnosisCode2 to DiagnosisCode12, so a caller that wants every code must read all
            ' twelve properties.
            Return _DiagnosisCode1
        End Get
        Set
            ReportPropertyChanging("DiagnosisCode1")
            ' The true flag lets a cleared slot hold Nothing. Storing an empty string instead
            ' makes the slot look filled to any caller that tests only for Nothing.
            _DiagnosisCode1 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("DiagnosisCode1")
        End Set
    End Property
    Private _DiagnosisCode1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagnosisCode2() As String
        Get
            Return _DiagnosisCode2
        End Get
        Set
            ReportPropertyChanging("DiagnosisCode2")
            _DiagnosisCode2 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("DiagnosisCode2")
        End Set
    End Property
    Private _DiagnosisCode2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagnosisCode3() As String
        Get
            Return _DiagnosisCode3
        End Get
        Set
            ReportPropertyChanging("DiagnosisCode3")
            _DiagnosisCode3 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("DiagnosisCode3")
        End Set
    End Property
    Private _DiagnosisCode3 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagnosisCode4() As String
        Get
            Return _DiagnosisCode4
        End Get
        Set
            ReportPropertyChanging("DiagnosisCode4")
            _DiagnosisCode4 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("DiagnosisCode4")
        End Set
    End Property
    Private _DiagnosisCode4 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReferringType() As String
        Get
            Return _ReferringType
        End Get
        Set
            ReportPropertyChanging("ReferringType")
            ' ReferringType is not checked against ReferringName or ReferringNPI. Any mix of the
            ' referring-provider fields is accepted, including all of them left as Nothing.
            _ReferringType = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("ReferringType")
        End Set
    End Property
    Private _ReferringType As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReferringName() As String
        Get
            Return _ReferringName
        End Get
        Set
            ReportPropertyChanging("ReferringName")
            _ReferringName = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("ReferringName")
        End Set
    End Property
    Private _ReferringName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReferringNPI() As String
        Get
            Return _ReferringNPI
        End Get
        Set
            ReportPropertyChanging("ReferringNPI")
            ' The NPI columns in this class, ReferringNPI, RenderingNPI, FacilityNPI and
            ' SupvProvNPI, are all Strings. No digit count or check digit is enforced here, and
            ' any text passes through SetValidValue.
            _ReferringNPI = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("ReferringNPI")
        End Set
    End Property
    Private _ReferringNPI As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReferringSecIDType() As String
        Get
            Return _ReferringSecIDType
        End Get
        Set
            ReportPropertyChanging("ReferringSecIDType")
            ' ReferringSecIDType and ReferringSecID are stored separately and are not paired by
            ' any check. An ID can be stored with no type, or a type with no ID.
            _ReferringSecIDType = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("ReferringSecIDType")
        End Set
    End Property
    Private _ReferringSecIDType As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReferringSecID() As String
        Get
            Return _ReferringSecID
        End Get
        Set
            ReportPropertyChanging("ReferringSecID")
            _ReferringSecID = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("ReferringSecID")
        End Set
    End Property
    Private _ReferringSecID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RenderingLastname() As String
        Get
            ' RenderingLastname and RenderingFirstname are separate columns, and this class has no
            ' combined name property. A caller that needs a display name must join them itself and
            ' handle either one being Nothing.
            Return _RenderingLastname
        End Get
        Set
            ReportPropertyChanging("RenderingLastname")
            _RenderingLastname = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("RenderingLastname")
        End Set
    End Property
    Private _RenderingLastname As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RenderingFirstname() As String
        Get
            Return _RenderingFirstname
        End Get
        Set
            ReportPropertyChanging("RenderingFirstname")
            _RenderingFirstname = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("RenderingFirstname")
        End Set
    End Property
    Private _RenderingFirstname As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RenderingNPI() As String
        Get
            Return _RenderingNPI
        End Get
        Set
            ReportPropertyChanging("RenderingNPI")
            _RenderingNPI = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("RenderingNPI")
        End Set
    End Property
    Private _RenderingNPI As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RenderingTaxonomy() As String
        Get
            ' RenderingTaxonomy is stored as a String with no lookup. ExcludRendTaxonomy further
            ' down is a separate Short column, and nothing here links the two.
            Return _RenderingTaxonomy
        End Get
        Set
            ReportPropertyChanging("RenderingTaxonomy")
            _RenderingTaxonomy = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("RenderingTaxonomy")
        End Set
    End Property
    Private _RenderingTaxonomy As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RenderingID() As String
        Get
            ' Returns RenderingID as stored. Nothing in this class ties it to RenderingNPI or to
            ' RenderingSecIDValues.
            Return _RenderingID
        End Get
        Set
            ReportPropertyChanging("RenderingID")
            _RenderingID = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("RenderingID")
        End Set
    End Property
    Private _RenderingID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RenderingSecIDValues() As String
        Get
            ' This class never parses or splits RenderingSecIDValues. Whatever structure the text
            ' has is left to the code that reads it.
            Return _RenderingSecIDValues
        End Get
        Set
            ReportPropertyChanging("RenderingSecIDValues")
            _RenderingSecIDValues = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("RenderingSecIDValues")
        End Set
    End Property
    Private _RenderingSecIDValues As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ExcludRendering() As System.Nullable(Of Short)
        Get
            ' Returns the Nullable(Of Short) unchanged rather than mapping Nothing to 0. Code that
            ' treats the value as a flag must decide for itself what Nothing means.
            Return _ExcludRendering
        End Get
        Set
            ReportPropertyChanging("ExcludRendering")
            ' ExcludRendering, ExcludRendTaxonomy and ExcludRendSecID are Nullable(Of Short).
            ' Nothing and 0 are different stored values, and no range is enforced here.
            _ExcludRendering = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ExcludRendering")
        End Set
    End Property
    Private _ExcludRendering As System.Nullable(Of Short)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ExcludRendTaxonomy() As System.Nullable(Of Short)
        Get
            Return _ExcludRendTaxonomy
        End Get
        Set
            ReportPropertyChanging("ExcludRendTaxonomy")
            ' A caller in a file with Option Strict Off may assign an Integer such as 1 and have
            ' it narrowed to Short implicitly. An out-of-range Integer such as 40000 throws an
            ' OverflowException at that conversion, before this setter runs.
            _ExcludRendTaxonomy = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ExcludRendTaxonomy")
        End Set
    End Property
    Private _ExcludRendTaxonomy As System.Nullable(Of Short)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ExcludRendSecID() As System.Nullable(Of Short)
        Get
            ' ExcludRendSecID and RenderingSecIDValues are never read together in this class.
            ' Setting the Short value does not clear or hide the string.
            Return _ExcludRendSecID
        End Get
        Set
            ReportPropertyChanging("ExcludRendSecID")
            _ExcludRendSecID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ExcludRendSecID")
        End Set
    End Property
    Private _ExcludRendSecID As System.Nullable(Of Short)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FacilityName() As String
        Get
            Return _FacilityName
        End Get
        Set
            ReportPropertyChanging("FacilityName")
            _FacilityName = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("FacilityName")
        End Set
    End Property
    Private _FacilityName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FacilityNPI() As String
        Get
            Return _FacilityNPI
        End Get
        Set
            ReportPropertyChanging("FacilityNPI")
            _FacilityNPI = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("FacilityNPI")
        End Set
    End Property
    Private _FacilityNPI As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FacilityAddr1() As String
        Get
            Return _FacilityAddr1
        End Get
        Set
            ReportPropertyChanging("FacilityAddr1")
            ' FacilityAddr1 and FacilityAddr2 are two separate columns. Nothing joins, trims or
            ' shifts them, so a value in FacilityAddr2 with FacilityAddr1 left as Nothing is
            ' stored as given.
            _FacilityAddr1 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("FacilityAddr1")
        End Set
    End Property
    Private _FacilityAddr1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FacilityAddr2() As String
        Get
            Return _FacilityAddr2
        End Get
        Set
            ReportPropertyChanging("FacilityAddr2")
            _FacilityAddr2 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("FacilityAddr2")
        End Set
    End Property
    Private _FacilityAddr2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FacilityCity() As String
        Get
            Return _FacilityCity
        End Get
        Set
            ReportPropertyChanging("FacilityCity")
            _FacilityCity = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("FacilityCity")
        End Set
    End Property
    Private _FacilityCity As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FacilityState() As String
        Get
            Return _FacilityState
        End Get
        Set
            ReportPropertyChanging("FacilityState")
            _FacilityState = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("FacilityState")
        End Set
    End Property
    Private _FacilityState As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FacilityZip() As String
        Get
            Return _FacilityZip
        End Get
        Set
            ReportPropertyChanging("FacilityZip")
            ' FacilityZip is a String, so a five-digit value and a nine-digit value with a hyphen,
            ' such as 12345-6789, are both stored as given, and a leading zero is kept.
            _FacilityZip = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("FacilityZip")
        End Set
    End Property
    Private _FacilityZip As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FacilitySecIDType() As String
        Get
            ' FacilitySecIDType and FacilitySecID follow the same paired but unchecked layout as
            ' the referring provider's secondary ID columns.
            Return _FacilitySecIDType
        End Get
        Set
            ReportPropertyChanging("FacilitySecIDType")
            _FacilitySecIDType = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("FacilitySecIDType")
        End Set
    End Property
    Private _FacilitySecIDType As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FacilitySecID() As String
        Get
            Return _FacilitySecID
        End Get
        Set
            ReportPropertyChanging("FacilitySecID")
            _FacilitySecID = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("FacilitySecID")
        End Set
    End Property
    Private _FacilitySecID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SupvProvLastName() As String
        Get
            ' SupvProvLastName, SupvProvFirstName and SupvProvMiddle are three nullable columns,
            ' and none is required. A supervising provider with only an NPI, or with only a last
            ' name, is stored as given.
            Return _SupvProvLastName
        End Get
        Set
            ReportPropertyChanging("SupvProvLastName")
            _SupvProvLastName = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("SupvProvLastName")
        End Set
    End Property
    Private _SupvProvLastName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SupvProvFirstName() As String
        Get
            Return _SupvProvFirstName
        End Get
        Set
            ReportPropertyChanging("SupvProvFirstName")
            _SupvProvFirstName = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("SupvProvFirstName")
        End Set
    End Property
    Private _SupvProvFirstName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SupvProvMiddle() As String
        Get
            Return _SupvProvMiddle
        End Get
        Set
            ReportPropertyChanging("SupvProvMiddle")
            ' SupvProvMiddle is a String, not a Char, so either a full middle name or an initial
            ' with a period is accepted without truncation in this class.
            _SupvProvMiddle = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("SupvProvMiddle")
        End Set
    End Property
    Private _SupvProvMiddle As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SupvProvNPI() As String
        Get
            Return _SupvProvNPI
        End Get
        Set
            ReportPropertyChanging("SupvProvNPI")
            _SupvProvNPI = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("SupvProvNPI")
        End Set
    End Property
    Private _SupvProvNPI As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SupvProvSecIDType() As String
        Get
            Return _SupvProvSecIDType
        End Get
        Set
            ReportPropertyChanging("SupvProvSecIDType")
            _SupvProvSecIDType = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("SupvProvSecIDType")
        End Set
    End Property
    Private _SupvProvSecIDType As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SupvProvSecID() As String
        Get
            Return _SupvProvSecID
        End Get
        Set
            ReportPropertyChanging("SupvProvSecID")
            _SupvProvSecID = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("SupvProvSecID")
        End Set
    End Property
    Private _SupvProvSecID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PatRelToOtherSubscriber() As String
        Get
            Return _PatRelToOtherSubscriber
        End Get
        Set
            ReportPropertyChanging("PatRelToOtherSubscriber")
            ' PatRelToOtherSubscriber is a free String. No code list is checked here, and nothing
            ' compares it with the OtherSub name fields that follow.
            _PatRelToOtherSubscriber = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("PatRelToOtherSubscriber")
        End Set
    End Property
    Private _PatRelToOtherSubscriber As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubFirstName() As String
        Get
            Return _OtherSubFirstName
        End Get
        Set
            ReportPropertyChanging("OtherSubFirstName")
            _OtherSubFirstName = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherSubFirstName")
        End Set
    End Property
    Private _OtherSubFirstName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubLastName() As String
        Get
            Return _OtherSubLastName
        End Get
        Set
            ReportPropertyChanging("OtherSubLastName")
            _OtherSubLastName = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherSubLastName")
        End Set
    End Property
    Private _OtherSubLastName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubMiddle() As String
        Get
            Return _OtherSubMiddle
        End Get
        Set
            ReportPropertyChanging("OtherSubMiddle")
            _OtherSubMiddle = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherSubMiddle")
        End Set
    End Property
    Private _OtherSubMiddle As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubAddress1() As String
        Get
            Return _OtherSubAddress1
        End Get
        Set
            ReportPropertyChanging("OtherSubAddress1")
            _OtherSubAddress1 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherSubAddress1")
        End Set
    End Property
    Private _OtherSubAddress1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubAddress2() As String
        Get
            Return _OtherSubAddress2
        End Get
        Set
            ReportPropertyChanging("OtherSubAddress2")
            _OtherSubAddress2 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherSubAddress2")
        End Set
    End Property
    Private _OtherSubAddress2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubCity() As String
        Get
            Return _OtherSubCity
        End Get
        Set
            ReportPropertyChanging("OtherSubCity")
            _OtherSubCity = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherSubCity")
        End Set
    End Property
    Private _OtherSubCity As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubState() As String
        Get
            Return _OtherSubState
        End Get
        Set
            ReportPropertyChanging("OtherSubState")
            _OtherSubState = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherSubState")
        End Set
    End Property
    Private _OtherSubState As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubZip() As String
        Get
            Return _OtherSubZip
        End Get
        Set
            ReportPropertyChanging("OtherSubZip")
            _OtherSubZip = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherSubZip")
        End Set
    End Property
    Private _OtherSubZip As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubDOB() As System.Nullable(Of Date)
        Get
            ' Returns Nothing when the other subscriber's birth date was never set. This class
            ' does not compare the date with today, so a future date is stored as given.
            Return _OtherSubDOB
        End Get
        Set
            ReportPropertyChanging("OtherSubDOB")
            ' Stored as given. Nothing means no value, not a default date.
            _OtherSubDOB = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("OtherSubDOB")
        End Set
    End Property
    Private _OtherSubDOB As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubGender() As String
        Get
            Return _OtherSubGender
        End Get
        Set
            ReportPropertyChanging("OtherSubGender")
            ' OtherSubGender is a String rather than an enumeration, so any text, not only a
            ' one-letter code, is accepted and saved.
            _OtherSubGender = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherSubGender")
        End Set
    End Property
    Private _OtherSubGender As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubSSN() As String
        Get
            Return _OtherSubSSN
        End Get
        Set
            ReportPropertyChanging("OtherSubSSN")
            ' Stored as given, with no formatting. A value written with separators and the same
            ' digits written without them are two different stored strings, and nothing here
            ' converts one to the other.
            _OtherSubSSN = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherSubSSN")
        End Set
    End Property
    Private _OtherSubSSN As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPayerName() As String
        Get
            ' OtherPayerName and the OtherPayerAddr1, OtherPayerAddr2, OtherPayerCity,
            ' OtherPayerState and OtherPayerZip columns after it are stored independently. An
            ' address can be saved for a payer that has no name.
            Return _OtherPayerName
        End Get
        Set
            ReportPropertyChanging("OtherPayerName")
            _OtherPayerName = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPayerName")
        End Set
    End Property
    Private _OtherPayerName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPayerAddr1() As String
        Get
            Return _OtherPayerAddr1
        End Get
        Set
            ReportPropertyChanging("OtherPayerAddr1")
            _OtherPayerAddr1 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPayerAddr1")
        End Set
    End Property
    Private _OtherPayerAddr1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPayerAddr2() As String
        Get
            Return _OtherPayerAddr2
        End Get
        Set
            ReportPropertyChanging("OtherPayerAddr2")
            _OtherPayerAddr2 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPayerAddr2")
        End Set
    End Property
    Private _OtherPayerAddr2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPayerCity() As String
        Get
            Return _OtherPayerCity
        End Get
        Set
            ReportPropertyChanging("OtherPayerCity")
            _OtherPayerCity = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPayerCity")
        End Set
    End Property
    Private _OtherPayerCity As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPayerState() As String
        Get
            Return _OtherPayerState
        End Get
        Set
            ReportPropertyChanging("OtherPayerState")
            _OtherPayerState = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPayerState")
        End Set
    End Property
    Private _OtherPayerState As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPayerZip() As String
        Get
            Return _OtherPayerZip
        End Get
        Set
            ReportPropertyChanging("OtherPayerZip")
            _OtherPayerZip = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPayerZip")
        End Set
    End Property
    Private _OtherPayerZip As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherNationalPayerID() As String
        Get
            Return _OtherNationalPayerID
        End Get
        Set
            ReportPropertyChanging("OtherNationalPayerID")
            ' OtherNationalPayerID is a String, and no code here ties it to OtherPayerName. Either
            ' one can be set alone.
            _OtherNationalPayerID = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherNationalPayerID")
        End Set
    End Property
    Private _OtherNationalPayerID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPayerSecIDValues() As String
        Get
            Return _OtherPayerSecIDValues
        End Get
        Set
            ReportPropertyChanging("OtherPayerSecIDValues")
            _OtherPayerSecIDValues = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPayerSecIDValues")
        End Set
    End Property
    Private _OtherPayerSecIDValues As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPolType() As String
        Get
            ' OtherPolType is a String code with no check against OtherPolClaimFilingInd or
            ' OtherPolMedicareTypeCode. Each of the three is accepted on its own.
            Return _OtherPolType
        End Get
        Set
            ReportPropertyChanging("OtherPolType")
            _OtherPolType = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPolType")
        End Set
    End Property
    Private _OtherPolType As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPolGroupNo() As String
        Get
            Return _OtherPolGroupNo
        End Get
        Set
            ReportPropertyChanging("OtherPolGroupNo")
            ' OtherPolGroupNo and OtherPolGroupName are separate columns. Changing one raises
            ' notifications only for that property, and the other keeps its value.
            _OtherPolGroupNo = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPolGroupNo")
        End Set
    End Property
    Private _OtherPolGroupNo As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPolGroupName() As String
        Get
            Return _OtherPolGroupName
        End Get
        Set
            ReportPropertyChanging("OtherPolGroupName")
            _OtherPolGroupName = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPolGroupName")
        End Set
    End Property
    Private _OtherPolGroupName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPolMedicareTypeCode() As String
        Get
            Return _OtherPolMedicareTypeCode
        End Get
        Set
            ReportPropertyChanging("OtherPolMedicareTypeCode")
            _OtherPolMedicareTypeCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPolMedicareTypeCode")
        End Set
    End Property
    Private _OtherPolMedicareTypeCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPolClaimFilingInd() As String
        Get
            Return _OtherPolClaimFilingInd
        End Get
        Set
            ReportPropertyChanging("OtherPolClaimFilingInd")
            _OtherPolClaimFilingInd = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPolClaimFilingInd")
        End Set
    End Property
    Private _OtherPolClaimFilingInd As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPolMemberID() As String
        Get
            Return _OtherPolMemberID
        End Get
        Set
            ReportPropertyChanging("OtherPolMemberID")
            ' OtherPolMemberID is a String and is not compared with OTOtherPolID, the Integer
            ' column near the top of the class. The two can be set independently and can disagree.
            _OtherPolMemberID = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPolMemberID")
        End Set
    End Property
    Private _OtherPolMemberID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherProviderAssignmentCode() As String
        Get
            Return _OtherProviderAssignmentCode
        End Get
        Set
            ReportPropertyChanging("OtherProviderAssignmentCode")
            ' OtherProviderAssignmentCode and ProviderAssignmentCode are separate columns. Setting
            ' the primary one does not copy its value here, and setting this one does not copy it
            ' there.
            _OtherProviderAssignmentCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherProviderAssignmentCode")
        End Set
    End Property
    Private _OtherProviderAssignmentCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherBenefitAssignmentCode() As String
        Get
            Return _OtherBenefitAssignmentCode
        End Get
        Set
            ReportPropertyChanging("OtherBenefitAssignmentCode")
            _OtherBenefitAssignmentCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherBenefitAssignmentCode")
        End Set
    End Property
    Private _OtherBenefitAssignmentCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherReleaseOfInfoCode() As String
        Get
            Return _OtherReleaseOfInfoCode
        End Get
        Set
            ReportPropertyChanging("OtherReleaseOfInfoCode")
            _OtherReleaseOfInfoCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherReleaseOfInfoCode")
        End Set
    End Property
    Private _OtherReleaseOfInfoCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPatSignSourceCode() As String
        Get
            Return _OtherPatSignSourceCode
        End Get
        Set
            ReportPropertyChanging("OtherPatSignSourceCode")
            _OtherPatSignSourceCode = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPatSignSourceCode")
        End Set
    End Property
    Private _OtherPatSignSourceCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherRendSecIDValues() As String
        Get
            ' OtherRendSecIDValues and RenderingSecIDValues are separate columns, and setting one
            ' leaves the other as it was.
            Return _OtherRendSecIDValues
        End Get
        Set
            ReportPropertyChanging("OtherRendSecIDValues")
            _OtherRendSecIDValues = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherRendSecIDValues")
        End Set
    End Property
    Private _OtherRendSecIDValues As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPayerRemitDate() As System.Nullable(Of Date)
        Get
            Return _OtherPayerRemitDate
        End Get
        Set
            ReportPropertyChanging("OtherPayerRemitDate")
            ' Stored as given. Nothing means no value, and nothing here compares it with the
            ' claim's other dates.
            _OtherPayerRemitDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("OtherPayerRemitDate")
        End Set
    End Property
    Private _OtherPayerRemitDate As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPolSecID() As String
        Get
            Return _OtherPolSecID
        End Get
        Set
            ReportPropertyChanging("OtherPolSecID")
            _OtherPolSecID = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPolSecID")
        End Set
    End Property
    Private _OtherPolSecID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherPolSecIDType() As String
        Get
            Return _OtherPolSecIDType
        End Get
        Set
            ReportPropertyChanging("OtherPolSecIDType")
            ' OtherPolSecIDType is declared after OtherPolSecID. Declaration order has no effect
            ' on how the model maps either property, because mapping goes by property name.
            _OtherPolSecIDType = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherPolSecIDType")
        End Set
    End Property
    Private _OtherPolSecIDType As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherSubSuffix() As String
        Get
            Return _OtherSubSuffix
        End Get
        Set
            ReportPropertyChanging("OtherSubSuffix")
            ' OtherSubSuffix is declared after the other OtherSub fields but is an ordinary
            ' nullable String. No code here appends it to OtherSubLastName.
            _OtherSubSuffix = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("OtherSubSuffix")
        End Set
    End Property
    Private _OtherSubSuffix As String
    
    ''' <summary>
    ''' DiagnosisCode5 to DiagnosisCode12 are separate nullable columns, not a list. Nothing in this
    ''' class requires the slots to be filled in order. For example, values in 1, 2 and 5 with 3 and
    ''' 4 left as Nothing are accepted as they are.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagnosisCode5() As String
        Get
            ' Returns this slot's own field. An empty slot returns Nothing, not an empty string,
            ' unless an empty string was assigned to it.
            Return _DiagnosisCode5
        End Get
        Set
            ReportPropertyChanging("DiagnosisCode5")
            _DiagnosisCode5 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("DiagnosisCode5")
        End Set
    End Property
    Private _DiagnosisCode5 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagnosisCode6() As String
        Get
            Return _DiagnosisCode6
        End Get
        Set
            ReportPropertyChanging("DiagnosisCode6")
            _DiagnosisCode6 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("DiagnosisCode6")
        End Set
    End Property
    Private _DiagnosisCode6 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagnosisCode7() As String
        Get
            Return _DiagnosisCode7
        End Get
        Set
            ReportPropertyChanging("DiagnosisCode7")
            _DiagnosisCode7 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("DiagnosisCode7")
        End Set
    End Property
    Private _DiagnosisCode7 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagnosisCode8() As String
        Get
            Return _DiagnosisCode8
        End Get
        Set
            ReportPropertyChanging("DiagnosisCode8")
            _DiagnosisCode8 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("DiagnosisCode8")
        End Set
    End Property
    Private _DiagnosisCode8 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagnosisCode9() As String
        Get
            Return _DiagnosisCode9
        End Get
        Set
            ReportPropertyChanging("DiagnosisCode9")
            _DiagnosisCode9 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("DiagnosisCode9")
        End Set
    End Property
    Private _DiagnosisCode9 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagnosisCode10() As String
        Get
            Return _DiagnosisCode10
        End Get
        Set
            ReportPropertyChanging("DiagnosisCode10")
            _DiagnosisCode10 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("DiagnosisCode10")
        End Set
    End Property
    Private _DiagnosisCode10 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagnosisCode11() As String
        Get
            Return _DiagnosisCode11
        End Get
        Set
            ReportPropertyChanging("DiagnosisCode11")
            _DiagnosisCode11 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("DiagnosisCode11")
        End Set
    End Property
    Private _DiagnosisCode11 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagnosisCode12() As String
        Get
            Return _DiagnosisCode12
        End Get
        Set
            ReportPropertyChanging("DiagnosisCode12")
            ' DiagnosisCode12 is the last diagnosis slot, and this class has no thirteenth
            ' diagnosis column. A claim with more than twelve codes has nowhere in this entity to
            ' hold the extra ones.
            _DiagnosisCode12 = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("DiagnosisCode12")
        End Set
    End Property
    Private _DiagnosisCode12 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CLIAReference() As String
        Get
            ' CLIAReference is the last scalar column. Like the other String columns, it is a
            ' nullable String stored exactly as given.
            Return _CLIAReference
        End Get
        Set
            ReportPropertyChanging("CLIAReference")
            _CLIAReference = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("CLIAReference")
        End Set
    End Property
    Private _CLIAReference As String

    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep XmlSerializer and SOAP formatting from following this
    ''' relationship. In those formats the claim carries only its own scalar columns. DataMember
    ''' still includes the related entity for DataContractSerializer.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "DependentInfoClaimDetail", "DependentInfo")>  _
    Public Property DependentInfo() As DependentInfo
        Get
            ' Value is Nothing when no related DependentInfo has been loaded or attached. Whether
            ' reading it runs a query depends on the context's lazy-loading setting. The
            ' relationship name "TorteDex.DependentInfoClaimDetail" and role "DependentInfo"
            ' must match the model association exactly. The compiler cannot check those strings,
            ' so a mismatch fails only when this line runs.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DependentInfo)("TorteDex.DependentInfoClaimDetail", "DependentInfo").Value
        End Get
        Set
            ' Assigning Nothing removes the link to the dependent. Assigning an entity that is
            ' attached to a different ObjectContext throws an InvalidOperationException, because a
            ' relationship cannot span two contexts.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DependentInfo)("TorteDex.DependentInfoClaimDetail", "DependentInfo").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable(false) hides this property from property grids and designers. The reference object
    ''' gives access to Load, IsLoaded and the related EntityKey, which the DependentInfo property
    ''' does not expose.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property DependentInfoReference() As EntityReference(Of DependentInfo)
        Get
            ' Returns the EntityReference that the DependentInfo property reads and writes
            ' through, found with the same association and role strings. IsLoaded reports whether
            ' the reference has been loaded, and Load fetches the dependent through the context
            ' the claim is attached to.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DependentInfo)("TorteDex.DependentInfoClaimDetail", "DependentInfo")
        End Get
        Set
            ' Nothing is ignored, so a serializer that has no reference to restore leaves the
            ' current one in place. InitializeRelatedReference only succeeds on an entity that is
            ' not attached to a context and has not yet built this reference. Otherwise it throws
            ' an InvalidOperationException. This setter is therefore meant for rebuilding a
            ' deserialized object, not for relinking a tracked claim; use DependentInfo for that.
            If (Not (value) Is Nothing) Then
                ' Only a value that is not Nothing reaches this call. It initializes the given
                ' EntityReference under the DependentInfoClaimDetail association and the
                ' DependentInfo role, so that reference object becomes the one this claim uses for
                ' its dependent.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DependentInfo)("TorteDex.DependentInfoClaimDetail", "DependentInfo", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Excluded from XML and SOAP output like DependentInfo. Only DataContractSerializer writes the
    ''' linked subscriber.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "SubscriberInfoClaimDetail", "SubscriberInfo")>  _
    Public Property SubscriberInfo() As SubscriberInfo
        Get
            ' As with DependentInfo, Value is Nothing until the related SubscriberInfo is loaded
            ' or attached. The association and role strings must match the model, or the call
            ' fails at run time.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SubscriberInfo)("TorteDex.SubscriberInfoClaimDetail", "SubscriberInfo").Value
        End Get
        Set
            ' Assigning Nothing removes the link to the subscriber. An entity from another
            ' ObjectContext is rejected with an InvalidOperationException.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SubscriberInfo)("TorteDex.SubscriberInfoClaimDetail", "SubscriberInfo").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from designers like DependentInfoReference. Use it to call Load or read the EntityKey
    ''' of the subscriber without loading the entity.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property SubscriberInfoReference() As EntityReference(Of SubscriberInfo)
        Get
            ' This getter and the SubscriberInfo property both call GetRelatedReference with the
            ' same association and role strings, so they share one related end. A Value set
            ' through SubscriberInfo is visible here as this reference's Value.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SubscriberInfo)("TorteDex.SubscriberInfoClaimDetail", "SubscriberInfo")
        End Get
        Set
            ' As with DependentInfoReference, Nothing is ignored. Initializing an already-built
            ' reference, or one on an attached entity, throws an InvalidOperationException, so
            ' relink through SubscriberInfo instead.
            If (Not (value) Is Nothing) Then
                ' The supplied EntityReference is initialized under the SubscriberInfoClaimDetail
                ' association and the SubscriberInfo role. The association string differs from the
                ' dependent one only in its first word, so copying one block to build the other
                ' must change both the association string and the role string.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SubscriberInfo)("TorteDex.SubscriberInfoClaimDetail", "SubscriberInfo", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Excluded from XML and SOAP output, so those formats never carry the service lines.
    ''' DataContractSerializer writes the whole collection as it stands in memory, not what is
    ''' stored.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "ClaimDetailServiceInfo", "ServiceInfo")>  _
    Public Property ServiceInfoes() As EntityCollection(Of ServiceInfo)
        Get
            ' GetRelatedCollection creates the collection on first use and does not return
            ' Nothing. The collection is empty until the service lines are loaded or added. A
            ' Count of 0 on a claim read from the database therefore does not show that the claim
            ' has no service lines.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ServiceInfo)("TorteDex.ClaimDetailServiceInfo", "ServiceInfo")
        End Get
        Set
            ' Nothing is ignored. InitializeRelatedCollection throws an InvalidOperationException
            ' if this collection already exists or the entity is attached to a context. Add or
            ' remove ServiceInfo items through the collection returned by the getter instead of
            ' replacing it.
            If (Not (value) Is Nothing) Then
                ' The supplied EntityCollection is initialized for the ClaimDetailServiceInfo
                ' association and the ServiceInfo role, with this claim as its owner. From then on
                ' the getter returns that same collection object, so later Add and Remove calls
                ' act on it.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ServiceInfo)("TorteDex.ClaimDetailServiceInfo", "ServiceInfo", value)
            End If
        End Set
    End Property

    #End Region
End Class
