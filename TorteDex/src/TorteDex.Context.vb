' Defines the Entity Framework object context for the PaperClaimEntities container, exposing its
' four entity sets for queries and for adding new entities. Each constructor picks a connection
' source and turns on lazy loading. The set properties create their ObjectSet on first use and
' cache it. The AddTo methods queue entities for insertion by set name, so those names must match
' the container's entity sets.
Option Strict Off
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses

Public Class PaperClaimEntities
    Inherits ObjectContext

    #Region "Constructors"

    Public Sub New()
        ' The "name=" prefix makes the first argument a lookup of a connection string in the
        ' application configuration. The second argument sets the default container, so set names
        ' such as "PaperClaimBillings" resolve without a prefix.
        MyBase.New("name=PaperClaimEntities", "PaperClaimEntities")
        ' Every constructor enables lazy loading, so navigation properties of tracked entities
        ' fetch related data on first access.
        Me.ContextOptions.LazyLoadingEnabled = True
    End Sub

    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "PaperClaimEntities")
        Me.ContextOptions.LazyLoadingEnabled = True
    End Sub

    Public Sub New(ByVal connection As EntityConnection)
        MyBase.New(connection, "PaperClaimEntities")
        Me.ContextOptions.LazyLoadingEnabled = True
    End Sub

    #End Region

    #Region "ObjectSet Properties"

    Public ReadOnly Property PaperClaimBillings() As ObjectSet(Of PaperClaimBilling)
        Get
            ' The set is created on the first read and stored, so later reads return the same
            ' ObjectSet instance.
            If (Me._PaperClaimBillings Is Nothing) Then
                Me._PaperClaimBillings = Me.CreateObjectSet(Of PaperClaimBilling)("PaperClaimBillings")
            End If
            Return Me._PaperClaimBillings
        End Get
    End Property
    Private _PaperClaimBillings As ObjectSet(Of PaperClaimBilling)

    Public ReadOnly Property PaperClaimHeaders() As ObjectSet(Of PaperClaimHeader)
        Get
            If (Me._PaperClaimHeaders Is Nothing) Then
                Me._PaperClaimHeaders = Me.CreateObjectSet(Of PaperClaimHeader)("PaperClaimHeaders")
            End If
            Return Me._PaperClaimHeaders
        End Get
    End Property
    Private _PaperClaimHeaders As ObjectSet(Of PaperClaimHeader)

    Public ReadOnly Property PaperClaimServiceLines() As ObjectSet(Of PaperClaimServiceLine)
        Get
            If (Me._PaperClaimServiceLines Is Nothing) Then
                Me._PaperClaimServiceLines = Me.CreateObjectSet(Of PaperClaimServiceLine)("PaperClaimServiceLines")
            End If
            Return Me._PaperClaimServiceLines
        End Get
    End Property
    Private _PaperClaimServiceLines As ObjectSet(Of PaperClaimServiceLine)

    Public ReadOnly Property CMS15000212() As ObjectSet(Of CMS15000212)
        Get
            If (Me._CMS15000212 Is Nothing) Then
                Me._CMS15000212 = Me.CreateObjectSet(Of CMS15000212)("CMS15000212")
            End If
            Return Me._CMS15000212
        End Get
    End Property
    Private _CMS15000212 As ObjectSet(Of CMS15000212)

    #End Region
    #Region "AddTo Methods"

    Public Sub AddToPaperClaimBillings(ByVal paperClaimBilling As PaperClaimBilling)
        ' AddObject marks the entity Added under this set name; nothing is written until
        ' SaveChanges is called.
        Me.AddObject("PaperClaimBillings", paperClaimBilling)
    End Sub

    Public Sub AddToPaperClaimHeaders(ByVal paperClaimHeader As PaperClaimHeader)
        Me.AddObject("PaperClaimHeaders", paperClaimHeader)
    End Sub

    Public Sub AddToPaperClaimServiceLines(ByVal paperClaimServiceLine As PaperClaimServiceLine)
        Me.AddObject("PaperClaimServiceLines", paperClaimServiceLine)
    End Sub

    Public Sub AddToCMS15000212(ByVal cMS15000212 As CMS15000212)
        Me.AddObject("CMS15000212", cMS15000212)
    End Sub

    #End Region

End Class
