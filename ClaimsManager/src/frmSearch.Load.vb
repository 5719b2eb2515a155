' Sets up the search form's starting filters when it loads and shows or hides filter inputs as
' radio choices change. Load fixes both dates to now, selects the default radio items, fills the
' claim frequency dropdown and creates the grid check-mark selection object. Choosing a specific
' primary insurance option loads the insurer list into its binding source.
Option Explicit On
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports ClaimsManagerModel
Imports ClaimsManagerModel.FieldFormats
Imports ClaimsManager.Validator
Imports ClaimsManagerModel.Interfaces.ClaimsDestination.SEFT
Imports Microsoft.VisualBasic.FileIO
Imports EDIdEv.FrameworkEDI.NET
Imports System.Transactions
Imports System.Linq.Dynamic
Imports ClaimsManagerModel.Interfaces.ClaimsDestination
Imports FenneTor
Imports ClaimsManager.Enums
Partial Public Class frmSearch
    Inherits DevExpress.XtraEditors.XtraForm

    'Variable for the Grid check boxes
    Friend ReadOnly Property CheckSelection As GridCheckMarksSelection
        Get
            ' Holds Nothing until the form's Load handler creates the selection.
            Return _checkselection
        End Get
    End Property

    Private Sub frmSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Both pickers get the current time of day as well as today's date.
        dtFromDate.DateTime = Now
        dtToDate.DateTime = Now
        'Set all the dates to Date Range
        rbDate.SelectedIndex = 0

        'Set All the Payer Type
        rbPayerType.SelectedIndex = 0

        'Set All the Patients
        rbPatients.SelectedIndex = 1

        'Set All the Primary Insurances
        rbPrimaryIns.SelectedIndex = 0

        'Set All the providers
        rbProviders.SelectedIndex = 0

        ' Adds one item per ClaimFreqTypeCode enum value, as the enum values themselves.
        cbxClmFreqTypeCode.Properties.Items.AddRange([Enum].GetValues(GetType(ClaimFreqTypeCode)))

        lcgrpAdvElecClaims.Enabled = False
        _checkselection = New GridCheckMarksSelection()

        'Set Print to ICD10 and ICD9 by date 
        If Now >= CDate("10/1/2015") Then
            ' Before the cutoff date this block is skipped, so the ICD flags keep their existing
            ' values.
            rbPrintICD10.Checked = True
            isProcessedUsingICD10 = True
            isProcessedUsingICD9 = False
        End If

    End Sub


    Private Sub rbDate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbDate.SelectedIndexChanged
        ' Only the date editors' content is hidden, so their layout items still take up space.
        If rbDate.Properties.Items.Item(rbDate.SelectedIndex).Value = "All" Then
            lciFromDate.ContentVisible = False
            lciToDate.ContentVisible = False
        Else
            lciFromDate.ContentVisible = True
            lciToDate.ContentVisible = True
        End If
    End Sub

    Private Sub rbPrimaryIns_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPrimaryIns.SelectedIndexChanged

        If rbPrimaryIns.Properties.Items.Item(rbPrimaryIns.SelectedIndex).Value <> "All" Then

            lcgrpPriInsrList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

            ' Each insurer becomes one item holding just its name and id, in name order.
            Dim primaryins = From i In otdata.InsuranceCompanies.Include("InsuranceCompany")
                             Order By i.InsrName Select New With {.InsrName = i.InsrName, .InsrId = i.InsrId}

            bsPriInsurance.DataSource = primaryins

            chkPriInsurance.Focus()

        Else
            ' Switching back to All hides the list but leaves its data source and any checks as
            ' they were.
            lcgrpPriInsrList.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
End Class
