Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Entity for one managed-care contract of an insurance policy (table ClientManagedCareContracts):
''' the authorized period and visits, and the procedures the contract covers.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="ManagedCareContract"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class ManagedCareContract
    Inherits EntityObject
    ''' <summary>
    ''' CareCommaDelimProvIds lists the provider ids the contract is for, each followed by a
    ''' pipe ("3|7|12|").
    ''' </summary>
    Private _CareId As Int32
    Private _CPolId As Nullable(Of Int32)
    Private _CareFromDate As Nullable(Of Date)
    Private _CareToDate As Nullable(Of Date)
    Private _CareVisitsAuthorized As Nullable(Of Double)
    Private _CareVisitsUsed As Nullable(Of Double)
    Private _CareVisitsRemaining As Nullable(Of Double)
    Private _CareActiveInd As Nullable(Of Single)
    Private _CareAuthorizationNumber As String
    Private _CareAuthorizationDate As Nullable(Of Date)
    Private _CareNotes As String
    Private _CareIncludeAllProcInd As Nullable(Of Single)
    Private _CareCommaDelimProvIds As String
    Private _UserIdCreated As Nullable(Of Int32)
    Private _DateCreated As Nullable(Of Date)
    Private _UserIdLastModified As Nullable(Of Int32)
    Private _LastModifiedDate As Nullable(Of Date)
    
    '''<summary>
    '''Create a new ManagedCareContract object.
    '''</summary>
    '''<param name="careId">Initial value of CareId.</param>
    Public Shared Function CreateManagedCareContract(ByVal careId As Int32) As ManagedCareContract
        Dim newManagedCareContract As ManagedCareContract = New ManagedCareContract()
        newManagedCareContract.CareId = careId
        Return newManagedCareContract
    End Function
    
    '''<summary>
    '''There are no comments for Property CareId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true),  _
     DataMemberAttribute()>  _
    Public Property CareId() As Int32
        Get
            Return Me._CareId
        End Get
        Set
            If (Me._CareId <> value) Then
                Me.ReportPropertyChanging("CareId")
                Me._CareId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CareId")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CPolId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CPolId() As Nullable(Of Int32)
        Get
            Return Me._CPolId
        End Get
        Set
            Me.ReportPropertyChanging("CPolId")
            Me._CPolId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CPolId")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CareFromDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CareFromDate() As Nullable(Of Date)
        Get
            Return Me._CareFromDate
        End Get
        Set
            Me.ReportPropertyChanging("CareFromDate")
            Me._CareFromDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareFromDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CareToDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CareToDate() As Nullable(Of Date)
        Get
            Return Me._CareToDate
        End Get
        Set
            Me.ReportPropertyChanging("CareToDate")
            Me._CareToDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareToDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CareVisitsAuthorized in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CareVisitsAuthorized() As Nullable(Of Double)
        Get
            Return Me._CareVisitsAuthorized
        End Get
        Set
            Me.ReportPropertyChanging("CareVisitsAuthorized")
            Me._CareVisitsAuthorized = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareVisitsAuthorized")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CareVisitsUsed in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CareVisitsUsed() As Nullable(Of Double)
        Get
            Return Me._CareVisitsUsed
        End Get
        Set
            Me.ReportPropertyChanging("CareVisitsUsed")
            Me._CareVisitsUsed = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareVisitsUsed")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CareVisitsRemaining in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CareVisitsRemaining() As Nullable(Of Double)
        Get
            Return Me._CareVisitsRemaining
        End Get
        Set
            Me.ReportPropertyChanging("CareVisitsRemaining")
            Me._CareVisitsRemaining = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareVisitsRemaining")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CareActiveInd in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CareActiveInd() As Nullable(Of Single)
        Get
            Return Me._CareActiveInd
        End Get
        Set
            Me.ReportPropertyChanging("CareActiveInd")
            Me._CareActiveInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareActiveInd")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CareAuthorizationNumber in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CareAuthorizationNumber() As String
        Get
            Return Me._CareAuthorizationNumber
        End Get
        Set
            Me.ReportPropertyChanging("CareAuthorizationNumber")
            Me._CareAuthorizationNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CareAuthorizationNumber")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CareAuthorizationDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CareAuthorizationDate() As Nullable(Of Date)
        Get
            Return Me._CareAuthorizationDate
        End Get
        Set
            Me.ReportPropertyChanging("CareAuthorizationDate")
            Me._CareAuthorizationDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareAuthorizationDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CareNotes in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CareNotes() As String
        Get
            Return Me._CareNotes
        End Get
        Set
            Me.ReportPropertyChanging("CareNotes")
            Me._CareNotes = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CareNotes")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CareIncludeAllProcInd in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CareIncludeAllProcInd() As Nullable(Of Single)
        Get
            Return Me._CareIncludeAllProcInd
        End Get
        Set
            Me.ReportPropertyChanging("CareIncludeAllProcInd")
            Me._CareIncludeAllProcInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareIncludeAllProcInd")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CareCommaDelimProvIds in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CareCommaDelimProvIds() As String
        Get
            Return Me._CareCommaDelimProvIds
        End Get
        Set
            Me.ReportPropertyChanging("CareCommaDelimProvIds")
            Me._CareCommaDelimProvIds = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CareCommaDelimProvIds")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property UserIdCreated in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property UserIdCreated() As Nullable(Of Int32)
        Get
            Return Me._UserIdCreated
        End Get
        Set
            Me.ReportPropertyChanging("UserIdCreated")
            Me._UserIdCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property DateCreated in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property DateCreated() As Nullable(Of Date)
        Get
            Return Me._DateCreated
        End Get
        Set
            Me.ReportPropertyChanging("DateCreated")
            Me._DateCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateCreated")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property UserIdLastModified in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property UserIdLastModified() As Nullable(Of Int32)
        Get
            Return Me._UserIdLastModified
        End Get
        Set
            Me.ReportPropertyChanging("UserIdLastModified")
            Me._UserIdLastModified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdLastModified")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property LastModifiedDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property LastModifiedDate() As Nullable(Of Date)
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for InsurancePolicy in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientManagedCareContractInsurancePolicy", "InsurancePolicy")>  _
    Public Property InsurancePolicy() As InsurancePolicy
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsurancePolicy)("OTModel.ClientManagedCareContractInsurancePolicy", "InsurancePolicy").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsurancePolicy)("OTModel.ClientManagedCareContractInsurancePolicy", "InsurancePolicy").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property InsurancePolicyReference() As EntityReference(Of InsurancePolicy)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsurancePolicy)("OTModel.ClientManagedCareContractInsurancePolicy", "InsurancePolicy")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of InsurancePolicy)("OTModel.ClientManagedCareContractInsurancePolicy", "InsurancePolicy", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ContractProcedures in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ManagedCareContractContractProcedure", "ContractProcedure")>  _
    Public Property ContractProcedures() As EntityCollection(Of ContractProcedure)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ContractProcedure)("OTModel.ManagedCareContractContractProcedure", "ContractProcedure")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ContractProcedure)("OTModel.ManagedCareContractContractProcedure", "ContractProcedure", value)
            End If
        End Set
    End Property
End Class
