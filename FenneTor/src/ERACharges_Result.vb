' Defines a change-tracked record shape for the Entity Framework OTModel conceptual model: a
' ComplexObject holding billing, role, charge amount and client name values. Each setter follows
' the same three steps: ReportPropertyChanging, then StructuralObject.SetValidValue, then
' ReportPropertyChanged. That lets any object tracking this instance record the old and new value.
' The shared factory fills the four properties the model marks non-nullable, and every other
' property starts as Nothing. DataContract and Serializable let instances pass through
' DataContractSerializer or binary serialization.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' IsReference:=True makes DataContractSerializer write an instance once and refer to it by id on
''' later occurrences. The namespace and name bind this class to the OTModel complex type of that
''' name, so renaming either breaks the mapping.
''' </summary>
<Serializable(), DataContract(IsReference:=True), EdmComplexType(NamespaceName:="OTModel", Name:="ERACharges_Result")> _
Public Class ERACharges_Result
	Inherits ComplexObject

   	''' <summary>
   	''' The four required properties go through their normal setters, so a Nothing roleType throws a
   	''' ConstraintException here rather than later. Example: CreateERACharges_Result(2, "X", 10, 20)
   	''' returns BillingType 2, RoleType "X", CCDiId 10 and CtrnId 20, with every amount, indicator
   	''' and name Nothing.
   	''' </summary>
   	Public Shared Function CreateERACharges_Result(ByVal billingType As Short, ByVal roleType As String, ByVal cCDiId As Integer, ByVal ctrnId As Integer) As ERACharges_Result
           Dim oERACharges_Result As New ERACharges_Result
           oERACharges_Result.BillingType = billingType
           oERACharges_Result.RoleType = roleType
           oERACharges_Result.CCDiId = cCDiId
           oERACharges_Result.CtrnId = ctrnId

           Return oERACharges_Result
       End Function

   	<EdmScalarProperty(IsNullable:=True), DataMember()> _
   	Public Property BillingName() As String
           Get
               Return _BillingName
           End Get
           Set(ByVal value As String)
               ' Changing must be reported before the field is written and Changed after it,
               ' because the change tracker uses the pair to capture the original and current
               ' value. A Changed without a preceding Changing is rejected.
               Me.ReportPropertyChanging("BillingName")
               ' True permits Nothing, matching IsNullable:=True on the attribute, so
               ' SetValidValue hands the string back as given.
               Me._BillingName = StructuralObject.SetValidValue(value, True)
               Me.ReportPropertyChanged("BillingName")
           End Set
       End Property
       Private _BillingName As String
   
   	<EdmScalarProperty(IsNullable:=False), DataMember()> _
   	Public Property BillingType() As Short
           Get
               Return _BillingType
           End Get
           Set(ByVal value As Short)
               Me.ReportPropertyChanging("BillingType")
               ' For a value type SetValidValue returns the value unchanged; the call only keeps
               ' the setter on the shared pattern.
               Me._BillingType = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("BillingType")
           End Set
       End Property
       Private _BillingType As Short
   
   	<EdmScalarProperty(IsNullable:=False), DataMember()> _
   	Public Property RoleType() As String
           Get
               Return _RoleType
           End Get
           Set(ByVal value As String)
               Me.ReportPropertyChanging("RoleType")
               ' False makes SetValidValue throw a ConstraintException for Nothing, so the setter
               ' never stores Nothing. An instance made with New instead of the factory still
               ' reads Nothing until RoleType is assigned.
               Me._RoleType = StructuralObject.SetValidValue(value, False)
               Me.ReportPropertyChanged("RoleType")
           End Set
       End Property
       Private _RoleType As String
   
   	<EdmScalarProperty(IsNullable:=False), DataMember()> _
   	Public Property CCDiId() As Integer
           Get
               Return _CCDiId
           End Get
           Set(ByVal value As Integer)
               ' These setters have no equality guard, so assigning the current value again still
               ' reports a change.
               Me.ReportPropertyChanging("CCDiId")
               Me._CCDiId = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("CCDiId")
           End Set
       End Property
       Private _CCDiId As Integer
   
   	<EdmScalarProperty(IsNullable:=False), DataMember()> _
   	Public Property CtrnId() As Integer
           Get
               Return _CtrnId
           End Get
           Set(ByVal value As Integer)
               Me.ReportPropertyChanging("CtrnId")
               Me._CtrnId = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("CtrnId")
           End Set
       End Property
       Private _CtrnId As Integer
   
   	''' <summary>
   	''' Nothing here means no value, which is kept apart from 0 by the Nullable(Of Single) type.
   	''' </summary>
   	<EdmScalarProperty(IsNullable:=True), DataMember()> _
   	Public Property CPolActiveInd() As Nullable(Of Single)
           Get
               Return _CPolActiveInd
           End Get
           Set(ByVal value As Nullable(Of Single))
               Me.ReportPropertyChanging("CPolActiveInd")
               Me._CPolActiveInd = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("CPolActiveInd")
           End Set
       End Property
       Private _CPolActiveInd As Nullable(Of Single)
   
   	''' <summary>
   	''' The five Decimal amounts are stored independently and none is derived from another, so
   	''' CCDiNetDue is not recomputed when CCDiAmountDue or CCDiAdjustment change.
   	''' </summary>
   	<EdmScalarProperty(IsNullable:=True), DataMember()> _
   	Public Property CCDiAmountPaid() As Nullable(Of Decimal)
           Get
               Return _CCDiAmountPaid
           End Get
           Set(ByVal value As Nullable(Of Decimal))
               Me.ReportPropertyChanging("CCDiAmountPaid")
               Me._CCDiAmountPaid = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("CCDiAmountPaid")
           End Set
       End Property
       Private _CCDiAmountPaid As Nullable(Of Decimal)
   
   	<EdmScalarProperty(IsNullable:=True), DataMember()> _
   	Public Property CCDiAmountDue() As Nullable(Of Decimal)
           Get
               Return _CCDiAmountDue
           End Get
           Set(ByVal value As Nullable(Of Decimal))
               Me.ReportPropertyChanging("CCDiAmountDue")
               Me._CCDiAmountDue = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("CCDiAmountDue")
           End Set
       End Property
       Private _CCDiAmountDue As Nullable(Of Decimal)
   
   	<EdmScalarProperty(IsNullable:=True), DataMember()> _
   	Public Property CCDiFixedAmount() As Nullable(Of Decimal)
           Get
               Return _CCDiFixedAmount
           End Get
           Set(ByVal value As Nullable(Of Decimal))
               Me.ReportPropertyChanging("CCDiFixedAmount")
               Me._CCDiFixedAmount = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("CCDiFixedAmount")
           End Set
       End Property
       Private _CCDiFixedAmount As Nullable(Of Decimal)
   
   	<EdmScalarProperty(IsNullable:=True), DataMember()> _
   	Public Property CCDiAdjustment() As Nullable(Of Decimal)
           Get
               Return _CCDiAdjustment
           End Get
           Set(ByVal value As Nullable(Of Decimal))
               Me.ReportPropertyChanging("CCDiAdjustment")
               Me._CCDiAdjustment = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("CCDiAdjustment")
           End Set
       End Property
       Private _CCDiAdjustment As Nullable(Of Decimal)
   
   	<EdmScalarProperty(IsNullable:=True), DataMember()> _
   	Public Property CCDiNetDue() As Nullable(Of Decimal)
           Get
               Return _CCDiNetDue
           End Get
           Set(ByVal value As Nullable(Of Decimal))
               Me.ReportPropertyChanging("CCDiNetDue")
               Me._CCDiNetDue = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("CCDiNetDue")
           End Set
       End Property
       Private _CCDiNetDue As Nullable(Of Decimal)
   
   	<EdmScalarProperty(IsNullable:=True), DataMember()> _
   	Public Property CCDiCompletedInd() As Nullable(Of Single)
           Get
               Return _CCDiCompletedInd
           End Get
           Set(ByVal value As Nullable(Of Single))
               Me.ReportPropertyChanging("CCDiCompletedInd")
               Me._CCDiCompletedInd = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("CCDiCompletedInd")
           End Set
       End Property
       Private _CCDiCompletedInd As Nullable(Of Single)
   
   	''' <summary>
   	''' The client name parts allow Nothing and are neither trimmed nor length-checked by this
   	''' class.
   	''' </summary>
   	<EdmScalarProperty(IsNullable:=True), DataMember()> _
   	Public Property ClntFirstName() As String
           Get
               Return _ClntFirstName
           End Get
           Set(ByVal value As String)
               Me.ReportPropertyChanging("ClntFirstName")
               Me._ClntFirstName = StructuralObject.SetValidValue(value, True)
               Me.ReportPropertyChanged("ClntFirstName")
           End Set
       End Property
       Private _ClntFirstName As String
   
   	<EdmScalarProperty(IsNullable:=True), DataMember()> _
   	Public Property ClntLastName() As String
           Get
               Return _ClntLastName
           End Get
           Set(ByVal value As String)
               Me.ReportPropertyChanging("ClntLastName")
               Me._ClntLastName = StructuralObject.SetValidValue(value, True)
               Me.ReportPropertyChanged("ClntLastName")
           End Set
       End Property
       Private _ClntLastName As String


End Class
