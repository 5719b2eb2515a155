' Describes a procedure code entry keyed by ProcId, with optional code, modifier and description
' text, audit fields, an optional effective and expiration date and an AddOn value. It also links
' to many transaction codes and contract procedures. Each scalar setter reports the change to the
' tracking context before and after storing it, and only the key setter skips unchanged values.
' Both collections come from the entity's RelationshipManager, looked up by the association names
' TransactionCodeProcedureCode and ContractProcedureProcedureCode.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="ProcedureCode"),  _
 DataContract(IsReference:=true)>  _
Public Class ProcedureCode
    Inherits EntityObject
    '''<summary>
    '''Create a new ProcedureCode object.
    '''</summary>
    '''<param name="procId">Initial value of the ProcId property.</param>
    Public Shared Function CreateProcedureCode(ByVal procId As Global.System.Int32) As ProcedureCode
        ' Only ProcId is required, so the factory sets nothing else. For example,
        ' CreateProcedureCode(42) gives ProcId 42 with ProcCode, the dates and AddOn all Nothing.
        Dim procedureCode As New ProcedureCode()
        procedureCode.ProcId = procId
        Return procedureCode
    End Function

    '''<summary>
    '''There are no comments for ProcId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProcId() As Global.System.Int32
        Get
            Return Me._ProcId
        End Get
        Set
            ' Setting the key to its present value is a no-op. Any other value is reported as a
            ' change, which the framework rejects once a context tracks the entity, because ProcId
            ' is its key.
            If Me._ProcId <> value Then
                Me.ReportPropertyChanging("ProcId")
                Me._ProcId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ProcId")
            End If
        End Set
    End Property
    Private _ProcId As Global.System.Int32

    '''<summary>
    '''There are no comments for ProcCode in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProcCode() As Global.System.String
        Get
            Return Me._ProcCode
        End Get
        Set
            Me.ReportPropertyChanging("ProcCode")
            ' ProcCode, ProcModifier and ProcDescription are nullable strings, so the true
            ' argument lets SetValidValue store Nothing. No length or format check is made here.
            Me._ProcCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProcCode")
        End Set
    End Property
    Private _ProcCode As Global.System.String

    '''<summary>
    '''There are no comments for ProcModifier in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProcModifier() As Global.System.String
        Get
            Return Me._ProcModifier
        End Get
        Set
            Me.ReportPropertyChanging("ProcModifier")
            ' Changes to ProcModifier are reported even when the new value equals the old one,
            ' because the setter has no equality check.
            Me._ProcModifier = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProcModifier")
        End Set
    End Property
    Private _ProcModifier As Global.System.String

    '''<summary>
    '''There are no comments for ProcDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProcDescription() As Global.System.String
        Get
            Return Me._ProcDescription
        End Get
        Set
            Me.ReportPropertyChanging("ProcDescription")
            Me._ProcDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProcDescription")
        End Set
    End Property
    Private _ProcDescription As Global.System.String

    '''<summary>
    '''There are no comments for UserIdCreated in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserIdCreated() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._UserIdCreated
        End Get
        Set
            ' The class never fills the audit fields. They carry only what callers assign and
            ' start as Nothing from the factory.
            Me.ReportPropertyChanging("UserIdCreated")
            Me._UserIdCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    Private _UserIdCreated As Global.System.Nullable(Of Global.System.Int32)

    '''<summary>
    '''There are no comments for DateCreated in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DateCreated() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._DateCreated
        End Get
        Set
            Me.ReportPropertyChanging("DateCreated")
            Me._DateCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateCreated")
        End Set
    End Property
    Private _DateCreated As Global.System.Nullable(Of Global.System.DateTime)

    '''<summary>
    '''There are no comments for UserIdLastModified in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserIdLastModified() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._UserIdLastModified
        End Get
        Set
            Me.ReportPropertyChanging("UserIdLastModified")
            Me._UserIdLastModified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdLastModified")
        End Set
    End Property
    Private _UserIdLastModified As Global.System.Nullable(Of Global.System.Int32)

    '''<summary>
    '''There are no comments for LastModifiedDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastModifiedDate")
            ' LastModifiedDate is not compared with DateCreated, so either may be Nothing or out
            ' of order.
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    Private _LastModifiedDate As Global.System.Nullable(Of Global.System.DateTime)

    '''<summary>
    '''There are no comments for EffectiveDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EffectiveDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._EffectiveDate
        End Get
        Set
            ' EffectiveDate and ExpirationDate are independent nullable dates. Nothing here
            ' requires the effective date to come before the expiration date, and either may be
            ' Nothing.
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Global.System.Nullable(Of Global.System.DateTime)

    '''<summary>
    '''There are no comments for ExpirationDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ExpirationDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._ExpirationDate
        End Get
        Set
            Me.ReportPropertyChanging("ExpirationDate")
            Me._ExpirationDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ExpirationDate")
        End Set
    End Property
    Private _ExpirationDate As Global.System.Nullable(Of Global.System.DateTime)

    '''<summary>
    '''There are no comments for AddOn in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AddOn() As Global.System.Nullable(Of Global.System.Int16)
        Get
            ' AddOn is a nullable 16-bit integer, so it holds a value from -32768 to 32767 or
            ' Nothing. No narrower range is enforced.
            Return Me._AddOn
        End Get
        Set
            ' A Short value needs no conversion. An Integer outside the Int16 range fails with an
            ' OverflowException during conversion, before this setter runs.
            Me.ReportPropertyChanging("AddOn")
            Me._AddOn = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AddOn")
        End Set
    End Property
    Private _AddOn As Global.System.Nullable(Of Global.System.Int16)

    ''' <summary>
    ''' The link is left out of XML and SOAP serialization but kept as a data member, so
    ''' data-contract output can include the related transaction codes.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("OTModel", "TransactionCodeProcedureCode", "TransactionCode"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property TransactionCodes() As EntityCollection(Of TransactionCode)
        Get
            ' Returns the relationship manager's collection for this end, created on first access.
            ' Changes made to it are what the context sees for this association.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TransactionCode)("OTModel.TransactionCodeProcedureCode", "TransactionCode")
        End Get
        Set
            ' Assigning Nothing does nothing. A non-null collection is attached through
            ' InitializeRelatedCollection.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TransactionCode)("OTModel.TransactionCodeProcedureCode", "TransactionCode", value)
            End If
        End Set
    End Property

    <EdmRelationshipNavigationPropertyAttribute("OTModel", "ContractProcedureProcedureCode", "ContractProcedure"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ContractProcedures() As EntityCollection(Of ContractProcedure)
        Get
            ' Returns the contract procedures linked through ContractProcedureProcedureCode. The
            ' set is created on first access and records additions and removals for the context.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ContractProcedure)("OTModel.ContractProcedureProcedureCode", "ContractProcedure")
        End Get
        Set
            ' Nothing is ignored, so the current contract-procedure set stays attached.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ContractProcedure)("OTModel.ContractProcedureProcedureCode", "ContractProcedure", value)
            End If
        End Set
    End Property
End Class
