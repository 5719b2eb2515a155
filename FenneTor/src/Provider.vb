' Defines the Entity Framework entity type Provider in the OTModel namespace, with ProvId as its
' only key, and exposes each stored value as a typed property. Every scalar setter calls
' ReportPropertyChanging, then SetValidValue, then ReportPropertyChanged, so the ObjectContext
' change tracker and any PropertyChanging or PropertyChanged listeners learn of each write in that
' order. Text properties are declared nullable, so Nothing is stored as given. The two collection
' properties have no backing fields; they reach related ClientTransaction and ProvInsrSetting
' entities through the relationship manager. Instances come from CreateProvider or the default
' constructor and are then filled property by property.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Objects.DataClasses
Imports System.Data.Objects
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="Provider")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class Provider
    Inherits EntityObject
	
	#Region "Factory Method"
	
    '''<summary>
    '''Create a new Provider object.
    '''</summary>
    '''<param name="provId">Initial value of ProvId.</param>
    Public Shared Function CreateProvider(provId As Int32) As Provider
        ' Only the key is assigned here; every other scalar stays Nothing or an empty Nullable
        ' until set. Because _ProvId starts at 0, CreateProvider(0) makes the setter's guard false
        ' and raises no notifications, while CreateProvider(17) raises both and stores 17.
        Dim provider As New Provider()
        ' Goes through the property rather than the field, so a nonzero key passes through the
        ' same notification path as any later assignment.
        provider.ProvId = provId
        return provider
    End Function
	#End Region

	#Region "Primitive Properties"
	
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ProvId As Int32
        Get
            Return Me._ProvId
        End Get
        Set
            ' The equality test means reassigning the current key raises no notifications. Entity
            ' Framework refuses key changes on an entity it already tracks, so without this guard
            ' even a no-op assignment of the same key could fail there.
            If (Me._ProvId <> value) Then
                ' Changing is reported before the field is overwritten so the tracker can record
                ' the original value. Swapping this call with the assignment would leave it
                ' recording the new value as the original.
                Me.ReportPropertyChanging("ProvId")
                ' For an Int32, SetValidValue returns the value unchanged. The call keeps this
                ' setter in step with the other scalar setters.
                Me._ProvId = StructuralObject.SetValidValue(value)
                ' Reported after the write, so handlers that read ProvId in PropertyChanged see
                ' the new key.
                Me.ReportPropertyChanged("ProvId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the key. It is 0 on construction until CreateProvider or a caller sets it.
    ''' </summary>
    Private _ProvId As Int32

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvFirstName As String
        Get
            Return Me._ProvFirstName
        End Get
        Set
            ' Unlike ProvId, this setter has no equality guard. Assigning the same name again
            ' still reports a change to the tracker and to listeners.
            Me.ReportPropertyChanging("ProvFirstName")
            ' The True argument declares the property nullable, so Nothing is stored unchanged.
            ' With False, SetValidValue would throw a ConstraintException on Nothing.
            Me._ProvFirstName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvFirstName")
        End Set
    End Property
    ''' <summary>
    ''' Holds the first name between reads. Only the property setter writes it, which keeps every
    ''' change reported.
    ''' </summary>
    Private _ProvFirstName As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvLastName As String
        Get
            Return Me._ProvLastName
        End Get
        Set
            ' SetValidValue only checks for Nothing. An empty string passes through as is and
            ' stays distinct from Nothing.
            Me.ReportPropertyChanging("ProvLastName")
            Me._ProvLastName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvLastName")
        End Set
    End Property
    Private _ProvLastName As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvAddressOne As String
        Get
            Return Me._ProvAddressOne
        End Get
        Set
            ' Address lines are independent properties. Setting ProvAddressOne does not touch
            ' ProvAddressTwo or the four HCFA billing address lines declared later.
            Me.ReportPropertyChanging("ProvAddressOne")
            Me._ProvAddressOne = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvAddressOne")
        End Set
    End Property
    Private _ProvAddressOne As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvAddressTwo As String
        Get
            Return Me._ProvAddressTwo
        End Get
        Set
            ' No length rule is applied at assignment, so a string of any length is accepted here.
            Me.ReportPropertyChanging("ProvAddressTwo")
            Me._ProvAddressTwo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvAddressTwo")
        End Set
    End Property
    Private _ProvAddressTwo As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvCity As String
        Get
            Return Me._ProvCity
        End Get
        Set
            ' The string passed to both Report calls must match this property's name, because the
            ' tracker finds the member by that string.
            Me.ReportPropertyChanging("ProvCity")
            Me._ProvCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvCity")
        End Set
    End Property
    Private _ProvCity As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvState As String
        Get
            Return Me._ProvState
        End Get
        Set
            ' ReportPropertyChanged also raises PropertyChanged through the entity's
            ' INotifyPropertyChanged support, so any control bound to ProvState refreshes after
            ' this write.
            Me.ReportPropertyChanging("ProvState")
            Me._ProvState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvState")
        End Set
    End Property
    Private _ProvState As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvZipCode As String
        Get
            Return Me._ProvZipCode
        End Get
        Set
            ' Stored as text, so leading zeros survive: a value such as "01234" keeps its first
            ' digit.
            Me.ReportPropertyChanging("ProvZipCode")
            Me._ProvZipCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvZipCode")
        End Set
    End Property
    Private _ProvZipCode As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvPhone As String
        Get
            Return Me._ProvPhone
        End Get
        Set
            ' No formatting or validation happens here; the string is kept exactly as given.
            Me.ReportPropertyChanging("ProvPhone")
            Me._ProvPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvPhone")
        End Set
    End Property
    Private _ProvPhone As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvIncludeInProcessInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvIncludeInProcessInd
        End Get
        Set
            ' Nullable(Of Single): Nothing means no value was set, which is distinct from 0.
            ' Callers must check HasValue before reading Value, because Value throws
            ' InvalidOperationException on an empty Nullable.
            Me.ReportPropertyChanging("ProvIncludeInProcessInd")
            ' For a Nullable argument, SetValidValue passes the value through, including an empty
            ' one.
            Me._ProvIncludeInProcessInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvIncludeInProcessInd")
        End Set
    End Property
    Private _ProvIncludeInProcessInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvSSN As String
        Get
            Return Me._ProvSSN
        End Get
        Set
            ' The text is held as plain text in memory. Through DataMemberAttribute it is written
            ' into any DataContract serialization of the entity.
            Me.ReportPropertyChanging("ProvSSN")
            Me._ProvSSN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvSSN")
        End Set
    End Property
    Private _ProvSSN As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvTaxID As String
        Get
            Return Me._ProvTaxID
        End Get
        Set
            ' Independent of ProvHCFAFedTaxId; nothing in this class copies one value into the
            ' other.
            Me.ReportPropertyChanging("ProvTaxID")
            Me._ProvTaxID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvTaxID")
        End Set
    End Property
    Private _ProvTaxID As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvElectronicBillingInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvElectronicBillingInd
        End Get
        Set
            ' Single accepts fractional values, and this setter does not limit the indicator to
            ' particular numbers.
            Me.ReportPropertyChanging("ProvElectronicBillingInd")
            Me._ProvElectronicBillingInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvElectronicBillingInd")
        End Set
    End Property
    Private _ProvElectronicBillingInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvLicense As String
        Get
            Return Me._ProvLicense
        End Get
        Set
            ' Separate from ProvSpecialityLicenseNumber. Each is tracked as its own modified
            ' property.
            Me.ReportPropertyChanging("ProvLicense")
            Me._ProvLicense = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvLicense")
        End Set
    End Property
    Private _ProvLicense As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvPrintSSNOnBillInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvPrintSSNOnBillInd
        End Get
        Set
            ' Provider never reads this value itself; it only stores it and reports changes to it.
            Me.ReportPropertyChanging("ProvPrintSSNOnBillInd")
            Me._ProvPrintSSNOnBillInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvPrintSSNOnBillInd")
        End Set
    End Property
    Private _ProvPrintSSNOnBillInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvPrintTaxIdOnBillInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvPrintTaxIdOnBillInd
        End Get
        Set
            ' In Visual Basic, a comparison such as ProvPrintTaxIdOnBillInd = 1 on an empty
            ' Nullable yields Nothing rather than False, and an If test treats that as not true.
            Me.ReportPropertyChanging("ProvPrintTaxIdOnBillInd")
            Me._ProvPrintTaxIdOnBillInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvPrintTaxIdOnBillInd")
        End Set
    End Property
    Private _ProvPrintTaxIdOnBillInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvPrintLicenseOnBillInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvPrintLicenseOnBillInd
        End Get
        Set
            ' Reported under its own name, so setting it marks only this property as modified, and
            ' a save updates only the changed columns.
            Me.ReportPropertyChanging("ProvPrintLicenseOnBillInd")
            Me._ProvPrintLicenseOnBillInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvPrintLicenseOnBillInd")
        End Set
    End Property
    Private _ProvPrintLicenseOnBillInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvHCFAFedTaxId As String
        Get
            Return Me._ProvHCFAFedTaxId
        End Get
        Set
            ' Assigning Nothing clears the stored value and still raises both notifications, the
            ' same as any other text value.
            Me.ReportPropertyChanging("ProvHCFAFedTaxId")
            Me._ProvHCFAFedTaxId = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvHCFAFedTaxId")
        End Set
    End Property
    Private _ProvHCFAFedTaxId As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvHCFASSNInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvHCFASSNInd
        End Get
        Set
            ' Uses the same Nullable(Of Single) storage as the other indicator properties; assign
            ' Nothing to clear it.
            Me.ReportPropertyChanging("ProvHCFASSNInd")
            Me._ProvHCFASSNInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvHCFASSNInd")
        End Set
    End Property
    Private _ProvHCFASSNInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvHCFABillingAddressOne As String
        Get
            Return Me._ProvHCFABillingAddressOne
        End Get
        Set
            ' These four HCFA billing address lines sit beside the two ordinary address lines.
            ' Each set is stored and tracked separately, so filling one set leaves the other
            ' untouched.
            Me.ReportPropertyChanging("ProvHCFABillingAddressOne")
            Me._ProvHCFABillingAddressOne = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvHCFABillingAddressOne")
        End Set
    End Property
    Private _ProvHCFABillingAddressOne As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvHCFABillingAddressTwo As String
        Get
            Return Me._ProvHCFABillingAddressTwo
        End Get
        Set
            ' Each line carries its own notifications. Changing two lines produces two separate
            ' changing and changed pairs.
            Me.ReportPropertyChanging("ProvHCFABillingAddressTwo")
            Me._ProvHCFABillingAddressTwo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvHCFABillingAddressTwo")
        End Set
    End Property
    Private _ProvHCFABillingAddressTwo As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvHCFABillingAddressThree As String
        Get
            Return Me._ProvHCFABillingAddressThree
        End Get
        Set
            ' Nothing here requires the lines to be filled in order. ProvHCFABillingAddressThree
            ' may hold text while ProvHCFABillingAddressTwo is Nothing.
            Me.ReportPropertyChanging("ProvHCFABillingAddressThree")
            Me._ProvHCFABillingAddressThree = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvHCFABillingAddressThree")
        End Set
    End Property
    Private _ProvHCFABillingAddressThree As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvHCFABillingAddressFour As String
        Get
            Return Me._ProvHCFABillingAddressFour
        End Get
        Set
            ' This last billing line passes Nothing through like the other three.
            Me.ReportPropertyChanging("ProvHCFABillingAddressFour")
            Me._ProvHCFABillingAddressFour = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvHCFABillingAddressFour")
        End Set
    End Property
    Private _ProvHCFABillingAddressFour As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvHCFABillingPhone As String
        Get
            Return Me._ProvHCFABillingPhone
        End Get
        Set
            ' Distinct from ProvPhone. Reading an empty billing phone returns Nothing, with no
            ' fallback to ProvPhone.
            Me.ReportPropertyChanging("ProvHCFABillingPhone")
            Me._ProvHCFABillingPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvHCFABillingPhone")
        End Set
    End Property
    Private _ProvHCFABillingPhone As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvEmailAddress As String
        Get
            Return Me._ProvEmailAddress
        End Get
        Set
            ' The text is not checked for address format at assignment.
            Me.ReportPropertyChanging("ProvEmailAddress")
            Me._ProvEmailAddress = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvEmailAddress")
        End Set
    End Property
    Private _ProvEmailAddress As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvHCFANameOne As String
        Get
            Return Me._ProvHCFANameOne
        End Get
        Set
            ' Paired by name with ProvHCFANameTwo further down. The code does not link the two,
            ' and either can be Nothing.
            Me.ReportPropertyChanging("ProvHCFANameOne")
            Me._ProvHCFANameOne = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvHCFANameOne")
        End Set
    End Property
    Private _ProvHCFANameOne As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property UserIdCreated As Global.System.Nullable(Of Int32)
        Get
            Return Me._UserIdCreated
        End Get
        Set
            ' Provider never assigns UserIdCreated, DateCreated, UserIdLastModified or
            ' LastModifiedDate by itself. Code that creates or saves the entity must set them.
            Me.ReportPropertyChanging("UserIdCreated")
            Me._UserIdCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    Private _UserIdCreated As Global.System.Nullable(Of Int32)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property DateCreated As Global.System.Nullable(Of Date)
        Get
            Return Me._DateCreated
        End Get
        Set
            ' An empty Nullable(Of Date) stands for no creation date. Date.MinValue would be
            ' stored as a real date, not treated as empty.
            Me.ReportPropertyChanging("DateCreated")
            Me._DateCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateCreated")
        End Set
    End Property
    Private _DateCreated As Global.System.Nullable(Of Date)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvEMCProvId As String
        Get
            Return Me._ProvEMCProvId
        End Get
        Set
            ' Despite the Id suffix, this is text rather than the Int32 key, and it plays no part
            ' in the entity key.
            Me.ReportPropertyChanging("ProvEMCProvId")
            Me._ProvEMCProvId = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvEMCProvId")
        End Set
    End Property
    Private _ProvEMCProvId As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvHCFANameTwo As String
        Get
            Return Me._ProvHCFANameTwo
        End Get
        Set
            ' Set independently of ProvHCFANameOne. Writing one leaves the other's value and
            ' modified state unchanged.
            Me.ReportPropertyChanging("ProvHCFANameTwo")
            Me._ProvHCFANameTwo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvHCFANameTwo")
        End Set
    End Property
    Private _ProvHCFANameTwo As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvMedicareNumber As String
        Get
            Return Me._ProvMedicareNumber
        End Get
        Set
            ' Held as text, so identifiers containing letters or leading zeros are kept as given.
            Me.ReportPropertyChanging("ProvMedicareNumber")
            Me._ProvMedicareNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvMedicareNumber")
        End Set
    End Property
    Private _ProvMedicareNumber As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property UserIdLastModified As Global.System.Nullable(Of Int32)
        Get
            Return Me._UserIdLastModified
        End Get
        Set
            ' Setting this property is itself a change. Updating only the audit fields on an
            ' otherwise unchanged entity still marks the entity as modified.
            Me.ReportPropertyChanging("UserIdLastModified")
            Me._UserIdLastModified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdLastModified")
        End Set
    End Property
    Private _UserIdLastModified As Global.System.Nullable(Of Int32)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property LastModifiedDate As Global.System.Nullable(Of Date)
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            ' The value is written only if it is assigned before SaveChanges. A value set
            ' afterwards is saved with the next SaveChanges.
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    Private _LastModifiedDate As Global.System.Nullable(Of Date)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvUPINUSINId As String
        Get
            Return Me._ProvUPINUSINId
        End Get
        Set
            ' A text identifier kept as given, unrelated to the numeric ProvId key.
            Me.ReportPropertyChanging("ProvUPINUSINId")
            Me._ProvUPINUSINId = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvUPINUSINId")
        End Set
    End Property
    Private _ProvUPINUSINId As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvMedicaidNumber As String
        Get
            Return Me._ProvMedicaidNumber
        End Get
        Set
            ' ProvMedicaidNumber through ProvOtherNumber2 are six independent text identifiers
            ' with the same nullable pass-through. None is checked against another.
            Me.ReportPropertyChanging("ProvMedicaidNumber")
            Me._ProvMedicaidNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvMedicaidNumber")
        End Set
    End Property
    Private _ProvMedicaidNumber As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvChampusNumber As String
        Get
            Return Me._ProvChampusNumber
        End Get
        Set
            ' Same pattern as ProvMedicaidNumber: no equality guard, so re-setting an identical
            ' number still flags the property.
            Me.ReportPropertyChanging("ProvChampusNumber")
            Me._ProvChampusNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvChampusNumber")
        End Set
    End Property
    Private _ProvChampusNumber As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvBlueShieldNumber As String
        Get
            Return Me._ProvBlueShieldNumber
        End Get
        Set
            ' Stored and reported on its own. Clearing it with Nothing does not affect the
            ' neighbouring identifier properties.
            Me.ReportPropertyChanging("ProvBlueShieldNumber")
            Me._ProvBlueShieldNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvBlueShieldNumber")
        End Set
    End Property
    Private _ProvBlueShieldNumber As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvCommercialNumber As String
        Get
            Return Me._ProvCommercialNumber
        End Get
        Set
            ' Like the other identifiers, it is accepted without any check at assignment.
            Me.ReportPropertyChanging("ProvCommercialNumber")
            Me._ProvCommercialNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvCommercialNumber")
        End Set
    End Property
    Private _ProvCommercialNumber As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvOtherNumber1 As String
        Get
            Return Me._ProvOtherNumber1
        End Get
        Set
            ' The class gives ProvOtherNumber1 and ProvOtherNumber2 no fixed meaning. Whatever is
            ' stored is returned unchanged.
            Me.ReportPropertyChanging("ProvOtherNumber1")
            Me._ProvOtherNumber1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvOtherNumber1")
        End Set
    End Property
    Private _ProvOtherNumber1 As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvOtherNumber2 As String
        Get
            Return Me._ProvOtherNumber2
        End Get
        Set
            ' Second of the two generic identifiers. Its notifications name ProvOtherNumber2, so
            ' only this property is marked modified.
            Me.ReportPropertyChanging("ProvOtherNumber2")
            Me._ProvOtherNumber2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvOtherNumber2")
        End Set
    End Property
    Private _ProvOtherNumber2 As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvTypeOrganization As String
        Get
            Return Me._ProvTypeOrganization
        End Get
        Set
            ' Kept as a free string; no set of allowed values is enforced here.
            Me.ReportPropertyChanging("ProvTypeOrganization")
            Me._ProvTypeOrganization = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvTypeOrganization")
        End Set
    End Property
    Private _ProvTypeOrganization As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvOrganizationName As String
        Get
            Return Me._ProvOrganizationName
        End Get
        Set
            ' Kept apart from ProvFirstName and ProvLastName; nothing in the class combines them.
            Me.ReportPropertyChanging("ProvOrganizationName")
            Me._ProvOrganizationName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvOrganizationName")
        End Set
    End Property
    Private _ProvOrganizationName As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvRenderingNPI As String
        Get
            Return Me._ProvRenderingNPI
        End Get
        Set
            ' One of three NPI-named text properties, together with provNPI and provNPIOrg near
            ' the end. Each is stored separately.
            Me.ReportPropertyChanging("ProvRenderingNPI")
            Me._ProvRenderingNPI = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvRenderingNPI")
        End Set
    End Property
    Private _ProvRenderingNPI As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvSpecialityLicenseNumber As String
        Get
            Return Me._ProvSpecialityLicenseNumber
        End Get
        Set
            ' Separate from ProvLicense and ProvSpeciality. Changing the speciality does not clear
            ' this number.
            Me.ReportPropertyChanging("ProvSpecialityLicenseNumber")
            Me._ProvSpecialityLicenseNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvSpecialityLicenseNumber")
        End Set
    End Property
    Private _ProvSpecialityLicenseNumber As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvSpeciality As String
        Get
            Return Me._ProvSpeciality
        End Get
        Set
            ' Stored as given; no lookup or validation of the text takes place here.
            Me.ReportPropertyChanging("ProvSpeciality")
            Me._ProvSpeciality = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvSpeciality")
        End Set
    End Property
    Private _ProvSpeciality As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvWorkMonInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvWorkMonInd
        End Get
        Set
            ' There are seven ProvWork...Ind properties, one per weekday, each a separate
            ' Nullable(Of Single). ProvWorkSunInd is declared after the start and end times, which
            ' matters only to code that relies on declaration order, such as reflection.
            Me.ReportPropertyChanging("ProvWorkMonInd")
            Me._ProvWorkMonInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvWorkMonInd")
        End Set
    End Property
    Private _ProvWorkMonInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvWorkTueInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvWorkTueInd
        End Get
        Set
            ' Each day's setter reports only its own name, so changing Tuesday leaves the other
            ' days' modified state alone.
            Me.ReportPropertyChanging("ProvWorkTueInd")
            Me._ProvWorkTueInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvWorkTueInd")
        End Set
    End Property
    Private _ProvWorkTueInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvWorkWedInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvWorkWedInd
        End Get
        Set
            ' An empty value and 0 stay distinguishable; callers decide what each means.
            Me.ReportPropertyChanging("ProvWorkWedInd")
            Me._ProvWorkWedInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvWorkWedInd")
        End Set
    End Property
    Private _ProvWorkWedInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvWorkThuInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvWorkThuInd
        End Get
        Set
            ' Same storage and notification pattern as the other weekday properties.
            Me.ReportPropertyChanging("ProvWorkThuInd")
            Me._ProvWorkThuInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvWorkThuInd")
        End Set
    End Property
    Private _ProvWorkThuInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvWorkFriInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvWorkFriInd
        End Get
        Set
            ' Assigning Nothing clears the Friday value and still reports a change.
            Me.ReportPropertyChanging("ProvWorkFriInd")
            Me._ProvWorkFriInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvWorkFriInd")
        End Set
    End Property
    Private _ProvWorkFriInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvWorkSatInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvWorkSatInd
        End Get
        Set
            ' No check ties the weekday properties to ProvWorkStartTime or ProvWorkEndTime.
            Me.ReportPropertyChanging("ProvWorkSatInd")
            Me._ProvWorkSatInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvWorkSatInd")
        End Set
    End Property
    Private _ProvWorkSatInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvWorkStartTime As Global.System.Nullable(Of Date)
        Get
            Return Me._ProvWorkStartTime
        End Get
        Set
            ' A full Date is stored even when only the time of day is used. No check keeps
            ' ProvWorkStartTime earlier than ProvWorkEndTime.
            Me.ReportPropertyChanging("ProvWorkStartTime")
            Me._ProvWorkStartTime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvWorkStartTime")
        End Set
    End Property
    Private _ProvWorkStartTime As Global.System.Nullable(Of Date)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvWorkEndTime As Global.System.Nullable(Of Date)
        Get
            Return Me._ProvWorkEndTime
        End Get
        Set
            ' Accepted independently of the start time: a start of 09:00 with an end of 08:00 is
            ' stored without complaint.
            Me.ReportPropertyChanging("ProvWorkEndTime")
            Me._ProvWorkEndTime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvWorkEndTime")
        End Set
    End Property
    Private _ProvWorkEndTime As Global.System.Nullable(Of Date)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvWorkSunInd As Global.System.Nullable(Of Single)
        Get
            Return Me._ProvWorkSunInd
        End Get
        Set
            ' The Sunday indicator, declared after the work times but otherwise identical to the
            ' other six days.
            Me.ReportPropertyChanging("ProvWorkSunInd")
            Me._ProvWorkSunInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvWorkSunInd")
        End Set
    End Property
    Private _ProvWorkSunInd As Global.System.Nullable(Of Single)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property provDEANum As String
        Get
            Return Me._provDEANum
        End Get
        Set
            ' The lowercase name is the one used in the notifications and in the model mapping, so
            ' any rename must keep all of them in step.
            Me.ReportPropertyChanging("provDEANum")
            Me._provDEANum = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("provDEANum")
        End Set
    End Property
    Private _provDEANum As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvSameAsPayTo As String
        Get
            Return Me._ProvSameAsPayTo
        End Get
        Set
            ' Text rather than a numeric indicator; no conversion is applied to the value.
            Me.ReportPropertyChanging("ProvSameAsPayTo")
            Me._ProvSameAsPayTo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProvSameAsPayTo")
        End Set
    End Property
    Private _ProvSameAsPayTo As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property provNPI As String
        Get
            Return Me._provNPI
        End Get
        Set
            ' Kept apart from ProvRenderingNPI and provNPIOrg. Setting one never fills another.
            Me.ReportPropertyChanging("provNPI")
            Me._provNPI = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("provNPI")
        End Set
    End Property
    Private _provNPI As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property provNPIOrg As String
        Get
            Return Me._provNPIOrg
        End Get
        Set
            ' Like provNPI, it uses lowercase naming that the notification strings must match
            ' exactly.
            Me.ReportPropertyChanging("provNPIOrg")
            Me._provNPIOrg = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("provNPIOrg")
        End Set
    End Property
    Private _provNPIOrg As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProvPrintNPIOnBillInd As Global.System.Nullable(Of Short)
        Get
            Return Me._ProvPrintNPIOnBillInd
        End Get
        Set
            ' This indicator is Nullable(Of Short), not Single like the others. Copying a Single
            ' indicator here needs a conversion under Option Strict On, and CShort(2.5) gives 2
            ' because Visual Basic rounds halves to even.
            Me.ReportPropertyChanging("ProvPrintNPIOnBillInd")
            Me._ProvPrintNPIOnBillInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvPrintNPIOnBillInd")
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the Short indicator; empty until assigned.
    ''' </summary>
    Private _ProvPrintNPIOnBillInd As Global.System.Nullable(Of Short)

#End Region

	#Region "Navigation Properties"
	
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute()>  _
    <SoapIgnoreAttribute()>  _
    <DataMemberAttribute()>  _
    <EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientTransactionBillRendProvider", "ClientTransaction")>  _
    Public Property ClientTransactions() As EntityCollection(Of ClientTransaction)
        Get
            ' The collection is fetched from the relationship manager by relationship name and
            ' target role, so the getter returns a collection rather than Nothing. XmlIgnore and
            ' SoapIgnore keep it out of XML and SOAP serialization, while DataMember keeps it in
            ' DataContract serialization, where IsReference on the class lets shared entities
            ' appear once.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClientTransaction)("OTModel.ClientTransactionBillRendProvider", "ClientTransaction")
        End Get
        Set
            ' Nothing is ignored, so assigning Nothing leaves the existing relationship collection
            ' in place.
            If (Not value Is Nothing) Then
                ' InitializeRelatedCollection connects the supplied collection as this entity's
                ' end of ClientTransactionBillRendProvider.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClientTransaction)("OTModel.ClientTransactionBillRendProvider", "ClientTransaction", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute()>  _
    <SoapIgnoreAttribute()>  _
    <DataMemberAttribute()>  _
    <EdmRelationshipNavigationPropertyAttribute("OTModel", "ProvInsrSettingProvider", "ProvInsrSetting")>  _
    Public Property ProvInsrSettings() As EntityCollection(Of ProvInsrSetting)
        Get
            ' Uses the same lookup as ClientTransactions, through the ProvInsrSettingProvider
            ' relationship. Related rows appear only once loaded, either by the query, by an
            ' explicit Load call, or by lazy loading if the context has it enabled.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProvInsrSetting)("OTModel.ProvInsrSettingProvider", "ProvInsrSetting")
        End Get
        Set
            ' As with ClientTransactions, assigning Nothing is skipped and the current collection
            ' stays.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProvInsrSetting)("OTModel.ProvInsrSettingProvider", "ProvInsrSetting", value)
            End If
        End Set
    End Property

#End Region

End Class
