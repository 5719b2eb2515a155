' Defines an Entity Framework entity for one client diagnosis record. It holds a key, a nullable
' client id, a pair of dates, thirteen nullable integer ids, two nullable shorts, four audit
' fields and twenty-four nullable strings. Every scalar property keeps its value in a private
' field and wraps each write in ReportPropertyChanging and ReportPropertyChanged. That lets an
' ObjectContext tracking the instance capture the old value and then record the change. Five
' navigation properties, each paired with a Reference property, reach related Diagnosis and Client
' entities through the relationship manager rather than through fields. The class attributes allow
' binary, data contract and XML serialization, and XML output leaves the navigation values out.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="ClientDiagnosis"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class ClientDiagnosis
    Inherits EntityObject
    
    ''' <summary>
    ''' Backing field for the entity key. It is the only scalar that is not nullable, so a newly
    ''' constructed instance holds 0 here until a key is assigned.
    ''' </summary>
    Private _ClidId As Integer
    
    ''' <summary>
    ''' Nullable fields like this one start as Nothing. Their properties are declared
    ''' IsNullable:=true, so Nothing is a legal stored value and not an error state.
    ''' </summary>
    Private _ClntId As Nullable(Of Integer)
    
    ''' <summary>
    ''' Either date may be Nothing on its own. Nothing in this class requires both to be set
    ''' together.
    ''' </summary>
    Private _ClidFromDate As Nullable(Of Date)
    
    Private _ClidToDate As Nullable(Of Date)
    
    ''' <summary>
    ''' The nine axis fields form three groups (One, Two, Three) of three numbered slots. No
    ''' navigation property in this class resolves them to related entities.
    ''' </summary>
    Private _DiagIdAxisOne1 As Nullable(Of Integer)
    
    Private _DiagIdAxisOne2 As Nullable(Of Integer)
    
    Private _DiagIdAxisOne3 As Nullable(Of Integer)
    
    Private _DiagIdAxisTwo1 As Nullable(Of Integer)
    
    Private _DiagIdAxisTwo2 As Nullable(Of Integer)
    
    Private _DiagIdAxisTwo3 As Nullable(Of Integer)
    
    ''' <summary>
    ''' This is a Short and not an Integer. Under Option Strict On a caller holding an Integer must
    ''' convert explicitly, and CShort throws OverflowException outside -32768 to 32767.
    ''' </summary>
    Private _ClidAxisFive As Nullable(Of Short)
    
    Private _DiagIdAxisThree1 As Nullable(Of Integer)
    
    Private _DiagIdAxisThree2 As Nullable(Of Integer)
    
    ''' <summary>
    ''' These are audit fields: creator and last-modifier ids with their dates. The class never
    ''' fills them itself, so whoever saves the entity has to set them.
    ''' </summary>
    Private _UserIdCreated As Nullable(Of Integer)
    
    Private _DateCreated As Nullable(Of Date)
    
    Private _DiagIdAxisThree3 As Nullable(Of Integer)
    
    Private _UserIdLastModified As Nullable(Of Integer)
    
    Private _LastModifiedDate As Nullable(Of Date)
    
    ''' <summary>
    ''' These four integer ids sit beside the four Diagnosis navigation properties ICD1 to ICD4. No
    ''' code here copies between an id and its related entity, so changing one leaves the other
    ''' untouched.
    ''' </summary>
    Private _diagIDICD1 As Nullable(Of Integer)
    
    Private _diagIDICD2 As Nullable(Of Integer)
    
    Private _diagIDICD3 As Nullable(Of Integer)
    
    Private _diagIDICD4 As Nullable(Of Integer)
    
    ''' <summary>
    ''' This nullable short sits apart from the four id fields above. The only range check it gets
    ''' is the Short type itself.
    ''' </summary>
    Private _diagICDSet As Nullable(Of Short)
    
    ''' <summary>
    ''' These twelve string fields have names ending in 9 followed by 1 to 12. Each may hold
    ''' Nothing, because every one of their setters passes True as the nullable flag.
    ''' </summary>
    Private _diagicd91 As String
    
    Private _diagicd92 As String
    
    Private _diagicd93 As String
    
    Private _diagicd94 As String
    
    Private _diagicd95 As String
    
    Private _diagicd96 As String
    
    Private _diagicd97 As String
    
    Private _diagicd98 As String
    
    Private _diagicd99 As String
    
    Private _diagicd910 As String
    
    Private _diagicd911 As String
    
    Private _diagicd912 As String
    
    ''' <summary>
    ''' This second set of twelve strings ends in 10 followed by 1 to 12. It is stored and validated
    ''' exactly like the set above.
    ''' </summary>
    Private _diagicd101 As String
    
    Private _diagicd102 As String
    
    Private _diagicd103 As String
    
    Private _diagicd104 As String
    
    Private _diagicd105 As String
    
    Private _diagicd106 As String
    
    Private _diagicd107 As String
    
    Private _diagicd108 As String
    
    Private _diagicd109 As String
    
    Private _diagicd1010 As String
    
    Private _diagicd1011 As String
    
    Private _diagicd1012 As String
    
    '''<summary>
    '''Create a new ClientDiagnosis object.
    '''</summary>
    '''<param name="clidId">Initial value of the ClidId property.</param>
    Public Shared Function CreateClientDiagnosis(ByVal clidId As Integer) As ClientDiagnosis
        ' Only the key is set here, so every other property stays Nothing and no relationship is
        ' attached. The result is a detached instance ready to be added to a context.
        Dim c As ClientDiagnosis = New ClientDiagnosis()
        ' This assigns through the property, not the field, so the key setter's comparison
        ' applies. Example: CreateClientDiagnosis(0) finds the field already 0 and sends no
        ' notification, while CreateClientDiagnosis(42) reports changing, stores 42 and reports
        ' changed.
        c.ClidId = clidId
        ' The new object is returned without being attached to any context, so its notifications
        ' reach no state entry until a caller adds it.
        Return c
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ClidId() As Integer
        Get
            ' Returns the stored key directly. On a new instance that is 0 until set.
            Return Me._ClidId
        End Get
        Set
            ' Only the key setter compares before reporting. Assigning the current key does
            ' nothing, so an attached entity can be given its own key again without the error the
            ' framework raises when a tracked key member changes.
            If (Me._ClidId <> value) Then
                ' Changing is reported before the write, so a tracking context reads the old value
                ' while it is still in the field.
                Me.ReportPropertyChanging("ClidId")
                ' For a non-nullable Integer, SetValidValue returns the value unchanged. The call
                ' keeps this setter on the same pattern as the nullable ones.
                Me._ClidId = StructuralObject.SetValidValue(value)
                ' Reported only after the field holds the new value, so listeners that read the
                ' property see the updated key.
                Me.ReportPropertyChanged("ClidId")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClntId() As Nullable(Of Integer)
        Get
            ' Returns Nothing until the value is assigned or loaded from the store.
            Return Me._ClntId
        End Get
        Set
            ' Unlike ClidId, there is no equality check here. Every assignment reports a change,
            ' including assigning the current value or Nothing over Nothing.
            Me.ReportPropertyChanging("ClntId")
            ' For Nullable(Of Integer), SetValidValue lets Nothing through, matching the
            ' IsNullable:=true declaration above.
            Me._ClntId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClntId")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClidFromDate() As Nullable(Of Date)
        Get
            ' Returns the date exactly as stored, including any time-of-day part.
            Return Me._ClidFromDate
        End Get
        Set
            ' The setter neither truncates the time of day nor changes DateTimeKind. The value is
            ' stored as the caller supplied it.
            Me.ReportPropertyChanging("ClidFromDate")
            Me._ClidFromDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClidFromDate")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClidToDate() As Nullable(Of Date)
        Get
            Return Me._ClidToDate
        End Get
        Set
            Me.ReportPropertyChanging("ClidToDate")
            ' This setter does not compare against ClidFromDate. A to date earlier than the from
            ' date is accepted and reported like any other value.
            Me._ClidToDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClidToDate")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagIdAxisOne1() As Nullable(Of Integer)
        Get
            ' Axis getters return raw ids. Looking up what an id refers to is up to the caller.
            Return Me._DiagIdAxisOne1
        End Get
        Set
            ' The string passed here must name a mapped property, since the state manager finds
            ' the member by this text and not by the calling property.
            Me.ReportPropertyChanging("DiagIdAxisOne1")
            Me._DiagIdAxisOne1 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiagIdAxisOne1")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagIdAxisOne2() As Nullable(Of Integer)
        Get
            Return Me._DiagIdAxisOne2
        End Get
        Set
            ' The property name appears as a string literal twice in every setter. Renaming a
            ' property means updating both literals, because the compiler does not tie them to the
            ' property name.
            Me.ReportPropertyChanging("DiagIdAxisOne2")
            Me._DiagIdAxisOne2 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiagIdAxisOne2")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagIdAxisOne3() As Nullable(Of Integer)
        Get
            Return Me._DiagIdAxisOne3
        End Get
        Set
            ' Each axis slot is independent. For example, slot 3 may hold an id while slots 1 and
            ' 2 are Nothing, and no setter shifts values between slots.
            Me.ReportPropertyChanging("DiagIdAxisOne3")
            Me._DiagIdAxisOne3 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiagIdAxisOne3")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagIdAxisTwo1() As Nullable(Of Integer)
        Get
            Return Me._DiagIdAxisTwo1
        End Get
        Set
            ' The second axis group follows the same rules as the first: nullable, unchecked and
            ' change-reported on every assignment.
            Me.ReportPropertyChanging("DiagIdAxisTwo1")
            Me._DiagIdAxisTwo1 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiagIdAxisTwo1")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagIdAxisTwo2() As Nullable(Of Integer)
        Get
            Return Me._DiagIdAxisTwo2
        End Get
        Set
            ' No setter compares a slot against the other slots, so the same id may sit in two
            ' slots of one group.
            Me.ReportPropertyChanging("DiagIdAxisTwo2")
            Me._DiagIdAxisTwo2 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiagIdAxisTwo2")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagIdAxisTwo3() As Nullable(Of Integer)
        Get
            Return Me._DiagIdAxisTwo3
        End Get
        Set
            Me.ReportPropertyChanging("DiagIdAxisTwo3")
            Me._DiagIdAxisTwo3 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiagIdAxisTwo3")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClidAxisFive() As Nullable(Of Short)
        Get
            ' Returns a Nullable(Of Short). Callers comparing it with Integer values get widening,
            ' not narrowing.
            Return Me._ClidAxisFive
        End Get
        Set
            ' This is a single value, not a three-slot group, but it uses the same changing,
            ' store, changed sequence.
            Me.ReportPropertyChanging("ClidAxisFive")
            Me._ClidAxisFive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClidAxisFive")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagIdAxisThree1() As Nullable(Of Integer)
        Get
            Return Me._DiagIdAxisThree1
        End Get
        Set
            ' The third axis group is not contiguous in the class, because DiagIdAxisThree3 is
            ' declared after the creation audit fields. Declaration order has no effect on
            ' behavior.
            Me.ReportPropertyChanging("DiagIdAxisThree1")
            Me._DiagIdAxisThree1 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiagIdAxisThree1")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagIdAxisThree2() As Nullable(Of Integer)
        Get
            Return Me._DiagIdAxisThree2
        End Get
        Set
            Me.ReportPropertyChanging("DiagIdAxisThree2")
            Me._DiagIdAxisThree2 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiagIdAxisThree2")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserIdCreated() As Nullable(Of Integer)
        Get
            ' Returns Nothing unless a caller or a load from the store has set it.
            Return Me._UserIdCreated
        End Get
        Set
            ' Nothing stops the creator id from being reassigned later. Each assignment is
            ' reported like any other scalar change.
            Me.ReportPropertyChanging("UserIdCreated")
            Me._UserIdCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DateCreated() As Nullable(Of Date)
        Get
            Return Me._DateCreated
        End Get
        Set
            ' No default such as the current time is applied, so this stays Nothing unless set
            ' explicitly.
            Me.ReportPropertyChanging("DateCreated")
            Me._DateCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateCreated")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagIdAxisThree3() As Nullable(Of Integer)
        Get
            Return Me._DiagIdAxisThree3
        End Get
        Set
            ' This is the third slot of the third axis group, which is declared apart from the
            ' other two slots. It behaves the same as them.
            Me.ReportPropertyChanging("DiagIdAxisThree3")
            Me._DiagIdAxisThree3 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiagIdAxisThree3")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserIdLastModified() As Nullable(Of Integer)
        Get
            Return Me._UserIdLastModified
        End Get
        Set
            ' Audit fields go through change tracking too, so setting them is itself a reported
            ' change of this entity.
            Me.ReportPropertyChanging("UserIdLastModified")
            Me._UserIdLastModified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdLastModified")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LastModifiedDate() As Nullable(Of Date)
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            ' The value is stored as given. Keeping it in step with other edits is the caller's
            ' job, since no setter in this class touches it.
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagIDICD1() As Nullable(Of Integer)
        Get
            ' Returns the scalar id only. It is not read from ICD1, and ICD1 is not read from it.
            Return Me._diagIDICD1
        End Get
        Set
            ' Setting this id does not change the ICD1 relationship, because only the field and
            ' the change notifications are touched.
            Me.ReportPropertyChanging("diagIDICD1")
            Me._diagIDICD1 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("diagIDICD1")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagIDICD2() As Nullable(Of Integer)
        Get
            Return Me._diagIDICD2
        End Get
        Set
            ' The second id slot mirrors diagIDICD1: nullable, independent of ICD2 and reported on
            ' every assignment.
            Me.ReportPropertyChanging("diagIDICD2")
            Me._diagIDICD2 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("diagIDICD2")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagIDICD3() As Nullable(Of Integer)
        Get
            Return Me._diagIDICD3
        End Get
        Set
            ' The third id slot is independent of ICD3 in the same way.
            Me.ReportPropertyChanging("diagIDICD3")
            Me._diagIDICD3 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("diagIDICD3")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagIDICD4() As Nullable(Of Integer)
        Get
            Return Me._diagIDICD4
        End Get
        Set
            ' The fourth id slot is independent of ICD4 in the same way.
            Me.ReportPropertyChanging("diagIDICD4")
            Me._diagIDICD4 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("diagIDICD4")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagICDSet() As Nullable(Of Short)
        Get
            ' Returns the stored short or Nothing. No code in this class reads it to choose among
            ' other fields.
            Return Me._diagICDSet
        End Get
        Set
            ' Any Short value is accepted. There is no range or membership check beyond the type.
            Me.ReportPropertyChanging("diagICDSet")
            Me._diagICDSet = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("diagICDSet")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd91() As String
        Get
            ' Returns the stored string reference. Nothing and an empty string stay distinct.
            Return Me._diagicd91
        End Get
        Set
            Me.ReportPropertyChanging("diagicd91")
            ' The True argument marks the value nullable, so Nothing passes. With False,
            ' SetValidValue would throw ConstraintException on Nothing.
            Me._diagicd91 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd91")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd92() As String
        Get
            Return Me._diagicd92
        End Get
        Set
            ' No trimming or case change happens here. Leading and trailing spaces are kept as
            ' assigned.
            Me.ReportPropertyChanging("diagicd92")
            Me._diagicd92 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd92")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd93() As String
        Get
            Return Me._diagicd93
        End Get
        Set
            ' No length check is applied in this setter, so a string of any length is accepted
            ' into the field.
            Me.ReportPropertyChanging("diagicd93")
            Me._diagicd93 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd93")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd94() As String
        Get
            Return Me._diagicd94
        End Get
        Set
            ' An empty string is stored as empty and is not turned into Nothing.
            Me.ReportPropertyChanging("diagicd94")
            Me._diagicd94 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd94")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd95() As String
        Get
            Return Me._diagicd95
        End Get
        Set
            Me.ReportPropertyChanging("diagicd95")
            Me._diagicd95 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd95")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd96() As String
        Get
            Return Me._diagicd96
        End Get
        Set
            Me.ReportPropertyChanging("diagicd96")
            Me._diagicd96 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd96")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd97() As String
        Get
            Return Me._diagicd97
        End Get
        Set
            Me.ReportPropertyChanging("diagicd97")
            Me._diagicd97 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd97")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd98() As String
        Get
            Return Me._diagicd98
        End Get
        Set
            Me.ReportPropertyChanging("diagicd98")
            Me._diagicd98 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd98")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd99() As String
        Get
            Return Me._diagicd99
        End Get
        Set
            Me.ReportPropertyChanging("diagicd99")
            Me._diagicd99 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd99")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd910() As String
        Get
            Return Me._diagicd910
        End Get
        Set
            ' The slots ending in 10, 11 and 12 behave exactly like those ending in 1 to 9. The
            ' numbering suffix has no effect on the code.
            Me.ReportPropertyChanging("diagicd910")
            Me._diagicd910 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd910")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd911() As String
        Get
            Return Me._diagicd911
        End Get
        Set
            Me.ReportPropertyChanging("diagicd911")
            Me._diagicd911 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd911")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd912() As String
        Get
            Return Me._diagicd912
        End Get
        Set
            Me.ReportPropertyChanging("diagicd912")
            Me._diagicd912 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd912")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd101() As String
        Get
            Return Me._diagicd101
        End Get
        Set
            ' The second set of strings starts here. The setter pattern is identical, so changes
            ' to validation have to be repeated in all twenty-four setters.
            Me.ReportPropertyChanging("diagicd101")
            Me._diagicd101 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd101")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd102() As String
        Get
            Return Me._diagicd102
        End Get
        Set
            Me.ReportPropertyChanging("diagicd102")
            Me._diagicd102 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd102")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd103() As String
        Get
            Return Me._diagicd103
        End Get
        Set
            ' The slots are independent. Filling one slot does not require the earlier slots to be
            ' filled.
            Me.ReportPropertyChanging("diagicd103")
            Me._diagicd103 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd103")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd104() As String
        Get
            Return Me._diagicd104
        End Get
        Set
            Me.ReportPropertyChanging("diagicd104")
            Me._diagicd104 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd104")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd105() As String
        Get
            Return Me._diagicd105
        End Get
        Set
            Me.ReportPropertyChanging("diagicd105")
            Me._diagicd105 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd105")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd106() As String
        Get
            Return Me._diagicd106
        End Get
        Set
            Me.ReportPropertyChanging("diagicd106")
            Me._diagicd106 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd106")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd107() As String
        Get
            Return Me._diagicd107
        End Get
        Set
            Me.ReportPropertyChanging("diagicd107")
            Me._diagicd107 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd107")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd108() As String
        Get
            Return Me._diagicd108
        End Get
        Set
            Me.ReportPropertyChanging("diagicd108")
            Me._diagicd108 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd108")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd109() As String
        Get
            Return Me._diagicd109
        End Get
        Set
            Me.ReportPropertyChanging("diagicd109")
            Me._diagicd109 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd109")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd1010() As String
        Get
            Return Me._diagicd1010
        End Get
        Set
            ' Like every scalar setter except ClidId, this reports a change even when the value
            ' does not differ.
            Me.ReportPropertyChanging("diagicd1010")
            Me._diagicd1010 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd1010")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd1011() As String
        Get
            Return Me._diagicd1011
        End Get
        Set
            Me.ReportPropertyChanging("diagicd1011")
            Me._diagicd1011 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd1011")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property diagicd1012() As String
        Get
            Return Me._diagicd1012
        End Get
        Set
            Me.ReportPropertyChanging("diagicd1012")
            Me._diagicd1012 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("diagicd1012")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientDiagnosiDiagnosi", "Diagnosi"),  _
     DataMemberAttribute(),  _
     SoapIgnore(),  _
     XmlIgnore()>  _
    Public Property ICD1() As Diagnosis
        Get
            ' The getter fetches the EntityReference for this association on every call and
            ' returns its Value. Whether an entity comes back depends on what that reference
            ' currently holds. XmlIgnore and SoapIgnore leave it out of XML output, while
            ' DataMember keeps it in data contract output.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Diagnosis)("OTModel.ClientDiagnosiDiagnosi", "Diagnosi").Value
        End Get
        Set
            ' Assigning a Diagnosis relates it through this association, and assigning Nothing
            ' removes the relationship. The diagIDICD1 field is not touched.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Diagnosis)("OTModel.ClientDiagnosiDiagnosi", "Diagnosi").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ICD1Reference() As EntityReference(Of Diagnosis)
        Get
            ' Exposes the reference object itself, so callers can check IsLoaded, call Load or
            ' read EntityKey without going through Value.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Diagnosis)("OTModel.ClientDiagnosiDiagnosi", "Diagnosi")
        End Get
        Set
            ' Nothing is ignored, so a deserializer that assigns Nothing leaves the current
            ' reference in place.
            If (Not (value) Is Nothing) Then
                ' This adopts the given reference object, such as one built during data contract
                ' deserialization, as this entity's end of the association.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Diagnosis)("OTModel.ClientDiagnosiDiagnosi", "Diagnosi", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("OTModel", "DiagnosiClientDiagnosi", "Diagnosi"),  _
     DataMemberAttribute(),  _
     SoapIgnore(),  _
     XmlIgnore()>  _
    Public Property ICD2() As Diagnosis
        Get
            ' The association name here, DiagnosiClientDiagnosi, follows a different pattern from
            ' the other three slots. It must match the model exactly, or the relationship manager
            ' cannot find the association.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Diagnosis)("OTModel.DiagnosiClientDiagnosi", "Diagnosi").Value
        End Get
        Set
            ' Each ICD slot uses its own association, so the same Diagnosis can be related through
            ' several slots at once without one replacing another.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Diagnosis)("OTModel.DiagnosiClientDiagnosi", "Diagnosi").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ICD2Reference() As EntityReference(Of Diagnosis)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Diagnosis)("OTModel.DiagnosiClientDiagnosi", "Diagnosi")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' The same null guard and adoption step as ICD1Reference, but bound to the second
                ' association.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Diagnosis)("OTModel.DiagnosiClientDiagnosi", "Diagnosi", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientDiagnosiDiagnosi1", "Diagnosi"),  _
     DataMemberAttribute(),  _
     SoapIgnore(),  _
     XmlIgnore()>  _
    Public Property ICD3() As Diagnosis
        Get
            ' The third slot uses association ClientDiagnosiDiagnosi1. The role name Diagnosi is
            ' shared by all four slots, so only the association name tells them apart.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Diagnosis)("OTModel.ClientDiagnosiDiagnosi1", "Diagnosi").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Diagnosis)("OTModel.ClientDiagnosiDiagnosi1", "Diagnosi").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ICD3Reference() As EntityReference(Of Diagnosis)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Diagnosis)("OTModel.ClientDiagnosiDiagnosi1", "Diagnosi")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' This adopts a deserialized reference for the third association. The other slots
                ' are unaffected.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Diagnosis)("OTModel.ClientDiagnosiDiagnosi1", "Diagnosi", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientDiagnosiDiagnosi2", "Diagnosi"),  _
     DataMemberAttribute(),  _
     SoapIgnore(),  _
     XmlIgnore()>  _
    Public Property ICD4() As Diagnosis
        Get
            ' The fourth slot uses association ClientDiagnosiDiagnosi2. A typo in this string
            ' would only fail at run time, when the relationship manager looks it up.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Diagnosis)("OTModel.ClientDiagnosiDiagnosi2", "Diagnosi").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Diagnosis)("OTModel.ClientDiagnosiDiagnosi2", "Diagnosi").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ICD4Reference() As EntityReference(Of Diagnosis)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Diagnosis)("OTModel.ClientDiagnosiDiagnosi2", "Diagnosi")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' This adopts a deserialized reference for the fourth association. Nothing is
                ' skipped as in the other Reference setters.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Diagnosis)("OTModel.ClientDiagnosiDiagnosi2", "Diagnosi", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientClientDiagnosi", "Client"),  _
     DataMemberAttribute(),  _
     SoapIgnore(),  _
     XmlIgnore()>  _
    Public Property Client() As Client
        Get
            ' Returns the related Client through the ClientClientDiagnosi association. ClntId is a
            ' separate field that this getter does not read.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Client)("OTModel.ClientClientDiagnosi", "Client").Value
        End Get
        Set
            ' Assigning a Client changes only the relationship. ClntId keeps whatever value it
            ' had, and the two are not reconciled here.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Client)("OTModel.ClientClientDiagnosi", "Client").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ClientReference() As EntityReference(Of Client)
        Get
            ' Gives callers the Client reference itself, so they can load the client on demand or
            ' inspect its key.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Client)("OTModel.ClientClientDiagnosi", "Client")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' This adopts an externally built Client reference as this entity's end of the
                ' association. Nothing is filtered out by the guard above.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Client)("OTModel.ClientClientDiagnosi", "Client", value)
            End If
        End Set
    End Property
End Class
