' Defines the LookupValue entity of the OTModel: a change-tracked EntityObject keyed by LookId,
' with an optional code, sort order and name. OTUtils exposes it through its LookupValues object
' set. The shared factory builds a new instance with only the key set.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable(), EdmEntityType(NamespaceName:="OTModel", Name:="LookupValue"), DataContract(IsReference:=True)> _
Public Class LookupValue
	Inherits EntityObject

   	Public Shared Function CreateLookupValue(ByVal lookId As Integer) As LookupValue
           Dim oLookupValue As New LookupValue
           oLookupValue.LookId = lookId

           Return oLookupValue
       End Function


   	''' <summary>
   	''' EntityKeyProperty:=True makes LookId the identity the context uses to tell instances apart.
   	''' </summary>
   	<EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), DataMember()> _
   	Public Property LookId() As Integer
           Get
               Return Me._LookId
           End Get
           Set(ByVal value As Integer)
               ' A change is reported only when the value differs. So CreateLookupValue(0) leaves
               ' the default 0 without any notification, while CreateLookupValue(5) raises both
               ' Changing and Changed.
               If (Me._LookId <> value) Then
                   Me.ReportPropertyChanging("LookId")
                   Me._LookId = StructuralObject.SetValidValue(value)
                   Me.ReportPropertyChanged("LookId")
               End If
           End Set
       End Property
       Private _LookId As Integer
   
   	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()> _
   	Public Property LookCode() As String
           Get
               Return _LookCode
           End Get
           Set(ByVal value As String)
               Me.ReportPropertyChanging("LookCode")
               Me._LookCode = StructuralObject.SetValidValue(value, True)
               Me.ReportPropertyChanged("LookCode")
           End Set
       End Property
       Private _LookCode As String
   
   	''' <summary>
   	''' LookSort is a Nullable(Of Short), so a Nothing sort order stays distinct from 0.
   	''' </summary>
   	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()> _
   	Public Property LookSort() As Nullable(Of Short)
           Get
               Return _LookSort
           End Get
           Set(ByVal value As Nullable(Of Short))
               Me.ReportPropertyChanging("LookSort")
               Me._LookSort = StructuralObject.SetValidValue(value)
               Me.ReportPropertyChanged("LookSort")
           End Set
       End Property
       Private _LookSort As Nullable(Of Short)
   
   	<EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()> _
   	Public Property LookName() As String
           Get
               Return _LookName
           End Get
           Set(ByVal value As String)
               Me.ReportPropertyChanging("LookName")
               Me._LookName = StructuralObject.SetValidValue(value, True)
               Me.ReportPropertyChanged("LookName")
           End Set
       End Property
       Private _LookName As String


End Class
