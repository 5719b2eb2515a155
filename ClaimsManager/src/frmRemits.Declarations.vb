' Holds the remittance form's entity contexts and grid check selection, and loads an 835 file by
' building a Remit from its path and keeping that Remit's header key on the form.
Imports System.ComponentModel
Imports ClaimsManager.TorteDex
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports EDIdEv.FrameworkEDI.NET
Imports ClaimsManager.Validation
Imports EDIdEv.FrameworkEDI.NET.Entities
Imports ClaimsManager.FenneTor
Imports System.Data.Objects.SqlClient

Partial Public Class frmRemits
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declarations"

    ''' <summary>
    ''' Each context opens its own named entity connection when the form is created, before
    ''' InitializeComponent runs in the constructor.
    ''' </summary>
    Public Remitdata As New RemitsEntities(GetEntityConnection("RemitsEntities"))
    Public OTData As New FenneTor.OTEntities(Common.GetEntityConnection("OTEntities"))
    Dim Paymentdata As New PaymentEntities(GetEntityConnection("PaymentEntities"))
    ''' <summary>
    ''' Created once per form; CheckSelection returns this same instance read-only, so callers share
    ''' it but cannot replace it.
    ''' </summary>
    Private _checkselection As New GridCheckMarksSelection
    Friend ReadOnly Property CheckSelection() As GridCheckMarksSelection
        Get
            Return _checkselection
        End Get
    End Property
    Private Property ControlIDBad() As String
        Get
            Return _ControlIDBad
        End Get
        Set(ByVal value As String)
            _ControlIDBad = value
        End Set
    End Property
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Load Screen"

    Private Sub Load835File(ByVal filepath As String)
        Dim currentpath As String = System.AppDomain.CurrentDomain.BaseDirectory
        Dim sourcepath As String = ""
        Dim destination As String = ""
        Dim movepath As String = ""
        ' The error list is replaced before the Nothing check, so even a call without a path
        ' clears errors from an earlier load.
        errorlist = New List(Of ErrorPointer)
        If filepath Is Nothing Then Exit Sub
        Dim Remit As New Remit(filepath)
        ' The form-level RemitHeaderKey takes the key of the Remit just built from this file.
        RemitHeaderKey = Remit.RemitHeaderKey
    End Sub

#End Region

End Class
