' Shows a report filter dialog, sets it up from the flags on the report it was given, and checks
' the user's choices before the dialog is accepted. The constructor stores the report. The Load
' handler then reveals only the tabs and layout groups whose Show flags are True and fills in
' their starting values. When OK is clicked, ValidateFilter runs first. Only if it passes does
' GenerateWhereClause build the criteria and the dialog return OK. The stored report is read both
' during setup and during validation, so it must be supplied through this constructor.
Partial Public Class frmReportFilter
    Inherits DevExpress.XtraEditors.XtraForm

    ''******************************************************************************
    ''Procedure:  New()
    ''Description:  Basic Constructor
    ''Created:    Mar08/2006
    ''******************************************************************************
    Sub New(ByVal report As Report)
        InitializeComponent()
        ' InitializeComponent runs first so the controls exist. The report is kept for
        ' SetFilterProperties, which runs on Load, and for ValidateFilter.
        _report = report
    End Sub

#Region "Set Filter Properties"

    ''******************************************************************************
    ''Procedure:  setFilterProperties()
    ''Description:  This procedure displays the setup screens based on values
    ''              stored for the report selected.
    ''Created:    Mar08/2007
    ''******************************************************************************
    Private Sub SetFilterProperties()

        ' Every block here only makes sections visible and never hides any. A section whose flag
        ' is False keeps whatever visibility the designer gave it.
        If _report.ShowBasicTab = True Then

            tabBasic.PageVisible = True

            If _report.ShowGrpReportTitle = True Then
                layGrpReportTitle.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                txtReportTitle.Text = _report.ReportTitle
            End If

            If _report.ShowGrpDateRangeSelection = True Then
                layGrpDateRangeSelection.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                ' Both ends of the range start at the current date and time, so the initial range
                ' is a single moment until the user edits it.
                dateFrom.DateTime = Now
                dateTo.DateTime = Now
            End If

        End If


        If _report.ShowAdvancedTab = True Then

            tabAdvanced.PageVisible = True

            If _report.ShowClientNotesField = True Then
                layGrpFieldOptions.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                chkShowClientNotes.Visible = True
                ' The change handler is called directly with placeholder sender and arguments, so
                ' its logic runs once for the control's starting state without waiting for a user
                ' change. The filed-charges, exclude-billed and sort-order handlers below are
                ' called the same way.
                chkShowClientNotes_CheckedChanged(New Object, New EventArgs)
            End If

            If _report.ShowChargeDateFiledOptions = True Then
                layGrpFiledChargesOptions.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                radGrpFiledChargesOptions_SelectedIndexChanged(New Object, New EventArgs)
            End If

            If _report.ShowExcludeBilledChargesField = True Then
                layGrpDataCriteria.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                layChkExcludeBilledCharges.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                chkExcludeBilledCharges_CheckedChanged(New Object, New EventArgs)
            End If

            If _report.ShowSortOrder = True Then
                layGrpSortOrder.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                radGrpSortOrder_SelectedIndexChanged(New Object, New EventArgs)
            End If

        End If

        If _report.ShowClientsTab = True Then
            tabClients.PageVisible = True
            ' Each visible list tab starts on its first option, and this is reset every time the
            ' form loads.
            radClientsIncluded.SelectedIndex = 0
        End If

        If _report.ShowProvidersTab = True Then
            tabProviders.PageVisible = True
            radProvidersIncluded.SelectedIndex = 0
        End If

        If _report.ShowInsuranceCompanyTab = True Then
            tabInsuranceCompanies.PageVisible = True
            radInsCompaniesIncluded.SelectedIndex = 0
        End If

        If _report.ShowActionsTab = True Then
            tabActions.PageVisible = True
            radActionsIncluded.SelectedIndex = 0
        End If

        If _report.ShowUsersTab = True Then
            tabUsers.PageVisible = True
            radUsersIncluded.SelectedIndex = 0
        End If

    End Sub

    ''******************************************************************************
    ''Procedure:  frmReportFilter_Load()
    ''Created:    Mar08/2006
    ''******************************************************************************
    Private Sub frmReportFilter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Setup must finish before the user can press OK, because ValidateFilter decides what to
        ' check from the group visibility set here.
        SetFilterProperties()
        'Set help file path
        HelpProvider.HelpNamespace = Common.HelpFilePath

    End Sub

#End Region

    ''******************************************************************************
    ''Procedure:  btnOK_Click()
    ''Description:  This procedure creates the where clause criteria based on the 
    ''              selections made in the user interface. It then passes the 
    ''              where clause and field label selections to the report.
    ''Created:    Mar08/2006
    ''******************************************************************************
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The where clause is built only after validation passes. Setting DialogResult to OK
        ' closes a modal dialog. On failure the form stays open with the user's entries intact.
        If ValidateFilter() = True Then
            GenerateWhereClause()
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

    ''******************************************************************************
    ''Function:  ValidateFilter() as Boolean
    ''Description:  validates the user's entries.  If a violation occurs, it is added
    ''              to an aggregate string and shown at the end of the method.
    ''******************************************************************************
    Private Function ValidateFilter() As Boolean
        ' Every failed check appends its own line, so the user sees all problems in one message
        ' instead of fixing them one at a time.
        Dim errMsg As String = ""

        'verify that at least 1 client to select
        If _report.ShowClientsTab = True Then
            ' A list is required only when its tab is enabled for the report and its list group is
            ' currently visible. If the group is hidden, an empty selection is accepted.
            If layGrpClientList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                If chkLstClients.CheckedItems.Count = 0 Then
                    errMsg &= "Must select at least one client." & Environment.NewLine
                End If
            End If
        End If

        'verify that at least 1 provider is selected
        If _report.ShowProvidersTab = True Then
            If layGrpProviderList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                If chkLstProviders.CheckedItems.Count = 0 Then
                    errMsg &= "Must select at least one provider." & Environment.NewLine
                End If
            End If
        End If

        'verify that at least 1 ins comp is selected
        If _report.ShowInsuranceCompanyTab = True Then
            If layGrpInsCompaniesList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                If chkLstInsuranceCompanies.CheckedItems.Count = 0 Then
                    errMsg &= "Must select at least one insurance company." & Environment.NewLine
                End If
            End If
        End If

        'verify that at least 1 action is selected
        If _report.ShowActionsTab = True Then
            If layGrpActionsList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                ' VB initialises a Boolean to False, so with no rows, or no checked rows, the
                ' action error is added.
                Dim actFound As Boolean
                ' Actions are checked through the isChecked column of the bound TransactionCodes
                ' table, not through a checked list control. The loop stops at the first checked
                ' row.
                For Each row As FilterListDS.TransactionCodesRow In FilterListDS1.TransactionCodes
                    If row.isChecked = True Then
                        actFound = True
                        Exit For
                    End If
                Next

                If actFound = False Then
                    errMsg &= "Must select at least one action." & Environment.NewLine
                End If
            End If
        End If

        ' Any accumulated text means at least one rule failed. It is shown once as an information
        ' box, and False keeps btnOK_Click from continuing.
        If errMsg.Length > 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(errMsg, "Filter Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        Else
            Return True
        End If

    End Function

End Class
