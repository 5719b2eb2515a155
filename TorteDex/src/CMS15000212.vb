' Defines an Entity Framework entity, mapped to the TorteDex model type CMS15000212, that holds a
' form item keyed by a Short FormItemNo together with a name, a control name and index, and
' default and current x/y positions. Callers create it through the shared factory, which sets only
' the key, and then assign the other properties. Every setter wraps its assignment in
' ReportPropertyChanging and ReportPropertyChanged so the attached object context can track the
' edit. The DataContract with IsReference lets serialization keep object identity when one
' instance is referenced more than once.
Option Strict Off
Imports System
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses

#Region "Entities"

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="TorteDex", Name:="CMS15000212")> _
<Serializable(), _
 DataContractAttribute(IsReference:=True)> _
Public Class CMS15000212
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new CMS15000212 object.
    ''' </summary>
    ''' <param name="formItemNo">Initial value of the FormItemNo property.</param>
    Public Shared Function CreateCMS15000212(formItemNo As Short) As CMS15000212
        ' The factory fills only the key property, so FormItemName, CtlName, CtlIndex and all four
        ' positions stay Nothing until they are assigned.
        Dim formItem As New CMS15000212()
        formItem.FormItemNo = formItemNo
        Return formItem
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property FormItemNo() As Short
        Get
            Return _FormItemNo
        End Get
        Set(value As Short)
            ' Unlike the other setters, the key setter reports only a real change, so assigning
            ' the current value again raises no notifications.
            If _FormItemNo <> value Then
                ' The changing notification must come before the field is written and the changed
                ' notification after it, so the change tracker sees the old value and then the new
                ' one.
                ReportPropertyChanging("FormItemNo")
                _FormItemNo = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FormItemNo")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The backing field starts at 0, which is also the key value of an instance made with New
    ''' rather than with the factory.
    ''' </summary>
    Private _FormItemNo As Short
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FormItemName() As String
        Get
            Return _FormItemName
        End Get
        Set(value As String)
            ' This setter reports on every assignment, even one that repeats the current value, so
            ' the property can be flagged as modified without a real change.
            ReportPropertyChanging("FormItemName")
            ' The True argument allows Nothing, which matches IsNullable:=True on the attribute;
            ' with False, a Nothing value would be rejected.
            _FormItemName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FormItemName")
        End Set
    End Property
    Private _FormItemName As String
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CtlName() As String
        Get
            Return _CtlName
        End Get
        Set(value As String)
            ReportPropertyChanging("CtlName")
            _CtlName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CtlName")
        End Set
    End Property
    Private _CtlName As String
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CtlIndex() As Nullable(Of Short)
        Get
            Return _CtlIndex
        End Get
        Set(value As Nullable(Of Short))
            ReportPropertyChanging("CtlIndex")
            ' The Nullable overload passes Nothing through, so clearing CtlIndex is allowed.
            _CtlIndex = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CtlIndex")
        End Set
    End Property
    Private _CtlIndex As Nullable(Of Short)
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property DefaultxPos() As Nullable(Of Decimal)
        Get
            Return _DefaultxPos
        End Get
        Set(value As Nullable(Of Decimal))
            ' The string passed to each report call must match the property name exactly,
            ' including case such as DefaultxPos and YPos, or the notifications fail to match a
            ' mapped property.
            ReportPropertyChanging("DefaultxPos")
            _DefaultxPos = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DefaultxPos")
        End Set
    End Property
    Private _DefaultxPos As Nullable(Of Decimal)
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property DefaultyPos() As Nullable(Of Decimal)
        Get
            Return _DefaultyPos
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("DefaultyPos")
            _DefaultyPos = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DefaultyPos")
        End Set
    End Property
    Private _DefaultyPos As Nullable(Of Decimal)
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Xpos() As Nullable(Of Decimal)
        Get
            Return _Xpos
        End Get
        Set(value As Nullable(Of Decimal))
            ' Xpos and YPos hold values separate from DefaultxPos and DefaultyPos, and no setter
            ' copies one pair into the other.
            ReportPropertyChanging("Xpos")
            _Xpos = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Xpos")
        End Set
    End Property
    Private _Xpos As Nullable(Of Decimal)
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property YPos() As Nullable(Of Decimal)
        Get
            Return _YPos
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("YPos")
            _YPos = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("YPos")
        End Set
    End Property
    Private _YPos As Nullable(Of Decimal)

#End Region

End Class

#End Region
