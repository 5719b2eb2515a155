' Declares the controls of a DevExpress wizard form and the form-level state kept beside them: a
' background worker with a marquee progress page, two tree lists in layout panels for
' acknowledgment and claim content, and private fields for error pointers, reference numbers, file
' paths, group numbers and a match flag. The constructor builds the controls through
' InitializeComponent, and Dispose frees the designer's component container before the base form
' releases its own resources.
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports EDIdEv.FrameworkEDI.NET
Imports TorteDex.Model.v50010X222A
Imports TorteDex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAckWizard
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run before any declared control is touched, because until then each
    ''' WithEvents field is Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose. On a finalizer pass (disposing
        ' False) managed components are left alone, and the Nothing check covers a form whose
        ' designer added no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs in both cases, so the base XtraForm always releases its own handles.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this worker's events once InitializeComponent
    ''' assigns it.
    ''' </summary>
    Friend WithEvents ReproduceClaimWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents wpReprodProgress As DevExpress.XtraWizard.WizardPage
    Friend WithEvents barProgress As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents lcAck As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents tlstAckContent As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colAckLineNo As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colAckSegData As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colAckSegMessage As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colAckPtr As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents hlinkAckFileLoc As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents lblAckFileHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciAckHeader As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciAckFilePath As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciAckTree As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcClaim As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents hlinkClmFileLoc As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents lblClaimFileHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tlstClmContent As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colClmLineNo As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colClmSegData As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colClmMsg As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciClmTree As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciClmHeader As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciClmFilePath As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcMain As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents lblCompareDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colClmErr As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents lblWarning As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Fields declared with Dim at class level are Private to frmAckWizard. Until assigned, the
    ''' list and entities fields are Nothing and ackrefnumb is 0.
    ''' </summary>
    Dim errorlist As List(Of ErrorPointer)
    Dim ackrefnumb As Integer
    Dim clmrefnumb As String
    Dim eclaimdata As ElectronicClaimEntities


    ''' <summary>
    ''' These strings start as Nothing and filematch starts as False.
    ''' </summary>
    Dim ackfilepath As String
    Dim clmfilepath As String
    Dim ackgroupno As String
    Dim clmgroupno As String
    Dim filematch As Boolean
End Class
