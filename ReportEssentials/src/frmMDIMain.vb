Imports DevExpress.XtraReports.UI

''' <summary>
''' The main window: the report catalogue (RE_ReportGroups and RE_Reports) as a tree, and each
''' report run from it previewed in a window of its own.
''' </summary>
Public Class frmMDIMain

    Private Sub frmMDIMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ShowReport(New WelcomeScreenReport(), "Welcome")
        Try
            LoadReportTree()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Essentials", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' One node per report group, holding a node per catalogue entry whose rpt_ParentID is the
    ''' group's ID; each entry's node carries its RE_Reports row.
    ''' </summary>
    Private Sub LoadReportTree()
        Dim myDAL As New DAL
        Dim treeDS As New OTTreeDS

        tvReports.Nodes.Clear()
        treeDS.RE_Reports.Load(myDAL.GetReports().Tables("ReportsDT").CreateDataReader())

        For Each grp As DataRow In myDAL.GetReportGroups().Tables("ReportGroupsDT").Rows
            Dim grpNode As TreeNode = tvReports.Nodes.Add(grp("rptGrp_Name").ToString())
            For Each rpt As OTTreeDS.RE_ReportsRow In treeDS.RE_Reports.Select("rpt_ParentID = " & CInt(grp("rptGrp_ID")), "rpt_DisplayName")
                grpNode.Nodes.Add(rpt.rpt_DisplayName).Tag = rpt
            Next
        Next
        tvReports.ExpandAll()
    End Sub

    Private Sub tvReports_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvReports.NodeMouseDoubleClick
        If e.Node.Tag IsNot Nothing Then RunReport(CType(e.Node.Tag, OTTreeDS.RE_ReportsRow))
    End Sub

    ''' <summary>
    ''' Creates the entry's report class, lets the user choose its filter, fetches its data and
    ''' previews it.
    ''' </summary>
    Private Sub RunReport(ByVal entry As OTTreeDS.RE_ReportsRow)
        Try
            Dim reportType As Type = GetType(Report).Assembly.GetType(GetType(Report).Namespace & "." & entry.rpt_ClassName, True)
            Dim rpt As Report = CType(Activator.CreateInstance(reportType), Report)
            rpt.ReportInternalName = entry.rpt_InternalName
            rpt.ReportTitle = entry.rpt_Title
            rpt.LoadProperties()

            Using frm As New frmReportFilter(rpt)
                If frm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Return
            End Using

            Me.Cursor = Cursors.WaitCursor
            rpt.GetReportData()
            ShowReport(rpt, entry.rpt_DisplayName)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Essentials", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Shows the report's pages in a print preview window inside the main window.
    ''' </summary>
    Private Sub ShowReport(ByVal rpt As XtraReport, ByVal title As String)
        Dim frm As New Form
        Dim preview As New DevExpress.XtraPrinting.Control.PrintControl
        preview.Dock = DockStyle.Fill
        frm.Controls.Add(preview)
        frm.Text = title
        frm.MdiParent = Me
        preview.PrintingSystem = rpt.PrintingSystem
        rpt.CreateDocument()
        frm.WindowState = FormWindowState.Maximized
        frm.Show()
    End Sub

    Private Sub mnuConnection_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuConnection.Click
        Using frm As New frmConnectionString
            frm.ShowDialog(Me)
        End Using
        Try
            LoadReportTree()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Essentials", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Using frm As New frmAbout
            frm.ShowDialog(Me)
        End Using
    End Sub

End Class
