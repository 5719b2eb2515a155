' Defines a one-property OTModel complex type holding UpdatedFlag as a nullable Byte. Its setter
' reports the change before and after the assignment, and because the field is Nullable(Of Byte),
' a Nothing flag stays distinct from 0.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable(), DataContract(IsReference:=True), EdmComplexType(NamespaceName:="OTModel", Name:="sp_UpdateStandardCharges_Result")> _
Public Class sp_UpdateStandardCharges_Result
	Inherits ComplexObject

   	<EdmScalarProperty(IsNullable:=True), DataMember()> _
   	Public Property UpdatedFlag() As Nullable(Of Byte)
           Get
               Return _UpdatedFlag
           End Get
           Set(ByVal value As Nullable(Of Byte))
               Me.ReportPropertyChanging("UpdatedFlag")
               Me._UpdatedFlag = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("UpdatedFlag")
           End Set
       End Property
       Private _UpdatedFlag As Nullable(Of Byte)


End Class
