' Entity Framework entity classes, built on EntityObject, that hold a provider's insurance billing
' settings. The abstract base carries the scalar columns and a link to a Provider, and the
' concrete subclass adds an insurer id and a link to an InsuranceCompany. Each scalar setter wraps
' its field write in ReportPropertyChanging and ReportPropertyChanged so the change tracker
' records the old and new values. Navigation properties keep no fields of their own: they read and
' write through the RelationshipManager, keyed by association and role strings that must match the
' OTModel model. The attributes make the same objects work with binary, DataContract, XML and SOAP
' serialization.
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.SqlClient

''' <summary>
''' IsReference:=True makes DataContractSerializer write an object that appears several times once
''' and then refer back to it by id, instead of copying it each time. The KnownType entries let a
''' member typed as ProvInsrSetting deserialize into the listed subclasses; without them the
''' serializer would reject a derived instance.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="OTModel", Name:="ProvInsrSetting")>
<DataContractAttribute(IsReference:=True)>
<KnownType(GetType(ProvAllInsrSettings))>
<KnownType(GetType(ProvSpecInsrSettings))>
Public MustInherit Class ProvInsrSetting
    Inherits EntityObject

    ''' <summary>
    ''' The backing fields start as Nothing and change only through the property setters, so every
    ''' change reaches the tracker. Their nullable types match IsNullable:=True on the properties,
    ''' except _ProvInsId, which is the entity key and therefore a plain Integer that starts at 0.
    ''' </summary>
    Private _ProvId As Integer?
    Private _ProvInsId As Integer
    Private _PrinNum As String
    Private _PrinNumType As String
    Private _UserIdCreated As Integer?
    Private _DateCreated As DateTime?
    Private _UserIdLastModified As Integer?
    Private _LastModifiedDate As DateTime?
    Private _UseForHCFAInd As Short?
    Private _provSameAsPayTo As Short?
    Private _ProvBillNameSetting As String
    Private _ProvBillNPISetting As String
    Private _ProvBillTaxIDSetting As String
    Private _ProvBillAddrSetting As String
    Private _ProvPayToAddrSetting As String
    Private _ProvBillOtherFName As String
    Private _ProvBillOtherLName As String
    Private _ProvBillOtherAddr1 As String
    Private _ProvBillOtherAddr2 As String
    Private _ProvBillOtherCity As String
    Private _ProvBillOtherState As String
    Private _ProvBillOtherZip As String
    Private _ProvPayToAddr1 As String
    Private _ProvPayToAddr2 As String
    Private _ProvPayToCity As String
    Private _ProvPayToState As String
    Private _ProvPayToZip As String
    Private _CommercialNum As String
    Private _LocationNum As String
    Private _StateLicNum As String
    Private _ProvUPINNum As String
    Private _ProvBillOtherNPI As String
    Private _ProvBillOtherTaxIDType As Short?
    Private _ProvBillOtherTaxID As String
    Private _ProvPayToPhone As String
    Private _ProvBillOtherPhone As String

    ''' <summary>
    ''' The constructor is Protected and the class is MustInherit, so only subclasses such as
    ''' ProvSpecInsrSettings can be created. The constructor sets nothing, so a new object has every
    ''' setting Nothing and ProvInsId 0.
    ''' </summary>
    <DebuggerNonUserCode()>
    Protected Sub New()
    End Sub

#Region "Primitive Properties"

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvId As Integer?
        Get
            Return _ProvId
        End Get
        Set(ByVal value As Integer?)
            ' ReportPropertyChanging must run before the field changes so the tracker can capture
            ' the original value, and ReportPropertyChanged must run after it. If either call is
            ' missing, SaveChanges may not treat the column as modified. The name string must
            ' match the property name exactly.
            ReportPropertyChanging("ProvId")
            ' This overload for nullable value types has no null flag, because Nothing is a valid
            ' value here.
            _ProvId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProvId")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property ProvInsId As Integer
        Get
            Return _ProvInsId
        End Get
        Set(ByVal value As Integer)
            ' Only the key setter skips the change calls when the value is unchanged. The
            ' framework raises an error when a key property reports a change on an entity it
            ' already tracks, so assigning the same key again, for example during materialization,
            ' must not go through those calls. Example: with _ProvInsId at 7, assigning 7 does
            ' nothing, while assigning 8 runs the full change sequence.
            If (_ProvInsId <> value) Then
                ReportPropertyChanging("ProvInsId")
                _ProvInsId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ProvInsId")
            End If
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property PrinNum As String
        Get
            Return _PrinNum
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrinNum")
            ' The True argument is isNullable, which lets Nothing be stored. With False,
            ' SetValidValue would throw a ConstraintException on a null string. Every string
            ' property in this file passes True, which matches IsNullable:=True on each of them.
            _PrinNum = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrinNum")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrinNumType As String
        Get
            Return _PrinNumType
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrinNumType")
            _PrinNumType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrinNumType")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property UserIdCreated As Integer?
        Get
            Return _UserIdCreated
        End Get
        Set(ByVal value As Integer?)
            ' The audit fields UserIdCreated, DateCreated, UserIdLastModified and LastModifiedDate
            ' are ordinary columns. Nothing in this class fills them in automatically, so any
            ' caller that needs them populated must set them itself.
            ReportPropertyChanging("UserIdCreated")
            _UserIdCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdCreated")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DateCreated As DateTime?
        Get
            Return _DateCreated
        End Get
        Set(ByVal value As DateTime?)
            ReportPropertyChanging("DateCreated")
            _DateCreated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DateCreated")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property UserIdLastModified As Integer?
        Get
            Return _UserIdLastModified
        End Get
        Set(ByVal value As Integer?)
            ReportPropertyChanging("UserIdLastModified")
            _UserIdLastModified = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserIdLastModified")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LastModifiedDate As DateTime?
        Get
            Return _LastModifiedDate
        End Get
        Set(ByVal value As DateTime?)
            ReportPropertyChanging("LastModifiedDate")
            _LastModifiedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UseForHCFAInd As Short?
        Get
            Return _UseForHCFAInd
        End Get
        Set(ByVal value As Short?)
            ReportPropertyChanging("UseForHCFAInd")
            ' UseForHCFAInd is stored as a nullable Short rather than a Boolean, so Nothing, 0 and
            ' other numbers are all different stored values. The code here does not limit the
            ' range.
            _UseForHCFAInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UseForHCFAInd")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property provSameAsPayTo As Short?
        Get
            Return _provSameAsPayTo
        End Get
        Set(ByVal value As Short?)
            ' The string passed here keeps the property's lowercase first letter. The tracker
            ' looks properties up by this exact name, so changing its case on only one side would
            ' break change reporting for the column.
            ReportPropertyChanging("provSameAsPayTo")
            _provSameAsPayTo = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("provSameAsPayTo")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvBillNameSetting As String
        Get
            Return _ProvBillNameSetting
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillNameSetting")
            ' The *Setting string columns are stored exactly as given; this class neither checks
            ' nor interprets their contents.
            _ProvBillNameSetting = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillNameSetting")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvBillNPISetting As String
        Get
            Return _ProvBillNPISetting
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillNPISetting")
            _ProvBillNPISetting = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillNPISetting")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ProvBillTaxIDSetting As String
        Get
            Return _ProvBillTaxIDSetting
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillTaxIDSetting")
            _ProvBillTaxIDSetting = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillTaxIDSetting")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ProvBillAddrSetting As String
        Get
            Return _ProvBillAddrSetting
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillAddrSetting")
            _ProvBillAddrSetting = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillAddrSetting")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvPayToAddrSetting As String
        Get
            Return _ProvPayToAddrSetting
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvPayToAddrSetting")
            _ProvPayToAddrSetting = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvPayToAddrSetting")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvBillOtherFName As String
        Get
            Return _ProvBillOtherFName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillOtherFName")
            ' The ProvBillOther* name, address, phone, NPI and tax id fields and the ProvPayTo*
            ' fields are separate columns. None of the setters copy values between them, whatever
            ' provSameAsPayTo or the *Setting columns hold.
            _ProvBillOtherFName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillOtherFName")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ProvBillOtherLName As String
        Get
            Return _ProvBillOtherLName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillOtherLName")
            _ProvBillOtherLName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillOtherLName")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvBillOtherAddr1 As String
        Get
            Return _ProvBillOtherAddr1
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillOtherAddr1")
            _ProvBillOtherAddr1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillOtherAddr1")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ProvBillOtherAddr2 As String
        Get
            Return _ProvBillOtherAddr2
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillOtherAddr2")
            _ProvBillOtherAddr2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillOtherAddr2")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvBillOtherCity As String
        Get
            Return _ProvBillOtherCity
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillOtherCity")
            _ProvBillOtherCity = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillOtherCity")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ProvBillOtherState As String
        Get
            Return _ProvBillOtherState
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillOtherState")
            _ProvBillOtherState = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillOtherState")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ProvBillOtherZip As String
        Get
            Return _ProvBillOtherZip
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillOtherZip")
            ' Zip, state, phone and the number fields are free strings. The code applies no format
            ' or length checks, so any limits come from the database column when changes are
            ' saved.
            _ProvBillOtherZip = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillOtherZip")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ProvPayToAddr1 As String
        Get
            Return _ProvPayToAddr1
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvPayToAddr1")
            _ProvPayToAddr1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvPayToAddr1")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvPayToAddr2 As String
        Get
            Return _ProvPayToAddr2
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvPayToAddr2")
            _ProvPayToAddr2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvPayToAddr2")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvPayToCity As String
        Get
            Return _ProvPayToCity
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvPayToCity")
            _ProvPayToCity = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvPayToCity")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ProvPayToState As String
        Get
            Return _ProvPayToState
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvPayToState")
            _ProvPayToState = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvPayToState")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvPayToZip As String
        Get
            Return _ProvPayToZip
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvPayToZip")
            _ProvPayToZip = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvPayToZip")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property CommercialNum As String
        Get
            Return _CommercialNum
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CommercialNum")
            _CommercialNum = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CommercialNum")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property LocationNum As String
        Get
            Return _LocationNum
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("LocationNum")
            _LocationNum = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LocationNum")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property StateLicNum As String
        Get
            Return _StateLicNum
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("StateLicNum")
            _StateLicNum = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("StateLicNum")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ProvUPINNum As String
        Get
            Return _ProvUPINNum
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvUPINNum")
            _ProvUPINNum = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvUPINNum")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvBillOtherNPI As String
        Get
            Return _ProvBillOtherNPI
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillOtherNPI")
            _ProvBillOtherNPI = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillOtherNPI")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvBillOtherTaxIDType As Short?
        Get
            Return _ProvBillOtherTaxIDType
        End Get
        Set(ByVal value As Short?)
            ReportPropertyChanging("ProvBillOtherTaxIDType")
            ' This is the only Short? column besides UseForHCFAInd and provSameAsPayTo. It uses
            ' the value-type overload, so Nothing passes through without a flag.
            _ProvBillOtherTaxIDType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProvBillOtherTaxIDType")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ProvBillOtherTaxID As String
        Get
            Return _ProvBillOtherTaxID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillOtherTaxID")
            _ProvBillOtherTaxID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillOtherTaxID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvPayToPhone As String
        Get
            Return _ProvPayToPhone
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvPayToPhone")
            _ProvPayToPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvPayToPhone")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProvBillOtherPhone As String
        Get
            Return _ProvBillOtherPhone
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProvBillOtherPhone")
            _ProvBillOtherPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProvBillOtherPhone")
        End Set
    End Property

#End Region

#Region "Navigation Properties"

    <SoapIgnoreAttribute()>
    <EdmRelationshipNavigationProperty("OTModel", "ProvInsrSettingProvider", "Provider")>
    <DataMemberAttribute()>
    <XmlIgnoreAttribute()>
    Public Property Provider As Provider
        Set(ByVal value As Provider)
            ' The related Provider has no backing field. Its value lives in the EntityReference
            ' that the RelationshipManager returns for association OTModel.ProvInsrSettingProvider
            ' and role Provider. Assigning Nothing clears the link. A typo in either string only
            ' fails at run time, when the lookup is made. XmlIgnore and SoapIgnore keep those
            ' serializers from walking into the related Provider, while DataMember keeps it in
            ' DataContract serialization.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("OTModel.ProvInsrSettingProvider", "Provider").Value = value
        End Set
        Get
            ' This returns whatever Provider the reference currently holds. If the related entity
            ' has not been loaded or attached, the result is Nothing even when the row has a
            ' provider.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("OTModel.ProvInsrSettingProvider", "Provider").Value
        End Get
    End Property

    ''' <summary>
    '''     Navigation property for the related Provider.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProviderReference As EntityReference(Of Provider)
        Set(ByVal value As EntityReference(Of Provider))
            ' If a non-null EntityReference is set, initialize it with
            ' the current instance (this).
            If Not value Is Nothing Then
                ' This lets DataContract deserialization hand in a rebuilt EntityReference and
                ' attach it to this entity's relationship manager under the same association and
                ' role. A null value is skipped, so assigning Nothing leaves the existing
                ' reference in place rather than detaching it.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("OTModel.ProvInsrSettingProvider", "Provider", value)
            End If
        End Set
        Get
            ' This returns the reference object itself rather than the Provider. Callers can use
            ' it to read or set the EntityKey, or to load the Provider explicitly, without the
            ' related object being in memory.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("OTModel.ProvInsrSettingProvider", "Provider")
        End Get
    End Property

#End Region


End Class


''' <summary>
''' This is the concrete entity mapped as ProvSpecInsrSettings. It inherits every column and the
''' Provider link from the base, and adds the insurer columns below.
''' </summary>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
<EdmEntityType(NamespaceName:="OTModel", Name:="ProvSpecInsrSettings")>
Public Class ProvSpecInsrSettings
    Inherits ProvInsrSetting

    ''' <summary>
    ''' Like the inherited fields, _InsrId starts as Nothing and changes only through its setter.
    ''' </summary>
    Private _InsrId As Integer?

    ''' <summary>
    ''' The public parameterless constructor lets Entity Framework materialize rows and lets the
    ''' serializers rebuild the object. It sets no fields.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The factory sets only the key and leaves every other property Nothing. Example:
    ''' CreateProvSpecInsrSettings(12) assigns 12 through the ProvInsId setter; because 12 differs
    ''' from the starting 0, the change calls run. Called with 0, the equality guard skips them and
    ''' the key simply stays 0.
    ''' </summary>
    Public Shared Function CreateProvSpecInsrSettings(ByVal provInsId As Integer) As ProvSpecInsrSettings
        Dim c As ProvSpecInsrSettings = New ProvSpecInsrSettings()
        c.ProvInsId = provInsId
        Return c
    End Function

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property InsrId As Integer?
        Get
            Return _InsrId
        End Get
        Set(ByVal value As Integer?)
            ' InsrId is a separate scalar from the InsuranceCompany navigation below. Nothing in
            ' this class updates one when the other changes.
            ReportPropertyChanging("InsrId")
            _InsrId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InsrId")
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("OTModel", "ProvSpecInsrSettingsInsuranceCompany", "InsuranceCompany")>
    Public Property InsuranceCompany As InsuranceCompany
        Set(ByVal value As InsuranceCompany)
            ' This works like the Provider navigation but uses association
            ' OTModel.ProvSpecInsrSettingsInsuranceCompany and role InsuranceCompany. Assigning
            ' Nothing removes the link, and the strings must match the model exactly.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsuranceCompany)("OTModel.ProvSpecInsrSettingsInsuranceCompany", "InsuranceCompany").Value = value
        End Set
        Get
            ' This returns Nothing when no InsuranceCompany is attached or loaded for this entity,
            ' even if InsrId holds a value.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsuranceCompany)("OTModel.ProvSpecInsrSettingsInsuranceCompany", "InsuranceCompany").Value
        End Get
    End Property

    ''' <summary>
    '''     Navigation property for the related InsuranceCompany.
    ''' </summary>
    <DataMemberAttribute()>
    <Browsable(False)>
    Public Property InsuranceCompanyReference As EntityReference(Of InsuranceCompany)
        Set(ByVal value As EntityReference(Of InsuranceCompany))
            ' If a non-null EntityReference is set, initialize it with
            ' the current instance (this).
            If Not value Is Nothing Then
                ' A non-null reference passed in during deserialization is tied to this entity's
                ' relationship manager; a null one is ignored and the current link is kept.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of InsuranceCompany)("OTModel.ProvSpecInsrSettingsInsuranceCompany", "InsuranceCompany", value)
            End If
        End Set
        Get
            ' This returns the EntityReference itself, so callers can work with its EntityKey or
            ' load the company on demand instead of reading the Value property.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsuranceCompany)("OTModel.ProvSpecInsrSettingsInsuranceCompany", "InsuranceCompany")
        End Get
    End Property

End Class
