Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<Assembly: EdmSchemaAttribute()>
#Region "EDM Relationship Metadata"

<Assembly: EdmRelationshipAttribute("TorteDex", "BillingInfoSubscriberInfo", "BillingInfo", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(BillingInfo), "SubscriberInfo", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(SubscriberInfo), True)>
<Assembly: EdmRelationshipAttribute("TorteDex", "ClaimDetailServiceInfo", "ClaimDetail", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(ClaimDetail), "ServiceInfo", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(ServiceInfo), True)>
<Assembly: EdmRelationshipAttribute("TorteDex", "DependentInfoClaimDetail", "DependentInfo", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(DependentInfo), "ClaimDetail", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(ClaimDetail), True)>
<Assembly: EdmRelationshipAttribute("TorteDex", "FuncGroupHeader", "FuncGroup", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(FuncGroup), "Header", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Header), True)>
<Assembly: EdmRelationshipAttribute("TorteDex", "HeaderBillingInfo", "Header", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Header), "BillingInfo", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(BillingInfo), True)>
<Assembly: EdmRelationshipAttribute("TorteDex", "InterchangeFuncGroup", "Interchange", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Interchange), "FuncGroup", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(FuncGroup), True)>
<Assembly: EdmRelationshipAttribute("TorteDex", "SubscriberInfoClaimDetail", "SubscriberInfo", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(SubscriberInfo), "ClaimDetail", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(ClaimDetail), True)>
<Assembly: EdmRelationshipAttribute("TorteDex", "SubscriberInfoDependentInfo", "SubscriberInfo", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(SubscriberInfo), "DependentInfo", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(DependentInfo), True)>
<Assembly: EdmRelationshipAttribute("TorteDex", "PaperClaimBillingPaperClaimServiceLine", "PaperClaimBilling", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(PaperClaimBilling), "PaperClaimServiceLine", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(PaperClaimServiceLine), True)>
<Assembly: EdmRelationshipAttribute("TorteDex", "PaperClaimHeaderPaperClaimBilling", "PaperClaimHeader", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(PaperClaimHeader), "PaperClaimBilling", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(PaperClaimBilling), True)>
<Assembly: EdmRelationshipAttribute("RemitsModel", "RemitClaimDetailRemitClaimAdjustment", "RemitClaimDetail", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(RemitClaimDetail), "RemitClaimAdjustment", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(RemitClaimAdjustment), True)>
<Assembly: EdmRelationshipAttribute("RemitsModel", "RemitClaimDetailRemitClaimAmount", "RemitClaimDetail", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(RemitClaimDetail), "RemitClaimAmount", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(RemitClaimAmount), True)>
<Assembly: EdmRelationshipAttribute("RemitsModel", "RemitClaimDetailRemitServiceLineDetail", "RemitClaimDetail", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(RemitClaimDetail), "RemitServiceLineDetail", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(RemitServiceLineDetail), True)>
<Assembly: EdmRelationshipAttribute("RemitsModel", "RemitClaimHeaderRemitClaimDetail", "RemitClaimHeader", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(RemitClaimHeader), "RemitClaimDetail", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(RemitClaimDetail), True)>
<Assembly: EdmRelationshipAttribute("RemitsModel", "RemitHeaderRemitClaimHeader", "RemitHeader", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(RemitHeader), "RemitClaimHeader", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(RemitClaimHeader), True)>
<Assembly: EdmRelationshipAttribute("RemitsModel", "RemitServiceLineDetailRemitServiceLineAdjustment", "RemitServiceLineDetail", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(RemitServiceLineDetail), "RemitServiceLineAdjustment", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(RemitServiceLineAdjustment), True)>
<Assembly: EdmRelationshipAttribute("RemitsModel", "RemitServiceLineDetailRemitServiceLineAmount", "RemitServiceLineDetail", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(RemitServiceLineDetail), "RemitServiceLineAmount", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(RemitServiceLineAmount), True)>
<Assembly: EdmRelationshipAttribute("RemitsModel", "RemitServiceLineDetailRemitServiceLineRemark", "RemitServiceLineDetail", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(RemitServiceLineDetail), "RemitServiceLineRemark", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(RemitServiceLineRemark), True)>
<Assembly: EdmRelationshipAttribute("RemitsModel", "RemitServiceLineDetailqryRemitAdjPatientResponsibility", "RemitServiceLineDetail", System.Data.Metadata.Edm.RelationshipMultiplicity.One, GetType(RemitServiceLineDetail), "qryRemitAdjPatientResponsibility", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(qryRemitAdjPatientResponsibility), True)>
<Assembly: EdmRelationshipAttribute("TutorRemitsModel", "ClientTransactionCtrnChargeDistribution", "ClientTransaction", System.Data.Metadata.Edm.RelationshipMultiplicity.One, GetType(ClientTransaction), "CtrnChargeDistribution", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(CtrnChargeDistribution), True)>
<Assembly: EdmRelationshipAttribute("TutorRemitsModel", "ClientTransactionETransaction", "ClientTransaction", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(ClientTransaction), "ETransaction", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(ETransaction), True)>
<Assembly: EdmRelationshipAttribute("TutorRemitsModel", "ClientTransactionPaymentAllocation", "ClientTransaction", System.Data.Metadata.Edm.RelationshipMultiplicity.One, GetType(ClientTransaction), "PaymentAllocation", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(PaymentAllocation), True)>

#End Region


<EdmEntityTypeAttribute(NamespaceName:="TorteDex", Name:="DependentInfo"),  _
 DataContractAttribute(IsReference:=true),  _
 Serializable()>  _
Public Class DependentInfo
    Inherits EntityObject
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new DependentInfo object.
    '''</summary>
    '''<param name="dependentKey">Initial value of the DependentKey property.</param>
    Public Shared Function CreateDependentInfo(ByVal dependentKey As Integer) As DependentInfo
        Dim newDependentInfo As DependentInfo = New DependentInfo
        newDependentInfo.DependentKey = dependentKey
        Return newDependentInfo
    End Function

    #End Region
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DependentKey() As Integer
        Get
            Return Me._DependentKey
        End Get
        Set
            If (Me._DependentKey <> value) Then
                Me.ReportPropertyChanging("DependentKey")
                Me._DependentKey = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DependentKey")
            End If
        End Set
    End Property
    Private _DependentKey As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SubscriberKey() As Nullable(Of Integer)
        Get
            Return Me._SubscriberKey
        End Get
        Set
            Me.ReportPropertyChanging("SubscriberKey")
            Me._SubscriberKey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SubscriberKey")
        End Set
    End Property
    Private _SubscriberKey As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LanmeNiaID() As Nullable(Of Integer)
        Get
            Return Me._LanmeNiaID
        End Get
        Set
            Me.ReportPropertyChanging("LanmeNiaID")
            Me._LanmeNiaID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LanmeNiaID")
        End Set
    End Property
    Private _LanmeNiaID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PatRelToSubscriber() As String
        Get
            Return Me._PatRelToSubscriber
        End Get
        Set
            Me.ReportPropertyChanging("PatRelToSubscriber")
            Me._PatRelToSubscriber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PatRelToSubscriber")
        End Set
    End Property
    Private _PatRelToSubscriber As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepFirstName() As String
        Get
            Return Me._DepFirstName
        End Get
        Set
            Me.ReportPropertyChanging("DepFirstName")
            Me._DepFirstName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepFirstName")
        End Set
    End Property
    Private _DepFirstName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepLastName() As String
        Get
            Return Me._DepLastName
        End Get
        Set
            Me.ReportPropertyChanging("DepLastName")
            Me._DepLastName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepLastName")
        End Set
    End Property
    Private _DepLastName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepMiddle() As String
        Get
            Return Me._DepMiddle
        End Get
        Set
            Me.ReportPropertyChanging("DepMiddle")
            Me._DepMiddle = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepMiddle")
        End Set
    End Property
    Private _DepMiddle As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepAddress1() As String
        Get
            Return Me._DepAddress1
        End Get
        Set
            Me.ReportPropertyChanging("DepAddress1")
            Me._DepAddress1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepAddress1")
        End Set
    End Property
    Private _DepAddress1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepAddress2() As String
        Get
            Return Me._DepAddress2
        End Get
        Set
            Me.ReportPropertyChanging("DepAddress2")
            Me._DepAddress2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepAddress2")
        End Set
    End Property
    Private _DepAddress2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepCity() As String
        Get
            Return Me._DepCity
        End Get
        Set
            Me.ReportPropertyChanging("DepCity")
            Me._DepCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepCity")
        End Set
    End Property
    Private _DepCity As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepState() As String
        Get
            Return Me._DepState
        End Get
        Set
            Me.ReportPropertyChanging("DepState")
            Me._DepState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepState")
        End Set
    End Property
    Private _DepState As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepZip() As String
        Get
            Return Me._DepZip
        End Get
        Set
            Me.ReportPropertyChanging("DepZip")
            Me._DepZip = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepZip")
        End Set
    End Property
    Private _DepZip As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepDOB() As Nullable(Of Date)
        Get
            Return Me._DepDOB
        End Get
        Set
            Me.ReportPropertyChanging("DepDOB")
            Me._DepDOB = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DepDOB")
        End Set
    End Property
    Private _DepDOB As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepGender() As String
        Get
            Return Me._DepGender
        End Get
        Set
            Me.ReportPropertyChanging("DepGender")
            Me._DepGender = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepGender")
        End Set
    End Property
    Private _DepGender As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepSSN() As String
        Get
            Return Me._DepSSN
        End Get
        Set
            Me.ReportPropertyChanging("DepSSN")
            Me._DepSSN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepSSN")
        End Set
    End Property
    Private _DepSSN As String
    #End Region
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "SubscriberInfoDependentInfo", "SubscriberInfo")>  _
    Public Property SubscriberInfo() As SubscriberInfo
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SubscriberInfo)("TorteDex.SubscriberInfoDependentInfo", "SubscriberInfo").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SubscriberInfo)("TorteDex.SubscriberInfoDependentInfo", "SubscriberInfo").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property SubscriberInfoReference() As EntityReference(Of SubscriberInfo)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SubscriberInfo)("TorteDex.SubscriberInfoDependentInfo", "SubscriberInfo")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SubscriberInfo)("TorteDex.SubscriberInfoDependentInfo", "SubscriberInfo", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "DependentInfoClaimDetail", "ClaimDetail")>  _
    Public Property ClaimDetails() As EntityCollection(Of ClaimDetail)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClaimDetail)("TorteDex.DependentInfoClaimDetail", "ClaimDetail")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClaimDetail)("TorteDex.DependentInfoClaimDetail", "ClaimDetail", value)
            End If
        End Set
    End Property
    #End Region
End Class

<EdmEntityTypeAttribute(NamespaceName:="TorteDex", Name:="FilingHistory"),  _
 DataContractAttribute(IsReference:=true),  _
 Serializable()>  _
Public Class FilingHistory
    Inherits EntityObject
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new FilingHistory object.
    '''</summary>
    '''<param name="filingHistoryID">Initial value of the FilingHistoryID property.</param>
    '''<param name="cCDiId">Initial value of the CCDiId property.</param>
    '''<param name="filingType">Initial value of the FilingType property.</param>
    '''<param name="filingDate">Initial value of the FilingDate property.</param>
    '''<param name="dateCreated">Initial value of the DateCreated property.</param>
    '''<param name="lastModifiedDate">Initial value of the LastModifiedDate property.</param>
    Public Shared Function CreateFilingHistory(ByVal filingHistoryID As Integer, ByVal cCDiId As Integer, ByVal filingType As Byte, ByVal filingDate As String, ByVal dateCreated As Date, ByVal lastModifiedDate As Date) As FilingHistory
        Dim newFilingHistory As FilingHistory = New FilingHistory
        newFilingHistory.FilingHistoryID = filingHistoryID
        newFilingHistory.CCDiId = cCDiId
        newFilingHistory.FilingType = filingType
        newFilingHistory.FilingDate = filingDate
        newFilingHistory.DateCreated = dateCreated
        newFilingHistory.LastModifiedDate = lastModifiedDate
        Return newFilingHistory
    End Function

    #End Region
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FilingHistoryID() As Integer
        Get
            Return Me._FilingHistoryID
        End Get
        Set
            If (Me._FilingHistoryID <> value) Then
                Me.ReportPropertyChanging("FilingHistoryID")
                Me._FilingHistoryID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FilingHistoryID")
            End If
        End Set
    End Property
    Private _FilingHistoryID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDiId() As Integer
        Get
            Return Me._CCDiId
        End Get
        Set
            Me.ReportPropertyChanging("CCDiId")
            Me._CCDiId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiId")
        End Set
    End Property
    Private _CCDiId As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FilingType() As Byte
        Get
            Return Me._FilingType
        End Get
        Set
            Me.ReportPropertyChanging("FilingType")
            Me._FilingType = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FilingType")
        End Set
    End Property
    Private _FilingType As Byte
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FilingDate() As String
        Get
            Return Me._FilingDate
        End Get
        Set
            Me.ReportPropertyChanging("FilingDate")
            Me._FilingDate = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("FilingDate")
        End Set
    End Property
    Private _FilingDate As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DateCreated() As Date
        Get
            Return Me._DateCreated
        End Get
        Set
            Me.ReportPropertyChanging("DateCreated")
            Me._DateCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateCreated")
        End Set
    End Property
    Private _DateCreated As Date
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastModifiedDate() As Date
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    Private _LastModifiedDate As Date
    #End Region
End Class

<EdmEntityTypeAttribute(NamespaceName:="TorteDex", Name:="FuncGroup"),  _
 DataContractAttribute(IsReference:=true),  _
 Serializable()>  _
Public Class FuncGroup
    Inherits EntityObject
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new FuncGroup object.
    '''</summary>
    '''<param name="groupkey">Initial value of the Groupkey property.</param>
    Public Shared Function CreateFuncGroup(ByVal groupkey As Integer) As FuncGroup
        Dim newFuncGroup As FuncGroup = New FuncGroup
        newFuncGroup.Groupkey = groupkey
        Return newFuncGroup
    End Function

    #End Region
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Groupkey() As Integer
        Get
            Return Me._Groupkey
        End Get
        Set
            If (Me._Groupkey <> value) Then
                Me.ReportPropertyChanging("Groupkey")
                Me._Groupkey = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Groupkey")
            End If
        End Set
    End Property
    Private _Groupkey As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Interkey() As Nullable(Of Integer)
        Get
            Return Me._Interkey
        End Get
        Set
            Me.ReportPropertyChanging("Interkey")
            Me._Interkey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Interkey")
        End Set
    End Property
    Private _Interkey As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FuncID() As String
        Get
            Return Me._FuncID
        End Get
        Set
            Me.ReportPropertyChanging("FuncID")
            Me._FuncID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FuncID")
        End Set
    End Property
    Private _FuncID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SenderCode() As String
        Get
            Return Me._SenderCode
        End Get
        Set
            Me.ReportPropertyChanging("SenderCode")
            Me._SenderCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SenderCode")
        End Set
    End Property
    Private _SenderCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReceiverCode() As String
        Get
            Return Me._ReceiverCode
        End Get
        Set
            Me.ReportPropertyChanging("ReceiverCode")
            Me._ReceiverCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ReceiverCode")
        End Set
    End Property
    Private _ReceiverCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ControlNo() As String
        Get
            Return Me._ControlNo
        End Get
        Set
            Me.ReportPropertyChanging("ControlNo")
            Me._ControlNo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ControlNo")
        End Set
    End Property
    Private _ControlNo As String
    #End Region
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "InterchangeFuncGroup", "Interchange")>  _
    Public Property Interchange() As Interchange
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Interchange)("TorteDex.InterchangeFuncGroup", "Interchange").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Interchange)("TorteDex.InterchangeFuncGroup", "Interchange").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property InterchangeReference() As EntityReference(Of Interchange)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Interchange)("TorteDex.InterchangeFuncGroup", "Interchange")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Interchange)("TorteDex.InterchangeFuncGroup", "Interchange", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "FuncGroupHeader", "Header")>  _
    Public Property Headers() As EntityCollection(Of Header)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Header)("TorteDex.FuncGroupHeader", "Header")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Header)("TorteDex.FuncGroupHeader", "Header", value)
            End If
        End Set
    End Property
    #End Region
End Class

<EdmEntityTypeAttribute(NamespaceName:="TorteDex", Name:="Header"),  _
 DataContractAttribute(IsReference:=true),  _
 Serializable()>  _
Public Class Header
    Inherits EntityObject
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new Header object.
    '''</summary>
    '''<param name="headerkey">Initial value of the Headerkey property.</param>
    Public Shared Function CreateHeader(ByVal headerkey As Integer) As Header
        Dim newHeader As Header = New Header
        newHeader.Headerkey = headerkey
        Return newHeader
    End Function

    #End Region
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Headerkey() As Integer
        Get
            Return Me._Headerkey
        End Get
        Set
            If (Me._Headerkey <> value) Then
                Me.ReportPropertyChanging("Headerkey")
                Me._Headerkey = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Headerkey")
            End If
        End Set
    End Property
    Private _Headerkey As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Groupkey() As Nullable(Of Integer)
        Get
            Return Me._Groupkey
        End Get
        Set
            Me.ReportPropertyChanging("Groupkey")
            Me._Groupkey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Groupkey")
        End Set
    End Property
    Private _Groupkey As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReceiverCompanyName() As String
        Get
            Return Me._ReceiverCompanyName
        End Get
        Set
            Me.ReportPropertyChanging("ReceiverCompanyName")
            Me._ReceiverCompanyName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ReceiverCompanyName")
        End Set
    End Property
    Private _ReceiverCompanyName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReceiverCode() As String
        Get
            Return Me._ReceiverCode
        End Get
        Set
            Me.ReportPropertyChanging("ReceiverCode")
            Me._ReceiverCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ReceiverCode")
        End Set
    End Property
    Private _ReceiverCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SubmitterCompanyName() As String
        Get
            Return Me._SubmitterCompanyName
        End Get
        Set
            Me.ReportPropertyChanging("SubmitterCompanyName")
            Me._SubmitterCompanyName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubmitterCompanyName")
        End Set
    End Property
    Private _SubmitterCompanyName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SubmitterCode() As String
        Get
            Return Me._SubmitterCode
        End Get
        Set
            Me.ReportPropertyChanging("SubmitterCode")
            Me._SubmitterCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubmitterCode")
        End Set
    End Property
    Private _SubmitterCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SubmitterContactName() As String
        Get
            Return Me._SubmitterContactName
        End Get
        Set
            Me.ReportPropertyChanging("SubmitterContactName")
            Me._SubmitterContactName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubmitterContactName")
        End Set
    End Property
    Private _SubmitterContactName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SubmitterContactQual() As String
        Get
            Return Me._SubmitterContactQual
        End Get
        Set
            Me.ReportPropertyChanging("SubmitterContactQual")
            Me._SubmitterContactQual = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubmitterContactQual")
        End Set
    End Property
    Private _SubmitterContactQual As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SubmitterContactNumber() As String
        Get
            Return Me._SubmitterContactNumber
        End Get
        Set
            Me.ReportPropertyChanging("SubmitterContactNumber")
            Me._SubmitterContactNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubmitterContactNumber")
        End Set
    End Property
    Private _SubmitterContactNumber As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SubmitterContactExt() As String
        Get
            Return Me._SubmitterContactExt
        End Get
        Set
            Me.ReportPropertyChanging("SubmitterContactExt")
            Me._SubmitterContactExt = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SubmitterContactExt")
        End Set
    End Property
    Private _SubmitterContactExt As String
    #End Region
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "FuncGroupHeader", "FuncGroup")>  _
    Public Property FuncGroup() As FuncGroup
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FuncGroup)("TorteDex.FuncGroupHeader", "FuncGroup").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FuncGroup)("TorteDex.FuncGroupHeader", "FuncGroup").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FuncGroupReference() As EntityReference(Of FuncGroup)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FuncGroup)("TorteDex.FuncGroupHeader", "FuncGroup")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FuncGroup)("TorteDex.FuncGroupHeader", "FuncGroup", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("TorteDex", "HeaderBillingInfo", "BillingInfo")>  _
    Public Property BillingInfoes() As EntityCollection(Of BillingInfo)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of BillingInfo)("TorteDex.HeaderBillingInfo", "BillingInfo")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of BillingInfo)("TorteDex.HeaderBillingInfo", "BillingInfo", value)
            End If
        End Set
    End Property
    #End Region
End Class
