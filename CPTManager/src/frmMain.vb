''' <summary>
''' Main MDI window that opens tool forms as tabs and shows context help. Each toolbar button passes
''' a form type to LoadFormType, which selects an open tab of exactly that type or else creates and
''' shows a new child. Load builds the help path once, and the Help button and F1 both open the same
''' topic.
''' </summary>
Public Class frmMain

    Private sHelpLocation As String
    Private Sub LoadFormType(ByVal formType As Type)
        Dim cpfchild As DevExpress.XtraTabbedMdi.XtraMdiTabPage = Nothing
        Dim found As Boolean = False

        ' Matching uses the exact runtime type, so a subclass of formType is not reused.
        For Each cpfchild In tabManager.Pages
            If cpfchild.MdiChild.[GetType]() Is formType Then
                tabManager.SelectedPage = cpfchild
                found = True
                Exit For
            End If
        Next

        ' create new child form
        If Not found Then
            ' formType must derive from XtraForm and have a public parameterless constructor, or
            ' CreateInstance or the cast throws.
            Dim child As DevExpress.XtraEditors.XtraForm = DirectCast(Activator.CreateInstance(formType), DevExpress.XtraEditors.XtraForm)
            child.MdiParent = Me
            child.Show()
        End If
    End Sub

    Private Sub btnAddCPT_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddCPT.ItemClick
        LoadFormType(GetType(frmAddCPT))
    End Sub

    Private Sub btnStandCharge_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStandCharge.ItemClick
        LoadFormType(GetType(frmStdCharges))
    End Sub

    Private Sub btnAppointments_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAppointments.ItemClick
        LoadFormType(GetType(frmAppts))
    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Help.ShowHelp(Me, sHelpLocation, HelpNavigator.TopicId, "1449")
    End Sub

    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            Help.ShowHelp(Me, sHelpLocation, HelpNavigator.TopicId, "1449")
        End If
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Built from the executable's folder, so help is found whatever the current directory.
        sHelpLocation = AppDomain.CurrentDomain.BaseDirectory & "Office_Therapy.chm"
    End Sub
End Class
