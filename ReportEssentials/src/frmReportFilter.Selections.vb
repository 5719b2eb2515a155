' Collects the report filter choices from the form's controls and writes them onto the shared
' _report object. Most handlers copy one control's value straight into a _report property as soon
' as it changes. The radio-group handlers also load the matching list from the database into
' FilterListDS1 and show or hide the list panel. The select-all and clear-all buttons toggle every
' entry in those lists. GenerateWhereClause runs last and copies the checked IDs into _report's ID
' collections, but only for tabs that are shown and set to their "selected" option.
Imports DTIcore.Library
Imports DevExpress.XtraEditors

Partial Public Class frmReportFilter
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads the final form state into _report. Each section runs only when _report shows that tab
    ''' and the option is the "selected items" choice. IDs are added to the existing collections as
    ''' strings. Under any other option the collections are left as they are, so the option value on
    ''' its own has to describe the filter.
    ''' </summary>
    Private Sub GenerateWhereClause()

        Dim objActionTransactionCodeRow As FilterListDS.TransactionCodesRow

        Dim i As Integer

        ' ToShortDateString uses the current culture's short date pattern and drops the time of
        ' day, so DateFrom and DateTo hold text rather than DateTime values.
        If _report.ShowGrpDateRangeSelection Then
            _report.DateFrom = dateFrom.DateTime.ToShortDateString
            _report.DateTo = dateTo.DateTime.ToShortDateString
        End If

        If _report.ShowClientsTab Then
            If _report.SelectedClients = Report.ClientOptions.AllSelectedClients Then
                For i = 0 To chkLstClients.ItemCount - 1
                    If chkLstClients.GetItemCheckState(i) = CheckState.Checked Then
                        _report.ColClientID.Add(chkLstClients.GetItemValue(i).ToString)
                    End If
                Next
            End If
        End If

        If _report.ShowProvidersTab Then
            If _report.SelectedProviders = Report.ProviderOptions.AllSelectedProviders Then
                For i = 0 To chkLstProviders.ItemCount - 1
                    If chkLstProviders.GetItemCheckState(i) = CheckState.Checked Then
                        _report.ColProviderID.Add(chkLstProviders.GetItemValue(i).ToString)
                    End If
                Next
            End If
        End If

        If _report.ShowInsuranceCompanyTab Then
            If _report.SelectedInsCompanies = Report.InsCompanyOptions.AllSelectedInsuranceCompanies Then
                For i = 0 To chkLstInsuranceCompanies.ItemCount - 1
                    If chkLstInsuranceCompanies.GetItemCheckState(i) = CheckState.Checked Then
                        _report.ColInsuranceCompanyID.Add(chkLstInsuranceCompanies.GetItemValue(i).ToString)
                    End If
                Next
            End If
        End If

        If _report.ShowActionsTab Then
            If _report.SelectedActions = Report.ActionOptions.AllSelectedActions Then
                ' Actions are not held in a check list. Their checked state is the isChecked
                ' column of each TransactionCodes row, so the rows are read directly. A row counts
                ' only when isChecked is True.
                For Each objActionTransactionCodeRow In FilterListDS1.TransactionCodes
                    If objActionTransactionCodeRow.isChecked Then
                        _report.ColActionsID.Add(objActionTransactionCodeRow.Transaction_Code_ID.ToString)
                    End If
                Next
            End If
        End If

        If _report.ShowUsersTab Then
            If _report.SelectedUsers = Report.UserOptions.AllSelectedUsers Then
                For i = 0 To chkLstUsers.ItemCount - 1
                    If chkLstUsers.GetItemCheckState(i) = CheckState.Checked Then
                        _report.ColUserID.Add(chkLstUsers.GetItemValue(i).ToString)
                    End If
                Next
            End If
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Yes is the first button and the default button, so pressing Enter confirms the cancel.
        If XtraMessageBox.Show("Are you sure that you want to cancel generating the report?", "Report Essentials", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            ' CancelAsync only asks the background worker to stop. The worker's own code has to
            ' notice the request, so work may still finish after the dialog closes.
            If TabBackgroundWorker.IsBusy Then
                TabBackgroundWorker.CancelAsync()
            End If
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Else
            ' Setting None keeps a modal form open even though the Cancel button was clicked.
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub

    Private Sub txtReportTitle_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReportTitle.EditValueChanged
        _report.ReportTitle = txtReportTitle.Text
    End Sub

    Private Sub chkShowClientNotes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowClientNotes.CheckedChanged
        _report.ShowClientNotesField = chkShowClientNotes.Checked
    End Sub

    Private Sub btnToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToday.Click
        ' Now includes the current time of day, so both editors get that time rather than
        ' midnight. GenerateWhereClause later drops the time through ToShortDateString.
        dateFrom.DateTime = Now()
        dateTo.DateTime = Now()
    End Sub

    Private Sub btnThisWeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThisWeek.Click
        ' DayOfWeek counts from Sunday as 0, so the range runs from Sunday to Saturday of the
        ' current week. For example, on a Wednesday (3) From is Now minus 3 days and To is Now
        ' plus 3 days. Both keep the current time of day.
        dateFrom.DateTime = Now.AddDays(0 - Now.DayOfWeek)
        dateTo.DateTime = Now.AddDays(6 - Now.DayOfWeek)
    End Sub

    Private Sub btnThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThisMonth.Click
        ' The dates are built directly as DateTime values from the year, month and day.
        ' DaysInMonth gives the last day, for example 28 or 29 for February depending on leap
        ' year.
        dateFrom.DateTime = New DateTime(Now.Year, Now.Month, 1)
        dateTo.DateTime = New DateTime(Now.Year, Now.Month, DateTime.DaysInMonth(Now.Year, Now.Month))
    End Sub

    Private Sub btnThisYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThisYear.Click
        ' DaysInMonth for December is always 31. The dates are built the same way as in the month
        ' button.
        dateFrom.DateTime = New DateTime(Now.Year, 1, 1)
        dateTo.DateTime = New DateTime(Now.Year, 12, DateTime.DaysInMonth(Now.Year, 12))
    End Sub

    Private Sub radGrpFiledChargesOptions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radGrpFiledChargesOptions.SelectedIndexChanged
        ' Stores the EditValue of the chosen radio item as text, not its index, so the report
        ' receives whatever values the radio items were given.
        _report.ChargesToInclude = radGrpFiledChargesOptions.EditValue.ToString
    End Sub

    Private Sub radClientsIncluded_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radClientsIncluded.SelectedIndexChanged

        Dim dalTemp As DAL

        ' Index order must match the radio items on the form: 0 active, 1 inactive, 2 all, 3
        ' selected. Any other index, such as -1 when nothing is selected, leaves SelectedClients
        ' unchanged.
        Select Case radClientsIncluded.SelectedIndex
            Case Is = 0
                _report.SelectedClients = Report.ClientOptions.AllActiveClients
            Case Is = 1
                _report.SelectedClients = Report.ClientOptions.AllInactiveClients
            Case Is = 2
                _report.SelectedClients = Report.ClientOptions.AllClients
            Case Is = 3
                _report.SelectedClients = Report.ClientOptions.AllSelectedClients
        End Select

        If radClientsIncluded.SelectedIndex = 3 Then
            dalTemp = New DAL
            ' The list is loaded into the shared FilterListDS1 each time "selected" is chosen.
            ' chkLstClients reads its items from there, and GenerateWhereClause later reads the
            ' checked items back.
            dalTemp.GetClientFilterList(FilterListDS1, 1)
            If FilterListDS1.Clients.Rows.Count > 0 Then
                layGrpClientList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                ' ForceInitialize makes the check list pick up the rows that were just loaded
                ' before the user sees it.
                chkLstClients.ForceInitialize()
            Else
                XtraMessageBox.Show("The database that you are currently connected to does not contain any clients.", "Report Essentials", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Setting the index back to 0 raises this handler again. That call sets
                ' SelectedClients to AllActiveClients and hides the client list, so the form never
                ' stays on "selected" with an empty list.
                radClientsIncluded.SelectedIndex = 0
            End If
        Else
            layGrpClientList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub radProvidersIncluded_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radProvidersIncluded.SelectedIndexChanged

        Dim dalTemp As DAL

        ' Only two choices exist here: 0 is all providers and 1 is selected providers. Any other
        ' index leaves SelectedProviders unchanged.
        Select Case radProvidersIncluded.SelectedIndex
            Case Is = 0
                _report.SelectedProviders = Report.ProviderOptions.AllProviders
            Case Is = 1
                _report.SelectedProviders = Report.ProviderOptions.AllSelectedProviders
        End Select

        If radProvidersIncluded.SelectedIndex = 1 Then
            dalTemp = New DAL
            ' Unlike the client list, this load takes only the dataset. It fills
            ' FilterListDS1.Providers, which the check that follows counts.
            dalTemp.GetProviderList(FilterListDS1)
            If FilterListDS1.Providers.Rows.Count > 0 Then
                layGrpProviderList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                chkLstProviders.ForceInitialize()
            Else
                XtraMessageBox.Show("The database that you are currently connected to does not contain any providers.", "Report Essentials", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' This resets to "all providers" by raising this handler again, which hides the
                ' list panel.
                radProvidersIncluded.SelectedIndex = 0
            End If
        Else
            layGrpProviderList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub radUsersIncluded_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radUsersIncluded.SelectedIndexChanged

        Dim dalTemp As DAL

        ' 0 means all users and 1 means selected users. The user list below is loaded and shown
        ' only for index 1.
        Select Case radUsersIncluded.SelectedIndex
            Case Is = 0
                _report.SelectedUsers = Report.UserOptions.AllUsers
            Case Is = 1
                _report.SelectedUsers = Report.UserOptions.AllSelectedUsers
        End Select

        If radUsersIncluded.SelectedIndex = 1 Then
            dalTemp = New DAL
            dalTemp.GetUserList(FilterListDS1)
            If FilterListDS1.Users.Rows.Count > 0 Then
                layGrpUsersList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                chkLstUsers.ForceInitialize()
            Else
                XtraMessageBox.Show("The database that you are currently connected to does not contain any users.", "Report Essentials", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The handler runs again with index 0. That sets AllUsers and hides
                ' layGrpUsersList.
                radUsersIncluded.SelectedIndex = 0
            End If
        Else
            layGrpUsersList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub radInsCompaniesIncluded_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radInsCompaniesIncluded.SelectedIndexChanged

        Dim dalTemp As DAL

        ' 0 means all insurance companies and 1 means selected ones. Other index values leave
        ' SelectedInsCompanies unchanged.
        Select Case radInsCompaniesIncluded.SelectedIndex
            Case Is = 0
                _report.SelectedInsCompanies = Report.InsCompanyOptions.AllInsuranceCompanies
            Case Is = 1
                _report.SelectedInsCompanies = Report.InsCompanyOptions.AllSelectedInsuranceCompanies
        End Select

        If radInsCompaniesIncluded.SelectedIndex = 1 Then
            dalTemp = New DAL
            dalTemp.GetInsuranceCompanyList(FilterListDS1)
            If FilterListDS1.InsuranceCompanies.Rows.Count > 0 Then
                layGrpInsCompaniesList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                chkLstInsuranceCompanies.ForceInitialize()
            Else
                XtraMessageBox.Show("The database that you are currently connected to does not contain any insurance companies.", "Report Essentials", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Going back to index 0 raises this handler again, which switches to all companies
                ' and hides the list.
                radInsCompaniesIncluded.SelectedIndex = 0
            End If
        Else
            layGrpInsCompaniesList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' This handler also runs for RadioGroup1 and RadioGroup2, but it always reads
    ''' radActionsIncluded.SelectedIndex. A change in either of those groups therefore reapplies the
    ''' actions setting and reloads the action list when "selected" is active.
    ''' </summary>
    Private Sub radActionsIncluded_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radActionsIncluded.SelectedIndexChanged, RadioGroup1.SelectedIndexChanged, RadioGroup2.SelectedIndexChanged

        Dim dalTemp As DAL

        Select Case radActionsIncluded.SelectedIndex
            Case Is = 0
                _report.SelectedActions = Report.ActionOptions.AllActions
            Case Is = 1
                _report.SelectedActions = Report.ActionOptions.AllSelectedActions
        End Select

        If radActionsIncluded.SelectedIndex = 1 Then
            dalTemp = New DAL
            ' Loading again refills FilterListDS1.TransactionCodes, and the isChecked values that
            ' GenerateWhereClause reads come from these rows.
            dalTemp.GetActionList(FilterListDS1)
            If FilterListDS1.TransactionCodes.Rows.Count > 0 Then
                layGrpActionsList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                grdActions.ForceInitialize()
                ' BestFitColumns sizes the grid columns to the rows just loaded, so it has to come
                ' after ForceInitialize.
                grdViewActions.BestFitColumns()
            Else
                XtraMessageBox.Show("The database that you are currently connected to does not contain any actions.", "Report Essentials", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The reset raises this handler again, which sets AllActions and hides
                ' layGrpActionsList.
                radActionsIncluded.SelectedIndex = 0
            End If
        Else
            layGrpActionsList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub btnSelectAllClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAllClients.Click
        Dim i As Integer
        ' With an empty list ItemCount is 0, so the loop runs from 0 to -1 and does nothing.
        For i = 0 To chkLstClients.ItemCount - 1
            chkLstClients.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub btnClearAllClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllClients.Click
        Dim i As Integer
        ' Unchecks every client by index. GenerateWhereClause will then add no client IDs if
        ' "selected clients" is still chosen.
        For i = 0 To chkLstClients.ItemCount - 1
            chkLstClients.SetItemChecked(i, False)
        Next
    End Sub

    Private Sub btnSelectAllProviders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAllProviders.Click
        Dim i As Integer
        ' Checks every provider in the loaded list by position, so the result depends on what the
        ' last load placed in the list.
        For i = 0 To chkLstProviders.ItemCount - 1
            chkLstProviders.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub btnClearAllProviders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllProviders.Click
        Dim i As Integer
        ' Clears each provider check box. This has no effect on _report until GenerateWhereClause
        ' reads the list.
        For i = 0 To chkLstProviders.ItemCount - 1
            chkLstProviders.SetItemChecked(i, False)
        Next
    End Sub

    Private Sub btnSelectAllInsCompanies_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAllInsCompanies.Click
        Dim i As Integer
        ' Checks each insurance company entry. An empty list leaves the loop body unrun.
        For i = 0 To chkLstInsuranceCompanies.ItemCount - 1
            chkLstInsuranceCompanies.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub btnClearAllInsCompanies_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllInsCompanies.Click
        Dim i As Integer
        ' Unchecks each insurance company entry by index.
        For i = 0 To chkLstInsuranceCompanies.ItemCount - 1
            chkLstInsuranceCompanies.SetItemChecked(i, False)
        Next
    End Sub

    ''' <summary>
    ''' This handler also runs for SimpleButton2 and SimpleButton4. It sets isChecked on the dataset
    ''' rows rather than on a check list control, because the actions grid shows these rows.
    ''' </summary>
    Private Sub btnSelectAllActions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAllActions.Click, SimpleButton2.Click, SimpleButton4.Click
        Dim objActionTransactionCodeRow As FilterListDS.TransactionCodesRow
        For Each objActionTransactionCodeRow In FilterListDS1.TransactionCodes
            objActionTransactionCodeRow.isChecked = True
        Next
    End Sub

    ''' <summary>
    ''' This handler also runs for SimpleButton1 and SimpleButton3. Setting every row's isChecked to
    ''' False leaves ColActionsID empty when "selected actions" is chosen.
    ''' </summary>
    Private Sub btnClearAllActions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllActions.Click, SimpleButton1.Click, SimpleButton3.Click
        Dim objActionTransactionCodeRow As FilterListDS.TransactionCodesRow
        For Each objActionTransactionCodeRow In FilterListDS1.TransactionCodes
            objActionTransactionCodeRow.isChecked = False
        Next
    End Sub

    Private Sub chkExcludeBilledCharges_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkExcludeBilledCharges.CheckedChanged
        ' Copied straight into _report on every change, so the last state of the box is what the
        ' report uses.
        _report.ExcludeBilledCharges = chkExcludeBilledCharges.Checked
    End Sub

    Private Sub radGrpSortOrder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radGrpSortOrder.SelectedIndexChanged
        ' Index 0 means ascending and 1 means descending. Any other index keeps the previous
        ' IsOrderAscending value.
        Select Case radGrpSortOrder.SelectedIndex
            Case Is = 0
                _report.IsOrderAscending = True
            Case Is = 1
                _report.IsOrderAscending = False
        End Select
    End Sub

    Private Sub btnSelectAllUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAllUsers.Click
        Dim i As Integer
        ' Checks every user in chkLstUsers. GenerateWhereClause collects these only when "selected
        ' users" is active.
        For i = 0 To chkLstUsers.ItemCount - 1
            chkLstUsers.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub btnClearAllUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllUsers.Click
        Dim i As Integer
        ' Unchecks every user entry by index. An empty list is a no-op.
        For i = 0 To chkLstUsers.ItemCount - 1
            chkLstUsers.SetItemChecked(i, False)
        Next
    End Sub

End Class
