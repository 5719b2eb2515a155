' Represents one ETransaction row of the TutorRemitsModel model as an Entity Framework
' EntityObject, with ETranID as its only key and every other scalar declared nullable. String
' properties pass through SetValidValue with nulls allowed, so Nothing is stored rather than
' rejected, while numeric and date values pass through unchanged. Each setter reports the change
' before and after writing its backing field, which lets a tracking ObjectContext record which
' columns to send on save. The owning ClientTransaction is reached only through the
' RelationshipManager under the ClientTransactionETransaction relationship, both as the entity and
' as its EntityReference, and DataContract reference handling lets a serialized graph keep one
' copy of shared objects.
Imports System
Imports System.ComponentModel
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="TutorRemitsModel", Name:="ETransaction"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class ETransaction
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new ETransaction object.
    '''</summary>
    '''<param name="eTranID">Initial value of the ETranID property.</param>
    Public Shared Function CreateETransaction(ByVal eTranID As Global.System.Int32) As ETransaction
        ' A new ETransaction starts with every backing field at its default: 0 for the key and
        ' Nothing for all the other properties.
        Dim newETransaction As New ETransaction()
        ' ETranID is the only argument because it is the only non-nullable property; for example,
        ' CreateETransaction(42) yields ETranID 42 with Amount, CtrnID and every string still
        ' Nothing.
        newETransaction.ETranID = eTranID
        Return newETransaction
    End Function
    
    #End Region
    #Region "Primitive Properties"
    
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ETranID() As Global.System.Int32
        Get
            ' ETranID is the entity key, so a tracking context uses this value as the object's
            ' identity.
            Return Me._ETranID
        End Get
        Set
            ' ReportPropertyChanging throws for a changed key on a tracked entity, so this guard
            ' turns a write of the same ETranID into a no-op instead of an exception. A different
            ' value on a tracked entity still fails.
            If (Me._ETranID <> value) Then
                ' Changing has to be reported before the field is overwritten so the tracker can
                ' keep the original value, and Changed has to be reported afterward so it sees the
                ' new one.
                Me.ReportPropertyChanging("ETranID")
                Me._ETranID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ETranID")
            End If
        End Set
    End Property
    Private _ETranID As Global.System.Int32
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CreditAppliedTo() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._CreditAppliedTo
        End Get
        Set
            ' This setter has no equality check, so reassigning the same CreditAppliedTo still
            ' reports a change and a tracked entity marks the property as modified; the same holds
            ' for every non-key setter below.
            Me.ReportPropertyChanging("CreditAppliedTo")
            Me._CreditAppliedTo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreditAppliedTo")
        End Set
    End Property
    Private _CreditAppliedTo As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CtrnID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            ' CtrnID here is nullable and spelled with a capital D, while CtrnChargeDistribution
            ' uses a required CtrnId. Each name must match its own model property exactly, so the
            ' two cannot be renamed to a common spelling without changing the model.
            Return Me._CtrnID
        End Get
        Set
            Me.ReportPropertyChanging("CtrnID")
            Me._CtrnID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnID")
        End Set
    End Property
    Private _CtrnID As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppliedToCtrnID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            ' AppliedToCtrnID is a plain nullable Int32; no navigation property in this class is
            ' tied to it.
            Return Me._AppliedToCtrnID
        End Get
        Set
            Me.ReportPropertyChanging("AppliedToCtrnID")
            Me._AppliedToCtrnID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AppliedToCtrnID")
        End Set
    End Property
    Private _AppliedToCtrnID As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Amount() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            ' Nothing and 0 differ here: Nothing means no amount was stored, while 0 is a stored
            ' zero. Code that sums amounts has to decide how to treat Nothing, for example with
            ' GetValueOrDefault.
            Return Me._Amount
        End Get
        Set
            Me.ReportPropertyChanging("Amount")
            Me._Amount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Amount")
        End Set
    End Property
    Private _Amount As Global.System.Nullable(Of Global.System.Decimal)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IdentNum() As Global.System.String
        Get
            Return Me._IdentNum
        End Get
        Set
            Me.ReportPropertyChanging("IdentNum")
            ' The second argument to SetValidValue says Nothing is allowed; if it were False,
            ' assigning Nothing would raise a ConstraintException instead of storing it. Every
            ' string setter in this class passes True.
            Me._IdentNum = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("IdentNum")
        End Set
    End Property
    ''' <summary>
    ''' This is Nothing until it is assigned, so callers reading IdentNum must check for Nothing
    ''' before calling string methods on it.
    ''' </summary>
    Private _IdentNum As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReqDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._ReqDate
        End Get
        Set
            ' ReqDate and RespDate are nullable DateTime values stored as given; the setter does
            ' not convert time zones or compare the two dates.
            Me.ReportPropertyChanging("ReqDate")
            Me._ReqDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ReqDate")
        End Set
    End Property
    Private _ReqDate As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RespDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._RespDate
        End Get
        Set
            Me.ReportPropertyChanging("RespDate")
            Me._RespDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RespDate")
        End Set
    End Property
    Private _RespDate As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AuthCode() As Global.System.String
        Get
            Return Me._AuthCode
        End Get
        Set
            Me.ReportPropertyChanging("AuthCode")
            ' AuthCode follows the same nullable string rule as IdentNum: the setter applies no
            ' length or format check and keeps the value as given.
            Me._AuthCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AuthCode")
        End Set
    End Property
    Private _AuthCode As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RefID() As Global.System.String
        Get
            Return Me._RefID
        End Get
        Set
            Me.ReportPropertyChanging("RefID")
            ' RefID is stored as given, and nothing in this class requires it to be unique or
            ' present.
            Me._RefID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RefID")
        End Set
    End Property
    Private _RefID As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TransFirstUID() As Global.System.String
        Get
            Return Me._TransFirstUID
        End Get
        Set
            Me.ReportPropertyChanging("TransFirstUID")
            ' TransFirstUID and RefundTransFirstUID are independent string properties; setting one
            ' does not affect the other, and either can be Nothing.
            Me._TransFirstUID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TransFirstUID")
        End Set
    End Property
    Private _TransFirstUID As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RefundTransFirstUID() As Global.System.String
        Get
            Return Me._RefundTransFirstUID
        End Get
        Set
            Me.ReportPropertyChanging("RefundTransFirstUID")
            Me._RefundTransFirstUID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RefundTransFirstUID")
        End Set
    End Property
    Private _RefundTransFirstUID As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RespStatus() As Global.System.String
        Get
            Return Me._RespStatus
        End Get
        Set
            ' RespStatus and RespMessage are free-form strings; nothing in this class parses them
            ' or keeps them consistent with RespDate.
            Me.ReportPropertyChanging("RespStatus")
            Me._RespStatus = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RespStatus")
        End Set
    End Property
    Private _RespStatus As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RespMessage() As Global.System.String
        Get
            Return Me._RespMessage
        End Get
        Set
            Me.ReportPropertyChanging("RespMessage")
            Me._RespMessage = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RespMessage")
        End Set
    End Property
    Private _RespMessage As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name() As Global.System.String
        Get
            Return Me._Name
        End Get
        Set
            ' Name and the address properties that follow accept any string, including Nothing and
            ' the empty string, and nothing here trims or validates them.
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Address1() As Global.System.String
        Get
            Return Me._Address1
        End Get
        Set
            Me.ReportPropertyChanging("Address1")
            Me._Address1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Address2() As Global.System.String
        Get
            Return Me._Address2
        End Get
        Set
            Me.ReportPropertyChanging("Address2")
            Me._Address2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property City() As Global.System.String
        Get
            Return Me._City
        End Get
        Set
            Me.ReportPropertyChanging("City")
            Me._City = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property State() As Global.System.String
        Get
            Return Me._State
        End Get
        Set
            Me.ReportPropertyChanging("State")
            ' State and Zip are stored as strings exactly as assigned, without case changes or
            ' formatting.
            Me._State = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Zip() As Global.System.String
        Get
            Return Me._Zip
        End Get
        Set
            Me.ReportPropertyChanging("Zip")
            Me._Zip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Zip")
        End Set
    End Property
    Private _Zip As Global.System.String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PMetType() As Global.System.Nullable(Of Global.System.Int32)
        Get
            ' PMetType and PMetID are plain nullable Int32 values with no relationship declared in
            ' this class.
            Return Me._PMetType
        End Get
        Set
            Me.ReportPropertyChanging("PMetType")
            Me._PMetType = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PMetType")
        End Set
    End Property
    Private _PMetType As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PMetID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._PMetID
        End Get
        Set
            Me.ReportPropertyChanging("PMetID")
            Me._PMetID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PMetID")
        End Set
    End Property
    Private _PMetID As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserIdCreated() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._UserIdCreated
        End Get
        Set
            ' The four audit properties are ordinary settable values; nothing in this class stamps
            ' the creating user, the modifying user or the dates automatically.
            Me.ReportPropertyChanging("UserIdCreated")
            Me._UserIdCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    Private _UserIdCreated As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadata Documentation available.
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
    ''' No Metadata Documentation available.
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
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            ' Like every other setter here, assigning LastModifiedDate reports a change even when
            ' the value is unchanged.
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    Private _LastModifiedDate As Global.System.Nullable(Of Global.System.DateTime)
    
    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <SoapIgnoreAttribute(),  _
     XmlIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TutorRemitsModel", "ClientTransactionETransaction", "ClientTransaction")>  _
    Public Property ClientTransaction() As ClientTransaction
        Get
            ' The relationship name and the role "ClientTransaction" must match the navigation
            ' attribute and the model exactly, or the lookup fails at run time. The getter returns
            ' whatever entity the reference currently holds.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("TutorRemitsModel.ClientTransactionETransaction", "ClientTransaction").Value
        End Get
        Set
            ' Assigning an entity sets or replaces the one related ClientTransaction, and
            ' assigning Nothing removes the relationship from this side.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("TutorRemitsModel.ClientTransactionETransaction", "ClientTransaction").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ClientTransactionReference() As EntityReference(Of ClientTransaction)
        Get
            ' This returns the EntityReference object itself, which exposes Load, IsLoaded and
            ' EntityKey; it is hidden from property grids but still serialized as a DataMember.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("TutorRemitsModel.ClientTransactionETransaction", "ClientTransaction")
        End Get
        Set
            ' A Nothing value is ignored, so assigning Nothing here leaves the current reference
            ' untouched rather than clearing it; to clear the relationship, set ClientTransaction
            ' to Nothing instead.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedReference attaches a reference built elsewhere, such as during
                ' deserialization, to this entity's RelationshipManager under the
                ' ClientTransactionETransaction relationship.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ClientTransaction)("TutorRemitsModel.ClientTransactionETransaction", "ClientTransaction", value)
            End If
        End Set
    End Property
    
    #End Region

End Class
