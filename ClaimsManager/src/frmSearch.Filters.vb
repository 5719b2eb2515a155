' Drives the filter panel of a search form. Radio group changes show or hide the client and
' provider checklists, reloading them from otdata when shown, and the select/clear buttons check
' or uncheck every item in a list. ValidateFilter rejects an empty checked set only in groups that
' are currently visible, so the visibility set by the handlers decides what gets validated.
' GenerateFilterSettings copies the radio choices, checked item values and option check boxes into
' a FilterSettings object supplied by the caller. Running ValidateFilter first is what keeps a
' "selected" choice from producing an empty ID list.
Imports DevExpress.XtraEditors
Partial Public Class frmSearch
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub rbPatients_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPatients.SelectedIndexChanged
        ' Only the two "Selected" values show the client list. Any other value, such as "All" or
        ' "ActiveOnly", hides it, which also removes it from ValidateFilter's check.
        If rbPatients.Properties.Items(rbPatients.SelectedIndex).Value = "SelectedActive" _
            Or rbPatients.Properties.Items(rbPatients.SelectedIndex).Value = "SelectedAll" Then

            lcgrpClntList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            If rbPatients.Properties.Items(rbPatients.SelectedIndex).Value = "SelectedActive" Then

                ' The list is requeried on each change, so switching between SelectedActive and
                ' SelectedAll replaces its items. Each item is a ClntId with a "Last, First"
                ' display name. Active means ClntActiveInd equals 1.
                bsClient.DataSource = From p In otdata.Clients.Include("Client")
                                       Where p.ClntActiveInd = 1
                              Order By p.ClntLastName, p.ClntFirstName, p.ClntMiddleInitial
                              Select p.ClntId, ClientName = p.ClntLastName & ", " & p.ClntFirstName
            Else
                bsClient.DataSource = From p In otdata.Clients.Include("Client")
                              Order By p.ClntLastName, p.ClntFirstName, p.ClntMiddleInitial
                              Select p.ClntId, ClientName = p.ClntLastName & ", " & p.ClntFirstName
            End If
            chkClients.Focus()
        Else
            lcgrpClntList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub rbProviders_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbProviders.SelectedIndexChanged
        ' Every value except "All" shows the provider list. This is the same split
        ' GenerateFilterSettings uses when it decides whether to collect provider IDs.
        If rbProviders.Properties.Items(rbProviders.SelectedIndex).Value <> "All" Then
            lcgrpProvList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            ' Unlike the client query, this one has no active filter, so every provider is listed.
            bsProvider.DataSource = From p In otdata.Providers.Include("Provider")
                                    Order By p.ProvLastName, p.ProvFirstName
                                    Select p.ProvId, ProviderName = p.ProvLastName & ", " & p.ProvFirstName
            chkProviders.Focus()
        Else
            lcgrpProvList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub


    ''' <summary>
    ''' The loop covers indices 0 to ItemCount - 1, so it does nothing on an empty list. The other
    ''' select and clear handlers below work the same way.
    ''' </summary>
    Private Sub btnPrimaryInsSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimaryInsSelect.Click
        For x As Integer = 0 To chkPriInsurance.ItemCount - 1
            chkPriInsurance.SetItemChecked(x, True)
        Next
    End Sub

    Private Sub btnPrimaryInsClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimaryInsClear.Click
        For x As Integer = 0 To chkPriInsurance.ItemCount - 1
            chkPriInsurance.SetItemChecked(x, False)
        Next
    End Sub

    Private Sub btnPatientSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPatientSelect.Click
        For x As Integer = 0 To chkClients.ItemCount - 1
            chkClients.SetItemChecked(x, True)
        Next
    End Sub

    Private Sub btnPatientClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPatientClear.Click
        For x As Integer = 0 To chkClients.ItemCount - 1
            chkClients.SetItemChecked(x, False)
        Next
    End Sub

    Private Sub cmdProvidersSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProvidersSelect.Click
        For x As Integer = 0 To chkProviders.ItemCount - 1
            chkProviders.SetItemChecked(x, True)
        Next
    End Sub

    Private Sub cmdProvidersClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProvidersClear.Click
        For x As Integer = 0 To chkProviders.ItemCount - 1
            chkProviders.SetItemChecked(x, False)
        Next
    End Sub

    Private Function ValidateFilter() As Boolean
        Dim strValidationMessage As String = ""
        ' Nothing in this file changes the insurance group's visibility, so whatever sets it
        ' elsewhere decides whether an empty insurance selection is rejected.
        If lcgrpPriInsrList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
            If chkPriInsurance.CheckedItems.Count = 0 Then
                strValidationMessage &= "Must select at least one insurance company." & Environment.NewLine
            End If
        End If
        If lcgrpClntList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
            If chkClients.CheckedItems.Count = 0 Then
                strValidationMessage &= "Must select at least one client." & Environment.NewLine
            End If
        End If
        If lcgrpProvList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
            If chkProviders.CheckedItems.Count = 0 Then
                strValidationMessage &= "Must select at least one provider." & Environment.NewLine
            End If
        End If
        ' Messages accumulate one line per failing list. For example, with no clients and no
        ' providers checked, the user sees a two-line message and gets a single False.
        If strValidationMessage.Length > 0 Then
            XtraMessageBox.Show(strValidationMessage, "Filter Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub GenerateFilterSettings(ByVal settings As FilterSettings)
        Dim x As Integer


        If rbDate.Properties.Items(rbDate.SelectedIndex).Value = "All" Then
            settings.DatesChoice = FilterSettings.DateOptions.AllDates
        Else
            settings.DatesChoice = FilterSettings.DateOptions.SelectedDates
            ' Converting to a short date string and back drops the time of day, leaving midnight
            ' of the chosen date. Both conversions use the current culture.
            settings.ToDate = CDate(dtToDate.DateTime.ToShortDateString)
            settings.FromDate = CDate(dtFromDate.DateTime.ToShortDateString)
        End If


        If rbPrimaryIns.Properties.Items(rbPrimaryIns.SelectedIndex).Value = "All" Then
            settings.PriInsuranceChoice = FilterSettings.InsuranceOptions.AllInsuranceCompanies
        Else
            ' The insurance choice follows the radio value, but the checked list is validated only
            ' when its group is visible, so this branch can produce an empty ID list.
            settings.PriInsuranceChoice = FilterSettings.InsuranceOptions.SelectedInsuranceCompanies
            For x = 0 To chkPriInsurance.ItemCount - 1
                ' Only checked items are added, and their values are stored as strings. The lists
                ' are appended to and never cleared, so a reused settings object keeps IDs from
                ' earlier calls.
                If chkPriInsurance.GetItemCheckState(x) = CheckState.Checked Then settings.SelInsrIDList.Add(chkPriInsurance.GetItemValue(x).ToString)
            Next
        End If


        If rbPatients.Properties.Items(rbPatients.SelectedIndex).Value = "All" Then
            settings.ClientsChoice = FilterSettings.ClientOptions.AllClients
        Else
            ' SelectedActive and SelectedAll both fall through to SelectedClients. The difference
            ' between them survives only in which clients the checklist held when items were
            ' checked.
            If rbPatients.Properties.Items(rbPatients.SelectedIndex).Value = "ActiveOnly" Then
                settings.ClientsChoice = FilterSettings.ClientOptions.ActiveClientsOnly
            Else
                settings.ClientsChoice = FilterSettings.ClientOptions.SelectedClients
                For x = 0 To chkClients.ItemCount - 1
                    If chkClients.GetItemCheckState(x) = CheckState.Checked Then settings.SelClntIDList.Add(chkClients.GetItemValue(x).ToString)
                Next
            End If
        End If


        If rbProviders.Properties.Items(rbProviders.SelectedIndex).Value = "All" Then
            settings.ProvidersChoice = FilterSettings.ProviderOptions.AllProviders
        Else
            settings.ProvidersChoice = FilterSettings.ProviderOptions.SelectedProviders
            For x = 0 To chkProviders.ItemCount - 1
                If chkProviders.GetItemCheckState(x) = CheckState.Checked Then settings.SelProvIDList.Add(chkProviders.GetItemValue(x).ToString)
            Next
        End If


        ' These option check boxes are copied straight across, with no dependence on the radio
        ' choices above.
        settings.IncludeUnpaidOverdue = chckInclUnpaidOverdue.Checked
        settings.IncludePolicyDateCheck = chckIncludPolDate.Checked
        settings.IncludPolActiveFile = chckIncludPolActiveFile.Checked
        settings.ExcludeZeroDistrib = chckExcludZeroDistrib.Checked
        settings.IncludFiledCharges = chckIncludFiledCharges.Checked


    End Sub

End Class
