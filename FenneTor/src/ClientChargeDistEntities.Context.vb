' Exposes ClientChargeDistribution rows through an Entity Framework ObjectContext whose default
' container is ClientChargeDistEntities. Each of the three constructors turns on lazy loading. The
' entity set is built on first access and then reused.
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses

Public Class ClientChargeDistEntities
    Inherits ObjectContext
    Private _ClientChargeDistributions As ObjectSet(Of ClientChargeDistribution)

    #Region "Constructors"

    Public Sub New()
        ' "name=ClientChargeDistEntities" makes Entity Framework read the named connection string
        ' from the application configuration.
        MyBase.New("name=ClientChargeDistEntities", "ClientChargeDistEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "ClientChargeDistEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    Public Sub New(ByVal connection As EntityConnection)
        MyBase.New(connection, "ClientChargeDistEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    #End Region

    Public ReadOnly Property ClientChargeDistributions() As ObjectSet(Of ClientChargeDistribution)
        Get
            ' Creating the set lazily means each context builds it once, and later reads return
            ' the same ObjectSet instance.
            if (_ClientChargeDistributions Is Nothing) then
                _ClientChargeDistributions = MyBase.CreateObjectSet (Of ClientChargeDistribution)("ClientChargeDistributions")
            End If

            return _ClientChargeDistributions
        End Get
    End Property

    Public Sub AddToClientChargeDistributions(ByVal clientChargeDistribution As ClientChargeDistribution)
        ' AddObject puts the entity in the Added state, so SaveChanges inserts it.
        MyBase.AddObject("ClientChargeDistributions", clientChargeDistribution)
    End Sub

End Class
