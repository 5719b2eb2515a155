Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization


Public Class ElectronicClaimEntities
    Inherits ObjectContext
    
    Public Sub New()
        MyBase.New("name=ElectronicClaimEntities", "ElectronicClaimEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub
    
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "ElectronicClaimEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub
    
    Public Sub New(ByVal connection As EntityConnection)
        MyBase.New(connection, "ElectronicClaimEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub
    
    Public ReadOnly Property BillingInfoes() As ObjectSet(Of BillingInfo)
        Get
            If (Me._BillingInfoes Is Nothing) Then
                Me._BillingInfoes = MyBase.CreateObjectSet(Of BillingInfo)("BillingInfoes")
            End If
            Return Me._BillingInfoes
        End Get
    End Property
    Private _BillingInfoes As ObjectSet(Of BillingInfo)
    
    Public ReadOnly Property DependentInfoes() As ObjectSet(Of DependentInfo)
        Get
            If (Me._DependentInfoes Is Nothing) Then
                Me._DependentInfoes = MyBase.CreateObjectSet(Of DependentInfo)("DependentInfoes")
            End If
            Return Me._DependentInfoes
        End Get
    End Property
    Private _DependentInfoes As ObjectSet(Of DependentInfo)
    
    Public ReadOnly Property FuncGroups() As ObjectSet(Of FuncGroup)
        Get
            If (Me._FuncGroups Is Nothing) Then
                Me._FuncGroups = MyBase.CreateObjectSet(Of FuncGroup)("FuncGroups")
            End If
            Return Me._FuncGroups
        End Get
    End Property
    Private _FuncGroups As ObjectSet(Of FuncGroup)
    
    Public ReadOnly Property Headers() As ObjectSet(Of Header)
        Get
            If (Me._Headers Is Nothing) Then
                Me._Headers = MyBase.CreateObjectSet(Of Header)("Headers")
            End If
            Return Me._Headers
        End Get
    End Property
    Private _Headers As ObjectSet(Of Header)
    
    Public ReadOnly Property Interchanges() As ObjectSet(Of Interchange)
        Get
            If (Me._Interchanges Is Nothing) Then
                Me._Interchanges = MyBase.CreateObjectSet(Of Interchange)("Interchanges")
            End If
            Return Me._Interchanges
        End Get
    End Property
    Private _Interchanges As ObjectSet(Of Interchange)
    
    Public ReadOnly Property ServiceInfoes() As ObjectSet(Of ServiceInfo)
        Get
            If (Me._ServiceInfoes Is Nothing) Then
                Me._ServiceInfoes = MyBase.CreateObjectSet(Of ServiceInfo)("ServiceInfoes")
            End If
            Return Me._ServiceInfoes
        End Get
    End Property
    Private _ServiceInfoes As ObjectSet(Of ServiceInfo)
    
    Public ReadOnly Property SubscriberInfoes() As ObjectSet(Of SubscriberInfo)
        Get
            If (Me._SubscriberInfoes Is Nothing) Then
                Me._SubscriberInfoes = MyBase.CreateObjectSet(Of SubscriberInfo)("SubscriberInfoes")
            End If
            Return Me._SubscriberInfoes
        End Get
    End Property
    Private _SubscriberInfoes As ObjectSet(Of SubscriberInfo)
    
    Public ReadOnly Property ClaimDetails() As ObjectSet(Of ClaimDetail)
        Get
            If (Me._ClaimDetails Is Nothing) Then
                Me._ClaimDetails = MyBase.CreateObjectSet(Of ClaimDetail)("ClaimDetails")
            End If
            Return Me._ClaimDetails
        End Get
    End Property
    Private _ClaimDetails As ObjectSet(Of ClaimDetail)
    
    Public ReadOnly Property FilingHistories() As ObjectSet(Of FilingHistory)
        Get
            If (Me._FilingHistories Is Nothing) Then
                Me._FilingHistories = MyBase.CreateObjectSet(Of FilingHistory)("FilingHistories")
            End If
            Return Me._FilingHistories
        End Get
    End Property
    Private _FilingHistories As ObjectSet(Of FilingHistory)
    
    Public Sub AddToBillingInfoes(ByVal billingInfo As BillingInfo)
        MyBase.AddObject("BillingInfoes", billingInfo)
    End Sub
    
    Public Sub AddToDependentInfoes(ByVal dependentInfo As DependentInfo)
        MyBase.AddObject("DependentInfoes", dependentInfo)
    End Sub
    
    Public Sub AddToFuncGroups(ByVal funcGroup As FuncGroup)
        MyBase.AddObject("FuncGroups", funcGroup)
    End Sub
    
    Public Sub AddToHeaders(ByVal header As Header)
        MyBase.AddObject("Headers", header)
    End Sub
    
    Public Sub AddToInterchanges(ByVal interchange As Interchange)
        MyBase.AddObject("Interchanges", interchange)
    End Sub
    
    Public Sub AddToServiceInfoes(ByVal serviceInfo As ServiceInfo)
        MyBase.AddObject("ServiceInfoes", serviceInfo)
    End Sub
    
    Public Sub AddToSubscriberInfoes(ByVal subscriberInfo As SubscriberInfo)
        MyBase.AddObject("SubscriberInfoes", subscriberInfo)
    End Sub
    
    Public Sub AddToClaimDetails(ByVal claimDetail As ClaimDetail)
        MyBase.AddObject("ClaimDetails", claimDetail)
    End Sub
    
    Public Sub AddToFilingHistories(ByVal filingHistory As FilingHistory)
        MyBase.AddObject("FilingHistories", filingHistory)
    End Sub
End Class
