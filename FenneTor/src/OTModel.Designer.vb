Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="InsuranceDistribution"),  _
 SerializableAttribute()>  _
Partial Public Class InsuranceDistribution
    Inherits Distributions
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new InsuranceDistribution object.
    '''</summary>
    '''<param name="cCDiId">Initial value of the CCDiId property.</param>
    '''<param name="ctrnId">Initial value of the CtrnId property.</param>
    Public Shared Function CreateInsuranceDistribution(ByVal cCDiId As Global.System.Int32, ByVal ctrnId As Global.System.Int32) As InsuranceDistribution
        Dim distribution As New InsuranceDistribution()
        distribution.CCDiId = cCDiId
        distribution.CtrnId = ctrnId
        Return distribution
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolId() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._CPolId
        End Get
        Set
            Me.OnCPolIdChanging(value)
            Me.ReportPropertyChanging("CPolId")
            Me._CPolId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CPolId")
            Me.OnCPolIdChanged
        End Set
    End Property
    Private _CPolId As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnCPolIdChanging(ByVal value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnCPolIdChanged()
    End Sub
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientInsurancePolicyInuranceCtrnDistribution", "ClientInsurancePolicy")>  _
    Public Property ClientInsurancePolicy() As InsurancePolicy
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsurancePolicy)("OTModel.ClientInsurancePolicyInuranceCtrnDistribution", "ClientInsurancePolicy").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsurancePolicy)("OTModel.ClientInsurancePolicyInuranceCtrnDistribution", "ClientInsurancePolicy").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ClientInsurancePolicyReference() As EntityReference(Of InsurancePolicy)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsurancePolicy)("OTModel.ClientInsurancePolicyInuranceCtrnDistribution", "ClientInsurancePolicy")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of InsurancePolicy)("OTModel.ClientInsurancePolicyInuranceCtrnDistribution", "ClientInsurancePolicy", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "InsuranceDistributionFirstInsurancePayment", "FirstInsurancePayment")>  _
    Public Property FirstInsurancePayment() As FirstInsurancePayment
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FirstInsurancePayment)("OTModel.InsuranceDistributionFirstInsurancePayment", "FirstInsurancePayment").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FirstInsurancePayment)("OTModel.InsuranceDistributionFirstInsurancePayment", "FirstInsurancePayment").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FirstInsurancePaymentReference() As EntityReference(Of FirstInsurancePayment)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FirstInsurancePayment)("OTModel.InsuranceDistributionFirstInsurancePayment", "FirstInsurancePayment")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FirstInsurancePayment)("OTModel.InsuranceDistributionFirstInsurancePayment", "FirstInsurancePayment", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class

<DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="InsurancePolicy"),  _
 SerializableAttribute()>  _
Partial Public Class InsurancePolicy
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new InsurancePolicy object.
    '''</summary>
    '''<param name="cPolId">Initial value of the CPolId property.</param>
    '''<param name="clntId">Initial value of the ClntId property.</param>
    '''<param name="insrId">Initial value of the InsrId property.</param>
    '''<param name="provId">Initial value of the ProvId property.</param>
    '''<param name="cPolFileInd">Initial value of the CPolFileInd property.</param>
    '''<param name="cPolType">Initial value of the CPolType property.</param>
    Public Shared Function CreateInsurancePolicy(ByVal cPolId As Global.System.Int32, ByVal clntId As Global.System.Int32, ByVal insrId As Global.System.Int32, ByVal provId As Global.System.Int32, ByVal cPolFileInd As Global.System.Int32, ByVal cPolType As Global.System.String) As InsurancePolicy
        Dim policy As New InsurancePolicy()
        policy.CPolId = cPolId
        policy.ClntId = clntId
        policy.InsrId = insrId
        policy.ProvId = provId
        policy.CPolFileInd = cPolFileInd
        policy.CPolType = cPolType
        Return policy
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CPolId() As Global.System.Int32
        Get
            Return Me._CPolId
        End Get
        Set
            If (Me._CPolId <> value) Then
                Me.OnCPolIdChanging(value)
                Me.ReportPropertyChanging("CPolId")
                Me._CPolId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CPolId")
                Me.OnCPolIdChanged
            End If
        End Set
    End Property
    Private _CPolId As Global.System.Int32
    Partial Private Sub OnCPolIdChanging(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnCPolIdChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolActiveInd() As Global.System.Nullable(Of Global.System.Single)
        Get
            Return Me._CPolActiveInd
        End Get
        Set
            Me.OnCPolActiveIndChanging(value)
            Me.ReportPropertyChanging("CPolActiveInd")
            Me._CPolActiveInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CPolActiveInd")
            Me.OnCPolActiveIndChanged
        End Set
    End Property
    Private _CPolActiveInd As Global.System.Nullable(Of Global.System.Single)
    Partial Private Sub OnCPolActiveIndChanging(ByVal value As Global.System.Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCPolActiveIndChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ClntId() As Global.System.Int32
        Get
            Return Me._ClntId
        End Get
        Set
            Me.OnClntIdChanging(value)
            Me.ReportPropertyChanging("ClntId")
            Me._ClntId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClntId")
            Me.OnClntIdChanged
        End Set
    End Property
    Private _ClntId As Global.System.Int32
    Partial Private Sub OnClntIdChanging(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnClntIdChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PartId() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._PartId
        End Get
        Set
            Me.OnPartIdChanging(value)
            Me.ReportPropertyChanging("PartId")
            Me._PartId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartId")
            Me.OnPartIdChanged
        End Set
    End Property
    Private _PartId As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnPartIdChanging(ByVal value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnPartIdChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property InsrId() As Global.System.Int32
        Get
            Return Me._InsrId
        End Get
        Set
            Me.OnInsrIdChanging(value)
            Me.ReportPropertyChanging("InsrId")
            Me._InsrId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InsrId")
            Me.OnInsrIdChanged
        End Set
    End Property
    Private _InsrId As Global.System.Int32
    Partial Private Sub OnInsrIdChanging(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnInsrIdChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProvId() As Global.System.Int32
        Get
            Return Me._ProvId
        End Get
        Set
            Me.OnProvIdChanging(value)
            Me.ReportPropertyChanging("ProvId")
            Me._ProvId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProvId")
            Me.OnProvIdChanged
        End Set
    End Property
    Private _ProvId As Global.System.Int32
    Partial Private Sub OnProvIdChanging(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnProvIdChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CPolFileInd() As Global.System.Int32
        Get
            Return Me._CPolFileInd
        End Get
        Set
            Me.OnCPolFileIndChanging(value)
            Me.ReportPropertyChanging("CPolFileInd")
            Me._CPolFileInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CPolFileInd")
            Me.OnCPolFileIndChanged
        End Set
    End Property
    Private _CPolFileInd As Global.System.Int32
    Partial Private Sub OnCPolFileIndChanging(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnCPolFileIndChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolPolicyBeginDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._CPolPolicyBeginDate
        End Get
        Set
            Me.OnCPolPolicyBeginDateChanging(value)
            Me.ReportPropertyChanging("CPolPolicyBeginDate")
            Me._CPolPolicyBeginDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CPolPolicyBeginDate")
            Me.OnCPolPolicyBeginDateChanged
        End Set
    End Property
    Private _CPolPolicyBeginDate As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnCPolPolicyBeginDateChanging(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnCPolPolicyBeginDateChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolPolicyEndDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._CPolPolicyEndDate
        End Get
        Set
            Me.OnCPolPolicyEndDateChanging(value)
            Me.ReportPropertyChanging("CPolPolicyEndDate")
            Me._CPolPolicyEndDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CPolPolicyEndDate")
            Me.OnCPolPolicyEndDateChanged
        End Set
    End Property
    Private _CPolPolicyEndDate As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnCPolPolicyEndDateChanging(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnCPolPolicyEndDateChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolPolicy() As Global.System.String
        Get
            Return Me._CPolPolicy
        End Get
        Set
            Me.OnCPolPolicyChanging(value)
            Me.ReportPropertyChanging("CPolPolicy")
            Me._CPolPolicy = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolPolicy")
            Me.OnCPolPolicyChanged
        End Set
    End Property
    Private _CPolPolicy As Global.System.String
    Partial Private Sub OnCPolPolicyChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolPolicyChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolGroup() As Global.System.String
        Get
            Return Me._CPolGroup
        End Get
        Set
            Me.OnCPolGroupChanging(value)
            Me.ReportPropertyChanging("CPolGroup")
            Me._CPolGroup = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolGroup")
            Me.OnCPolGroupChanged
        End Set
    End Property
    Private _CPolGroup As Global.System.String
    Partial Private Sub OnCPolGroupChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolGroupChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolPolicy2() As Global.System.String
        Get
            Return Me._CPolPolicy2
        End Get
        Set
            Me.OnCPolPolicy2Changing(value)
            Me.ReportPropertyChanging("CPolPolicy2")
            Me._CPolPolicy2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolPolicy2")
            Me.OnCPolPolicy2Changed
        End Set
    End Property
    Private _CPolPolicy2 As Global.System.String
    Partial Private Sub OnCPolPolicy2Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolPolicy2Changed()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolPortionBalance() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._CPolPortionBalance
        End Get
        Set
            Me.OnCPolPortionBalanceChanging(value)
            Me.ReportPropertyChanging("CPolPortionBalance")
            Me._CPolPortionBalance = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CPolPortionBalance")
            Me.OnCPolPortionBalanceChanged
        End Set
    End Property
    Private _CPolPortionBalance As Global.System.Nullable(Of Global.System.Decimal)
    Partial Private Sub OnCPolPortionBalanceChanging(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
    End Sub
    Partial Private Sub OnCPolPortionBalanceChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserIdCreated() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._UserIdCreated
        End Get
        Set
            Me.OnUserIdCreatedChanging(value)
            Me.ReportPropertyChanging("UserIdCreated")
            Me._UserIdCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
            Me.OnUserIdCreatedChanged
        End Set
    End Property
    Private _UserIdCreated As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnUserIdCreatedChanging(ByVal value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnUserIdCreatedChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolPolicy2Type() As Global.System.String
        Get
            Return Me._CPolPolicy2Type
        End Get
        Set
            Me.OnCPolPolicy2TypeChanging(value)
            Me.ReportPropertyChanging("CPolPolicy2Type")
            Me._CPolPolicy2Type = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolPolicy2Type")
            Me.OnCPolPolicy2TypeChanged
        End Set
    End Property
    Private _CPolPolicy2Type As Global.System.String
    Partial Private Sub OnCPolPolicy2TypeChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolPolicy2TypeChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DateCreated() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._DateCreated
        End Get
        Set
            Me.OnDateCreatedChanging(value)
            Me.ReportPropertyChanging("DateCreated")
            Me._DateCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateCreated")
            Me.OnDateCreatedChanged
        End Set
    End Property
    Private _DateCreated As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnDateCreatedChanging(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnDateCreatedChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LookIdITCD() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._LookIdITCD
        End Get
        Set
            Me.OnLookIdITCDChanging(value)
            Me.ReportPropertyChanging("LookIdITCD")
            Me._LookIdITCD = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LookIdITCD")
            Me.OnLookIdITCDChanged
        End Set
    End Property
    Private _LookIdITCD As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnLookIdITCDChanging(ByVal value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnLookIdITCDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserIdLastModified() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._UserIdLastModified
        End Get
        Set
            Me.OnUserIdLastModifiedChanging(value)
            Me.ReportPropertyChanging("UserIdLastModified")
            Me._UserIdLastModified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdLastModified")
            Me.OnUserIdLastModifiedChanged
        End Set
    End Property
    Private _UserIdLastModified As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnUserIdLastModifiedChanging(ByVal value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnUserIdLastModifiedChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            Me.OnLastModifiedDateChanging(value)
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
            Me.OnLastModifiedDateChanged
        End Set
    End Property
    Private _LastModifiedDate As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnLastModifiedDateChanging(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnLastModifiedDateChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LookIdCFIC() As Global.System.Nullable(Of Global.System.Int16)
        Get
            Return Me._LookIdCFIC
        End Get
        Set
            Me.OnLookIdCFICChanging(value)
            Me.ReportPropertyChanging("LookIdCFIC")
            Me._LookIdCFIC = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LookIdCFIC")
            Me.OnLookIdCFICChanged
        End Set
    End Property
    Private _LookIdCFIC As Global.System.Nullable(Of Global.System.Int16)
    Partial Private Sub OnLookIdCFICChanging(ByVal value As Global.System.Nullable(Of Global.System.Int16))
    End Sub
    Partial Private Sub OnLookIdCFICChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolPatPolicy() As Global.System.String
        Get
            Return Me._CPolPatPolicy
        End Get
        Set
            Me.OnCPolPatPolicyChanging(value)
            Me.ReportPropertyChanging("CPolPatPolicy")
            Me._CPolPatPolicy = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolPatPolicy")
            Me.OnCPolPatPolicyChanged
        End Set
    End Property
    Private _CPolPatPolicy As Global.System.String
    Partial Private Sub OnCPolPatPolicyChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolPatPolicyChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolPatPolicy2() As Global.System.String
        Get
            Return Me._CPolPatPolicy2
        End Get
        Set
            Me.OnCPolPatPolicy2Changing(value)
            Me.ReportPropertyChanging("CPolPatPolicy2")
            Me._CPolPatPolicy2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolPatPolicy2")
            Me.OnCPolPatPolicy2Changed
        End Set
    End Property
    Private _CPolPatPolicy2 As Global.System.String
    Partial Private Sub OnCPolPatPolicy2Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolPatPolicy2Changed()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolPatPolicyType() As Global.System.String
        Get
            Return Me._CPolPatPolicyType
        End Get
        Set
            Me.OnCPolPatPolicyTypeChanging(value)
            Me.ReportPropertyChanging("CPolPatPolicyType")
            Me._CPolPatPolicyType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolPatPolicyType")
            Me.OnCPolPatPolicyTypeChanged
        End Set
    End Property
    Private _CPolPatPolicyType As Global.System.String
    Partial Private Sub OnCPolPatPolicyTypeChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolPatPolicyTypeChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolMedicareCode() As Global.System.String
        Get
            Return Me._CPolMedicareCode
        End Get
        Set
            Me.OnCPolMedicareCodeChanging(value)
            Me.ReportPropertyChanging("CPolMedicareCode")
            Me._CPolMedicareCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolMedicareCode")
            Me.OnCPolMedicareCodeChanged
        End Set
    End Property
    Private _CPolMedicareCode As Global.System.String
    Partial Private Sub OnCPolMedicareCodeChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolMedicareCodeChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolPropertyClaim() As Global.System.String
        Get
            Return Me._CPolPropertyClaim
        End Get
        Set
            Me.OnCPolPropertyClaimChanging(value)
            Me.ReportPropertyChanging("CPolPropertyClaim")
            Me._CPolPropertyClaim = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolPropertyClaim")
            Me.OnCPolPropertyClaimChanged
        End Set
    End Property
    Private _CPolPropertyClaim As Global.System.String
    Partial Private Sub OnCPolPropertyClaimChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolPropertyClaimChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolInsrTypeCode() As Global.System.String
        Get
            Return Me._CPolInsrTypeCode
        End Get
        Set
            Me.OnCPolInsrTypeCodeChanging(value)
            Me.ReportPropertyChanging("CPolInsrTypeCode")
            Me._CPolInsrTypeCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolInsrTypeCode")
            Me.OnCPolInsrTypeCodeChanged
        End Set
    End Property
    Private _CPolInsrTypeCode As Global.System.String
    Partial Private Sub OnCPolInsrTypeCodeChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolInsrTypeCodeChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolRxHlthPlanSummaryID() As Global.System.String
        Get
            Return Me._CPolRxHlthPlanSummaryID
        End Get
        Set
            Me.OnCPolRxHlthPlanSummaryIDChanging(value)
            Me.ReportPropertyChanging("CPolRxHlthPlanSummaryID")
            Me._CPolRxHlthPlanSummaryID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolRxHlthPlanSummaryID")
            Me.OnCPolRxHlthPlanSummaryIDChanged
        End Set
    End Property
    Private _CPolRxHlthPlanSummaryID As Global.System.String
    Partial Private Sub OnCPolRxHlthPlanSummaryIDChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolRxHlthPlanSummaryIDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolAcceptAssign() As Global.System.String
        Get
            Return Me._CPolAcceptAssign
        End Get
        Set
            Me.OnCPolAcceptAssignChanging(value)
            Me.ReportPropertyChanging("CPolAcceptAssign")
            Me._CPolAcceptAssign = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolAcceptAssign")
            Me.OnCPolAcceptAssignChanged
        End Set
    End Property
    Private _CPolAcceptAssign As Global.System.String
    Partial Private Sub OnCPolAcceptAssignChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolAcceptAssignChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolMedicareAssign() As Global.System.String
        Get
            Return Me._CPolMedicareAssign
        End Get
        Set
            Me.OnCPolMedicareAssignChanging(value)
            Me.ReportPropertyChanging("CPolMedicareAssign")
            Me._CPolMedicareAssign = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolMedicareAssign")
            Me.OnCPolMedicareAssignChanged
        End Set
    End Property
    Private _CPolMedicareAssign As Global.System.String
    Partial Private Sub OnCPolMedicareAssignChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolMedicareAssignChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property cPolRelOfInfo() As Global.System.String
        Get
            Return Me._cPolRelOfInfo
        End Get
        Set
            Me.OncPolRelOfInfoChanging(value)
            Me.ReportPropertyChanging("cPolRelOfInfo")
            Me._cPolRelOfInfo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("cPolRelOfInfo")
            Me.OncPolRelOfInfoChanged
        End Set
    End Property
    Private _cPolRelOfInfo As Global.System.String
    Partial Private Sub OncPolRelOfInfoChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OncPolRelOfInfoChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolGroupName() As Global.System.String
        Get
            Return Me._CPolGroupName
        End Get
        Set
            Me.OnCPolGroupNameChanging(value)
            Me.ReportPropertyChanging("CPolGroupName")
            Me._CPolGroupName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolGroupName")
            Me.OnCPolGroupNameChanged
        End Set
    End Property
    Private _CPolGroupName As Global.System.String
    Partial Private Sub OnCPolGroupNameChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolGroupNameChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPolHCFABox19() As Global.System.String
        Get
            Return Me._CPolHCFABox19
        End Get
        Set
            Me.OnCPolHCFABox19Changing(value)
            Me.ReportPropertyChanging("CPolHCFABox19")
            Me._CPolHCFABox19 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolHCFABox19")
            Me.OnCPolHCFABox19Changed
        End Set
    End Property
    Private _CPolHCFABox19 As Global.System.String
    Partial Private Sub OnCPolHCFABox19Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolHCFABox19Changed()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPol2300PWK01() As Global.System.String
        Get
            Return Me._CPol2300PWK01
        End Get
        Set
            Me.OnCPol2300PWK01Changing(value)
            Me.ReportPropertyChanging("CPol2300PWK01")
            Me._CPol2300PWK01 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPol2300PWK01")
            Me.OnCPol2300PWK01Changed
        End Set
    End Property
    Private _CPol2300PWK01 As Global.System.String
    Partial Private Sub OnCPol2300PWK01Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPol2300PWK01Changed()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CPol2300CN104() As Global.System.String
        Get
            Return Me._CPol2300CN104
        End Get
        Set
            Me.OnCPol2300CN104Changing(value)
            Me.ReportPropertyChanging("CPol2300CN104")
            Me._CPol2300CN104 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPol2300CN104")
            Me.OnCPol2300CN104Changed
        End Set
    End Property
    Private _CPol2300CN104 As Global.System.String
    Partial Private Sub OnCPol2300CN104Changing(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPol2300CN104Changed()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CPolType() As Global.System.String
        Get
            Return Me._CPolType
        End Get
        Set
            Me.OnCPolTypeChanging(value)
            Me.ReportPropertyChanging("CPolType")
            Me._CPolType = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("CPolType")
            Me.OnCPolTypeChanged
        End Set
    End Property
    Private _CPolType As Global.System.String
    Partial Private Sub OnCPolTypeChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCPolTypeChanged()
    End Sub
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientInsurancePolicyInsuranceCompany", "InsuranceCompany")>  _
    Public Property InsuranceCompany() As InsuranceCompany
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsuranceCompany)("OTModel.ClientInsurancePolicyInsuranceCompany", "InsuranceCompany").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsuranceCompany)("OTModel.ClientInsurancePolicyInsuranceCompany", "InsuranceCompany").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property InsuranceCompanyReference() As EntityReference(Of InsuranceCompany)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of InsuranceCompany)("OTModel.ClientInsurancePolicyInsuranceCompany", "InsuranceCompany")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of InsuranceCompany)("OTModel.ClientInsurancePolicyInsuranceCompany", "InsuranceCompany", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientInsurancePolicyInuranceCtrnDistribution", "InuranceCtrnDistribution")>  _
    Public Property InsuranceCtrnDistributions() As EntityCollection(Of InsuranceDistribution)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of InsuranceDistribution)("OTModel.ClientInsurancePolicyInuranceCtrnDistribution", "InuranceCtrnDistribution")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of InsuranceDistribution)("OTModel.ClientInsurancePolicyInuranceCtrnDistribution", "InuranceCtrnDistribution", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientInsurancePolicy", "Client")>  _
    Public Property Client() As Client
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Client)("OTModel.ClientInsurancePolicy", "Client").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Client)("OTModel.ClientInsurancePolicy", "Client").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ClientReference() As EntityReference(Of Client)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Client)("OTModel.ClientInsurancePolicy", "Client")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Client)("OTModel.ClientInsurancePolicy", "Client", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientPartyInsurancePolicy", "ClientParty")>  _
    Public Property ClientParty() As ClientParty
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientParty)("OTModel.ClientPartyInsurancePolicy", "ClientParty").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientParty)("OTModel.ClientPartyInsurancePolicy", "ClientParty").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ClientPartyReference() As EntityReference(Of ClientParty)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientParty)("OTModel.ClientPartyInsurancePolicy", "ClientParty")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ClientParty)("OTModel.ClientPartyInsurancePolicy", "ClientParty", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientManagedCareContractInsurancePolicy", "ClientManagedCareContract")>  _
    Public Property ManagedCareContracts() As EntityCollection(Of ManagedCareContract)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ManagedCareContract)("OTModel.ClientManagedCareContractInsurancePolicy", "ClientManagedCareContract")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ManagedCareContract)("OTModel.ClientManagedCareContractInsurancePolicy", "ClientManagedCareContract", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
