' Defines the ObjectContext for the RemitsEntities container: it opens the model's connection,
' turns on lazy loading, and offers one ObjectSet per entity set plus an AddTo method for each.
' Queries start from the ObjectSet properties, which are created on first use and then cached for
' the life of the context. The AddTo methods put new entities into the Added state, and they
' become rows only when SaveChanges runs on this context. Because lazy loading is set in all three
' constructors, the navigation properties on entities tracked here load their related rows on
' first read.
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses

Public Class RemitsEntities
    Inherits System.Data.Objects.ObjectContext
    ''' <summary>
    ''' Uses the connection string named RemitsEntities from the application configuration file,
    ''' with RemitsEntities as the default container name for the entity set names below.
    ''' </summary>
    Public Sub New()
        ' The "name=" form makes the base class look the connection up by name in configuration
        ' instead of parsing it as a full connection string.
        MyBase.New("name=RemitsEntities", "RemitsEntities")
        ' Each constructor sets this, so reading a navigation property such as
        ' RemitClaimDetail.Value on a tracked entity sends a query when the related data is not
        ' yet loaded.
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub
    ''' <summary>
    ''' Takes an explicit entity connection string in place of the configured one; the container
    ''' name is still RemitsEntities.
    ''' </summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "RemitsEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub
    ''' <summary>
    ''' Wraps an existing EntityConnection, for example one a caller wants to share or open itself.
    ''' </summary>
    Public Sub New(ByVal connection As EntityConnection)
        MyBase.New(connection, "RemitsEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub
    ''' <summary>
    ''' Every set property follows the same pattern: the ObjectSet is created on the first read and
    ''' stored, so later reads return the same instance.
    ''' </summary>
    Public ReadOnly Property RemitClaimAdjustments() As ObjectSet(Of Global.TorteDex.RemitClaimAdjustment)
        Get
            If (Me._RemitClaimAdjustments Is Nothing) Then
                ' The string passed to CreateObjectSet must match an entity set name in the
                ' RemitsEntities container, or creating the set fails.
                Me._RemitClaimAdjustments = MyBase.CreateObjectSet(Of Global.TorteDex.RemitClaimAdjustment)("RemitClaimAdjustments")
            End If
            Return Me._RemitClaimAdjustments
        End Get
    End Property
    ''' <summary>
    ''' Stays Nothing until RemitClaimAdjustments is first read.
    ''' </summary>
    Private _RemitClaimAdjustments As ObjectSet(Of Global.TorteDex.RemitClaimAdjustment)

    Public ReadOnly Property RemitClaimAmounts() As ObjectSet(Of Global.TorteDex.RemitClaimAmount)
        Get
            If (Me._RemitClaimAmounts Is Nothing) Then
                Me._RemitClaimAmounts = MyBase.CreateObjectSet(Of Global.TorteDex.RemitClaimAmount)("RemitClaimAmounts")
            End If
            Return Me._RemitClaimAmounts
        End Get
    End Property
    Private _RemitClaimAmounts As ObjectSet(Of Global.TorteDex.RemitClaimAmount)

    Public ReadOnly Property RemitClaimDetails() As ObjectSet(Of Global.TorteDex.RemitClaimDetail)
        Get
            If (Me._RemitClaimDetails Is Nothing) Then
                Me._RemitClaimDetails = MyBase.CreateObjectSet(Of Global.TorteDex.RemitClaimDetail)("RemitClaimDetails")
            End If
            Return Me._RemitClaimDetails
        End Get
    End Property
    Private _RemitClaimDetails As ObjectSet(Of Global.TorteDex.RemitClaimDetail)

    Public ReadOnly Property RemitClaimHeaders() As ObjectSet(Of Global.TorteDex.RemitClaimHeader)
        Get
            If (Me._RemitClaimHeaders Is Nothing) Then
                Me._RemitClaimHeaders = MyBase.CreateObjectSet(Of Global.TorteDex.RemitClaimHeader)("RemitClaimHeaders")
            End If
            Return Me._RemitClaimHeaders
        End Get
    End Property
    Private _RemitClaimHeaders As ObjectSet(Of Global.TorteDex.RemitClaimHeader)

    Public ReadOnly Property RemitServiceLineAdjustments() As ObjectSet(Of Global.TorteDex.RemitServiceLineAdjustment)
        Get
            If (Me._RemitServiceLineAdjustments Is Nothing) Then
                Me._RemitServiceLineAdjustments = MyBase.CreateObjectSet(Of Global.TorteDex.RemitServiceLineAdjustment)("RemitServiceLineAdjustments")
            End If
            Return Me._RemitServiceLineAdjustments
        End Get
    End Property
    Private _RemitServiceLineAdjustments As ObjectSet(Of Global.TorteDex.RemitServiceLineAdjustment)

    Public ReadOnly Property RemitServiceLineAmounts() As ObjectSet(Of Global.TorteDex.RemitServiceLineAmount)
        Get
            If (Me._RemitServiceLineAmounts Is Nothing) Then
                Me._RemitServiceLineAmounts = MyBase.CreateObjectSet(Of Global.TorteDex.RemitServiceLineAmount)("RemitServiceLineAmounts")
            End If
            Return Me._RemitServiceLineAmounts
        End Get
    End Property
    Private _RemitServiceLineAmounts As ObjectSet(Of Global.TorteDex.RemitServiceLineAmount)

    Public ReadOnly Property RemitServiceLineDetails() As ObjectSet(Of Global.TorteDex.RemitServiceLineDetail)
        Get
            If (Me._RemitServiceLineDetails Is Nothing) Then
                Me._RemitServiceLineDetails = MyBase.CreateObjectSet(Of Global.TorteDex.RemitServiceLineDetail)("RemitServiceLineDetails")
            End If
            Return Me._RemitServiceLineDetails
        End Get
    End Property
    Private _RemitServiceLineDetails As ObjectSet(Of Global.TorteDex.RemitServiceLineDetail)

    Public ReadOnly Property RemitServiceLineRemarks() As ObjectSet(Of Global.TorteDex.RemitServiceLineRemark)
        Get
            If (Me._RemitServiceLineRemarks Is Nothing) Then
                Me._RemitServiceLineRemarks = MyBase.CreateObjectSet(Of Global.TorteDex.RemitServiceLineRemark)("RemitServiceLineRemarks")
            End If
            Return Me._RemitServiceLineRemarks
        End Get
    End Property
    Private _RemitServiceLineRemarks As ObjectSet(Of Global.TorteDex.RemitServiceLineRemark)

    Public ReadOnly Property RemitHeaders() As ObjectSet(Of Global.TorteDex.RemitHeader)
        Get
            If (Me._RemitHeaders Is Nothing) Then
                Me._RemitHeaders = MyBase.CreateObjectSet(Of Global.TorteDex.RemitHeader)("RemitHeaders")
            End If
            Return Me._RemitHeaders
        End Get
    End Property
    Private _RemitHeaders As ObjectSet(Of Global.TorteDex.RemitHeader)

    ''' <summary>
    ''' This set exposes qryRemitAdjPatientResponsibility entities keyed by ServiceLineKey, so rows
    ''' that share a ServiceLineKey resolve to a single tracked object.
    ''' </summary>
    Public ReadOnly Property qryRemitAdjPatientResponsibilities() As ObjectSet(Of Global.TorteDex.qryRemitAdjPatientResponsibility)
        Get
            If (Me._qryRemitAdjPatientResponsibilities Is Nothing) Then
                Me._qryRemitAdjPatientResponsibilities = MyBase.CreateObjectSet(Of Global.TorteDex.qryRemitAdjPatientResponsibility)("qryRemitAdjPatientResponsibilities")
            End If
            Return Me._qryRemitAdjPatientResponsibilities
        End Get
    End Property
    Private _qryRemitAdjPatientResponsibilities As ObjectSet(Of Global.TorteDex.qryRemitAdjPatientResponsibility)

    ''' <summary>
    ''' AddObject puts the entity into the RemitClaimAdjustments set in the Added state; the
    ''' database insert happens only on SaveChanges.
    ''' </summary>
    Public Sub AddToRemitClaimAdjustments(ByVal remitClaimAdjustment As RemitClaimAdjustment)
        MyBase.AddObject("RemitClaimAdjustments", remitClaimAdjustment)
    End Sub
    Public Sub AddToRemitClaimAmounts(ByVal remitClaimAmount As RemitClaimAmount)
        MyBase.AddObject("RemitClaimAmounts", remitClaimAmount)
    End Sub
    ''' <summary>
    ''' A detail added here is inserted along with any adjustments or amounts that are already
    ''' linked to it and also added to this context.
    ''' </summary>
    Public Sub AddToRemitClaimDetails(ByVal remitClaimDetail As RemitClaimDetail)
        MyBase.AddObject("RemitClaimDetails", remitClaimDetail)
    End Sub
    Public Sub AddToRemitClaimHeaders(ByVal remitClaimHeader As RemitClaimHeader)
        MyBase.AddObject("RemitClaimHeaders", remitClaimHeader)
    End Sub
    Public Sub AddToRemitServiceLineAdjustments(ByVal remitServiceLineAdjustment As RemitServiceLineAdjustment)
        MyBase.AddObject("RemitServiceLineAdjustments", remitServiceLineAdjustment)
    End Sub
    Public Sub AddToRemitServiceLineAmounts(ByVal remitServiceLineAmount As RemitServiceLineAmount)
        MyBase.AddObject("RemitServiceLineAmounts", remitServiceLineAmount)
    End Sub
    Public Sub AddToRemitServiceLineDetails(ByVal remitServiceLineDetail As RemitServiceLineDetail)
        MyBase.AddObject("RemitServiceLineDetails", remitServiceLineDetail)
    End Sub
    Public Sub AddToRemitServiceLineRemarks(ByVal remitServiceLineRemark As RemitServiceLineRemark)
        MyBase.AddObject("RemitServiceLineRemarks", remitServiceLineRemark)
    End Sub
    Public Sub AddToRemitHeaders(ByVal remitHeader As RemitHeader)
        MyBase.AddObject("RemitHeaders", remitHeader)
    End Sub
    ''' <summary>
    ''' Adds an entity to the qryRemitAdjPatientResponsibilities set in the Added state, like the
    ''' other AddTo methods, so SaveChanges will try to insert it.
    ''' </summary>
    Public Sub AddToqryRemitAdjPatientResponsibilities(ByVal qryRemitAdjPatientResponsibility As qryRemitAdjPatientResponsibility)
        MyBase.AddObject("qryRemitAdjPatientResponsibilities", qryRemitAdjPatientResponsibility)
    End Sub
End Class
