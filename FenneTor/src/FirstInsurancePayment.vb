' Defines the Entity Framework entity for the OTModel FirstInsurancePayment type. It is keyed by
' CtrnIdCharge, has an optional CtrnInsrPaidPrimeDate, and holds a collection of related
' InsuranceDistribution entities. Scalar values live in private fields, and each write is reported
' to the inherited change tracker before and after it happens. The navigation property keeps
' nothing in fields and hands all relationship storage to the RelationshipManager.
' CreateFirstInsurancePayment builds an instance with only its key set.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()> _
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
<EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="FirstInsurancePayment")> _
Public Class FirstInsurancePayment
    Inherits System.Data.Objects.DataClasses.EntityObject

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    '''<summary>
    '''There are no comments for Property CtrnIdCharge in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CtrnIdCharge() As Integer

        Get
            Return Me._CtrnIdCharge
        End Get
        Set
            ' Only a differing value is reported, so assigning the current key again raises no
            ' change events. A same-value assignment on an attached entity therefore never reaches
            ' the tracker's key-change handling.
            If (Me._CtrnIdCharge <> value) Then
                Me.ReportPropertyChanging("CtrnIdCharge")
                Me._CtrnIdCharge = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CtrnIdCharge")
            End If
        End Set
    End Property
    Private _CtrnIdCharge As Integer

    '''<summary>
    '''There are no comments for Property CtrnInsrPaidPrimeDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CtrnInsrPaidPrimeDate() As Nullable(Of Date)

        Get
            Return Me._CtrnInsrPaidPrimeDate
        End Get
        Set
            ' Unlike the key setter, this one reports on every assignment, even of the current
            ' value or Nothing, so any write goes through the tracker.
            Me.ReportPropertyChanging("CtrnInsrPaidPrimeDate")
            Me._CtrnInsrPaidPrimeDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CtrnInsrPaidPrimeDate")
        End Set
    End Property
    Private _CtrnInsrPaidPrimeDate As Nullable(Of Date)

    #Region "Factory Method"

    '''<summary>
    '''Create a new FirstInsurancePayment object.
    '''</summary>
    Public Shared Function CreateFirstInsurancePayment(ctrnIdCharge As Integer) As FirstInsurancePayment

        ' The key field starts at 0. CreateFirstInsurancePayment(0) therefore skips the key
        ' setter's notifications, while 42 reports a change from 0 to 42. CtrnInsrPaidPrimeDate
        ' stays Nothing either way.
        Dim newPayment As New FirstInsurancePayment()
        newPayment.CtrnIdCharge = ctrnIdCharge
        Return newPayment
    End Function

    #End Region

    #Region "Navigation Properties"

    '''<summary>
    '''There are no comments for InsuranceDistribution in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "InsuranceDistributionFirstInsurancePayment", "InsuranceDistribution")>  _
    Public Property InsuranceDistribution() As System.Data.Objects.DataClasses.EntityCollection(Of InsuranceDistribution)

        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of InsuranceDistribution)("OTModel.InsuranceDistributionFirstInsurancePayment", "InsuranceDistribution")
        End Get
        Set
            ' Assigning Nothing is ignored and keeps the collection the RelationshipManager
            ' already holds. The getter does not return Nothing, because GetRelatedCollection
            ' creates an empty collection on first use.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of InsuranceDistribution)("OTModel.InsuranceDistributionFirstInsurancePayment", "InsuranceDistribution", value)
            End If
        End Set
    End Property

    #End Region

End Class
