' Declares the designer-managed controls of a DevExpress XtraForm: a grid whose columns are named
' for payment data, combo boxes, two check boxes, two buttons, a link label and the layout
' controls that position them. Every control field is declared WithEvents, so handlers bound with
' Handles clauses attach to whichever instance the field currently holds. Dispose releases the
' designer's component container before the base form tears down its controls and window handle. A
' few private fields hold form state: a list of RemitInformation, a list of ErrorPointer, two path
' strings, an Integer key and a Boolean flag.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports TorteDex


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRemits
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on an explicit Dispose (disposing True), because during
        ' finalization other managed objects may already be gone; the container is Nothing if the
        ' designer created no non-visual components, hence the null check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether disposing is True or False, so the base form still releases its window
        ' handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods use Handles clauses on these fields; assigning a new
    ''' instance to a field moves those handlers to it and detaches them from the old one.
    ''' </summary>
    Friend WithEvents SimpleLabelItem1 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciInstructions As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmdProcessPayment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciProcessButton As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lnkReport As System.Windows.Forms.LinkLabel
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' grdPaymentHistory renders through grdvPaymentHistory. GridView1 with GridColumn1 to
    ''' GridColumn3 is a separate view object. riViewDetails and RepositoryItemButtonEdit2 are
    ''' editor templates that columns reference rather than standalone controls.
    ''' </summary>
    Friend WithEvents grdPaymentHistory As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdvPaymentHistory As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colServiceLnKey As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaymentDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colServiceDateP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClientName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaymentAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayerName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProviderName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lcgPaymentHistory As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents riViewDetails As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents lstInsuranceCompany As System.Windows.Forms.ComboBox
    Friend WithEvents lciInsuranceCoList As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl4 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciSearchButton As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lstSelectFile As System.Windows.Forms.ComboBox
    Friend WithEvents lblShowCount As System.Windows.Forms.Label
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents cmdShowPayments As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciShowPayments As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' A BindingSource is a non-visual component; when its DataSource changes, any controls bound
    ''' to it refresh.
    ''' </summary>
    Friend WithEvents bsPaymentMethods As System.Windows.Forms.BindingSource
    Friend WithEvents lstPaymentMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lciPaymentMethods As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents chkShowAlerts As System.Windows.Forms.CheckBox
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkShowWarnings As System.Windows.Forms.CheckBox
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup

#Region "Variables and Properties"
    ''' <summary>
    ''' Both lists are Nothing until assigned, so code that reads Selectdata or errorlist first must
    ''' allow for Nothing, or calling Count or enumerating throws NullReferenceException.
    ''' </summary>
    Private Selectdata As List(Of RemitInformation)
    Private errorlist As List(Of ErrorPointer)
    ''' <summary>
    ''' The path strings start as Nothing rather than an empty string, so String.IsNullOrEmpty is
    ''' the test that covers both unset and blank.
    ''' </summary>
    Private Remitfilepath As String
    Private clmfilepath As String
    ''' <summary>
    ''' RemitHeaderKey defaults to 0 and _ControlIDBad to False until code assigns them.
    ''' </summary>
    Private RemitHeaderKey As Integer
    Private _ControlIDBad As Boolean
#End Region

End Class
