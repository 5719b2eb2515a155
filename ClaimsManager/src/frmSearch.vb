' Designer-generated half of a DevExpress XtraForm that declares the form's controls: buttons for
' charges and claims, radio groups, date-range editors, check boxes, claim fields, grid columns,
' tab pages with option buttons, a background worker and a marquee progress bar. The designer's
' InitializeComponent code creates and arranges these controls, and the form's other code reads
' them. Dispose releases the components container before the base form tears itself down.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSearch
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are declared WithEvents so handlers can attach through Handles clauses.
    ''' Assigning a new control to one of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents btnShowCharges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProduceClaims As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcItmTabControl As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcItmResultBtn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rbPayerType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lcitmRadio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents barProgress As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents lcItmProgress As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A BackgroundWorker runs its DoWork handler on a thread-pool thread. Controls on this form
    ''' must only be touched from ProgressChanged or RunWorkerCompleted, which run on the UI thread.
    ''' </summary>
    Friend WithEvents ClaimProcessWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents rbDate As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' The two date editors are separate controls, so nothing here stops the from date being later
    ''' than the to date.
    ''' </summary>
    Friend WithEvents dtToDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtFromDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lciFromDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciToDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents chckExcludZeroDistrib As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ckCarriageReturn As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciCarriageReturn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgrpAdvElecClaims As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtClmRefNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbxClmFreqTypeCode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lcitmClmRefNumber As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitmcbxClmFreqTypeCode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents chckIncludFiledCharges As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colCtrnDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClient As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTransCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProvider As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDestPayer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCtrnAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCcdiID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillProv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Plain WinForms RadioButtons are mutually exclusive only with other RadioButtons in the same
    ''' parent container.
    ''' </summary>
    Friend WithEvents rbByPatient As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbByInsuranceCompany As System.Windows.Forms.RadioButton
    Friend WithEvents tbpgICD As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rbPrintICD10 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rbPrintICD9 As System.Windows.Forms.RadioButton
    Friend WithEvents isICDBlock12 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' This field is declared without an initializer, so it holds Nothing until it is assigned. Any
    ''' code that reads it must allow for that.
    ''' </summary>
    Private distribdata As List(Of FenneTor.InsuranceDistribution)
    ''' <summary>
    ''' This field is not WithEvents and is not created by the designer, so it stays Nothing until
    ''' it is assigned.
    ''' </summary>
    Private _checkselection As GridCheckMarksSelection

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check on disposing skips managed cleanup when Dispose is called from the finalizer.
        ' The check on components covers forms where no component was ever added to the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, whatever the value of disposing, so the form's own window
        ' resources are released in every case.
        MyBase.Dispose(disposing)
    End Sub
End Class
