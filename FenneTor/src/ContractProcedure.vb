' Defines an Entity Framework entity that links a managed care contract to a procedure code and
' records audit fields for the link. The class derives from EntityObject, so each scalar setter
' reports the change to the change tracker before and after it writes the backing field. The two
' navigation pairs do not store related objects themselves. Each call goes through the
' RelationshipManager, using the relationship name and role strings given in the attributes, and
' those strings must match the OTModel conceptual model exactly.
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Mapped to the OTModel type ContractProcedure. DataContract with IsReference true keeps object
''' identity when a graph is serialized, so an entity reached twice through navigation is written
''' once and referenced after that.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="ContractProcedure"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class ContractProcedure
    Inherits EntityObject
    
    ''' <summary>
    ''' Backing field for the entity key. It holds 0 until CreateContractProcedure or the setter
    ''' assigns a value.
    ''' </summary>
    Private _CoprId As Int32
    ''' <summary>
    ''' The nullable backing fields below start as Nothing, so a newly created instance has no
    ''' contract, procedure, indicator or audit values until callers set them.
    ''' </summary>
    Private _CareId As Nullable(Of Int32)
    Private _ProcId As Nullable(Of Int32)
    Private _CoprIncludeInd As Nullable(Of Single)
    Private _UserIdCreated As Nullable(Of Int32)
    Private _DateCreated As Nullable(Of Date)
    Private _UserIdLastModified As Nullable(Of Int32)
    Private _LastModifiedDate As Nullable(Of Date)
    
    '''<summary>
    '''Create a new ContractProcedure object.
    '''</summary>
    '''<param name="coprId">Initial value of CoprId.</param>
    Public Shared Function CreateContractProcedure(ByVal coprId As Int32) As ContractProcedure
        ' Only the key is set here, and it goes through the property setter. For example,
        ' CreateContractProcedure(5) changes _CoprId from 0 to 5 and reports the change, while
        ' CreateContractProcedure(0) matches the default and reports nothing. The new object is
        ' not attached to any context.
        Dim newContractProcedure As ContractProcedure = New ContractProcedure()
        newContractProcedure.CoprId = coprId
        Return newContractProcedure
    End Function
    
    '''<summary>
    '''There are no comments for Property CoprId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true),  _
     DataMemberAttribute()>  _
    Public Property CoprId() As Int32
        Get
            Return Me._CoprId
        End Get
        Set
            ' The key setter reports a change only when the value actually differs. The change
            ' tracker treats key properties specially once an entity is tracked, so this guard
            ' keeps an assignment of the same value from counting as a key edit.
            If (Me._CoprId <> value) Then
                Me.ReportPropertyChanging("CoprId")
                Me._CoprId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CoprId")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CareId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CareId() As Nullable(Of Int32)
        Get
            Return Me._CareId
        End Get
        Set
            ' Unlike the key setter, this one reports unconditionally. Assigning the current value
            ' again therefore still passes through the change notifications and can mark the
            ' property as modified.
            Me.ReportPropertyChanging("CareId")
            Me._CareId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareId")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property ProcId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property ProcId() As Nullable(Of Int32)
        Get
            Return Me._ProcId
        End Get
        Set
            Me.ReportPropertyChanging("ProcId")
            Me._ProcId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProcId")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property CoprIncludeInd in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property CoprIncludeInd() As Nullable(Of Single)
        Get
            Return Me._CoprIncludeInd
        End Get
        Set
            Me.ReportPropertyChanging("CoprIncludeInd")
            Me._CoprIncludeInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CoprIncludeInd")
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
    '''There are no comments for ManagedCareContract in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ManagedCareContractContractProcedure", "ManagedCareContract")>  _
    Public Property ManagedCareContract() As ManagedCareContract
        Get
            ' Reads the single related contract through the relationship manager. Value is Nothing
            ' when no contract is related or when the reference has not been loaded, so check
            ' ManagedCareContractReference.IsLoaded or call Load before relying on it.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ManagedCareContract)("OTModel.ManagedCareContractContractProcedure", "ManagedCareContract").Value
        End Get
        Set
            ' Assigning Value changes the relationship itself rather than just a field. Assigning
            ' Nothing removes the link to the current contract.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ManagedCareContract)("OTModel.ManagedCareContractContractProcedure", "ManagedCareContract").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ManagedCareContractReference() As EntityReference(Of ManagedCareContract)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ManagedCareContract)("OTModel.ManagedCareContractContractProcedure", "ManagedCareContract")
        End Get
        Set
            ' A Nothing value is ignored, so the existing reference stays in place. A non-null
            ' EntityReference, such as one produced by deserialization, is attached to this
            ' entity's relationship manager for the same relationship and role.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ManagedCareContract)("OTModel.ManagedCareContractContractProcedure", "ManagedCareContract", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ProcedureCode in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ContractProcedureProcedureCode", "ProcedureCode")>  _
    Public Property ProcedureCode() As ProcedureCode
        Get
            ' Works like ManagedCareContract, but goes through the ContractProcedureProcedureCode
            ' relationship, and returns Nothing when no procedure code is related or loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProcedureCode)("OTModel.ContractProcedureProcedureCode", "ProcedureCode").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProcedureCode)("OTModel.ContractProcedureProcedureCode", "ProcedureCode").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProcedureCodeReference() As EntityReference(Of ProcedureCode)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProcedureCode)("OTModel.ContractProcedureProcedureCode", "ProcedureCode")
        End Get
        Set
            ' Same guard as ManagedCareContractReference: a Nothing value is skipped, and any
            ' other value is bound to the ProcedureCode role.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProcedureCode)("OTModel.ContractProcedureProcedureCode", "ProcedureCode", value)
            End If
        End Set
    End Property
End Class
