' Defines a one-property OTModel complex type whose nullable lCount is written through the same
' change-reporting setter as the other complex types. A Nothing count stays distinct from 0.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable(), DataContract(IsReference:=True), EdmComplexType(NamespaceName:="OTModel", Name:="sp_UpdateApptChargeType_Result")> _
Public Class sp_UpdateApptChargeType_Result
	Inherits ComplexObject

   	<EdmScalarProperty(IsNullable:=True), DataMember()> _
   	Public Property lCount() As Nullable(Of Integer)
           Get
               Return _lCount
           End Get
           Set(ByVal value As Nullable(Of Integer))
               Me.ReportPropertyChanging("lCount")
               Me._lCount = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("lCount")
           End Set
       End Property
       Private _lCount As Nullable(Of Integer)


End Class
