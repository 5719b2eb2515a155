' Holds one row of a charge result shaped by the OTModel complex type ERACharge_Result. As a
' complex type it has no key and no relationships of its own. Instances come either from the
' factory, which fills the four non-nullable members, or from Entity Framework when it
' materializes results of this type. Every setter runs the same steps in order: partial changing
' hook, ReportPropertyChanging, validation through StructuralObject.SetValidValue,
' ReportPropertyChanged, then the partial changed hook. Because the class inherits ComplexObject,
' those notifications reach the change tracking of an owning entity when the object belongs to
' one; otherwise they only raise the property change events.
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(), DataContract(IsReference:=True), EdmComplexTypeAttribute(NamespaceName:="OTModel", Name:="ERACharge_Result")> _
Partial Public Class ERACharge_Result
    Inherits ComplexObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new ERACharge_Result object.
    '''</summary>
    '''<param name="billingType">Initial value of BillingType.</param>
    '''<param name="roleType">Initial value of RoleType.</param>
    '''<param name="cCDiId">Initial value of CCDiId.</param>
    '''<param name="ctrnId">Initial value of CtrnId.</param>
    Public Shared Function CreateERACharge_Result(billingType As Short, roleType As String, cCDiId As Integer, ctrnId As Integer) As ERACharge_Result
        ' Assignments go through the property setters rather than the backing fields, so each
        ' value is validated and reported. Passing Nothing for roleType throws a
        ' ConstraintException from SetValidValue before any object is returned. For example,
        ' CreateERACharge_Result(2, "A", 10, 20) yields BillingType 2, RoleType "A", CCDiId 10 and
        ' CtrnId 20, with every nullable member left at Nothing.
        Dim result As New ERACharge_Result()
        result.BillingType = billingType
        result.RoleType = roleType
        result.CCDiId = cCDiId
        result.CtrnId = ctrnId
        Return result
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' Nullable string: SetValidValue is called with True, so Nothing is stored as is. The setter
    ''' has no equality check, so assigning the current value still raises both notifications and
    ''' runs both hooks.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property BillingName() As String
        Get
            Return _BillingName
        End Get
        Set(value As String)
            ' The changing hook runs before any notification, so a partial implementation can
            ' inspect the incoming value, or throw, while the old value is still in the field. If
            ' no implementation is supplied, the call does nothing.
            OnBillingNameChanging(value)
            ' This must come before the assignment so that a tracker listening for the change can
            ' read the original value while it is still in the field.
            ReportPropertyChanging("BillingName")
            _BillingName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("BillingName")
            OnBillingNameChanged()
        End Set
    End Property
    Private _BillingName As String
    Partial Private Sub OnBillingNameChanging(value As String)
    End Sub
    Partial Private Sub OnBillingNameChanged()
    End Sub

    ''' <summary>
    ''' Non-nullable Short: SetValidValue(value) returns the value unchanged, so any Short,
    ''' including 0, is accepted. 0 is also the value when the property was never set.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property BillingType() As Short
        Get
            Return _BillingType
        End Get
        Set(value As Short)
            OnBillingTypeChanging(value)
            ReportPropertyChanging("BillingType")
            _BillingType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BillingType")
            OnBillingTypeChanged()
        End Set
    End Property
    Private _BillingType As Short
    Partial Private Sub OnBillingTypeChanging(value As Short)
    End Sub
    Partial Private Sub OnBillingTypeChanged()
    End Sub

    ''' <summary>
    ''' Non-nullable string: SetValidValue with False throws a ConstraintException for Nothing.
    ''' Since the throw comes after ReportPropertyChanging, a changing notification has already been
    ''' raised while the field keeps its previous value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property RoleType() As String
        Get
            Return _RoleType
        End Get
        Set(value As String)
            OnRoleTypeChanging(value)
            ReportPropertyChanging("RoleType")
            _RoleType = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("RoleType")
            OnRoleTypeChanged()
        End Set
    End Property
    ''' <summary>
    ''' This field starts as Nothing on a new instance even though the property is non-nullable.
    ''' Only a setter call or materialization gives it a value, so code that builds instances should
    ''' use the factory.
    ''' </summary>
    Private _RoleType As String
    Partial Private Sub OnRoleTypeChanging(value As String)
    End Sub
    Partial Private Sub OnRoleTypeChanged()
    End Sub

    ''' <summary>
    ''' CCDiId and CtrnId are plain Integer values with no range check. They are not keys, since a
    ''' complex type has none, and nothing in this class ties them to other entities.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property CCDiId() As Integer
        Get
            Return _CCDiId
        End Get
        Set(value As Integer)
            OnCCDiIdChanging(value)
            ReportPropertyChanging("CCDiId")
            _CCDiId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDiId")
            OnCCDiIdChanged()
        End Set
    End Property
    Private _CCDiId As Integer
    Partial Private Sub OnCCDiIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnCCDiIdChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property CtrnId() As Integer
        Get
            Return _CtrnId
        End Get
        Set(value As Integer)
            OnCtrnIdChanging(value)
            ReportPropertyChanging("CtrnId")
            _CtrnId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtrnId")
            OnCtrnIdChanged()
        End Set
    End Property
    Private _CtrnId As Integer
    Partial Private Sub OnCtrnIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnCtrnIdChanged()
    End Sub

    ''' <summary>
    ''' Nullable(Of Single) gives this member two kinds of state: Nothing when no value was
    ''' supplied, or a stored Single. Callers must test HasValue before reading Value, and Nothing
    ''' is distinct from 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property CPolActiveInd() As Nullable(Of Single)
        Get
            Return _CPolActiveInd
        End Get
        Set(value As Nullable(Of Single))
            OnCPolActiveIndChanging(value)
            ReportPropertyChanging("CPolActiveInd")
            _CPolActiveInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CPolActiveInd")
            OnCPolActiveIndChanged()
        End Set
    End Property
    Private _CPolActiveInd As Nullable(Of Single)
    Partial Private Sub OnCPolActiveIndChanging(value As Nullable(Of Single))
    End Sub
    Partial Private Sub OnCPolActiveIndChanged()
    End Sub

    ''' <summary>
    ''' The Decimal amount members are stored independently. No member here derives the net amount
    ''' from the due, fixed or adjustment amounts, so any arithmetic between them is left to callers
    ''' and is not checked for consistency.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property CCDiAmountPaid() As Nullable(Of Decimal)
        Get
            Return _CCDiAmountPaid
        End Get
        Set(value As Nullable(Of Decimal))
            OnCCDiAmountPaidChanging(value)
            ReportPropertyChanging("CCDiAmountPaid")
            _CCDiAmountPaid = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDiAmountPaid")
            OnCCDiAmountPaidChanged()
        End Set
    End Property
    Private _CCDiAmountPaid As Nullable(Of Decimal)
    Partial Private Sub OnCCDiAmountPaidChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCCDiAmountPaidChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property CCDiAmountDue() As Nullable(Of Decimal)
        Get
            Return _CCDiAmountDue
        End Get
        Set(value As Nullable(Of Decimal))
            OnCCDiAmountDueChanging(value)
            ReportPropertyChanging("CCDiAmountDue")
            _CCDiAmountDue = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDiAmountDue")
            OnCCDiAmountDueChanged()
        End Set
    End Property
    Private _CCDiAmountDue As Nullable(Of Decimal)
    Partial Private Sub OnCCDiAmountDueChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCCDiAmountDueChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property CCDiFixedAmount() As Nullable(Of Decimal)
        Get
            Return _CCDiFixedAmount
        End Get
        Set(value As Nullable(Of Decimal))
            OnCCDiFixedAmountChanging(value)
            ReportPropertyChanging("CCDiFixedAmount")
            _CCDiFixedAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDiFixedAmount")
            OnCCDiFixedAmountChanged()
        End Set
    End Property
    Private _CCDiFixedAmount As Nullable(Of Decimal)
    Partial Private Sub OnCCDiFixedAmountChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCCDiFixedAmountChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property CCDiAdjustment() As Nullable(Of Decimal)
        Get
            Return _CCDiAdjustment
        End Get
        Set(value As Nullable(Of Decimal))
            OnCCDiAdjustmentChanging(value)
            ReportPropertyChanging("CCDiAdjustment")
            _CCDiAdjustment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDiAdjustment")
            OnCCDiAdjustmentChanged()
        End Set
    End Property
    Private _CCDiAdjustment As Nullable(Of Decimal)
    Partial Private Sub OnCCDiAdjustmentChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCCDiAdjustmentChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property CCDiNetDue() As Nullable(Of Decimal)
        Get
            Return _CCDiNetDue
        End Get
        Set(value As Nullable(Of Decimal))
            OnCCDiNetDueChanging(value)
            ReportPropertyChanging("CCDiNetDue")
            _CCDiNetDue = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDiNetDue")
            OnCCDiNetDueChanged()
        End Set
    End Property
    Private _CCDiNetDue As Nullable(Of Decimal)
    Partial Private Sub OnCCDiNetDueChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCCDiNetDueChanged()
    End Sub

    ''' <summary>
    ''' Same nullable Single pattern as CPolActiveInd: Nothing and 0 are different stored states.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property CCDiCompletedInd() As Nullable(Of Single)
        Get
            Return _CCDiCompletedInd
        End Get
        Set(value As Nullable(Of Single))
            OnCCDiCompletedIndChanging(value)
            ReportPropertyChanging("CCDiCompletedInd")
            _CCDiCompletedInd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDiCompletedInd")
            OnCCDiCompletedIndChanged()
        End Set
    End Property
    Private _CCDiCompletedInd As Nullable(Of Single)
    Partial Private Sub OnCCDiCompletedIndChanging(value As Nullable(Of Single))
    End Sub
    Partial Private Sub OnCCDiCompletedIndChanged()
    End Sub

    ''' <summary>
    ''' The client name members accept Nothing and empty strings alike, and no trimming or length
    ''' check is applied before storage.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ClntFirstName() As String
        Get
            Return _ClntFirstName
        End Get
        Set(value As String)
            OnClntFirstNameChanging(value)
            ReportPropertyChanging("ClntFirstName")
            _ClntFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntFirstName")
            OnClntFirstNameChanged()
        End Set
    End Property
    Private _ClntFirstName As String
    Partial Private Sub OnClntFirstNameChanging(value As String)
    End Sub
    Partial Private Sub OnClntFirstNameChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ClntLastName() As String
        Get
            Return _ClntLastName
        End Get
        Set(value As String)
            OnClntLastNameChanging(value)
            ReportPropertyChanging("ClntLastName")
            _ClntLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ClntLastName")
            OnClntLastNameChanged()
        End Set
    End Property
    Private _ClntLastName As String
    Partial Private Sub OnClntLastNameChanging(value As String)
    End Sub
    Partial Private Sub OnClntLastNameChanged()
    End Sub

#End Region

End Class
