' Defines the PaperClaimServiceLine entity as an Entity Framework EntityObject with an integer
' key, a set of nullable integer, date, string and decimal values, and a reference to one
' PaperClaimBilling. Each setter brackets its field write with ReportPropertyChanging and
' ReportPropertyChanged, so an ObjectContext tracking the object records the change. Only the key
' setter checks for an unchanged value first. The related billing is reached in two ways that
' share one EntityReference from the relationship manager: PaperClaimBilling gives the entity
' itself, and PaperClaimBillingReference gives the reference object for loading or attaching.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization

''' <summary>
''' EdmEntityType ties this class to the PaperClaimServiceLine type in the TorteDex model namespace,
''' so renaming either side breaks the mapping.
''' </summary>
<Serializable()>
<DataContract(IsReference:=True)>
<EdmEntityType(NamespaceName:="TorteDex", Name:="PaperClaimServiceLine")>
Public Class PaperClaimServiceLine
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new PaperClaimServiceLine object.
    ''' </summary>
    ''' <param name="serviceLineKey">Initial value of ServiceLineKey.</param>
    Public Shared Function CreatePaperClaimServiceLine(serviceLineKey As Integer) As PaperClaimServiceLine
        Dim paperClaimServiceLine As New PaperClaimServiceLine()
        ' Only the non-nullable key is required; every other property, including the billing
        ' reference, starts empty.
        paperClaimServiceLine.ServiceLineKey = serviceLineKey
        Return paperClaimServiceLine
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' EntityKeyProperty marks ServiceLineKey as the identity the context uses to track this
    ''' object, so two loaded lines with the same key are treated as one.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property ServiceLineKey As Integer
        Get
            Return _ServiceLineKey
        End Get
        Set(value As Integer)
            ' Reporting is skipped when the key is unchanged, because the change tracker rejects
            ' key changes on a tracked object; assigning the same key again therefore does not
            ' throw.
            If (_ServiceLineKey <> value) Then
                ReportPropertyChanging("ServiceLineKey")
                _ServiceLineKey = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ServiceLineKey")
            End If
        End Set
    End Property
    Private _ServiceLineKey As Integer

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property BillingKey As Nullable(Of Integer)
        Get
            Return _BillingKey
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("BillingKey")
            ' SetValidValue passes a nullable value type through unchanged, so Nothing is stored
            ' as Nothing for every nullable integer, date and decimal property here.
            _BillingKey = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BillingKey")
        End Set
    End Property
    Private _BillingKey As Nullable(Of Integer)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property OTDistID As Nullable(Of Integer)
        Get
            Return _OTDistID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("OTDistID")
            _OTDistID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OTDistID")
        End Set
    End Property
    Private _OTDistID As Nullable(Of Integer)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property bx24SupplementalInfo As String
        Get
            Return _bx24SupplementalInfo
        End Get
        Set(value As String)
            ReportPropertyChanging("bx24SupplementalInfo")
            ' The second argument True allows Nothing; with False, SetValidValue would throw on a
            ' null string, which would contradict IsNullable:=True in the attribute above.
            _bx24SupplementalInfo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("bx24SupplementalInfo")
        End Set
    End Property
    Private _bx24SupplementalInfo As String

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property bx24FromDate As Nullable(Of DateTime)
        Get
            Return _bx24FromDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("bx24FromDate")
            ' bx24FromDate and bx24ToDate are set independently, and nothing in this class checks
            ' their order.
            _bx24FromDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("bx24FromDate")
        End Set
    End Property
    Private _bx24FromDate As Nullable(Of DateTime)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property bx24ToDate As Nullable(Of DateTime)
        Get
            Return _bx24ToDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("bx24ToDate")
            _bx24ToDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("bx24ToDate")
        End Set
    End Property
    Private _bx24ToDate As Nullable(Of DateTime)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property bx24PlaceOfSvc As String
        Get
            Return _bx24PlaceOfSvc
        End Get
        Set(value As String)
            ReportPropertyChanging("bx24PlaceOfSvc")
            ' No length or format check happens here; any string, including an empty one, is
            ' stored as given.
            _bx24PlaceOfSvc = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("bx24PlaceOfSvc")
        End Set
    End Property
    Private _bx24PlaceOfSvc As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property bx24EMG As String
        Get
            Return _bx24EMG
        End Get
        Set(value As String)
            ReportPropertyChanging("bx24EMG")
            _bx24EMG = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("bx24EMG")
        End Set
    End Property
    Private _bx24EMG As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property bx24CPT As String
        Get
            Return _bx24CPT
        End Get
        Set(value As String)
            ReportPropertyChanging("bx24CPT")
            ' bx24CPT and bx24CPTMod are separate strings, and setting one does not touch the
            ' other.
            _bx24CPT = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("bx24CPT")
        End Set
    End Property
    Private _bx24CPT As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property bx24CPTMod As String
        Get
            Return _bx24CPTMod
        End Get
        Set(value As String)
            ReportPropertyChanging("bx24CPTMod")
            _bx24CPTMod = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("bx24CPTMod")
        End Set
    End Property
    Private _bx24CPTMod As String

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property bx24DiagPointer As String
        Get
            Return _bx24DiagPointer
        End Get
        Set(value As String)
            ReportPropertyChanging("bx24DiagPointer")
            ' Stored as text rather than a number, so any characters the caller supplies are kept
            ' as is.
            _bx24DiagPointer = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("bx24DiagPointer")
        End Set
    End Property
    Private _bx24DiagPointer As String

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property bx24Units As Nullable(Of Integer)
        Get
            Return _bx24Units
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("bx24Units")
            ' Any integer value, including zero or a negative one, is accepted; the setter only
            ' reports and stores it.
            _bx24Units = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("bx24Units")
        End Set
    End Property
    Private _bx24Units As Nullable(Of Integer)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property bx24EPSDT As String
        Get
            Return _bx24EPSDT
        End Get
        Set(value As String)
            ReportPropertyChanging("bx24EPSDT")
            _bx24EPSDT = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("bx24EPSDT")
        End Set
    End Property
    Private _bx24EPSDT As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property bx24RendSecIDType As String
        Get
            Return _bx24RendSecIDType
        End Get
        Set(value As String)
            ReportPropertyChanging("bx24RendSecIDType")
            _bx24RendSecIDType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("bx24RendSecIDType")
        End Set
    End Property
    Private _bx24RendSecIDType As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property bx24RendSecID As String
        Get
            Return _bx24RendSecID
        End Get
        Set(value As String)
            ReportPropertyChanging("bx24RendSecID")
            _bx24RendSecID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("bx24RendSecID")
        End Set
    End Property
    Private _bx24RendSecID As String

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property bx24RendNPI As String
        Get
            Return _bx24RendNPI
        End Get
        Set(value As String)
            ReportPropertyChanging("bx24RendNPI")
            _bx24RendNPI = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("bx24RendNPI")
        End Set
    End Property
    Private _bx24RendNPI As String

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property AmountPaid As Nullable(Of Decimal)
        Get
            Return _AmountPaid
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("AmountPaid")
            ' AmountPaid, ChargeAmount and AmountDue are each set on their own; nothing in this
            ' class derives AmountDue from the other two or checks them against each other.
            _AmountPaid = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AmountPaid")
        End Set
    End Property
    Private _AmountPaid As Nullable(Of Decimal)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ChargeAmount As Nullable(Of Decimal)
        Get
            Return _ChargeAmount
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("ChargeAmount")
            _ChargeAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChargeAmount")
        End Set
    End Property
    Private _ChargeAmount As Nullable(Of Decimal)

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property AmountDue As Nullable(Of Decimal)
        Get
            Return _AmountDue
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("AmountDue")
            _AmountDue = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AmountDue")
        End Set
    End Property
    Private _AmountDue As Nullable(Of Decimal)

    #End Region
    #Region "Navigation Properties"

    ''' <summary>
    ''' Like the collection on the header side, this property is kept out of XML and SOAP
    ''' serialization but included in DataContract serialization.
    ''' </summary>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("TorteDex", "PaperClaimBillingPaperClaimServiceLine", "PaperClaimBilling")>
    <SoapIgnore()>
    <XmlIgnore()>
    Public Property PaperClaimBilling As PaperClaimBilling
        Get
            ' Returns the Value of the shared EntityReference, which is Nothing when no billing is
            ' related or none has been loaded; with lazy loading on in the context, this read can
            ' query the database.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaperClaimBilling)("TorteDex.PaperClaimBillingPaperClaimServiceLine", "PaperClaimBilling").Value
        End Get
        Set
            ' Assigning writes through the same EntityReference, so the change is seen by both
            ' navigation properties, and assigning Nothing removes the relationship to the
            ' billing.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaperClaimBilling)("TorteDex.PaperClaimBillingPaperClaimServiceLine", "PaperClaimBilling").Value = value
        End Set
    End Property

    <DataMember()>
    <Browsable(False)>
    Public Property PaperClaimBillingReference As EntityReference(Of PaperClaimBilling)
        Get
            ' Exposes the EntityReference itself so callers can check IsLoaded or call Load
            ' explicitly; Browsable(False) keeps it out of design-time property grids.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaperClaimBilling)("TorteDex.PaperClaimBillingPaperClaimServiceLine", "PaperClaimBilling")
        End Get
        Set
            ' An assignment of Nothing is ignored; a non-null reference is attached through
            ' InitializeRelatedReference, which lets a serializer restore the relationship.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaperClaimBilling)("TorteDex.PaperClaimBillingPaperClaimServiceLine", "PaperClaimBilling", value)
            End If
        End Set
    End Property

    #End Region

End Class
