''' <summary>
''' Acts as the tabbed MDI shell of the claims program. Each ribbon button handler passes a child
''' form type to LoadFormType, which selects an open tab of that type or creates and shows a new
''' instance. The help file path is set on Load and then used by both the F1 key handler and the
''' help button.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Filled in frmMain_Load from the application's base directory, and empty before that.
    ''' </summary>
    Dim sHelpLocation As String

    Private Sub LoadFormType(ByVal formType As Type)
        Dim found As Boolean = False
        Dim page As DevExpress.XtraTabbedMdi.XtraMdiTabPage = Nothing

        ' check to see if the current form type is already being displayed, 
        ' and if so, select it
        For Each page In tabManager.Pages
            ' Matches the exact runtime type, so clicking the same button again selects the
            ' existing tab instead of opening a duplicate form.
            If page.MdiChild.GetType() = formType Then
                tabManager.SelectedPage = page
                found = True
                Exit For
            End If
        Next

        ' the current form type is not loaded, display it
        If Not found Then
            ' Activator.CreateInstance needs a public parameterless constructor, and formType must
            ' be an XtraForm type. Setting MdiParent before Show makes the form open as a tab
            ' under tabManager.
            Dim form As DevExpress.XtraEditors.XtraForm = Activator.CreateInstance(formType)
            form.MdiParent = Me
            form.Show()
        End If
    End Sub

    Private Sub btnProduceClaims_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProduceClaims.ItemClick
        LoadFormType(GetType(ClaimsManager.frmSearch))

    End Sub

    Private Sub btnViewHistory_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewHistory.ItemClick
        LoadFormType(GetType(ClaimsManager.frmClaimHistory))
    End Sub

    Private Sub btnViewStatusReports_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewStatusReports.ItemClick

    End Sub

    Private Sub btnUploadClaims_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUploadClaims.ItemClick
        LoadFormType(GetType(ClaimsManager.frmUpload))

    End Sub

    Private Sub btnReadAck_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReadAck.ItemClick
        LoadFormType(GetType(ClaimsManager.frmAckWizard))

    End Sub

    Private Sub btnRemits_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRemits.ItemClick
        LoadFormType(GetType(ClaimsManager.frmRemits))

    End Sub


    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Opens the same help topic as btnHelp, and ignores every key other than F1.
        If e.KeyCode = Keys.F1 Then Help.ShowHelp(Me, sHelpLocation, HelpNavigator.TopicId, "1446")
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        sHelpLocation = AppDomain.CurrentDomain.BaseDirectory & "Office_Therapy.chm"

        Common.UsingICD10()

    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Help.ShowHelp(Me, sHelpLocation, HelpNavigator.TopicId, "1446")
    End Sub
End Class
