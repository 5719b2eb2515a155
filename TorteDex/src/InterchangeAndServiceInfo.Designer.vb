Option Strict On
Option Explicit On



<System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 System.Serializable(),  _
 System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="TorteDex", Name:="Interchange")>  _
Public Class Interchange
    Inherits System.Data.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new Interchange object.
    '''</summary>
    '''<param name="interkey">Initial value of Interkey.</param>
    Public Shared Function CreateInterchange(interkey As Integer) As Interchange
        Dim interchange As Interchange = New Interchange()
        interchange.Interkey = interkey
        Return interchange
    End Function
    #End Region
    
    #Region "Primitive Properties"
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Interkey() As Integer
        Get
            Return Me._Interkey
        End Get
        Set
            If (Me._Interkey <> Value) Then
                Me.ReportPropertyChanging("Interkey")
                Me._Interkey = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Interkey")
            End If
        End Set
    End Property
    Private _Interkey As Integer
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AuthQlfr() As String
        Get
            Return Me._AuthQlfr
        End Get
        Set
            Me.ReportPropertyChanging("AuthQlfr")
            Me._AuthQlfr = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AuthQlfr")
        End Set
    End Property
    Private _AuthQlfr As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AuthInfo() As String
        Get
            Return Me._AuthInfo
        End Get
        Set
            Me.ReportPropertyChanging("AuthInfo")
            Me._AuthInfo = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AuthInfo")
        End Set
    End Property
    Private _AuthInfo As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SecurQlfr() As String
        Get
            Return Me._SecurQlfr
        End Get
        Set
            Me.ReportPropertyChanging("SecurQlfr")
            Me._SecurQlfr = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SecurQlfr")
        End Set
    End Property
    Private _SecurQlfr As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SecurInfo() As String
        Get
            Return Me._SecurInfo
        End Get
        Set
            Me.ReportPropertyChanging("SecurInfo")
            Me._SecurInfo = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SecurInfo")
        End Set
    End Property
    Private _SecurInfo As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SenderID() As String
        Get
            Return Me._SenderID
        End Get
        Set
            Me.ReportPropertyChanging("SenderID")
            Me._SenderID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SenderID")
        End Set
    End Property
    Private _SenderID As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SenderQlfr() As String
        Get
            Return Me._SenderQlfr
        End Get
        Set
            Me.ReportPropertyChanging("SenderQlfr")
            Me._SenderQlfr = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SenderQlfr")
        End Set
    End Property
    Private _SenderQlfr As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ReceiverID() As String
        Get
            Return Me._ReceiverID
        End Get
        Set
            Me.ReportPropertyChanging("ReceiverID")
            Me._ReceiverID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ReceiverID")
        End Set
    End Property
    Private _ReceiverID As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ReceiverQlfr() As String
        Get
            Return Me._ReceiverQlfr
        End Get
        Set
            Me.ReportPropertyChanging("ReceiverQlfr")
            Me._ReceiverQlfr = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ReceiverQlfr")
        End Set
    End Property
    Private _ReceiverQlfr As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ControlNo() As String
        Get
            Return Me._ControlNo
        End Get
        Set
            Me.ReportPropertyChanging("ControlNo")
            Me._ControlNo = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ControlNo")
        End Set
    End Property
    Private _ControlNo As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AckReq() As String
        Get
            Return Me._AckReq
        End Get
        Set
            Me.ReportPropertyChanging("AckReq")
            Me._AckReq = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AckReq")
        End Set
    End Property
    Private _AckReq As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UsageInd() As String
        Get
            Return Me._UsageInd
        End Get
        Set
            Me.ReportPropertyChanging("UsageInd")
            Me._UsageInd = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UsageInd")
        End Set
    End Property
    Private _UsageInd As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DateCreated() As Global.System.Nullable(Of Date)
        Get
            Return Me._DateCreated
        End Get
        Set
            Me.ReportPropertyChanging("DateCreated")
            Me._DateCreated = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateCreated")
        End Set
    End Property
    Private _DateCreated As Global.System.Nullable(Of Date)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UserIdCreated() As Global.System.Nullable(Of Integer)
        Get
            Return Me._UserIdCreated
        End Get
        Set
            Me.ReportPropertyChanging("UserIdCreated")
            Me._UserIdCreated = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    Private _UserIdCreated As Global.System.Nullable(Of Integer)
    
    #End Region
    
    #Region "Navigation Properties"
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("TorteDex", "InterchangeFuncGroup", "FuncGroup"),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property FuncGroups() As Global.System.Data.Objects.DataClasses.EntityCollection(Of FuncGroup)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FuncGroup)("TorteDex.InterchangeFuncGroup", "FuncGroup")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FuncGroup)("TorteDex.InterchangeFuncGroup", "FuncGroup", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class

<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Serializable(),  _
 Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="TorteDex", Name:="ServiceInfo")>  _
Public Class ServiceInfo
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new ServiceInfo object.
    '''</summary>
    '''<param name="serviceInfokey">Initial value of ServiceInfokey.</param>
    Public Shared Function CreateServiceInfo(serviceInfokey As Integer) As ServiceInfo
        Dim serviceInfo As ServiceInfo = New ServiceInfo()
        serviceInfo.ServiceInfokey = serviceInfokey
        Return serviceInfo
    End Function
    #End Region
    
    #Region "Primitive Properties"
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceInfokey() As Integer
        Get
            Return Me._ServiceInfokey
        End Get
        Set
            If (Me._ServiceInfokey <> Value) Then
                Me.ReportPropertyChanging("ServiceInfokey")
                Me._ServiceInfokey = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ServiceInfokey")
            End If
        End Set
    End Property
    Private _ServiceInfokey As Integer
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Claimskey() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Claimskey
        End Get
        Set
            Me.ReportPropertyChanging("Claimskey")
            Me._Claimskey = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Claimskey")
        End Set
    End Property
    Private _Claimskey As Global.System.Nullable(Of Integer)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ProcedureCode() As String
        Get
            Return Me._ProcedureCode
        End Get
        Set
            Me.ReportPropertyChanging("ProcedureCode")
            Me._ProcedureCode = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProcedureCode")
        End Set
    End Property
    Private _ProcedureCode As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ProcedureModifier() As String
        Get
            Return Me._ProcedureModifier
        End Get
        Set
            Me.ReportPropertyChanging("ProcedureModifier")
            Me._ProcedureModifier = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProcedureModifier")
        End Set
    End Property
    Private _ProcedureModifier As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceAmount() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._ServiceAmount
        End Get
        Set
            Me.ReportPropertyChanging("ServiceAmount")
            Me._ServiceAmount = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceAmount")
        End Set
    End Property
    Private _ServiceAmount As Global.System.Nullable(Of Decimal)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceUnits() As String
        Get
            Return Me._ServiceUnits
        End Get
        Set
            Me.ReportPropertyChanging("ServiceUnits")
            Me._ServiceUnits = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ServiceUnits")
        End Set
    End Property
    Private _ServiceUnits As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PlaceOfService() As String
        Get
            Return Me._PlaceOfService
        End Get
        Set
            Me.ReportPropertyChanging("PlaceOfService")
            Me._PlaceOfService = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PlaceOfService")
        End Set
    End Property
    Private _PlaceOfService As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TypeOfService() As String
        Get
            Return Me._TypeOfService
        End Get
        Set
            Me.ReportPropertyChanging("TypeOfService")
            Me._TypeOfService = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TypeOfService")
        End Set
    End Property
    Private _TypeOfService As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DiagCodePointer1() As String
        Get
            Return Me._DiagCodePointer1
        End Get
        Set
            Me.ReportPropertyChanging("DiagCodePointer1")
            Me._DiagCodePointer1 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagCodePointer1")
        End Set
    End Property
    Private _DiagCodePointer1 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DiagCodePointer2() As String
        Get
            Return Me._DiagCodePointer2
        End Get
        Set
            Me.ReportPropertyChanging("DiagCodePointer2")
            Me._DiagCodePointer2 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagCodePointer2")
        End Set
    End Property
    Private _DiagCodePointer2 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DiagCodePointer3() As String
        Get
            Return Me._DiagCodePointer3
        End Get
        Set
            Me.ReportPropertyChanging("DiagCodePointer3")
            Me._DiagCodePointer3 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagCodePointer3")
        End Set
    End Property
    Private _DiagCodePointer3 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DiagCodePointer4() As String
        Get
            Return Me._DiagCodePointer4
        End Get
        Set
            Me.ReportPropertyChanging("DiagCodePointer4")
            Me._DiagCodePointer4 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagCodePointer4")
        End Set
    End Property
    Private _DiagCodePointer4 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EmergencyInd() As String
        Get
            Return Me._EmergencyInd
        End Get
        Set
            Me.ReportPropertyChanging("EmergencyInd")
            Me._EmergencyInd = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("EmergencyInd")
        End Set
    End Property
    Private _EmergencyInd As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EPSDTInd() As String
        Get
            Return Me._EPSDTInd
        End Get
        Set
            Me.ReportPropertyChanging("EPSDTInd")
            Me._EPSDTInd = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("EPSDTInd")
        End Set
    End Property
    Private _EPSDTInd As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._ServiceDate
        End Get
        Set
            Me.ReportPropertyChanging("ServiceDate")
            Me._ServiceDate = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceDate")
        End Set
    End Property
    Private _ServiceDate As Global.System.Nullable(Of Date)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OtherPayerNetDue() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._OtherPayerNetDue
        End Get
        Set
            Me.ReportPropertyChanging("OtherPayerNetDue")
            Me._OtherPayerNetDue = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OtherPayerNetDue")
        End Set
    End Property
    Private _OtherPayerNetDue As Global.System.Nullable(Of Decimal)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OtherPayerAmountPaid() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._OtherPayerAmountPaid
        End Get
        Set
            Me.ReportPropertyChanging("OtherPayerAmountPaid")
            Me._OtherPayerAmountPaid = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OtherPayerAmountPaid")
        End Set
    End Property
    Private _OtherPayerAmountPaid As Global.System.Nullable(Of Decimal)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PatNetDue() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._PatNetDue
        End Get
        Set
            Me.ReportPropertyChanging("PatNetDue")
            Me._PatNetDue = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PatNetDue")
        End Set
    End Property
    Private _PatNetDue As Global.System.Nullable(Of Decimal)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PatAmountPaid() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._PatAmountPaid
        End Get
        Set
            Me.ReportPropertyChanging("PatAmountPaid")
            Me._PatAmountPaid = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PatAmountPaid")
        End Set
    End Property
    Private _PatAmountPaid As Global.System.Nullable(Of Decimal)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OTDistID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._OTDistID
        End Get
        Set
            Me.ReportPropertyChanging("OTDistID")
            Me._OTDistID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OTDistID")
        End Set
    End Property
    Private _OTDistID As Global.System.Nullable(Of Integer)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PriorAuthNumber() As String
        Get
            Return Me._PriorAuthNumber
        End Get
        Set
            Me.ReportPropertyChanging("PriorAuthNumber")
            Me._PriorAuthNumber = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PriorAuthNumber")
        End Set
    End Property
    Private _PriorAuthNumber As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DiagnosisCode5() As String
        Get
            Return Me._DiagnosisCode5
        End Get
        Set
            Me.ReportPropertyChanging("DiagnosisCode5")
            Me._DiagnosisCode5 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagnosisCode5")
        End Set
    End Property
    Private _DiagnosisCode5 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DiagnosisCode6() As String
        Get
            Return Me._DiagnosisCode6
        End Get
        Set
            Me.ReportPropertyChanging("DiagnosisCode6")
            Me._DiagnosisCode6 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagnosisCode6")
        End Set
    End Property
    Private _DiagnosisCode6 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DiagnosisCode7() As String
        Get
            Return Me._DiagnosisCode7
        End Get
        Set
            Me.ReportPropertyChanging("DiagnosisCode7")
            Me._DiagnosisCode7 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagnosisCode7")
        End Set
    End Property
    Private _DiagnosisCode7 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DiagnosisCode8() As String
        Get
            Return Me._DiagnosisCode8
        End Get
        Set
            Me.ReportPropertyChanging("DiagnosisCode8")
            Me._DiagnosisCode8 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagnosisCode8")
        End Set
    End Property
    Private _DiagnosisCode8 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DiagnosisCode9() As String
        Get
            Return Me._DiagnosisCode9
        End Get
        Set
            Me.ReportPropertyChanging("DiagnosisCode9")
            Me._DiagnosisCode9 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagnosisCode9")
        End Set
    End Property
    Private _DiagnosisCode9 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DiagnosisCode10() As String
        Get
            Return Me._DiagnosisCode10
        End Get
        Set
            Me.ReportPropertyChanging("DiagnosisCode10")
            Me._DiagnosisCode10 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagnosisCode10")
        End Set
    End Property
    Private _DiagnosisCode10 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DiagnosisCode11() As String
        Get
            Return Me._DiagnosisCode11
        End Get
        Set
            Me.ReportPropertyChanging("DiagnosisCode11")
            Me._DiagnosisCode11 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagnosisCode11")
        End Set
    End Property
    Private _DiagnosisCode11 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DiagnosisCode12() As String
        Get
            Return Me._DiagnosisCode12
        End Get
        Set
            Me.ReportPropertyChanging("DiagnosisCode12")
            Me._DiagnosisCode12 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DiagnosisCode12")
        End Set
    End Property
    Private _DiagnosisCode12 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceFacilityOne() As String
        Get
            Return Me._ServiceFacilityOne
        End Get
        Set
            Me.ReportPropertyChanging("ServiceFacilityOne")
            Me._ServiceFacilityOne = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ServiceFacilityOne")
        End Set
    End Property
    Private _ServiceFacilityOne As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceFacilityTwo() As String
        Get
            Return Me._ServiceFacilityTwo
        End Get
        Set
            Me.ReportPropertyChanging("ServiceFacilityTwo")
            Me._ServiceFacilityTwo = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ServiceFacilityTwo")
        End Set
    End Property
    Private _ServiceFacilityTwo As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceFacilityThree() As String
        Get
            Return Me._ServiceFacilityThree
        End Get
        Set
            Me.ReportPropertyChanging("ServiceFacilityThree")
            Me._ServiceFacilityThree = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ServiceFacilityThree")
        End Set
    End Property
    Private _ServiceFacilityThree As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceFacilityFour() As String
        Get
            Return Me._ServiceFacilityFour
        End Get
        Set
            Me.ReportPropertyChanging("ServiceFacilityFour")
            Me._ServiceFacilityFour = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ServiceFacilityFour")
        End Set
    End Property
    Private _ServiceFacilityFour As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceFacilityNPI() As String
        Get
            Return Me._ServiceFacilityNPI
        End Get
        Set
            Me.ReportPropertyChanging("ServiceFacilityNPI")
            Me._ServiceFacilityNPI = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ServiceFacilityNPI")
        End Set
    End Property
    Private _ServiceFacilityNPI As String
    
    #End Region
    
    #Region "Navigation Properties"
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("TorteDex", "ClaimDetailServiceInfo", "ClaimDetail")>  _
    Public Property ClaimDetail() As ClaimDetail
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClaimDetail)("TorteDex.ClaimDetailServiceInfo", "ClaimDetail").Value
        End Get
        Set
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClaimDetail)("TorteDex.ClaimDetailServiceInfo", "ClaimDetail").Value = value
        End Set
    End Property
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ClaimDetailReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of ClaimDetail)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClaimDetail)("TorteDex.ClaimDetailServiceInfo", "ClaimDetail")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ClaimDetail)("TorteDex.ClaimDetailServiceInfo", "ClaimDetail", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
