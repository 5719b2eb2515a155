' Handles the remittance form's actions for loading an 835 remittance file and listing its lines,
' searching processed remits by date, opening the remit report, bulk-selecting claim rows by
' narrative text, and showing payment history. The nested classes hold the rows these grids
' display and the parts of a parse error. Handlers share form-level state. cmdShowPayments stores
' the chosen file's key in RemitHeaderKey, and the report link opens only while that key is above
' zero. The claim-grid checkboxes act through the shared _checkselection selector.
Imports DevExpress.XtraReports
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports ClaimsManager.Helpers
Imports TorteDex
Imports System.Data.Entity

Partial Public Class frmRemits
   Inherits DevExpress.XtraEditors.XtraForm

#Region "Local Variables"

 ''' <summary>
 ''' One remittance service line as shown in the results grid, with amounts kept as text.
 ''' </summary>
 Private Class RemitInformation
   Property ChargeId As String
   Property PatLastName As String
   Property PatFirstName As String
   Private fServiceDate As Date
   ''' <summary>
   ''' The value is stored as a Date, so setting text that CDate cannot parse throws, and reading it
   ''' back gives CStr's culture-formatted form rather than the exact text that was set.
   ''' </summary>
   Property ServiceDate As String
     Get
       Return CStr(fServiceDate)
     End Get
     Set(ByVal value As String)
       fServiceDate = CDate(value)
     End Set
   End Property
   Property ChargeAmt As String
   Property PmtAmt As String
   Property ControlID As String
   Property Payer As String
   Property RendProviderFName As String
   Property RendProviderLName As String
   ''' <summary>
   ''' These public fields back the ClientID, ServiceLineKey, ReferenceNo and InsClaimOrder
   ''' properties below, so writing either the field or the property changes the same value.
   ''' </summary>
   Public fClientID As String
   Public fServiceLineKey As String
   Public fReferenceNo As String
   Public fInsClaimOrder As String
   Public Reasons As RemitServiceLineDetail
   ''' <summary>
   ''' The charge distribution (CCDiId) the line pays, when the validity check found one; "View
   ''' Charge" opens it in frmOTUpdate.
   ''' </summary>
   Property ReasonCodes As String
   Property ClientID As String
     Get
       Return fClientID
     End Get
     Set(ByVal value As String)
       fClientID = value
     End Set
   End Property
   Property ServiceLineKey As String
     Get
       Return fServiceLineKey
     End Get
     Set(ByVal value As String)
       fServiceLineKey = value
     End Set
   End Property
   Property ReferenceNo As String
     Get
       Return fReferenceNo
     End Get
     Set(ByVal value As String)
       fReferenceNo = value
     End Set
   End Property
   Property InsClaimOrder As String
     Get
       Return fInsClaimOrder
     End Get
     Set(ByVal value As String)
       fInsClaimOrder = value
     End Set
   End Property
 End Class
 ''' <summary>
 ''' One payment history row; first and last names stay separate and are joined in
 ''' CustomUnboundColumnData.
 ''' </summary>
 Private Class HistoryInformation
   Property ServiceLineKey As String
   Property PaymentDate As Date
   Property ServiceDate As Date
   Property PatFirstName As String
   Property PatLastName As String
   Property PaymentAmt As String
   Property PayerName As String
   Property ProvFirstName As String
   Property ProvLastName As String
 End Class
 ''' <summary>
 ''' Locates an error within a parsed segment by loop, segment, element, component and repeat
 ''' position, with its error codes and the offending data.
 ''' </summary>
 Private Class ErrorPointer
   Public SegmentPosition As String
   Public LoopID As String
   Public SegErrorCode As String
   Public ElementPosition As String
   Public CompPosition As String
   Public RepeatPosition As String
   Public RefNum As String
   Public DataErrorCode As String
   Public BadData As String
 End Class
 Private Class InsInfoGroup
   Property InsName As String
   Property NationalID As String
 End Class
 Private Class ProcessedClaims
   Property InsName As String
   Property ProcessedDate As String
   Property HeaderKey As String
 End Class
#End Region

#Region "Combo Boxes"

 ''' <summary>
 ''' Only the button text is checked for being non-empty; the file actually read is Remitfilepath.
 ''' Any exception from loading or populating is shown in full.
 ''' </summary>
 Private Sub btnShowClaims_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles btnShowClaims.Click
   Dim ex As Exception

   If Me.btnFilePath.Text.Length = 0 Then
     XtraMessageBox.Show("You must locate the electronic remittance advice (ERA) before continuing.",
                         "ERA Payment Processing")
   Else
     Try
       ' Reset before each load so that a flag raised by an earlier file does not carry over to
       ' this one.
       _ControlIDBad = False
       Load835File(Remitfilepath)
       PopulateGrid(RemitHeaderKey)
     Catch ex
       XtraMessageBox.Show(ex.ToString, "ERA Payment Processing")
     Finally
     End Try
   End If
 End Sub

 Private Sub btnSearchERA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearchERA.Click
   ' Both date boxes are checked only for having text; the range itself is not compared here.
   If Me.dtFromDate.Text.Length = 0 Or Me.dtToDate.Text.Length = 0 Then
     XtraMessageBox.Show("Please select both a start date and end date.",
                         "ERA Payment Processing")
   Else
     PopulateProcessedClaims()
   End If
 End Sub

 Private Sub lnkReport_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkReport.LinkClicked
   'Show 835 Report
   If RemitHeaderKey > 0 Then
     Dim report As RemitReport = Nothing
     Dim preview As frmPreview
     ' The report is built from RemitHeaderKey, so it shows the file last chosen in the list.
     report = New RemitReport(RemitHeaderKey)


     ' Pages are generated before the printing system is handed to the preview control.
     report.CreateDocument()
     preview = New frmPreview()
     report.PrintingSystem.ContinuousPageNumbering = True
     report.PrintingSystem.ShowMarginsWarning = False
     preview.PrintControl1.PrintingSystem = report.PrintingSystem
     preview.Show()

   Else
   XtraMessageBox.Show("An ERA file must be selected in order to view the report.",
                     "ERA Payment Processing")
   End If

 End Sub

#End Region

#Region "Grid"

 Private Sub riViewDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles riViewDetails.Click
   'Open the frmremitcompare form based on the Charge ID for the highlighted row.

   Dim iSelectedChargeID As Integer
   Dim iSelectedRow As Integer
   Dim SelectedGridView As GridView
   SelectedGridView = TryCast(grdResults.FocusedView, GridView)
   ' FirstOrDefault yields 0 when nothing is selected, so the first row is read in that case.
   iSelectedRow = SelectedGridView.GetSelectedRows.FirstOrDefault
   ' VisibleColumns(1) reads the second visible column as the charge ID, so hiding or reordering
   ' columns changes what is read. CInt throws on empty or non-numeric text, and an ID of 0 or
   ' less means no client matched.
   iSelectedChargeID = CInt(SelectedGridView.GetRowCellDisplayText(iSelectedRow, SelectedGridView.VisibleColumns(1)))
   If iSelectedChargeID > 0 Then
     Using f As frmRemitCompare = New frmRemitCompare(iSelectedChargeID)
       f.ShowDialog()
     End Using
   Else
     XtraMessageBox.Show("The client information in the ERA does not match any client information " _
                         & "in the database.  Please process this payment manually.", "ERA file mismatch")
   End If
 End Sub

 Private Sub grdResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdResults.Click
 End Sub

 Private Sub bsResults_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsResults.CurrentChanged

 End Sub

#End Region

#Region "Select All Check Boxes"

 Private Sub chkShowAlerts_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowAlerts.CheckedChanged
   ' Checking the box selects every row whose narrative contains "Alert", and unchecking deselects
   ' them; rows without it keep their state. A null cell becomes an empty string through CStr and
   ' does not match.
   Me.Cursor = Cursors.WaitCursor
   Dim iDataRow As Integer = 0
   Dim ClaimList As New ArrayList
   Dim intRowCounts As Integer = Me.grdvClaims.DataRowCount
   Dim colNarrative As GridColumn
   ' Column index 9 is taken as the narrative column, so reordering the grid's columns changes
   ' what is tested.
   colNarrative = Me.grdvClaims.Columns(9)

   For iDataRow = 0 To intRowCounts - 1
     Dim MyValue As Object = Me.grdvClaims.GetRowCellValue(iDataRow, colNarrative)
     If InStr(CStr(MyValue), "Alert") > 0 Then
       If chkShowAlerts.Checked = True Then
         ' A row whose narrative mentions both Alert and Warning is changed by both checkboxes, so
         ' whichever box was toggled last decides its state.
         _checkselection.SelectRow(iDataRow, True)
       Else
         _checkselection.SelectRow(iDataRow, False)

       End If

     End If
     ' Writes each row's narrative to the console output, whether or not it matched.
     Console.WriteLine(Me.grdvClaims.GetRowCellDisplayText(iDataRow, colNarrative))
   Next
   Me.Cursor = Cursors.Default
 End Sub

 Private Sub chkShowWarnings_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowWarnings.CheckedChanged
   ' Works the same way as the alerts box, but matches "Warning" instead.
   Me.Cursor = Cursors.WaitCursor
   Dim iDataRow As Integer = 0
   Dim ClaimList As New ArrayList
   Dim intRowCounts As Integer = Me.grdvClaims.DataRowCount
   Dim colNarrative As GridColumn
   colNarrative = Me.grdvClaims.Columns(9)

   For iDataRow = 0 To intRowCounts - 1
     Dim MyValue As Object = Me.grdvClaims.GetRowCellValue(iDataRow, colNarrative)
     If InStr(CStr(MyValue), "Warning") > 0 Then
       If chkShowWarnings.Checked = True Then
         _checkselection.SelectRow(iDataRow, True)
       Else
         _checkselection.SelectRow(iDataRow, False)

       End If

     End If
     Console.WriteLine(Me.grdvClaims.GetRowCellDisplayText(iDataRow, colNarrative))
   Next
   Me.Cursor = Cursors.Default

 End Sub

#End Region

#Region "Payment History"

 Private Sub tcgFileSearch_SelectedPageChanging(ByVal sender As Object, ByVal e As DevExpress.XtraLayout.LayoutTabPageChangingEventArgs) Handles tcgFileSearch.SelectedPageChanging
   ' The history grid is reloaded every time its tab is about to be shown, and the tab is matched
   ' by page name.
   If e.Page.Name = "lcgPaymentHistory" Then
     PopulateHistoryGrid()
   End If
 End Sub

 Private Sub grdvPaymentHistory_CustomFilterDialog(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomFilterDialogEventArgs) Handles grdvPaymentHistory.CustomFilterDialog
   ' Marking the event as handled stops the grid from opening its custom filter dialog.
   e.Handled = True
 End Sub

 Private Sub grdvPaymentHistory_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grdvPaymentHistory.CustomUnboundColumnData
   ' sender is typed as Object, so GetRow and GetRowHandle are resolved late at run time, and the
   ' list-source index is turned into a row handle first.
   Dim info As HistoryInformation = sender.getrow(sender.GetRowHandle(e.ListSourceRowIndex))
   If Not info Is Nothing Then
     ' Both unbound name columns are filled as first name, a space, then last name; an empty part
     ' still leaves the space.
     If e.Column.Name = "colClientName" And e.IsGetData Then
       e.Value = info.PatFirstName & " " & info.PatLastName
     End If
     If e.Column.Name = "colProviderName" And e.IsGetData Then
       e.Value = info.ProvFirstName & " " & info.ProvLastName
     End If

   End If
 End Sub

#End Region

#Region "Functions"
 Private Sub cmdShowPayments_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles cmdShowPayments.Click
   If Me.lstSelectFile.SelectedValue IsNot Nothing Then
     ' The key is kept in RemitHeaderKey so that the report link uses the same file that is loaded
     ' into the grid.
     RemitHeaderKey = CType(Me.lstSelectFile.SelectedValue, Integer)
     PopulateGrid(CInt(Me.lstSelectFile.SelectedValue.ToString))
   End If
 End Sub


#End Region

End Class
