' Entity Framework entity class that holds one billing record of a paper claim as scalar
' properties, with navigation to its owning PaperClaimHeader and to its PaperClaimServiceLine
' collection. Every scalar setter takes the same path: it calls ReportPropertyChanging with the
' property's name, stores the value through StructuralObject.SetValidValue, and then calls
' ReportPropertyChanged, so the change tracker of any object context holding the entity sees each
' edit. The only state is the private backing fields plus the RelationshipManager inherited from
' EntityObject, which the three relationship properties query with matching association and role
' strings. CreatePaperClaimBilling builds a new instance with only the key set; every other value
' starts empty.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


''' <summary>
''' The NamespaceName and Name pair ties this class to the conceptual entity type
''' TorteDex.PaperClaimBilling, and the relationship strings further down reuse the same TorteDex
''' prefix. Serializable allows binary serialization. DataContract with IsReference set makes the
''' data-contract serializer write each object once and refer back to it after that, so a graph in
''' which a header points to this billing and this billing points back to the header serializes
''' without looping.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="TorteDex", Name:="PaperClaimBilling"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class PaperClaimBilling
    Inherits EntityObject
    
    ''' <summary>
    ''' Backing field for the entity key. It is the only non-nullable scalar in the class and holds
    ''' 0 until set. Its setter is also the only one that skips notifications when the value is
    ''' unchanged.
    ''' </summary>
    Private _BillingKey As Int32
    ''' <summary>
    ''' Kept separately from the PaperClaimHeader navigation property below. Nothing in this class
    ''' copies a value between the two, so each is read and written on its own.
    ''' </summary>
    Private _HeaderKey As Nullable(Of Int32)
    ''' <summary>
    ''' The OT-prefixed integer fields are all Nullable(Of Int32), so their empty value is Nothing,
    ''' not 0. A freshly created object holds Nothing in each of them.
    ''' </summary>
    Private _OTClntID As Nullable(Of Int32)
    Private _OTBillProvID As Nullable(Of Int32)
    Private _OTDestPolID As Nullable(Of Int32)
    ''' <summary>
    ''' Every String field starts as Nothing, and each of their setters accepts Nothing because it
    ''' passes True as the nullability flag to SetValidValue. An empty string and Nothing therefore
    ''' remain two different stored values.
    ''' </summary>
    Private _bxDestPayerInfo As String
    Private _bxSecPayerInfo As String
    Private _bx1InsrType As String
    Private _bx1aSubPolicyID As String
    Private _bx2 As String
    ''' <summary>
    ''' The date fields are Nullable(Of Date), and Nothing means no date. No setter in this class
    ''' compares one date with another, so each is stored exactly as given.
    ''' </summary>
    Private _bx3DOB As Nullable(Of Date)
    Private _bx3Sex As String
    Private _bx4 As String
    Private _bx5Address As String
    Private _bx5City As String
    Private _bx5State As String
    Private _bx5Zip As String
    Private _bx5Phone As String
    Private _bx6 As String
    Private _bx7Address As String
    Private _bx7City As String
    Private _bx7State As String
    Private _bx7Zip As String
    Private _bx7Phone As String
    Private _bx8MaritalInd As String
    Private _bx8EmployInd As String
    Private _bx9 As String
    Private _bx9a As String
    Private _bx9bDOB As Nullable(Of Date)
    Private _bx9bSEX As String
    Private _bx9c As String
    Private _bx9d As String
    Private _bx10a As String
    Private _bx10b As String
    Private _bx10bState As String
    Private _bx10c As String
    Private _bx10d As String
    Private _bx11 As String
    Private _bx11aDOB As Nullable(Of Date)
    Private _bx11aSex As String
    Private _bx11b As String
    Private _bx11c As String
    Private _bx11d As String
    Private _bx12PatSign As String
    Private _bx12PatSignDate As Nullable(Of Date)
    Private _bx13ProvSign As String
    Private _bx14CurrentIllnessDate As Nullable(Of Date)
    Private _bx15FirstSymptomDate As Nullable(Of Date)
    Private _bx16MissWorkFromDate As Nullable(Of Date)
    Private _bx16MissWorkToDate As Nullable(Of Date)
    Private _bx17RefProvName As String
    Private _bx17aRefProvSecIDType As String
    Private _bx17aRefProvSecID As String
    Private _bx17bRefProvNPI As String
    Private _bx18HospFromDate As Nullable(Of Date)
    Private _bx18HospToDate As Nullable(Of Date)
    Private _bx19Reserved As String
    Private _bx20LabInd As String
    ''' <summary>
    ''' The only Decimal field. Because it is nullable, Nothing means no amount, which is kept
    ''' distinct from an amount of 0.
    ''' </summary>
    Private _bx20LabCharges As Nullable(Of Decimal)
    Private _bx21Diag1 As String
    Private _bx21Diag2 As String
    Private _bx21Diag3 As String
    Private _bx21Diag4 As String
    Private _bx22ResubCode As String
    Private _bx22ResubNo As String
    Private _bx23PriorAuthNo As String
    Private _bx25ProvTaxIDType As String
    Private _bx25ProvTaxID As String
    Private _bx26ClientID As String
    Private _bx27AcceptAssign As String
    Private _bx31ProvSignature As String
    Private _bx31Date As Nullable(Of Date)
    Private _bx32FacilityName As String
    Private _bx32FacilityAddr As String
    Private _bx32FacilityCityStateZip As String
    Private _bx32aFacilityNPI As String
    Private _bx32bFacilitySecID As String
    Private _bx33BillPhone As String
    Private _bx33BillName As String
    Private _bx33BillAddr As String
    Private _bx33BillCityStateZip As String
    Private _bx33aBillNPI As String
    Private _bx33bBillSecID As String
    Private _bx19AdditionalClaimInfo As String
    Private _bx30Override As String
    ''' <summary>
    ''' A nullable 16-bit integer, unlike bx8MaritalInd, bx8EmployInd and bx20LabInd, which are
    ''' strings. Code that treats these as one kind of value has to handle both types.
    ''' </summary>
    Private _bx30Copy28Ind As Nullable(Of Int16)
    Private _OTOtherPolID As Nullable(Of Int32)
    ''' <summary>
    ''' bx21Diag5 to bx21Diag12 continue the bx21Diag1 to bx21Diag4 series declared earlier. All
    ''' twelve are independent nullable strings with no ordering or uniqueness check among them, so
    ''' the same text may appear in several of them.
    ''' </summary>
    Private _bx21Diag5 As String
    Private _bx21Diag6 As String
    Private _bx21Diag7 As String
    Private _bx21Diag8 As String
    Private _bx21Diag9 As String
    Private _bx21Diag10 As String
    Private _bx21Diag11 As String
    Private _bx21Diag12 As String
    ''' <summary>
    ''' The qualifier strings are stored apart from the dates and names they are grouped with by
    ''' naming. No setter links them, so setting bx14CurrentIllnessDate leaves bx14Qualifier
    ''' untouched.
    ''' </summary>
    Private _bx14Qualifier As String
    Private _bx15Qualifier As String
    Private _bx17RefQual As String
    
    '''<summary>
    '''Create a new PaperClaimBilling object.
    '''</summary>
    '''<param name="billingKey">Initial value of the BillingKey property.</param>
    Public Shared Function CreatePaperClaimBilling(ByVal billingKey As Int32) As PaperClaimBilling
        ' Uses the parameterless constructor and then the property setter rather than the field,
        ' so the key goes through the same notification path as any other assignment.
        Dim billing As PaperClaimBilling = New PaperClaimBilling
        ' Because the setter does nothing when the value already matches, passing 0 leaves the
        ' default 0 in place and raises no notifications. Passing 42 raises the BillingKey
        ' changing and changed notifications and stores 42. On a new, detached object there is no
        ' context to record either.
        billing.BillingKey = billingKey
        ' The returned object has every other scalar at Nothing and no related header or lines. It
        ' is not added to any context here, so a caller still has to add or attach it before it
        ' can be saved.
        Return billing
    End Function

    ''' <summary>
    ''' EntityKeyProperty marks this as the key the object context uses to identify the entity, and
    ''' IsNullable False matches the non-nullable Int32 type.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property BillingKey() As Int32
        Get
            Return Me._BillingKey
        End Get
        Set
            ' Only this setter compares before reporting. Writing back the key the object already
            ' holds therefore never reaches the change tracker, and repeated equal writes raise no
            ' events.
            If (Me._BillingKey <> value) Then
                ' Must run before the field changes, so the tracker can note the value still in
                ' the field as the original. The string must equal the property name exactly,
                ' because it is looked up in the entity's metadata.
                Me.ReportPropertyChanging("BillingKey")
                ' For a plain Int32, SetValidValue returns the value as given and does no range
                ' check.
                Me._BillingKey = StructuralObject.SetValidValue(value)
                ' Raised after the store, so listeners and the tracker see the new value. For an
                ' attached entity, this is the point where the property is recorded as modified.
                Me.ReportPropertyChanged("BillingKey")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike BillingKey, this and every other scalar below is declared with IsNullable True, so
    ''' Nothing is a legal stored value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HeaderKey() As Nullable(Of Int32)
        Get
            Return Me._HeaderKey
        End Get
        Set
            ' There is no equality check here. Assigning the value the property already holds
            ' still raises both notifications, which differs from BillingKey.
            Me.ReportPropertyChanging("HeaderKey")
            ' For Nullable(Of Int32), SetValidValue passes the value through, Nothing included, so
            ' this setter never fails on a null.
            Me._HeaderKey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HeaderKey")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OTClntID() As Nullable(Of Int32)
        Get
            Return Me._OTClntID
        End Get
        Set
            Me.ReportPropertyChanging("OTClntID")
            Me._OTClntID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OTClntID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OTBillProvID() As Nullable(Of Int32)
        Get
            Return Me._OTBillProvID
        End Get
        Set
            Me.ReportPropertyChanging("OTBillProvID")
            Me._OTBillProvID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OTBillProvID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OTDestPolID() As Nullable(Of Int32)
        Get
            Return Me._OTDestPolID
        End Get
        Set
            Me.ReportPropertyChanging("OTDestPolID")
            Me._OTDestPolID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OTDestPolID")
        End Set
    End Property
    
    ''' <summary>
    ''' The first String property. From here on, the string setters call the two-argument
    ''' SetValidValue overload.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bxDestPayerInfo() As String
        Get
            Return Me._bxDestPayerInfo
        End Get
        Set
            Me.ReportPropertyChanging("bxDestPayerInfo")
            ' The True argument is the nullability flag. With it, Nothing is stored as is, whereas
            ' False makes SetValidValue throw on Nothing. Any change to the flag has to agree with
            ' the IsNullable setting in the attribute above.
            Me._bxDestPayerInfo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bxDestPayerInfo")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bxSecPayerInfo() As String
        Get
            Return Me._bxSecPayerInfo
        End Get
        Set
            Me.ReportPropertyChanging("bxSecPayerInfo")
            Me._bxSecPayerInfo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bxSecPayerInfo")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx1InsrType() As String
        Get
            Return Me._bx1InsrType
        End Get
        Set
            Me.ReportPropertyChanging("bx1InsrType")
            ' SetValidValue with True checks only for Nothing. It does no trimming, length limit
            ' or case change, so a value such as " A " keeps its spaces.
            Me._bx1InsrType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx1InsrType")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx1aSubPolicyID() As String
        Get
            Return Me._bx1aSubPolicyID
        End Get
        Set
            Me.ReportPropertyChanging("bx1aSubPolicyID")
            Me._bx1aSubPolicyID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx1aSubPolicyID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx2() As String
        Get
            Return Me._bx2
        End Get
        Set
            Me.ReportPropertyChanging("bx2")
            Me._bx2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx2")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx3DOB() As Nullable(Of Date)
        Get
            Return Me._bx3DOB
        End Get
        Set
            Me.ReportPropertyChanging("bx3DOB")
            ' Dates use the one-argument overload, which returns the Nullable(Of Date) unchanged,
            ' time part included. A value carrying a time of 14:30 keeps that time rather than
            ' being cut to midnight.
            Me._bx3DOB = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx3DOB")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx3Sex() As String
        Get
            Return Me._bx3Sex
        End Get
        Set
            Me.ReportPropertyChanging("bx3Sex")
            Me._bx3Sex = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx3Sex")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx4() As String
        Get
            Return Me._bx4
        End Get
        Set
            Me.ReportPropertyChanging("bx4")
            Me._bx4 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx4")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx5Address() As String
        Get
            Return Me._bx5Address
        End Get
        Set
            Me.ReportPropertyChanging("bx5Address")
            ' The bx5 address parts are five separate strings with no combined form. The bx32 and
            ' bx33 groups instead keep city, state and zip together in one string, so code that
            ' moves data between these groups has to split or join the text itself.
            Me._bx5Address = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx5Address")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx5City() As String
        Get
            Return Me._bx5City
        End Get
        Set
            Me.ReportPropertyChanging("bx5City")
            Me._bx5City = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx5City")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx5State() As String
        Get
            Return Me._bx5State
        End Get
        Set
            Me.ReportPropertyChanging("bx5State")
            Me._bx5State = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx5State")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx5Zip() As String
        Get
            Return Me._bx5Zip
        End Get
        Set
            Me.ReportPropertyChanging("bx5Zip")
            ' Zip is a String, so a value such as 01234 keeps its leading zero, which a numeric
            ' type would drop.
            Me._bx5Zip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx5Zip")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx5Phone() As String
        Get
            Return Me._bx5Phone
        End Get
        Set
            Me.ReportPropertyChanging("bx5Phone")
            ' Phone numbers are free text with no format imposed, so 555-0100 and 5550100 are
            ' stored as two different values.
            Me._bx5Phone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx5Phone")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx6() As String
        Get
            Return Me._bx6
        End Get
        Set
            Me.ReportPropertyChanging("bx6")
            Me._bx6 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx6")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx7Address() As String
        Get
            Return Me._bx7Address
        End Get
        Set
            Me.ReportPropertyChanging("bx7Address")
            ' The bx7 group repeats the bx5 layout field for field, with its own backing fields.
            ' This class never copies values between the two groups.
            Me._bx7Address = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx7Address")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx7City() As String
        Get
            Return Me._bx7City
        End Get
        Set
            Me.ReportPropertyChanging("bx7City")
            Me._bx7City = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx7City")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx7State() As String
        Get
            Return Me._bx7State
        End Get
        Set
            Me.ReportPropertyChanging("bx7State")
            Me._bx7State = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx7State")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx7Zip() As String
        Get
            Return Me._bx7Zip
        End Get
        Set
            Me.ReportPropertyChanging("bx7Zip")
            Me._bx7Zip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx7Zip")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx7Phone() As String
        Get
            Return Me._bx7Phone
        End Get
        Set
            Me.ReportPropertyChanging("bx7Phone")
            Me._bx7Phone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx7Phone")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx8MaritalInd() As String
        Get
            Return Me._bx8MaritalInd
        End Get
        Set
            Me.ReportPropertyChanging("bx8MaritalInd")
            ' The marital and employment values are separate String properties. Neither is checked
            ' here against any set of allowed codes.
            Me._bx8MaritalInd = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx8MaritalInd")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx8EmployInd() As String
        Get
            Return Me._bx8EmployInd
        End Get
        Set
            Me.ReportPropertyChanging("bx8EmployInd")
            Me._bx8EmployInd = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx8EmployInd")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx9() As String
        Get
            Return Me._bx9
        End Get
        Set
            Me.ReportPropertyChanging("bx9")
            Me._bx9 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx9")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx9a() As String
        Get
            Return Me._bx9a
        End Get
        Set
            Me.ReportPropertyChanging("bx9a")
            Me._bx9a = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx9a")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx9bDOB() As Nullable(Of Date)
        Get
            Return Me._bx9bDOB
        End Get
        Set
            Me.ReportPropertyChanging("bx9bDOB")
            ' Same pass-through date handling as bx3DOB. Note that bx9bSEX differs in letter case
            ' from bx3Sex and bx11aSex. That exact spelling matters, because the string passed to
            ' the notifications must match the property name.
            Me._bx9bDOB = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx9bDOB")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx9bSEX() As String
        Get
            Return Me._bx9bSEX
        End Get
        Set
            Me.ReportPropertyChanging("bx9bSEX")
            Me._bx9bSEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx9bSEX")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx9c() As String
        Get
            Return Me._bx9c
        End Get
        Set
            Me.ReportPropertyChanging("bx9c")
            Me._bx9c = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx9c")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx9d() As String
        Get
            Return Me._bx9d
        End Get
        Set
            Me.ReportPropertyChanging("bx9d")
            Me._bx9d = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx9d")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx10a() As String
        Get
            Return Me._bx10a
        End Get
        Set
            Me.ReportPropertyChanging("bx10a")
            Me._bx10a = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx10a")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx10b() As String
        Get
            Return Me._bx10b
        End Get
        Set
            Me.ReportPropertyChanging("bx10b")
            Me._bx10b = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx10b")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx10bState() As String
        Get
            Return Me._bx10bState
        End Get
        Set
            Me.ReportPropertyChanging("bx10bState")
            ' bx10bState is independent of bx10b, so clearing bx10b does not clear it.
            Me._bx10bState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx10bState")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx10c() As String
        Get
            Return Me._bx10c
        End Get
        Set
            Me.ReportPropertyChanging("bx10c")
            Me._bx10c = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx10c")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx10d() As String
        Get
            Return Me._bx10d
        End Get
        Set
            Me.ReportPropertyChanging("bx10d")
            Me._bx10d = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx10d")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx11() As String
        Get
            Return Me._bx11
        End Get
        Set
            Me.ReportPropertyChanging("bx11")
            Me._bx11 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx11")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx11aDOB() As Nullable(Of Date)
        Get
            Return Me._bx11aDOB
        End Get
        Set
            Me.ReportPropertyChanging("bx11aDOB")
            Me._bx11aDOB = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx11aDOB")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx11aSex() As String
        Get
            Return Me._bx11aSex
        End Get
        Set
            Me.ReportPropertyChanging("bx11aSex")
            Me._bx11aSex = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx11aSex")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx11b() As String
        Get
            Return Me._bx11b
        End Get
        Set
            Me.ReportPropertyChanging("bx11b")
            Me._bx11b = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx11b")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx11c() As String
        Get
            Return Me._bx11c
        End Get
        Set
            Me.ReportPropertyChanging("bx11c")
            Me._bx11c = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx11c")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx11d() As String
        Get
            Return Me._bx11d
        End Get
        Set
            Me.ReportPropertyChanging("bx11d")
            Me._bx11d = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx11d")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx12PatSign() As String
        Get
            Return Me._bx12PatSign
        End Get
        Set
            Me.ReportPropertyChanging("bx12PatSign")
            Me._bx12PatSign = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx12PatSign")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx12PatSignDate() As Nullable(Of Date)
        Get
            Return Me._bx12PatSignDate
        End Get
        Set
            Me.ReportPropertyChanging("bx12PatSignDate")
            ' bx12PatSign and bx12PatSignDate are set separately. Nothing here fills in the date
            ' when the sign text changes.
            Me._bx12PatSignDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx12PatSignDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx13ProvSign() As String
        Get
            Return Me._bx13ProvSign
        End Get
        Set
            Me.ReportPropertyChanging("bx13ProvSign")
            Me._bx13ProvSign = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx13ProvSign")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx14CurrentIllnessDate() As Nullable(Of Date)
        Get
            Return Me._bx14CurrentIllnessDate
        End Get
        Set
            Me.ReportPropertyChanging("bx14CurrentIllnessDate")
            Me._bx14CurrentIllnessDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx14CurrentIllnessDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx15FirstSymptomDate() As Nullable(Of Date)
        Get
            Return Me._bx15FirstSymptomDate
        End Get
        Set
            Me.ReportPropertyChanging("bx15FirstSymptomDate")
            Me._bx15FirstSymptomDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx15FirstSymptomDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx16MissWorkFromDate() As Nullable(Of Date)
        Get
            Return Me._bx16MissWorkFromDate
        End Get
        Set
            Me.ReportPropertyChanging("bx16MissWorkFromDate")
            ' The from and to dates are two unrelated nullable values. Either may be Nothing while
            ' the other holds a date.
            Me._bx16MissWorkFromDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx16MissWorkFromDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx16MissWorkToDate() As Nullable(Of Date)
        Get
            Return Me._bx16MissWorkToDate
        End Get
        Set
            Me.ReportPropertyChanging("bx16MissWorkToDate")
            Me._bx16MissWorkToDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx16MissWorkToDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx17RefProvName() As String
        Get
            Return Me._bx17RefProvName
        End Get
        Set
            Me.ReportPropertyChanging("bx17RefProvName")
            Me._bx17RefProvName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx17RefProvName")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx17aRefProvSecIDType() As String
        Get
            Return Me._bx17aRefProvSecIDType
        End Get
        Set
            ' The bx17a type and ID are stored in two properties. Each setter updates only its own
            ' field, so the two can disagree until both are set.
            Me.ReportPropertyChanging("bx17aRefProvSecIDType")
            Me._bx17aRefProvSecIDType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx17aRefProvSecIDType")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx17aRefProvSecID() As String
        Get
            Return Me._bx17aRefProvSecID
        End Get
        Set
            Me.ReportPropertyChanging("bx17aRefProvSecID")
            Me._bx17aRefProvSecID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx17aRefProvSecID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx17bRefProvNPI() As String
        Get
            Return Me._bx17bRefProvNPI
        End Get
        Set
            Me.ReportPropertyChanging("bx17bRefProvNPI")
            Me._bx17bRefProvNPI = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx17bRefProvNPI")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx18HospFromDate() As Nullable(Of Date)
        Get
            Return Me._bx18HospFromDate
        End Get
        Set
            Me.ReportPropertyChanging("bx18HospFromDate")
            Me._bx18HospFromDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx18HospFromDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx18HospToDate() As Nullable(Of Date)
        Get
            Return Me._bx18HospToDate
        End Get
        Set
            Me.ReportPropertyChanging("bx18HospToDate")
            Me._bx18HospToDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx18HospToDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx19Reserved() As String
        Get
            Return Me._bx19Reserved
        End Get
        Set
            Me.ReportPropertyChanging("bx19Reserved")
            Me._bx19Reserved = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx19Reserved")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx20LabInd() As String
        Get
            Return Me._bx20LabInd
        End Get
        Set
            Me.ReportPropertyChanging("bx20LabInd")
            ' bx20LabInd is a String, while bx20LabCharges is a nullable Decimal. Nothing here
            ' requires charges when the indicator is set, or the reverse.
            Me._bx20LabInd = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx20LabInd")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx20LabCharges() As Nullable(Of Decimal)
        Get
            Return Me._bx20LabCharges
        End Get
        Set
            Me.ReportPropertyChanging("bx20LabCharges")
            ' The Decimal passes through unchanged with whatever scale it carries, so both 12.5
            ' and 12.50 are accepted as given. This class does no rounding.
            Me._bx20LabCharges = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx20LabCharges")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx21Diag1() As String
        Get
            Return Me._bx21Diag1
        End Get
        Set
            Me.ReportPropertyChanging("bx21Diag1")
            ' bx21Diag1 to bx21Diag4 are declared here and bx21Diag5 to bx21Diag12 near the end.
            ' The setters do not compact the series, so a gap such as bx21Diag2 being Nothing
            ' while bx21Diag3 holds a value is stored as is.
            Me._bx21Diag1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx21Diag1")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx21Diag2() As String
        Get
            Return Me._bx21Diag2
        End Get
        Set
            Me.ReportPropertyChanging("bx21Diag2")
            Me._bx21Diag2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx21Diag2")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx21Diag3() As String
        Get
            Return Me._bx21Diag3
        End Get
        Set
            Me.ReportPropertyChanging("bx21Diag3")
            Me._bx21Diag3 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx21Diag3")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx21Diag4() As String
        Get
            Return Me._bx21Diag4
        End Get
        Set
            Me.ReportPropertyChanging("bx21Diag4")
            Me._bx21Diag4 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx21Diag4")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx22ResubCode() As String
        Get
            Return Me._bx22ResubCode
        End Get
        Set
            Me.ReportPropertyChanging("bx22ResubCode")
            ' bx22ResubCode and bx22ResubNo are independent strings; setting one never changes the
            ' other.
            Me._bx22ResubCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx22ResubCode")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx22ResubNo() As String
        Get
            Return Me._bx22ResubNo
        End Get
        Set
            Me.ReportPropertyChanging("bx22ResubNo")
            Me._bx22ResubNo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx22ResubNo")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx23PriorAuthNo() As String
        Get
            Return Me._bx23PriorAuthNo
        End Get
        Set
            Me.ReportPropertyChanging("bx23PriorAuthNo")
            Me._bx23PriorAuthNo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx23PriorAuthNo")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx25ProvTaxIDType() As String
        Get
            Return Me._bx25ProvTaxIDType
        End Get
        Set
            Me.ReportPropertyChanging("bx25ProvTaxIDType")
            ' bx25ProvTaxIDType and bx25ProvTaxID use the same split into type and value as the
            ' bx17a pair. Each one's setter touches only its own field.
            Me._bx25ProvTaxIDType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx25ProvTaxIDType")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx25ProvTaxID() As String
        Get
            Return Me._bx25ProvTaxID
        End Get
        Set
            Me.ReportPropertyChanging("bx25ProvTaxID")
            Me._bx25ProvTaxID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx25ProvTaxID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx26ClientID() As String
        Get
            Return Me._bx26ClientID
        End Get
        Set
            Me.ReportPropertyChanging("bx26ClientID")
            ' bx26ClientID is a String, whereas OTClntID is a Nullable(Of Int32). This class does
            ' not convert or synchronise one into the other.
            Me._bx26ClientID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx26ClientID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx27AcceptAssign() As String
        Get
            Return Me._bx27AcceptAssign
        End Get
        Set
            Me.ReportPropertyChanging("bx27AcceptAssign")
            Me._bx27AcceptAssign = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx27AcceptAssign")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx31ProvSignature() As String
        Get
            Return Me._bx31ProvSignature
        End Get
        Set
            Me.ReportPropertyChanging("bx31ProvSignature")
            ' Like bx13ProvSign and bx12PatSign, this is only a string. No signing or verification
            ' happens in this class.
            Me._bx31ProvSignature = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx31ProvSignature")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx31Date() As Nullable(Of Date)
        Get
            Return Me._bx31Date
        End Get
        Set
            Me.ReportPropertyChanging("bx31Date")
            ' Same pass-through date handling as the other dates. bx31Date is not tied to
            ' bx31ProvSignature, so either can be set without the other.
            Me._bx31Date = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx31Date")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx32FacilityName() As String
        Get
            Return Me._bx32FacilityName
        End Get
        Set
            Me.ReportPropertyChanging("bx32FacilityName")
            Me._bx32FacilityName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx32FacilityName")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx32FacilityAddr() As String
        Get
            Return Me._bx32FacilityAddr
        End Get
        Set
            Me.ReportPropertyChanging("bx32FacilityAddr")
            Me._bx32FacilityAddr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx32FacilityAddr")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx32FacilityCityStateZip() As String
        Get
            Return Me._bx32FacilityCityStateZip
        End Get
        Set
            Me.ReportPropertyChanging("bx32FacilityCityStateZip")
            ' Holds city, state and zip together in one string, and bx33BillCityStateZip below
            ' uses the same combined form. Any splitting into parts happens outside this class.
            Me._bx32FacilityCityStateZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx32FacilityCityStateZip")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx32aFacilityNPI() As String
        Get
            Return Me._bx32aFacilityNPI
        End Get
        Set
            Me.ReportPropertyChanging("bx32aFacilityNPI")
            ' The NPI-named fields are strings, so leading zeros and any length are kept. The
            ' class applies no length or digit check.
            Me._bx32aFacilityNPI = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx32aFacilityNPI")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx32bFacilitySecID() As String
        Get
            Return Me._bx32bFacilitySecID
        End Get
        Set
            Me.ReportPropertyChanging("bx32bFacilitySecID")
            Me._bx32bFacilitySecID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx32bFacilitySecID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx33BillPhone() As String
        Get
            Return Me._bx33BillPhone
        End Get
        Set
            Me.ReportPropertyChanging("bx33BillPhone")
            Me._bx33BillPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx33BillPhone")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx33BillName() As String
        Get
            Return Me._bx33BillName
        End Get
        Set
            Me.ReportPropertyChanging("bx33BillName")
            Me._bx33BillName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx33BillName")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx33BillAddr() As String
        Get
            Return Me._bx33BillAddr
        End Get
        Set
            Me.ReportPropertyChanging("bx33BillAddr")
            Me._bx33BillAddr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx33BillAddr")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx33BillCityStateZip() As String
        Get
            Return Me._bx33BillCityStateZip
        End Get
        Set
            Me.ReportPropertyChanging("bx33BillCityStateZip")
            Me._bx33BillCityStateZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx33BillCityStateZip")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx33aBillNPI() As String
        Get
            Return Me._bx33aBillNPI
        End Get
        Set
            Me.ReportPropertyChanging("bx33aBillNPI")
            Me._bx33aBillNPI = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx33aBillNPI")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx33bBillSecID() As String
        Get
            Return Me._bx33bBillSecID
        End Get
        Set
            Me.ReportPropertyChanging("bx33bBillSecID")
            Me._bx33bBillSecID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx33bBillSecID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx19AdditionalClaimInfo() As String
        Get
            ' Data members without an explicit Order are serialized in name order, not declaration
            ' order. That places bx19AdditionalClaimInfo before bx19Reserved, even though it is
            ' declared much later, and places all the uppercase-initial names before the bx names.
            Return Me._bx19AdditionalClaimInfo
        End Get
        Set
            Me.ReportPropertyChanging("bx19AdditionalClaimInfo")
            Me._bx19AdditionalClaimInfo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx19AdditionalClaimInfo")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx30Override() As String
        Get
            Return Me._bx30Override
        End Get
        Set
            Me.ReportPropertyChanging("bx30Override")
            ' bx30Override is a String and its neighbour bx30Copy28Ind is a nullable Int16. Each
            ' is stored without reference to the other.
            Me._bx30Override = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx30Override")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx30Copy28Ind() As Nullable(Of Int16)
        Get
            Return Me._bx30Copy28Ind
        End Get
        Set
            Me.ReportPropertyChanging("bx30Copy28Ind")
            ' The Int16 passes through unchanged. A number outside -32768 to 32767, such as 40000,
            ' cannot arrive here, because the conversion to Int16 fails before the setter is
            ' reached.
            Me._bx30Copy28Ind = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("bx30Copy28Ind")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OTOtherPolID() As Nullable(Of Int32)
        Get
            Return Me._OTOtherPolID
        End Get
        Set
            Me.ReportPropertyChanging("OTOtherPolID")
            ' Uses the same nullable integer handling as OTDestPolID. The two are set
            ' independently, so both may hold the same value.
            Me._OTOtherPolID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OTOtherPolID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx21Diag5() As String
        Get
            Return Me._bx21Diag5
        End Get
        Set
            Me.ReportPropertyChanging("bx21Diag5")
            Me._bx21Diag5 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx21Diag5")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx21Diag6() As String
        Get
            Return Me._bx21Diag6
        End Get
        Set
            Me.ReportPropertyChanging("bx21Diag6")
            Me._bx21Diag6 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx21Diag6")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx21Diag7() As String
        Get
            Return Me._bx21Diag7
        End Get
        Set
            Me.ReportPropertyChanging("bx21Diag7")
            Me._bx21Diag7 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx21Diag7")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx21Diag8() As String
        Get
            Return Me._bx21Diag8
        End Get
        Set
            Me.ReportPropertyChanging("bx21Diag8")
            Me._bx21Diag8 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx21Diag8")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx21Diag9() As String
        Get
            Return Me._bx21Diag9
        End Get
        Set
            Me.ReportPropertyChanging("bx21Diag9")
            Me._bx21Diag9 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx21Diag9")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx21Diag10() As String
        Get
            Return Me._bx21Diag10
        End Get
        Set
            ' In name-ordered serialized output, bx21Diag10 sorts before bx21Diag2 because the
            ' character 1 precedes 2. The series is therefore written as Diag1, Diag10, Diag11,
            ' Diag12 and then Diag2 through Diag9.
            Me.ReportPropertyChanging("bx21Diag10")
            Me._bx21Diag10 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx21Diag10")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx21Diag11() As String
        Get
            Return Me._bx21Diag11
        End Get
        Set
            Me.ReportPropertyChanging("bx21Diag11")
            Me._bx21Diag11 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx21Diag11")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx21Diag12() As String
        Get
            Return Me._bx21Diag12
        End Get
        Set
            Me.ReportPropertyChanging("bx21Diag12")
            Me._bx21Diag12 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx21Diag12")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx14Qualifier() As String
        Get
            Return Me._bx14Qualifier
        End Get
        Set
            Me.ReportPropertyChanging("bx14Qualifier")
            Me._bx14Qualifier = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx14Qualifier")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx15Qualifier() As String
        Get
            Return Me._bx15Qualifier
        End Get
        Set
            Me.ReportPropertyChanging("bx15Qualifier")
            Me._bx15Qualifier = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx15Qualifier")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property bx17RefQual() As String
        Get
            Return Me._bx17RefQual
        End Get
        Set
            Me.ReportPropertyChanging("bx17RefQual")
            ' bx17RefQual stands apart from bx17RefProvName. Like the other qualifiers, it is an
            ' unchecked nullable string.
            Me._bx17RefQual = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("bx17RefQual")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore leave the related header out of XML and SOAP serialization.
    ''' DataMember keeps it in data-contract output, where the class's IsReference setting lets a
    ''' header that was already written be referred back to.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "PaperClaimHeaderPaperClaimBilling", "PaperClaimHeader")>  _
    Public Property PaperClaimHeader() As PaperClaimHeader
        Get
            ' EntityObject implements IEntityWithRelationships explicitly, so the cast is needed
            ' to reach RelationshipManager. The association string is the attribute's namespace
            ' and relationship name joined by a dot, and PaperClaimHeader is the target role; both
            ' must match the model or the lookup throws. Value is Nothing when no header is
            ' related or the header is not loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaperClaimHeader)("TorteDex.PaperClaimHeaderPaperClaimBilling", "PaperClaimHeader").Value
        End Get
        Set
            ' Assigning a header replaces the single related header, and assigning Nothing removes
            ' the relationship. If the assigned header is tracked by a context and this object is
            ' not, Entity Framework brings this object into that context as added.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaperClaimHeader)("TorteDex.PaperClaimHeaderPaperClaimBilling", "PaperClaimHeader").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable False hides the raw reference from designer property grids. It exposes the same
    ''' EntityReference that the PaperClaimHeader property reads through, for calls such as Load or
    ''' for reading the related entity key.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PaperClaimHeaderReference() As EntityReference(Of PaperClaimHeader)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaperClaimHeader)("TorteDex.PaperClaimHeaderPaperClaimBilling", "PaperClaimHeader")
        End Get
        Set
            ' A Nothing value is ignored, so the reference object itself can never be cleared
            ' through this setter. To remove the header, set PaperClaimHeader to Nothing instead.
            If (Not (value) Is Nothing) Then
                ' Takes a reference created outside this entity, such as one rebuilt by the
                ' data-contract serializer, and binds it to this entity's RelationshipManager
                ' under the same association and role strings as the getter.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaperClaimHeader)("TorteDex.PaperClaimHeaderPaperClaimBilling", "PaperClaimHeader", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is the many side of the billing-to-line association. Each PaperClaimServiceLine in the
    ''' collection is related to this billing under TorteDex.PaperClaimBillingPaperClaimServiceLine.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "PaperClaimBillingPaperClaimServiceLine", "PaperClaimServiceLine")>  _
    Public Property PaperClaimServiceLines() As EntityCollection(Of PaperClaimServiceLine)
        Get
            ' The RelationshipManager creates the collection on first request and returns the same
            ' one afterwards. Add or Remove on it changes relationships rather than copying lines,
            ' and it is empty when no lines are related or loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PaperClaimServiceLine)("TorteDex.PaperClaimBillingPaperClaimServiceLine", "PaperClaimServiceLine")
        End Get
        Set
            ' Uses the same Nothing guard as PaperClaimHeaderReference, so a Nothing collection is
            ' ignored rather than clearing the lines.
            If (Not (value) Is Nothing) Then
                ' Binds a collection created elsewhere, such as one produced by data-contract
                ' deserialization, to this entity under the association and role strings the
                ' getter uses.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PaperClaimServiceLine)("TorteDex.PaperClaimBillingPaperClaimServiceLine", "PaperClaimServiceLine", value)
            End If
        End Set
    End Property
    
End Class
