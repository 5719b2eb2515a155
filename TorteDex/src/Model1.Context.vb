' Gives the rest of the program one Entity Framework ObjectContext over the payment model. A
' constructor picks the connection, the ObjectSet properties expose four entity sets for querying
' and adding, and the function imports run stored procedures and return typed rows. Every
' constructor turns on lazy loading, so navigation properties on entities fetched through this
' context load their related rows on first access. Each ObjectSet is created on first read and
' then cached for the life of the context instance, while the AddTo methods and function imports
' call the base context directly.
Option Strict On
Option Explicit On

Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient

''' <summary>
''' Every entity set name and function name passed as a string below must exist in the
''' PaymentEntities container that each constructor hands to the base class, or the call that uses
''' it throws.
''' </summary>
Public Class PaymentEntities
    Inherits ObjectContext

    #Region "Constructors"

    Public Sub New()
        ' The name= form makes the base class look up the connection string named PaymentEntities
        ' in the application configuration, so construction fails if that entry is absent.
        MyBase.New("name=PaymentEntities", "PaymentEntities")
        ' Set in each constructor so all three behave alike; without it, navigation properties
        ' stay empty or Nothing until related data is loaded explicitly.
        Me.ContextOptions.LazyLoadingEnabled = True
    End Sub

    Public Sub New(ByVal connectionString As String)
        ' Takes a full entity connection string, with its metadata and provider parts, instead of
        ' a configuration name.
        MyBase.New(connectionString, "PaymentEntities")
        Me.ContextOptions.LazyLoadingEnabled = True
    End Sub

    Public Sub New(ByVal connection As EntityConnection)
        ' Uses an EntityConnection the caller has already built rather than creating one from a
        ' string.
        MyBase.New(connection, "PaymentEntities")
        Me.ContextOptions.LazyLoadingEnabled = True
    End Sub

    #End Region

    #Region "ObjectSet Properties"

    Public ReadOnly Property ClientTransactions() As ObjectSet(Of ClientTransaction)
        Get
            If _ClientTransactions Is Nothing Then
                ' The set is created once per context and reused on later reads; its field stays
                ' Nothing until this first read.
                _ClientTransactions = MyBase.CreateObjectSet(Of ClientTransaction)("ClientTransactions")
            End If
            Return _ClientTransactions
        End Get
    End Property
    Private _ClientTransactions As ObjectSet(Of ClientTransaction)

    Public ReadOnly Property CtrnChargeDistributions() As ObjectSet(Of CtrnChargeDistribution)
        Get
            If _CtrnChargeDistributions Is Nothing Then
                _CtrnChargeDistributions = MyBase.CreateObjectSet(Of CtrnChargeDistribution)("CtrnChargeDistributions")
            End If
            Return _CtrnChargeDistributions
        End Get
    End Property
    Private _CtrnChargeDistributions As ObjectSet(Of CtrnChargeDistribution)

    Public ReadOnly Property PaymentAllocations() As ObjectSet(Of PaymentAllocation)
        Get
            If _PaymentAllocations Is Nothing Then
                _PaymentAllocations = MyBase.CreateObjectSet(Of PaymentAllocation)("PaymentAllocations")
            End If
            Return _PaymentAllocations
        End Get
    End Property
    Private _PaymentAllocations As ObjectSet(Of PaymentAllocation)

    Public ReadOnly Property ETransactions() As ObjectSet(Of ETransaction)
        Get
            If _ETransactions Is Nothing Then
                _ETransactions = MyBase.CreateObjectSet(Of ETransaction)("ETransactions")
            End If
            Return _ETransactions
        End Get
    End Property
    Private _ETransactions As ObjectSet(Of ETransaction)

    #End Region
    #Region "AddTo Methods"

    ''' <summary>
    ''' Deprecated Method for adding a new object to the ClientTransactions EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToClientTransactions(ByVal clientTransaction As ClientTransaction)
        ' AddObject only puts the entity in the Added state; nothing is written until SaveChanges
        ' is called on this context.
        MyBase.AddObject("ClientTransactions", clientTransaction)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the CtrnChargeDistributions EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCtrnChargeDistributions(ByVal ctrnChargeDistribution As CtrnChargeDistribution)
        MyBase.AddObject("CtrnChargeDistributions", ctrnChargeDistribution)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the PaymentAllocations EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToPaymentAllocations(ByVal paymentAllocation As PaymentAllocation)
        MyBase.AddObject("PaymentAllocations", paymentAllocation)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the ETransactions EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToETransactions(ByVal eTransaction As ETransaction)
        MyBase.AddObject("ETransactions", eTransaction)
    End Sub

    #End Region
    #Region "Function Imports"

    Public Function sp_835ValidityChecks(ByVal serviceLineKey As Nullable(Of Integer)) As ObjectResult(Of sp_835ValidityChecks_Result)
        Dim serviceLineKeyParameter As ObjectParameter
        If serviceLineKey.HasValue Then
            ' A value is sent as an Integer parameter under the name ServiceLineKey, which the
            ' stored procedure mapping expects.
            serviceLineKeyParameter = New ObjectParameter("ServiceLineKey", serviceLineKey)
        Else
            ' With no value, the parameter is declared by type only, so the procedure receives a
            ' database null rather than an untyped parameter.
            serviceLineKeyParameter = New ObjectParameter("ServiceLineKey", GetType(Integer))
        End If
    
        ' The returned ObjectResult reads from the database as it is enumerated and can be
        ' enumerated only once, so copy it to a list if the rows are needed again.
        Return MyBase.ExecuteFunction(Of sp_835ValidityChecks_Result)("sp_835ValidityChecks", serviceLineKeyParameter)
    End Function

    Public Function sp_835Details(ByVal serviceLineKey As Nullable(Of Integer)) As ObjectResult(Of sp_835Details_Result)
        Dim serviceLineKeyParameter As ObjectParameter
        If serviceLineKey.HasValue Then
            serviceLineKeyParameter = New ObjectParameter("ServiceLineKey", serviceLineKey)
        Else
            serviceLineKeyParameter = New ObjectParameter("ServiceLineKey", GetType(Integer))
        End If
    
        Return MyBase.ExecuteFunction(Of sp_835Details_Result)("sp_835Details", serviceLineKeyParameter)
    End Function

    ''' <summary>
    ''' Each argument is resolved on its own, e.g. sp_CalcBalanceForward(42, Nothing) sends ClntID =
    ''' 42 and CPolID as a typed Integer null.
    ''' </summary>
    Public Function sp_CalcBalanceForward(ByVal clntID As Nullable(Of Integer), ByVal cPolID As Nullable(Of Integer)) As ObjectResult(Of sp_CalcBalanceForward_Result)
        Dim clntIDParameter As ObjectParameter
        If clntID.HasValue Then
            clntIDParameter = New ObjectParameter("ClntID", clntID)
        Else
            clntIDParameter = New ObjectParameter("ClntID", GetType(Integer))
        End If
    
        Dim cPolIDParameter As ObjectParameter
        If cPolID.HasValue Then
            cPolIDParameter = New ObjectParameter("CPolID", cPolID)
        Else
            cPolIDParameter = New ObjectParameter("CPolID", GetType(Integer))
        End If
    
        Return MyBase.ExecuteFunction(Of sp_CalcBalanceForward_Result)("sp_CalcBalanceForward", clntIDParameter, cPolIDParameter)
    End Function

    Public Function sp_PaymentMethodsList() As ObjectResult(Of sp_PaymentMethodsList_Result)
        ' Takes no arguments, so the procedure is executed with no parameters at all.
        Return MyBase.ExecuteFunction(Of sp_PaymentMethodsList_Result)("sp_PaymentMethodsList")
    End Function

    #End Region
End Class
