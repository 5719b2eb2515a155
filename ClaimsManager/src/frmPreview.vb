' Lets the user nudge report fields and a page-wide "GlobalOffset" entry by X/Y amounts stored in
' the CMS15000212 table, and opens print previews of a CMSForm0212 report. Save and reset handlers
' each open a fresh table adapter, look up rows by control name, write the bar editors' values or
' the stored defaults back through Update, and only then raise their matching event, so any
' listener sees the database already changed. On load, the global editors are filled from the
' stored "GlobalOffset" row. PrintCommandHandler takes over the preview's print and page-setup
' commands so the report is rebuilt in printing mode first.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Commands
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraPrinting.Localization
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Partial Public Class frmPreview
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Parameterless handler types for the four events below.
    ''' </summary>
    Friend Delegate Sub GlobalResetButtonClickEventHandler()
    Friend Delegate Sub GlobalSaveButtonClickEventHandler()
    Friend Delegate Sub ResetButtonClickEventHandler()
    Friend Delegate Sub SaveButtonClickEventHandler()

    Friend Event SaveButtonClick As SaveButtonClickEventHandler
    Friend Event ResetButtonClick As ResetButtonClickEventHandler
    Friend Event GlobalSaveButtonClick As GlobalSaveButtonClickEventHandler
    Friend Event GlobalResetButtonClick As GlobalResetButtonClickEventHandler
    Private preview As frmPreview
    ''' <summary>
    ''' Copied into the report before a preview opens.
    ''' </summary>
    Friend isAlignMode As Boolean
    ''' <summary>
    ''' Late-bound report field whose Name, Tag and LocationF are read by the per-field save and
    ''' reset, so it must be set before either button is clicked.
    ''' </summary>
    Friend SelectedReportField As Object

    Dim mySettings As Tutor5010DatasetTableAdapters.CMS15000212TableAdapter

    Friend WithEvents PrintControl1 As DevExpress.XtraPrinting.Control.PrintControl
    Friend WithEvents beiXAdjustment As DevExpress.XtraBars.BarEditItem
    Friend WithEvents beiYAdjustment As DevExpress.XtraBars.BarEditItem
    Friend WithEvents beiGlobalXAdjustment As DevExpress.XtraBars.BarEditItem
    Friend WithEvents beiGlobalYAdjustment As DevExpress.XtraBars.BarEditItem

    Private WithEvents cmsform As CMSForm0212

    ''' <summary>
    ''' Saves the per-field offsets for SelectedReportField: every stored row with its name gets the
    ''' current X/Y editor values, or, when none exists, a row is added from the field's Tag, Name,
    ''' a 0, its current LocationF coordinates and the editor values.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Dim myAdapter As New Tutor5010DatasetTableAdapters.CMS15000212TableAdapter
        myAdapter.Connection.ConnectionString = GetDatasetConnection()
        Dim myTable As Tutor5010Dataset.CMS15000212DataTable = myAdapter.GetDataByCtlName(SelectedReportField.Name)
        If myTable.Rows.Count > 0 Then
            For Each myRow As Tutor5010Dataset.CMS15000212Row In myTable.Rows
                myRow.Xpos = beiXAdjustment.EditValue
                myRow.YPos = beiYAdjustment.EditValue
            Next
        Else
            myTable.AddCMS15000212Row(SelectedReportField.Tag, SelectedReportField.Name,
                                      0, SelectedReportField.LocationF.X,
                                      SelectedReportField.LocationF.Y,
                                      beiXAdjustment.EditValue,
                                      beiYAdjustment.EditValue)
        End If
        myAdapter.Update(myTable)
        RaiseEvent SaveButtonClick()
    End Sub

    ''' <summary>
    ''' Builds an alignment preview in a new frmPreview that shares the report's printing system,
    ''' with PrintCommandHandler registered so print commands go through the report.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

        cmsform.isAlignMode = isAlignMode
        cmsform.mySettings = mySettings
        ' Fills the report's settings table before CreateDocument so the stored offsets are loaded
        ' when the document is built.
        mySettings.Fill(cmsform.mySettingsDT)
        preview = New frmPreview()
        preview.PrintControl1.PrintingSystem = cmsform.PrintingSystem

        preview.PrintControl1.PrintingSystem.AddCommandHandler(New PrintCommandHandler(cmsform))

        ' Set after the copy above, so the preview is always built in align mode whatever this
        ' form's flag holds.
        cmsform.isAlignMode = True
        cmsform.CreateDocument()
        preview.Show()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Resets one field: the editors show each matching row's default position, which is also
    ''' written to Xpos/YPos, and then the first row is deleted, so a later load finds no stored
    ''' offset for that name.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Dim myAdapter As New Tutor5010DatasetTableAdapters.CMS15000212TableAdapter
        myAdapter.Connection.ConnectionString = GetDatasetConnection()
        Dim myTable As Tutor5010Dataset.CMS15000212DataTable = myAdapter.GetDataByCtlName(SelectedReportField.Name)
        If myTable.Rows.Count > 0 Then
            For Each myRow As Tutor5010Dataset.CMS15000212Row In myTable.Rows
                beiXAdjustment.EditValue = myRow.DefaultxPos
                beiYAdjustment.EditValue = myRow.DefaultyPos

                myRow.Xpos = beiXAdjustment.EditValue
                myRow.YPos = beiYAdjustment.EditValue
            Next
        End If
        myAdapter.Update(myTable)
        If myTable.Rows.Count > 0 Then
            ' Only row 0 is marked deleted; the second Update sends that delete to the database.
            myTable.Rows(0).Delete()
        End If
        myAdapter.Update(myTable)
        RaiseEvent ResetButtonClick()
    End Sub

    ''' <summary>
    ''' Same as the per-field save but keyed on the fixed name "GlobalOffset", with zeros in place
    ''' of a field's location.
    ''' </summary>
    Private Sub bbiGlobalSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiGlobalSave.ItemClick
        Dim myAdapter As New Tutor5010DatasetTableAdapters.CMS15000212TableAdapter
        myAdapter.Connection.ConnectionString = GetDatasetConnection()
        Dim myTable As Tutor5010Dataset.CMS15000212DataTable = myAdapter.GetDataByCtlName("GlobalOffset")
        If myTable.Rows.Count > 0 Then
            For Each myRow As Tutor5010Dataset.CMS15000212Row In myTable.Rows
                myRow.Xpos = beiGlobalXAdjustment.EditValue
                myRow.YPos = beiGlobalYAdjustment.EditValue
            Next
        Else
            myTable.AddCMS15000212Row("GlobalOffset", "GlobalOffset", 0, 0, 0,
                                      beiGlobalXAdjustment.EditValue,
                                      beiGlobalYAdjustment.EditValue)
        End If
        myAdapter.Update(myTable)
        RaiseEvent GlobalSaveButtonClick()
    End Sub

    ''' <summary>
    ''' Global counterpart of the per-field reset, restoring the "GlobalOffset" defaults and then
    ''' deleting its first row.
    ''' </summary>
    Private Sub bbiGlobalReset_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiGlobalReset.ItemClick
        Dim myAdapter As New Tutor5010DatasetTableAdapters.CMS15000212TableAdapter
        myAdapter.Connection.ConnectionString = GetDatasetConnection()
        Dim myTable As Tutor5010Dataset.CMS15000212DataTable = myAdapter.GetDataByCtlName("GlobalOffset")
        If myTable.Rows.Count > 0 Then
            For Each myRow As Tutor5010Dataset.CMS15000212Row In myTable.Rows
                beiGlobalXAdjustment.EditValue = myRow.DefaultxPos
                beiGlobalYAdjustment.EditValue = myRow.DefaultyPos

                myRow.Xpos = beiGlobalXAdjustment.EditValue
                myRow.YPos = beiGlobalYAdjustment.EditValue
            Next
        End If
        myAdapter.Update(myTable)
        If myTable.Rows.Count > 0 Then
            myTable.Rows(0).Delete()
        End If
        myAdapter.Update(myTable)
        RaiseEvent GlobalResetButtonClick()
    End Sub

    ''' <summary>
    ''' Clamps negative entries to zero, e.g. -3 becomes 0; setting EditValue raises this event
    ''' again, but 0 passes the check, so it stops there. The three handlers below behave the same
    ''' way.
    ''' </summary>
    Private Sub beiGlobalXAdjustment_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beiGlobalXAdjustment.EditValueChanged
        If sender.EditValue < 0 Then
            sender.EditValue = 0
        End If
    End Sub

    Private Sub beiGlobalYAdjustment_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beiGlobalYAdjustment.EditValueChanged
        If sender.EditValue < 0 Then
            sender.EditValue = 0
        End If
    End Sub

    Private Sub beiXAdjustment_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beiXAdjustment.EditValueChanged
        If sender.EditValue < 0 Then
            sender.EditValue = 0
        End If
    End Sub

    Private Sub beiYAdjustment_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beiYAdjustment.EditValueChanged
        If sender.EditValue < 0 Then
            sender.EditValue = 0
        End If
    End Sub

    ''' <summary>
    ''' Shows the stored global offset in the global editors; with several "GlobalOffset" rows the
    ''' last one read wins, and with none the editors keep their initial values.
    ''' </summary>
    Private Sub frmPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myAdapter As New Tutor5010DatasetTableAdapters.CMS15000212TableAdapter
        myAdapter.Connection.ConnectionString = GetDatasetConnection()
        Dim myTable As Tutor5010Dataset.CMS15000212DataTable = myAdapter.GetDataByCtlName("GlobalOffset")
        If myTable.Rows.Count > 0 Then
            For Each myRow As Tutor5010Dataset.CMS15000212Row In myTable.Rows
                beiGlobalXAdjustment.EditValue = myRow.Xpos
                beiGlobalYAdjustment.EditValue = myRow.YPos
            Next
        End If
        myAdapter.Dispose()
        myTable.Dispose()
    End Sub
End Class

Public Class PrintCommandHandler
    Implements ICommandHandler

    Private cmsform As XtraReport

    ''' <summary>
    ''' Rebuilds the report in printing mode before running the requested command and marks the
    ''' command as handled.
    ''' </summary>
    Public Sub HandleCommand(ByVal command As PrintingSystemCommand, ByVal args() As Object, ByVal control As IPrintControl, ByRef handled As Boolean) Implements ICommandHandler.HandleCommand
        If Not Me.CanHandleCommand(command, control) Then
            Return
        End If

        ' The report's "IsPrinting" parameter is switched on and the watermark image transparency
        ' is raised to 255, the top of its 0–255 range, before CreateDocument, so the printed
        ' output is built from these settings rather than the preview's.
        cmsform.Parameters("IsPrinting").Value = True
        cmsform.Watermark.ImageTransparency = 255
        cmsform.CreateDocument()

        If command = PrintingSystemCommand.Print Then
            cmsform.PrintDialog()
        ElseIf command = PrintingSystemCommand.PrintDirect Then
            cmsform.Print()
        ElseIf command = PrintingSystemCommand.PageSetup Then
            cmsform.ShowPageSetupDialog()
        End If
        handled = True
    End Sub


    ''' <summary>
    ''' Accepts only Print, PrintDirect and PageSetup; any other command is left to the printing
    ''' system's own handling.
    ''' </summary>
    Public Function CanHandleCommand(ByVal command As PrintingSystemCommand, ByVal control As IPrintControl) As Boolean Implements ICommandHandler.CanHandleCommand
        Return command = PrintingSystemCommand.PrintDirect OrElse command = PrintingSystemCommand.Print OrElse command = PrintingSystemCommand.PageSetup
    End Function

    ''' <summary>
    ''' Stores the report whose commands this instance handles.
    ''' </summary>
    Public Sub New(ByRef form As Object)
        cmsform = form
    End Sub
End Class
