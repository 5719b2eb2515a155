' Loads and drives the remittance screen. On load it fills the processed-payment history grid, the
' insurance list and the payment method list, then sets both date pickers to now. The claims grid
' computes its name and validity columns itself, colours the validity cell by the status it
' produced, opens one detail level of adjustment rows shown in grdvReasons, and lets only a few
' columns take an editor. Several members share form state: Remitfilepath and the button text hold
' the chosen file, which ArchiveFile later moves. _ControlIDBad limits the control number warning
' to one message, _checkselection feeds GetCheckedIDs, and Selectdata backs the charge link
' lookup.
Imports System.IO
Imports DevExpress.XtraEditors
Partial Public Class frmRemits
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the history rows from service lines that have a ProcessedOn value, newest first, with
    ''' ties ordered by patient last name and then first name. Any failure shows the full exception
    ''' text and leaves the grid's data source as it was.
    ''' </summary>
    Private Sub PopulateHistoryGrid()
        Try
            Dim results As IQueryable(Of HistoryInformation) = _
                From line In Remitdata.RemitServiceLineDetails _
                Where line.ProcessedOn IsNot Nothing _
                Order By line.ProcessedOn Descending, line.RemitClaimDetail.PatLastName_2100_NM103, line.RemitClaimDetail.PatFirstName_2100_NM104
                Select New HistoryInformation() With _
                       {.ServiceLineKey = CStr(line.ServiceLineKey),
                        .PaymentDate = line.ProcessedOn,
                        .PatFirstName = line.RemitClaimDetail.PatFirstName_2100_NM104,
                        .PatLastName = line.RemitClaimDetail.PatLastName_2100_NM103,
                        .ServiceDate = If(line.ServiceSingleDate_2110_DTM02 = Nothing, _
                        line.RemitClaimDetail.ClaimStartDate_2100_DTM02, line.ServiceSingleDate_2110_DTM02),
                        .PaymentAmt = CStr(CDec(line.LinePaymentAmount_2110_SVC03)),
                        .PayerName = line.RemitClaimDetail.RemitClaimHeader.RemitHeader.PayerName_1000A_N102,
                        .ProvFirstName = line.RemitClaimDetail.RendProvFirstName_2100_NM104,
                        .ProvLastName = line.RemitClaimDetail.RendProvLastName_2100_NM103}
            ' ToList runs the query here, so the rows are fixed until this method runs again.
            ' Columns are fitted only after binding, so their widths match the loaded rows.
            bsHistoryResults.DataSource = results.ToList
            grdvPaymentHistory.BestFitColumns()
            grdvPaymentHistory.OptionsView.ShowGroupPanel = False

        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "ERA Payment Processing")
        End Try
    End Sub
    Private Sub btnFilePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilePath.Click
        dlgFile.Filter = "Remittance Files (*.rmt)|*.rmt|All files (*.*)|*.*"
        dlgFile.ShowDialog()
        ' The button caption doubles as the stored path: ArchiveFile reads the file name back from
        ' btnFilePath.Text, not from Remitfilepath.
        btnFilePath.Text = dlgFile.FileName
        Remitfilepath = dlgFile.FileName
    End Sub
    ''' <summary>
    ''' Only colValidityCheck is repainted. Alert is white on red and Warning is yellow. Any other
    ''' status gets light grey on the focused row and white elsewhere, so the cell matches the
    ''' focused-row shading from RowCellStyle.
    ''' </summary>
    Private Sub grdvClaims_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles grdvClaims.CustomDrawCell
        If e.Column.Name = "colValidityCheck" Then
            Dim status As String = CStr(e.CellValue)
            If status = "Alert" Then
                e.Appearance.BackColor = Drawing.Color.Red
                e.Appearance.ForeColor = Drawing.Color.White
            ElseIf status = "Warning" Then
                e.Appearance.BackColor = Drawing.Color.Yellow
            ElseIf e.RowHandle = grdvClaims.FocusedRowHandle Then
                e.Appearance.BackColor = Drawing.Color.LightGray
            Else
                e.Appearance.BackColor = Drawing.Color.White
            End If
        End If
    End Sub
    Private Sub grdvClaims_CustomFilterDialog(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomFilterDialogEventArgs) Handles grdvClaims.CustomFilterDialog
        ' Marking the event handled stops the grid from opening its own custom filter dialog.
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Supplies values for the unbound columns of grdvClaims as the grid asks for them, one cell at
    ''' a time.
    ''' </summary>
    Private Sub grdvClaims_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grdvClaims.CustomUnboundColumnData
        Dim RemitInfo As RemitInformation
        Dim claimstatus As Common.strucValidityCheck = Nothing
        Dim strException As String = ""
        Dim sControlID As String = ""
        ' sender is the view raising the event, so GetRow is late-bound. The list source index
        ' is turned into a row handle before the row is looked up.
        RemitInfo = sender.GetRow(sender.GetRowHandle(e.ListSourceRowIndex))

        If RemitInfo IsNot Nothing Then
            If e.Column.Name = "colPatName" And e.IsGetData Then
                ' Names are joined with one space, so missing first and last names give a single
                ' space.
                e.Value = RemitInfo.PatFirstName & " " & RemitInfo.PatLastName
            End If
            If e.Column.Name = "colProvName" And e.IsGetData Then
                e.Value = RemitInfo.RendProviderFName & " " & RemitInfo.RendProviderLName
            End If
            If e.Column.Name = "colValidityCheck" And e.IsGetData Then
                Dim iVar As Integer
                Dim ControlID As String
                ControlID = RemitInfo.ControlID
                ' A ControlID such as "00123" parses, but "A12" or a value too large for Integer
                ' fails. In that case no value is set, so the cell stays blank and no status
                ' colour applies.
                If Not Integer.TryParse(ControlID, iVar) Then
                    ' _ControlIDBad is only ever set to True here, so the warning appears once per
                    ' form instance however many rows fail.
                    If Not _ControlIDBad Then
                        _ControlIDBad = True
                        XtraMessageBox.Show("There is an error in one or more of the line control numbers in the ERA.  Please contact technical support and process the payments manually.", "Line Control Number Error")
                    End If
                Else
                    claimstatus = RemitCalcs.ClaimValidityCheck(RemitInfo.ServiceLineKey)
                    ' sStatus is the text that grdvClaims_CustomDrawCell compares with "Alert" and
                    ' "Warning".
                    e.Value = claimstatus.sStatus
                End If
            End If
        End If
        ' This check sits outside the RemitInfo test, so the link caption is set even when no row
        ' object was found.
        If e.Column.Name = "colViewCharge" Then
            e.Value = "View Charges"
        End If
    End Sub
    Private Sub grdvClaims_MasterRowGetChildList(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetChildListEventArgs) Handles grdvClaims.MasterRowGetChildList
        ' Together with the three handlers below, every master row reports one relation, named
        ' ReasonCodes and shown in grdvReasons, whose rows are the line's
        ' RemitServiceLineAdjustments.
        Dim remit As RemitInformation = sender.getrow(e.RowHandle)
        e.ChildList = remit.Reasons.RemitServiceLineAdjustments.ToList
    End Sub

    Private Sub grdvClaims_MasterRowGetLevelDefaultView(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetLevelDefaultViewEventArgs) Handles grdvClaims.MasterRowGetLevelDefaultView
        e.DefaultView = grdvReasons
    End Sub

    Private Sub grdvClaims_MasterRowGetRelationCount(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationCountEventArgs) Handles grdvClaims.MasterRowGetRelationCount
        e.RelationCount = 1
    End Sub

    Private Sub grdvClaims_MasterRowGetRelationName(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationNameEventArgs) Handles grdvClaims.MasterRowGetRelationName
        e.RelationName = "ReasonCodes"
    End Sub
    Private Sub grdvReasons_CustomFilterDialog(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomFilterDialogEventArgs) Handles grdvReasons.CustomFilterDialog
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Opens the update dialog for the distribution id tied to the clicked charge.
    ''' </summary>
    Private Sub RepositoryItemHyperLinkEdit1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemHyperLinkEdit1.Click
        Dim intChargeID As Integer
        Dim ccdiId As Long
        Dim selectedRow As Int32
        With Me.grdResults
            ' FocusedView can be the master view or the reasons detail view, whichever holds focus
            ' when the link is clicked.
            Dim ParentGrid As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            ' With no selected rows, FirstOrDefault on the Integer handles returns 0, so row
            ' handle 0 is read.
            selectedRow = (From x In ParentGrid.GetSelectedRows).FirstOrDefault
            ' The charge id is the display text of the second visible column, converted implicitly
            ' to Integer. Reordering or hiding columns changes which value is read.
            intChargeID = ParentGrid.GetRowCellDisplayText(selectedRow, ParentGrid.VisibleColumns(1))

        End With
        If Selectdata IsNot Nothing Then
            ' ReasonCodes counts as a distribution id only when it is numeric. Otherwise ccdiId stays 0
            ' and the mismatch message is shown.
            Dim sError = (From x In Selectdata Where x.ChargeId = intChargeID Select x.ReasonCodes).FirstOrDefault
            If sError IsNot Nothing Then
                If IsNumeric(sError) Then
                    ccdiId = CLng(sError)
                End If
            End If
        End If
        ' An id of zero, which is also the value when Selectdata is Nothing or has no matching
        ' charge, shows the mismatch message. Using disposes the dialog once it closes.
        If ccdiId > 0 Then
            Using frmupdaterule As New frmOTUpdate(ccdiId)
                frmupdaterule.ShowDialog()
            End Using
        Else
            XtraMessageBox.Show("The client information in the ERA does not match any client information in the database.  Please process this payment manually.", "ERA file mismatch")
        End If
    End Sub
    Private Sub grdvClaims_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles grdvClaims.RowCellStyle

        If e.RowHandle = grdvClaims.FocusedRowHandle Then
            e.Appearance.BackColor = Drawing.Color.LightGray
        End If
    End Sub
    Private Sub grdvClaims_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles grdvClaims.ShowingEditor
        ' Editors may open only in the check mark column, matched by FieldName, and in the
        ' validity and view charge columns, matched by Name. Every other cell cancels editing.
        If Not grdvClaims.FocusedColumn.FieldName = "CheckMarkSelection" And _
            Not grdvClaims.FocusedColumn.Name = "colValidityCheck" And _
            Not grdvClaims.FocusedColumn.Name = "colViewCharge" Then
            e.Cancel = True
        End If
    End Sub

    Private Sub grdvReasons_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles grdvReasons.ShowingEditor
        Select Case grdvReasons.FocusedColumn.FieldName
            ' This empty case lets the check mark editor open. Every other field falls to Case
            ' Else and is cancelled.
            Case "CheckMarkSelection"

            Case Else
                e.Cancel = True
        End Select
    End Sub
    ''' <summary>
    ''' Returns the ControlID of each row checked in _checkselection, in selection order. The list
    ''' is empty when nothing is checked.
    ''' </summary>
    Private Function GetCheckedIDs() As ArrayList
        Dim arValue As New ArrayList
        Dim strControlID As String = ""
        Dim strCheck As String = ""

        For i As Integer = 0 To _checkselection.SelectedCount - 1
            Dim RowHandle As Integer = _checkselection.GetSelectedRowHandle(i)
            arValue.Add(CStr(grdvClaims.GetListSourceRowCellValue(RowHandle, "ControlID")))
        Next
        Return arValue
    End Function
    ''' <summary>
    ''' Does nothing while the button text is empty, which is its state until a file is chosen.
    ''' </summary>
    Private Sub ArchiveFile()

        If Me.btnFilePath.Text.Length > 0 Then
            Dim fInfo As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Me.btnFilePath.Text)
            Dim strDirectory As String = fInfo.DirectoryName
            Dim strFileName As String = fInfo.Name
            Dim strArchiveName As String
            Dim strArchiveFolder As String
            If File.Exists(Me.btnFilePath.Text) Then
                ' Parts are joined without zero padding. For example, month 3, day 7 at 9:05:02
                ' gives "3_7_<year>_9_5_2_" followed by the original file name.
                strArchiveName = Date.Now.Month & "_" & _
                    Date.Now.Day & "_" & Date.Now.Year & "_" & Date.Now.Hour & "_" & _
                    Date.Now.Minute & "_" & Date.Now.Second & "_" & fInfo.Name
                strArchiveFolder = strDirectory & "\Archive"
                ' CreateDirectory returns normally when the Archive folder already exists.
                System.IO.Directory.CreateDirectory(strArchiveFolder)
                ' The copy overwrites an archive of the same name, and the source is deleted only
                ' after the copy succeeds. A failed copy throws before the delete and leaves the
                ' original in place.
                File.Copy(Path.Combine(strDirectory, strFileName), Path.Combine(strArchiveFolder, strArchiveName), True)
                File.Delete(Path.Combine(strDirectory, strFileName))
            End If
            XtraMessageBox.Show("The file has been archived.", "File Archived")
        End If

    End Sub
    Private Sub tcgShowPayments_SelectedPageChanging(ByVal sender As Object, ByVal e As DevExpress.XtraLayout.LayoutTabPageChangingEventArgs)

    End Sub
    Private Sub frmRemits_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateHistoryGrid()
        ' The history grid is filled before the tab is reset, and the payment method list is
        ' filled after the insurance list.
        Me.tcgFileSearch.SelectedTabPageIndex = 0
        PopulateInsuranceList()
        PopulatePaymentMethods()
        Me.dtFromDate.DateTime = Now
        Me.dtToDate.DateTime = Now
    End Sub
    Private Sub PopulatePaymentMethods()
        Try
            Dim eftIndex As Integer
            Dim paymethods = From line In Paymentdata.sp_PaymentMethodsList() _
           Select New With {.PMetId = line.PMetId,
                            .PMetName = line.PMetName,
                            .PMetDefaultPayId = line.PMetType}
            Me.bsPaymentMethods.DataSource = paymethods.ToList
            Me.lstPaymentMethod.DataSource = Me.bsPaymentMethods
            Me.lstPaymentMethod.DisplayMember = "PMetName"
            Me.lstPaymentMethod.ValueMember = "PMetId"
            ' FindString returns the index of the first item whose display text begins with "EFT",
            ' or a negative number when none does. In that case the first method is selected.
            eftIndex = Me.lstPaymentMethod.FindString("EFT")
            If eftIndex >= 0 Then
                Me.lstPaymentMethod.SelectedIndex = eftIndex
            Else
                Me.lstPaymentMethod.SelectedIndex = 0
            End If
        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString, "Error Loading Payment Methods")
        End Try
    End Sub
End Class
