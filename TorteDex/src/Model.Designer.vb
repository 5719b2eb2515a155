Option Strict On
Option Explicit On

#Region "Contexts"
#End Region

#Region "Entities"
''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="TutorRemitsModel", Name:="PaymentAllocation")>
<Global.System.Serializable()>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>
Public Class PaymentAllocation
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new PaymentAllocation object.
    ''' </summary>
    ''' <param name="pallId">Initial value of the PallId property.</param>
    ''' <param name="ctrnId">Initial value of the CtrnId property.</param>
    ''' <param name="cCDiId">Initial value of the CCDiId property.</param>
    Public Shared Function CreatePaymentAllocation(ByVal pallId As Global.System.Int32, ByVal ctrnId As Global.System.Int32, ByVal cCDiId As Global.System.Int32) As PaymentAllocation
        Dim allocation As New PaymentAllocation()
        allocation.PallId = pallId
        allocation.CtrnId = ctrnId
        allocation.CCDiId = cCDiId
        Return allocation
    End Function

    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PallId() As Global.System.Int32
        Get
            Return Me._PallId
        End Get
        Set
            If (Me._PallId <> value) Then
                Me.ReportPropertyChanging("PallId")
                Me._PallId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("PallId")
            End If
        End Set
    End Property
    Private _PallId As Global.System.Int32
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CtrnId() As Global.System.Int32
        Get
            Return Me._CtrnId
        End Get
        Set
            Me.ReportPropertyChanging("CtrnId")
            Me._CtrnId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnId")
        End Set
    End Property
    Private _CtrnId As Global.System.Int32
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CCDiId() As Global.System.Int32
        Get
            Return Me._CCDiId
        End Get
        Set
            Me.ReportPropertyChanging("CCDiId")
            Me._CCDiId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiId")
        End Set
    End Property
    Private _CCDiId As Global.System.Int32
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PallAmount() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._PallAmount
        End Get
        Set
            Me.ReportPropertyChanging("PallAmount")
            Me._PallAmount = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PallAmount")
        End Set
    End Property
    Private _PallAmount As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PallAmountToDeductible() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._PallAmountToDeductible
        End Get
        Set
            Me.ReportPropertyChanging("PallAmountToDeductible")
            Me._PallAmountToDeductible = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PallAmountToDeductible")
        End Set
    End Property
    Private _PallAmountToDeductible As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property UserIdCreated() As Global.System.Nullable(Of Int32)
        Get
            Return Me._UserIdCreated
        End Get
        Set
            Me.ReportPropertyChanging("UserIdCreated")
            Me._UserIdCreated = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    Private _UserIdCreated As Global.System.Nullable(Of Int32)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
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
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property UserIdLastModified() As Global.System.Nullable(Of Int32)
        Get
            Return Me._UserIdLastModified
        End Get
        Set
            Me.ReportPropertyChanging("UserIdLastModified")
            Me._UserIdLastModified = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdLastModified")
        End Set
    End Property
    Private _UserIdLastModified As Global.System.Nullable(Of Int32)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LastModifiedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    Private _LastModifiedDate As Global.System.Nullable(Of Date)

    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("TutorRemitsModel", "ClientTransactionPaymentAllocation", "ClientTransaction")>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),
    Global.System.Xml.Serialization.SoapIgnoreAttribute()>
    Public Property ClientTransaction() As ClientTransaction
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("TutorRemitsModel.ClientTransactionPaymentAllocation", "ClientTransaction").Value
        End Get
        Set
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("TutorRemitsModel.ClientTransactionPaymentAllocation", "ClientTransaction").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.ComponentModel.Browsable(false)>
    Public Property ClientTransactionReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of ClientTransaction)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ClientTransaction)("TutorRemitsModel.ClientTransactionPaymentAllocation", "ClientTransaction")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ClientTransaction)("TutorRemitsModel.ClientTransactionPaymentAllocation", "ClientTransaction", value)
            End If
        End Set
    End Property

    #End Region

End Class
#End Region

#Region "Complex Types"
''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Global.System.Data.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="TutorRemitsModel", Name:="sp_835Details_Result")>
<Global.System.Serializable()>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>
Public Class sp_835Details_Result
    Inherits Global.System.Data.Objects.DataClasses.ComplexObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new sp_835Details_Result object.
    ''' </summary>
    ''' <param name="allowedFeeOT">Initial value of the AllowedFeeOT property.</param>
    ''' <param name="patRespOT">Initial value of the PatRespOT property.</param>
    ''' <param name="primaryInsOT">Initial value of the PrimaryInsOT property.</param>
    ''' <param name="secondaryInsOT">Initial value of the SecondaryInsOT property.</param>
    ''' <param name="otherPartyOT">Initial value of the OtherPartyOT property.</param>
    Public Shared Function Createsp_835Details_Result(ByVal allowedFeeOT As Global.System.Decimal, ByVal patRespOT As Global.System.Decimal, ByVal primaryInsOT As Global.System.Decimal, ByVal secondaryInsOT As Global.System.Decimal, ByVal otherPartyOT As Global.System.Decimal) As sp_835Details_Result
        Dim detailsResult As New sp_835Details_Result()
        detailsResult.AllowedFeeOT = allowedFeeOT
        detailsResult.PatRespOT = patRespOT
        detailsResult.PrimaryInsOT = primaryInsOT
        detailsResult.SecondaryInsOT = secondaryInsOT
        detailsResult.OtherPartyOT = otherPartyOT
        Return detailsResult
    End Function

    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ServiceDate835() As Global.System.Nullable(Of Date)
        Get
            Return Me._ServiceDate835
        End Get
        Set
            Me.ReportPropertyChanging("ServiceDate835")
            Me._ServiceDate835 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceDate835")
        End Set
    End Property
    Private _ServiceDate835 As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ProcedureCode835() As String
        Get
            Return Me._ProcedureCode835
        End Get
        Set
            Me.ReportPropertyChanging("ProcedureCode835")
            Me._ProcedureCode835 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProcedureCode835")
        End Set
    End Property
    Private _ProcedureCode835 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PatientName835() As String
        Get
            Return Me._PatientName835
        End Get
        Set
            Me.ReportPropertyChanging("PatientName835")
            Me._PatientName835 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PatientName835")
        End Set
    End Property
    Private _PatientName835 As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ChargeAmt835() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._ChargeAmt835
        End Get
        Set
            Me.ReportPropertyChanging("ChargeAmt835")
            Me._ChargeAmt835 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChargeAmt835")
        End Set
    End Property
    Private _ChargeAmt835 As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AllowedAmt835() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._AllowedAmt835
        End Get
        Set
            Me.ReportPropertyChanging("AllowedAmt835")
            Me._AllowedAmt835 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AllowedAmt835")
        End Set
    End Property
    Private _AllowedAmt835 As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LinePayAmt835() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._LinePayAmt835
        End Get
        Set
            Me.ReportPropertyChanging("LinePayAmt835")
            Me._LinePayAmt835 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LinePayAmt835")
        End Set
    End Property
    Private _LinePayAmt835 As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AdjustAmt835() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._AdjustAmt835
        End Get
        Set
            Me.ReportPropertyChanging("AdjustAmt835")
            Me._AdjustAmt835 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AdjustAmt835")
        End Set
    End Property
    Private _AdjustAmt835 As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PatResp835() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._PatResp835
        End Get
        Set
            Me.ReportPropertyChanging("PatResp835")
            Me._PatResp835 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PatResp835")
        End Set
    End Property
    Private _PatResp835 As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ServiceDateOT() As Global.System.Nullable(Of Date)
        Get
            Return Me._ServiceDateOT
        End Get
        Set
            Me.ReportPropertyChanging("ServiceDateOT")
            Me._ServiceDateOT = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceDateOT")
        End Set
    End Property
    Private _ServiceDateOT As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ProcedureCodeOT() As String
        Get
            Return Me._ProcedureCodeOT
        End Get
        Set
            Me.ReportPropertyChanging("ProcedureCodeOT")
            Me._ProcedureCodeOT = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProcedureCodeOT")
        End Set
    End Property
    Private _ProcedureCodeOT As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PatientNameOT() As String
        Get
            Return Me._PatientNameOT
        End Get
        Set
            Me.ReportPropertyChanging("PatientNameOT")
            Me._PatientNameOT = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PatientNameOT")
        End Set
    End Property
    Private _PatientNameOT As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AllowedFeeOT() As Global.System.Decimal
        Get
            Return Me._AllowedFeeOT
        End Get
        Set
            Me.ReportPropertyChanging("AllowedFeeOT")
            Me._AllowedFeeOT = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AllowedFeeOT")
        End Set
    End Property
    Private _AllowedFeeOT As Global.System.Decimal
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PatRespOT() As Global.System.Decimal
        Get
            Return Me._PatRespOT
        End Get
        Set
            Me.ReportPropertyChanging("PatRespOT")
            Me._PatRespOT = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PatRespOT")
        End Set
    End Property
    Private _PatRespOT As Global.System.Decimal
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PrimaryInsOT() As Global.System.Decimal
        Get
            Return Me._PrimaryInsOT
        End Get
        Set
            Me.ReportPropertyChanging("PrimaryInsOT")
            Me._PrimaryInsOT = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PrimaryInsOT")
        End Set
    End Property
    Private _PrimaryInsOT As Global.System.Decimal
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SecondaryInsOT() As Global.System.Decimal
        Get
            Return Me._SecondaryInsOT
        End Get
        Set
            Me.ReportPropertyChanging("SecondaryInsOT")
            Me._SecondaryInsOT = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SecondaryInsOT")
        End Set
    End Property
    Private _SecondaryInsOT As Global.System.Decimal
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property OtherPartyOT() As Global.System.Decimal
        Get
            Return Me._OtherPartyOT
        End Get
        Set
            Me.ReportPropertyChanging("OtherPartyOT")
            Me._OtherPartyOT = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OtherPartyOT")
        End Set
    End Property
    Private _OtherPartyOT As Global.System.Decimal

    #End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Global.System.Data.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="TutorRemitsModel", Name:="sp_835ValidityChecks_Result")>
<Global.System.Serializable()>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>
Public Class sp_835ValidityChecks_Result
    Inherits Global.System.Data.Objects.DataClasses.ComplexObject
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LineItemControlNum() As String
        Get
            Return Me._LineItemControlNum
        End Get
        Set
            Me.ReportPropertyChanging("LineItemControlNum")
            Me._LineItemControlNum = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LineItemControlNum")
        End Set
    End Property
    Private _LineItemControlNum As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PatControlNum() As String
        Get
            Return Me._PatControlNum
        End Get
        Set
            Me.ReportPropertyChanging("PatControlNum")
            Me._PatControlNum = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PatControlNum")
        End Set
    End Property
    Private _PatControlNum As String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LinePaymentAmount() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._LinePaymentAmount
        End Get
        Set
            Me.ReportPropertyChanging("LinePaymentAmount")
            Me._LinePaymentAmount = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LinePaymentAmount")
        End Set
    End Property
    Private _LinePaymentAmount As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CtrnID() As Global.System.Nullable(Of Int32)
        Get
            Return Me._CtrnID
        End Get
        Set
            Me.ReportPropertyChanging("CtrnID")
            Me._CtrnID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnID")
        End Set
    End Property
    Private _CtrnID As Global.System.Nullable(Of Int32)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ClntID() As Global.System.Nullable(Of Int32)
        Get
            Return Me._ClntID
        End Get
        Set
            Me.ReportPropertyChanging("ClntID")
            Me._ClntID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClntID")
        End Set
    End Property
    Private _ClntID As Global.System.Nullable(Of Int32)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AdjAmount() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._AdjAmount
        End Get
        Set
            Me.ReportPropertyChanging("AdjAmount")
            Me._AdjAmount = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AdjAmount")
        End Set
    End Property
    Private _AdjAmount As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CCDiIDNetDue() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CCDiIDNetDue
        End Get
        Set
            Me.ReportPropertyChanging("CCDiIDNetDue")
            Me._CCDiIDNetDue = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDiIDNetDue")
        End Set
    End Property
    Private _CCDiIDNetDue As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property TranID() As Global.System.Nullable(Of Int32)
        Get
            Return Me._TranID
        End Get
        Set
            Me.ReportPropertyChanging("TranID")
            Me._TranID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TranID")
        End Set
    End Property
    Private _TranID As Global.System.Nullable(Of Int32)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AllowedAmt835() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._AllowedAmt835
        End Get
        Set
            Me.ReportPropertyChanging("AllowedAmt835")
            Me._AllowedAmt835 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AllowedAmt835")
        End Set
    End Property
    Private _AllowedAmt835 As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property OTAllowedAmt() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._OTAllowedAmt
        End Get
        Set
            Me.ReportPropertyChanging("OTAllowedAmt")
            Me._OTAllowedAmt = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OTAllowedAmt")
        End Set
    End Property
    Private _OTAllowedAmt As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PrimaryInsOT() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._PrimaryInsOT
        End Get
        Set
            Me.ReportPropertyChanging("PrimaryInsOT")
            Me._PrimaryInsOT = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PrimaryInsOT")
        End Set
    End Property
    Private _PrimaryInsOT As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SecondaryIns() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._SecondaryIns
        End Get
        Set
            Me.ReportPropertyChanging("SecondaryIns")
            Me._SecondaryIns = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SecondaryIns")
        End Set
    End Property
    Private _SecondaryIns As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CPolType() As String
        Get
            Return Me._CPolType
        End Get
        Set
            Me.ReportPropertyChanging("CPolType")
            Me._CPolType = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CPolType")
        End Set
    End Property
    Private _CPolType As String

    #End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Global.System.Data.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="TutorRemitsModel", Name:="sp_CalcBalanceForward_Result")>
<Global.System.Serializable()>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>
Public Class sp_CalcBalanceForward_Result
    Inherits Global.System.Data.Objects.DataClasses.ComplexObject
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FwdBalance() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FwdBalance
        End Get
        Set
            Me.ReportPropertyChanging("FwdBalance")
            Me._FwdBalance = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FwdBalance")
        End Set
    End Property
    Private _FwdBalance As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CurrentBalance() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CurrentBalance
        End Get
        Set
            Me.ReportPropertyChanging("CurrentBalance")
            Me._CurrentBalance = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CurrentBalance")
        End Set
    End Property
    Private _CurrentBalance As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PortionBalance() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._PortionBalance
        End Get
        Set
            Me.ReportPropertyChanging("PortionBalance")
            Me._PortionBalance = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PortionBalance")
        End Set
    End Property
    Private _PortionBalance As Global.System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PortionBalanceIns() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._PortionBalanceIns
        End Get
        Set
            Me.ReportPropertyChanging("PortionBalanceIns")
            Me._PortionBalanceIns = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PortionBalanceIns")
        End Set
    End Property
    Private _PortionBalanceIns As Global.System.Nullable(Of Decimal)

    #End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Global.System.Data.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="TutorRemitsModel", Name:="sp_PaymentMethodsList_Result")>
<Global.System.Serializable()>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>
Public Class sp_PaymentMethodsList_Result
    Inherits Global.System.Data.Objects.DataClasses.ComplexObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new sp_PaymentMethodsList_Result object.
    ''' </summary>
    ''' <param name="pMetID">Initial value of the PMetID property.</param>
    ''' <param name="pMetName">Initial value of the PMetName property.</param>
    Public Shared Function Createsp_PaymentMethodsList_Result(ByVal pMetID As Global.System.Int32, ByVal pMetName As Global.System.String) As sp_PaymentMethodsList_Result
        Dim methodResult As New sp_PaymentMethodsList_Result()
        methodResult.PMetID = pMetID
        methodResult.PMetName = pMetName
        Return methodResult
    End Function

    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PMetID() As Global.System.Int32
        Get
            Return Me._PMetID
        End Get
        Set
            Me.ReportPropertyChanging("PMetID")
            Me._PMetID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PMetID")
        End Set
    End Property
    Private _PMetID As Global.System.Int32
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PMetName() As Global.System.String
        Get
            Return Me._PMetName
        End Get
        Set
            Me.ReportPropertyChanging("PMetName")
            Me._PMetName = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PMetName")
        End Set
    End Property
    Private _PMetName As Global.System.String
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PMetType() As Global.System.Nullable(Of Int32)
        Get
            Return Me._PMetType
        End Get
        Set
            Me.ReportPropertyChanging("PMetType")
            Me._PMetType = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PMetType")
        End Set
    End Property
    Private _PMetType As Global.System.Nullable(Of Int32)

    #End Region

End Class
#End Region
