' Binds handler methods to the form's Load event, to a check box, and to the click and selection
' events of the provider, patient, secondary-insurance and primary-insurance search controls and
' the navigation bar. Every handler body holds no statements, so each event returns without
' changing any form state, and no handler relies on another or on the order in which events
' arrive.
Partial Public Class frmFileClaims
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Tab 4"

    ''' <summary>
    ''' Raised by the base form's Load event before the form is first shown; nothing in it sets up
    ''' the search panel controls or their selections.
    ''' </summary>
    Private Sub frmFileClaims_Load( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The Handles clause binds this to chckIncludPolActiveFile, not to a control matching the
    ''' method name, so that clause alone decides which check box triggers it.
    ''' </summary>
    Private Sub chckIncludUnpaid_CheckedChanged( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles chckIncludPolActiveFile.CheckedChanged

    End Sub

#End Region

#Region "Search Panel"

    ''' <summary>
    ''' The Clear, Select and radio-group handlers come in four matching sets, for providers,
    ''' patients, secondary and primary insurance; none of them reads or resets its set's selection.
    ''' </summary>
    Private Sub cmdProvidersClear_Click( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles cmdProvidersClear.Click

    End Sub

    Private Sub cmdProvidersSelect_Click( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles cmdProvidersSelect.Click

    End Sub

    Private Sub rbProviders_SelectedIndexChanged( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles rbProviders.SelectedIndexChanged

    End Sub

    Private Sub btnPatientClear_Click( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles btnPatientClear.Click

    End Sub

    Private Sub btnPatientSelect_Click( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles btnPatientSelect.Click

    End Sub

    Private Sub rbPatients_SelectedIndexChanged( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles rbPatients.SelectedIndexChanged

    End Sub

    Private Sub btnSecondaryClear_Click( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles btnSecondaryClear.Click

    End Sub

    Private Sub btnSecondarySelect_Click( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles btnSecondarySelect.Click

    End Sub

    Private Sub rbSecondary_SelectedIndexChanged( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles rbSecondary.SelectedIndexChanged

    End Sub

    Private Sub btnPrimaryInsClear_Click( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles btnPrimaryInsClear.Click

    End Sub

    Private Sub btnPrimaryInsSelect_Click( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles btnPrimaryInsSelect.Click

    End Sub

    Private Sub rbPrimaryIns_SelectedIndexChanged( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles rbPrimaryIns.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Bound to the navigation bar's Click event; like the group container handler below, it
    ''' ignores sender and e.
    ''' </summary>
    Private Sub NavBarControl1_Click( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles NavBarControl1.Click

    End Sub

    Private Sub NavBarGroupControlContainer1_Click( _
        ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles NavBarGroupControlContainer1.Click

    End Sub

#End Region

End Class
