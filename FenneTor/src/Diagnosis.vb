' Defines the Entity Framework entity for a diagnosis, which holds its codes, descriptions, three
' nullable indicator values and audit fields. Each scalar setter wraps its write between change
' notifications to the EntityObject base, so the context's change tracker records edits. Four
' navigation properties each expose the ClientDiagnosis entities related through a different
' OTModel association. All four use the same target role name, so only the relationship name tells
' them apart. The related collections are owned by the RelationshipManager, and these properties
' fetch them on every access instead of caching them.
Option Explicit On

Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Mapped to the OTModel Diagnosis type. Serializable and DataContract with IsReference true let
''' the entity and its graph be serialized while keeping shared references intact.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="Diagnosis"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class Diagnosis
    Inherits EntityObject
    
    Private _DiagId As Int32
    ''' <summary>
    ''' The string backing fields stay Nothing until set. The setters pass true as the nullable
    ''' flag, so Nothing remains a valid value for them after that too.
    ''' </summary>
    Private _DiagCode As String
    Private _DiagDescription As String
    ''' <summary>
    ''' The indicator fields are nullable Single values. The setters do no range check, so any
    ''' Single value or Nothing is stored as given.
    ''' </summary>
    Private _DiagValidAxisOneInd As Nullable(Of Single)
    Private _UserIdCreated As Nullable(Of Int32)
    Private _DateCreated As Nullable(Of Date)
    Private _DiagValidAxisTwoInd As Nullable(Of Single)
    Private _DiagValidAxisThreeInd As Nullable(Of Single)
    Private _UserIdLastModified As Nullable(Of Int32)
    Private _LastModifiedDate As Nullable(Of Date)
    Private _DSMCode As String
    Private _DSMDesc As String
    
    '''<summary>
    '''Create a new Diagnosis object.
    '''</summary>
    '''<param name="diagId">Initial value of DiagId.</param>
    Public Shared Function CreateDiagnosis(ByVal diagId As Int32) As Diagnosis
        ' Sets only the key through the DiagId setter. For example, CreateDiagnosis(12) reports a
        ' change from 0 to 12, and every other property is left as Nothing.
        Dim newDiagnosis As Diagnosis = New Diagnosis()
        newDiagnosis.DiagId = diagId
        Return newDiagnosis
    End Function
    
    '''<summary>
    '''There are no comments for Property DiagId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true),  _
     DataMemberAttribute()>  _
    Public Property DiagId() As Int32
        Get
            Return Me._DiagId
        End Get
        Set
            ' The setter reports a key change only when the new value differs from the stored one,
            ' so assigning the same key, for example 12 over 12, does not touch the change tracker
            ' at all.
            If (Me._DiagId <> value) Then
                Me.ReportPropertyChanging("DiagId")
                Me._DiagId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DiagId")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property DiagCode in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property DiagCode() As String
        Get
            Return Me._DiagCode
        End Get
        Set
            Me.ReportPropertyChanging("DiagCode")
            ' The second argument tells SetValidValue that Nothing is allowed for this property,
            ' which matches IsNullable true in the attribute. If false were passed, assigning
            ' Nothing would throw a ConstraintException.
            Me._DiagCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagCode")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property DiagDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property DiagDescription() As String
        Get
            Return Me._DiagDescription
        End Get
        Set
            Me.ReportPropertyChanging("DiagDescription")
            Me._DiagDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagDescription")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property DiagValidAxisOneInd in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property DiagValidAxisOneInd() As Nullable(Of Single)
        Get
            Return Me._DiagValidAxisOneInd
        End Get
        Set
            ' Each indicator setter reports a change even when the value has not changed, so the
            ' property can be marked modified just by assigning it again.
            Me.ReportPropertyChanging("DiagValidAxisOneInd")
            Me._DiagValidAxisOneInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiagValidAxisOneInd")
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
    '''There are no comments for Property DiagValidAxisTwoInd in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property DiagValidAxisTwoInd() As Nullable(Of Single)
        Get
            Return Me._DiagValidAxisTwoInd
        End Get
        Set
            Me.ReportPropertyChanging("DiagValidAxisTwoInd")
            Me._DiagValidAxisTwoInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiagValidAxisTwoInd")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property DiagValidAxisThreeInd in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property DiagValidAxisThreeInd() As Nullable(Of Single)
        Get
            Return Me._DiagValidAxisThreeInd
        End Get
        Set
            Me.ReportPropertyChanging("DiagValidAxisThreeInd")
            Me._DiagValidAxisThreeInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiagValidAxisThreeInd")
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
    '''There are no comments for Property DSMCode in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property DSMCode() As String
        Get
            Return Me._DSMCode
        End Get
        Set
            Me.ReportPropertyChanging("DSMCode")
            ' DSMCode and DSMDesc follow the same nullable string handling as DiagCode.
            Me._DSMCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DSMCode")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property DSMDesc in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false),  _
     DataMemberAttribute()>  _
    Public Property DSMDesc() As String
        Get
            Return Me._DSMDesc
        End Get
        Set
            Me.ReportPropertyChanging("DSMDesc")
            Me._DSMDesc = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DSMDesc")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ClientDiagnosis1 in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientDiagnosiDiagnosi", "ClientDiagnosi")>  _
    Public Property ClientDiagnosis1() As EntityCollection(Of ClientDiagnosis)
        Get
            ' Returns the live EntityCollection for the ClientDiagnosiDiagnosi association. The
            ' collection may be empty simply because it has not been loaded yet, so call Load or
            ' include it in the query before treating empty as meaning that no rows exist.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClientDiagnosis)("OTModel.ClientDiagnosiDiagnosi", "ClientDiagnosi")
        End Get
        Set
            ' Nothing is ignored. Any other collection, typically one produced by the
            ' deserializer, is attached to the relationship manager for this association and role.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClientDiagnosis)("OTModel.ClientDiagnosiDiagnosi", "ClientDiagnosi", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ClientDiagnosis2 in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "DiagnosiClientDiagnosi", "ClientDiagnosi")>  _
    Public Property ClientDiagnosis2() As EntityCollection(Of ClientDiagnosis)
        Get
            ' Goes through the DiagnosiClientDiagnosi association, which is separate from the one
            ' behind ClientDiagnosis1. Adding an item here does not add it to the other three
            ' collections.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClientDiagnosis)("OTModel.DiagnosiClientDiagnosi", "ClientDiagnosi")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClientDiagnosis)("OTModel.DiagnosiClientDiagnosi", "ClientDiagnosi", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ClientDiagnosis3 in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientDiagnosiDiagnosi1", "ClientDiagnosi")>  _
    Public Property ClientDiagnosis3() As EntityCollection(Of ClientDiagnosis)
        Get
            ' Bound to ClientDiagnosiDiagnosi1. The trailing digit in the relationship name is
            ' what separates it from ClientDiagnosis1, so it must be kept exactly as the model
            ' defines it.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClientDiagnosis)("OTModel.ClientDiagnosiDiagnosi1", "ClientDiagnosi")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClientDiagnosis)("OTModel.ClientDiagnosiDiagnosi1", "ClientDiagnosi", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ClientDiagnosis4 in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientDiagnosiDiagnosi2", "ClientDiagnosi")>  _
    Public Property ClientDiagnosis4() As EntityCollection(Of ClientDiagnosis)
        Get
            ' The fourth association, ClientDiagnosiDiagnosi2, follows the same fetch-on-access
            ' and skip-on-Nothing rules as the other three.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClientDiagnosis)("OTModel.ClientDiagnosiDiagnosi2", "ClientDiagnosi")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClientDiagnosis)("OTModel.ClientDiagnosiDiagnosi2", "ClientDiagnosi", value)
            End If
        End Set
    End Property
End Class
