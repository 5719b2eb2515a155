Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Partial Class frmReportFilter
	Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabMain As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabBasic As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabClients As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabProviders As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabInsuranceCompanies As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnThisYear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnThisMonth As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnThisWeek As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnToday As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dateTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layGrpReportTitle As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents layGrpDateRangeSelection As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tabAdvanced As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dateFrom As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl4 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents chkLstProviders As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents layProviderCheckList As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl5 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents chkLstInsuranceCompanies As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents layInsCompanyCheckList As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tabActions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl6 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents grdActions As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdViewActions As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtReportTitle As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkLstClients As DevExpress.XtraEditors.CheckedListBoxControl
	Friend WithEvents FilterListDS As ReportEssentials.FilterListDS
    Friend WithEvents ClientsTableAdapter As ReportEssentials.FilterListDSTableAdapters.ClientsTableAdapter
    Friend WithEvents ProvidersTableAdapter As ReportEssentials.FilterListDSTableAdapters.ProvidersTableAdapter
    Friend WithEvents InsuranceCompaniesTableAdapter As ReportEssentials.FilterListDSTableAdapters.InsuranceCompaniesTableAdapter
    Friend WithEvents TransactionCodesTableAdapter As ReportEssentials.FilterListDSTableAdapters.TransactionCodesTableAdapter
    Friend WithEvents colTransactionCodeIsChecked As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTransactionCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTransactionCodeDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTransactionCodeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents LayoutControl7 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup13 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents chkShowClientNotes As DevExpress.XtraEditors.CheckEdit
End Class
