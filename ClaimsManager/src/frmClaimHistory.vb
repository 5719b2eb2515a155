' Lists the electronic and paper claims for a chosen date in two master-detail DevExpress grids
' and lets the user reproduce or print one. Changing the date runs one Entity Framework query per
' claim kind and binds the arrays. The MasterRow handlers then build each detail level on demand:
' interchange, billing, client, claim, service line for electronic claims, and header, billing,
' service line for paper claims. Right-clicking a row focuses it, so the menu handlers can read
' it. Electronic reproduction runs on a BackgroundWorker, while paper printing runs directly on
' the UI thread.
Imports System.Data.Objects

Public Class frmClaimHistory
  ''' <summary>
  ''' Both contexts live as long as the form, because the detail handlers read related collections
  ''' from entities long after the date query returned them.
  ''' </summary>
  Private eclaimdata As New TorteDex.ElectronicClaimEntities(Common.GetElecClaimEntityConnection())
  Private pclaimdata As New TorteDex.PaperClaimEntities(Common.GetPaperClaimEntityConnection())
  Private Sub frmClaimHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
  End Sub

  ''' <summary>
  ''' Each grid level returns one relation, so every expandable row has exactly one detail tab.
  ''' </summary>
  Private Sub grdvwMain_MasterRowGetRelationCount(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationCountEventArgs) Handles grdvwElecMain.MasterRowGetRelationCount
    e.RelationCount = 1
  End Sub

  ''' <summary>
  ''' Sets whether the expand button is shown. Only the first function group's first header is
  ''' checked, and this test must follow the same path as the child list below.
  ''' </summary>
  Private Sub grdvwMain_MasterRowEmpty(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowEmptyEventArgs) Handles grdvwElecMain.MasterRowEmpty
    Dim row As TorteDex.Interchange = DirectCast(grdvwElecMain.GetRow(e.RowHandle), TorteDex.Interchange)
    e.IsEmpty = row.FuncGroups.First.Headers.First.BillingInfoes.Count = 0
  End Sub

  ''' <summary>
  ''' Every electronic interchange uses this same relation name for its billing detail.
  ''' </summary>
  Private Sub grdvwMain_MasterRowGetRelationName(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationNameEventArgs) Handles grdvwElecMain.MasterRowGetRelationName
    e.RelationName = "BillingInfo"
  End Sub

  ''' <summary>
  ''' The view given here is used as a pattern, and each expanded detail gets its own clone. That is
  ''' why the nested handlers read rows through sender rather than through grdvwBilling.
  ''' </summary>
  Private Sub grdvwMain_MasterRowGetLevelDefaultView(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetLevelDefaultViewEventArgs) Handles grdvwElecMain.MasterRowGetLevelDefaultView
    e.DefaultView = grdvwBilling
  End Sub

  ''' <summary>
  ''' Only billing rows under the first header of the first function group are listed; billing under
  ''' any later header never appears.
  ''' </summary>
  Private Sub grdvwMain_MasterRowGetChildList(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetChildListEventArgs) Handles grdvwElecMain.MasterRowGetChildList
    Dim row As TorteDex.Interchange = DirectCast(grdvwElecMain.GetRow(e.RowHandle), TorteDex.Interchange)
    e.ChildList = row.FuncGroups.First.Headers.First.BillingInfoes.ToList()
  End Sub
  ''' <summary>
  ''' sender is the cloned detail view and is late-bound as Object. A handle that maps to no row
  ''' returns Nothing, and then IsEmpty keeps its default.
  ''' </summary>
  Private Sub grdvwBilling_MasterRowEmpty(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowEmptyEventArgs) Handles grdvwBilling.MasterRowEmpty
    Dim bi As TorteDex.BillingInfo = sender.GetRow(e.RowHandle)
    If bi IsNot Nothing Then
      e.IsEmpty = bi.SubscriberInfoes.Count = 0
    End If
  End Sub

  ''' <summary>
  ''' Builds one display row per client with a left outer join. For example, a subscriber with two
  ''' dependents gives two rows, one per dependent, while a subscriber with none gives one row whose
  ''' client is the subscriber. The outer source is the in-memory collection, so the join runs in
  ''' memory against the DependentInfoes set.
  ''' </summary>
  Private Sub grdvwBilling_MasterRowGetChildList(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetChildListEventArgs) Handles grdvwBilling.MasterRowGetChildList
    Dim bi As TorteDex.BillingInfo = sender.GetRow(e.RowHandle)
    If bi IsNot Nothing Then
      Dim ClientList = From s In bi.SubscriberInfoes
                       Group Join d In eclaimdata.DependentInfoes On (s) Equals (d.SubscriberInfo)
                         Into Group
                       From subd In Group.DefaultIfEmpty()
                       Select New ClientSubscriberInfo With {.ID = s.Subscriberkey,
                         .SubscribFirstName = s.SubFirstName, .SubscribLastName = s.SubLastName, .ClientFirstName = If(subd Is Nothing, s.SubFirstName, subd.DepFirstName),
                         .clientLastName = If(subd Is Nothing, s.SubLastName, subd.DepLastName), .Subscriber = s, .Dependent = If(subd Is Nothing, Nothing, subd),
                        .DestPayerName = s.PayerName}
      ' ToList materialises the rows so the grid gets a fixed list rather than a query it would
      ' run again.
      e.ChildList = ClientList.ToList
    End If
  End Sub

  Private Sub grdvwBilling_MasterRowGetLevelDefaultView(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetLevelDefaultViewEventArgs) Handles grdvwBilling.MasterRowGetLevelDefaultView
    e.DefaultView = grdvwSubscriber
  End Sub

  Private Sub grdvwBilling_MasterRowGetRelationCount(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationCountEventArgs) Handles grdvwBilling.MasterRowGetRelationCount
    e.RelationCount = 1
  End Sub

  Private Sub grdvwBilling_MasterRowGetRelationName(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationNameEventArgs) Handles grdvwBilling.MasterRowGetRelationName
    e.RelationName = "Subscriber"
  End Sub


  ''' <summary>
  ''' A row with no dependent stands for the subscriber, so its claims come from the subscriber.
  ''' Otherwise they come from the dependent, and this test must mirror the child list below.
  ''' </summary>
  Private Sub grdvwSubscriber_MasterRowEmpty(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowEmptyEventArgs) Handles grdvwSubscriber.MasterRowEmpty
    Dim row As ClientSubscriberInfo = sender.GetRow(e.RowHandle)
    If row.Dependent Is Nothing Then
      e.IsEmpty = row.Subscriber.ClaimDetails.Count = 0
    Else
      e.IsEmpty = row.Dependent.ClaimDetails.Count = 0
    End If
  End Sub

  ''' <summary>
  ''' Returns the claims of whichever person the row's client is, matching the empty test above.
  ''' </summary>
  Private Sub grdvwSubscriber_MasterRowGetChildList(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetChildListEventArgs) Handles grdvwSubscriber.MasterRowGetChildList
    Dim row As ClientSubscriberInfo = sender.GetRow(e.RowHandle)
    If row.Dependent Is Nothing Then
      e.ChildList = row.Subscriber.ClaimDetails.ToList()
    Else
      e.ChildList = row.Dependent.ClaimDetails.ToList()
    End If
  End Sub

  Private Sub grdvwSubscriber_MasterRowGetRelationCount(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationCountEventArgs) Handles grdvwSubscriber.MasterRowGetRelationCount
    e.RelationCount = 1
  End Sub

  Private Sub grdvwSubscriber_MasterRowGetRelationName(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationNameEventArgs) Handles grdvwSubscriber.MasterRowGetRelationName
    e.RelationName = "Claims"
  End Sub

  Private Sub grdvwSubscriber_MasterRowGetLevelDefaultView(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetLevelDefaultViewEventArgs) Handles grdvwSubscriber.MasterRowGetLevelDefaultView
    e.DefaultView = grdvwClaims
  End Sub

  ''' <summary>
  ''' The grid calls this once per row and unbound column, passing a data-source index. That index
  ''' is turned into a row handle before GetRow. Only reads (IsGetData) are answered, so edits to
  ''' the column are ignored.
  ''' </summary>
  Private Sub grdvwBilling_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grdvwBilling.CustomUnboundColumnData
    Dim row As TorteDex.BillingInfo = sender.GetRow(sender.GetRowHandle(e.ListSourceRowIndex))
    If e.Column.Name = "colBillProvName" And e.IsGetData Then
      ' With String operands, a Nothing part counts as empty, so "Ann" plus a missing last name
      ' gives "Ann ".
      e.Value = row.BillProvFirstName + " " + row.BillProvLastName
    End If
  End Sub
  ''' <summary>
  ''' Serves three unbound columns, matched by column name. The names come from the
  ''' ClientSubscriberInfo copy made when the billing row expanded, not from the entities.
  ''' </summary>
  Private Sub grdvwSubscriber_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grdvwSubscriber.CustomUnboundColumnData
    Dim row As ClientSubscriberInfo = sender.GetRow(sender.GetRowHandle(e.ListSourceRowIndex))
    If e.Column.Name = "colClientName" And e.IsGetData Then
      e.Value = row.ClientFirstName + " " + row.clientLastName
    End If
    If e.Column.Name = "colSubscriberName" And e.IsGetData Then
      e.Value = row.SubscribFirstName + " " + row.SubscribLastName
    End If
    If e.Column.Name = "colPayerName" And e.IsGetData Then
      e.Value = row.DestPayerName
    End If
  End Sub
  ''' <summary>
  ''' The rendering provider is shown last name first, for example "Smith Jo", unlike the other name
  ''' columns.
  ''' </summary>
  Private Sub grdvwClaims_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grdvwClaims.CustomUnboundColumnData
    Dim row As TorteDex.ClaimDetail = sender.GetRow(sender.GetRowHandle(e.ListSourceRowIndex))
    If e.Column.Name = "colRendProvName" And e.IsGetData Then
      e.Value = row.RenderingLastname + " " + row.RenderingFirstname
    End If
  End Sub
  ''' <summary>
  ''' Claims expand only when they have service lines, and the child list below reads the same
  ''' collection.
  ''' </summary>
  Private Sub grdvwClaims_MasterRowEmpty(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowEmptyEventArgs) Handles grdvwClaims.MasterRowEmpty
    Dim row As TorteDex.ClaimDetail = sender.GetRow(e.RowHandle)
    e.IsEmpty = row.ServiceInfoes.Count = 0
  End Sub

  Private Sub grdvwClaims_MasterRowGetChildList(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetChildListEventArgs) Handles grdvwClaims.MasterRowGetChildList
    Dim row As TorteDex.ClaimDetail = sender.GetRow(e.RowHandle)
    e.ChildList = row.ServiceInfoes.ToList()
  End Sub

  Private Sub grdvwClaims_MasterRowGetLevelDefaultView(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetLevelDefaultViewEventArgs) Handles grdvwClaims.MasterRowGetLevelDefaultView
    e.DefaultView = grdvwServiceLines
  End Sub

  Private Sub grdvwClaims_MasterRowGetRelationCount(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationCountEventArgs) Handles grdvwClaims.MasterRowGetRelationCount
    e.RelationCount = 1
  End Sub

  Private Sub grdvwClaims_MasterRowGetRelationName(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationNameEventArgs) Handles grdvwClaims.MasterRowGetRelationName
    e.RelationName = "ServiceLines"
  End Sub

  ''' <summary>
  ''' Runs whenever the date changes, including the initial value set in the constructor, and
  ''' rebinds both grids each time.
  ''' </summary>
  Private Sub dteClaimDate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dteClaimDate.EditValueChanged
    Dim ClaimDate As Date = dteClaimDate.DateTime
    ' EntityFunctions.TruncateTime strips the time in the database, so any time that day matches
    ' ClaimDate.Date. The inner joins drop interchanges that have no function group or header.
    ' They also return an interchange once per header, so one with two headers appears twice.
    Dim eclaimresult = (From i In eclaimdata.Interchanges Join f In eclaimdata.FuncGroups On (i) Equals (f.Interchange)
                               Join h In eclaimdata.Headers On (f) Equals (h.FuncGroup)
                               Where EntityFunctions.TruncateTime(i.DateCreated) = ClaimDate.Date
                               Select i).ToArray

    ' ToArray runs the query now, so the grid binds to fixed results rather than querying again on
    ' each refresh.
    Me.grdElecClaims.DataSource = eclaimresult

    ' Paper claims are matched on their batch date, the day part only, in their own context.
    Dim paperclaimresult = (From h In pclaimdata.PaperClaimHeaders
                            Where EntityFunctions.TruncateTime(h.BatchDate) = ClaimDate.Date
                            Select h).ToArray
    Me.grdPaperClaims.DataSource = paperclaimresult

  End Sub

  ''' <summary>
  ''' Setting the date after InitializeComponent fires EditValueChanged, so the grids open showing
  ''' today's claims.
  ''' </summary>
  Public Sub New()
    InitializeComponent()
    dteClaimDate.DateTime = Now.Date
  End Sub

  ''' <summary>
  ''' A flattened row for the client level. The names are copied for the unbound columns, while
  ''' Subscriber and Dependent are kept so the claims level can reach the right ClaimDetails. ID
  ''' holds the subscriber key, so a subscriber's dependents share the same ID.
  ''' </summary>
  Private Class ClientSubscriberInfo
    Public ID As Integer
    Public ClientFirstName As String
    Public clientLastName As String
    Public SubscribFirstName As String
    Public SubscribLastName As String
    Public DestPayerName As String
    Public Subscriber As TorteDex.SubscriberInfo
    Public Dependent As TorteDex.DependentInfo
  End Class

  ''' <summary>
  ''' Runs on a worker thread, so it touches no controls. e.Argument is the interchange key passed
  ''' by the menu handler. Any exception thrown here reaches RunWorkerCompleted as e.Error.
  ''' </summary>
  Private Sub ReproduceClaimWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ReproduceClaimWorker.DoWork
    Dim reproduceelecclaim As New EClaim()
    reproduceelecclaim.ClaimRootID = e.Argument
    reproduceelecclaim.FilePath = Common.GetEClaimFilePath
    reproduceelecclaim.Print()
    ' Only the reproduced EClaim is filled into the result; the other slots stay Nothing and the
    ' flag is False.
    e.Result = New ClaimProcessResult(Nothing, reproduceelecclaim, Nothing, False)
  End Sub

  ''' <summary>
  ''' Runs back on the UI thread. The progress indicator is hidden whether the work failed or
  ''' succeeded.
  ''' </summary>
  Private Sub ReproduceClaimWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles ReproduceClaimWorker.RunWorkerCompleted
    lcProgress.ContentVisible = False
    If e.Error IsNot Nothing Then
      MessageBox.Show(e.Error.Message, "Claim Reproduction")
      Exit Sub
    End If
    ' e.Result is the ClaimProcessResult built in DoWork.
    Dim ClaimResultForm As New frmClaimProcResult(e.Result, True)
    ClaimResultForm.ShowDialog()
  End Sub

  ''' <summary>
  ''' For a paper header, the empty test and the child list both use PaperClaimBillings.
  ''' </summary>
  Private Sub grdvwPaperMain_MasterRowEmpty(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowEmptyEventArgs) Handles grdvwPaperMain.MasterRowEmpty
    Dim row As TorteDex.PaperClaimHeader = sender.GetRow(e.RowHandle)
    e.IsEmpty = row.PaperClaimBillings.Count = 0
  End Sub

  Private Sub grdvwPaperMain_MasterRowGetChildList(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetChildListEventArgs) Handles grdvwPaperMain.MasterRowGetChildList
    Dim row As TorteDex.PaperClaimHeader = sender.GetRow(e.RowHandle)
    e.ChildList = row.PaperClaimBillings.ToList
  End Sub

  Private Sub grdvwPaperMain_MasterRowGetLevelDefaultView(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetLevelDefaultViewEventArgs) Handles grdvwPaperMain.MasterRowGetLevelDefaultView
    e.DefaultView = grdvwPaperBilling
  End Sub

  Private Sub grdvwPaperMain_MasterRowGetRelationCount(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationCountEventArgs) Handles grdvwPaperMain.MasterRowGetRelationCount
    e.RelationCount = 1
  End Sub

  Private Sub grdvwPaperMain_MasterRowGetRelationName(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationNameEventArgs) Handles grdvwPaperMain.MasterRowGetRelationName
    e.RelationName = "PaperBilling"
  End Sub
  ''' <summary>
  ''' For paper billing, the empty test and the child list both use PaperClaimServiceLines.
  ''' </summary>
  Private Sub grdvwPaperBilling_MasterRowEmpty(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowEmptyEventArgs) Handles grdvwPaperBilling.MasterRowEmpty
    Dim row As TorteDex.PaperClaimBilling = sender.GetRow(e.RowHandle)
    e.IsEmpty = row.PaperClaimServiceLines.Count = 0
  End Sub

  Private Sub grdvwPaperBilling_MasterRowGetChildList(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetChildListEventArgs) Handles grdvwPaperBilling.MasterRowGetChildList
    Dim row As TorteDex.PaperClaimBilling = sender.GetRow(e.RowHandle)
    e.ChildList = row.PaperClaimServiceLines.ToList
  End Sub

  Private Sub grdvwPaperBilling_MasterRowGetLevelDefaultView(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetLevelDefaultViewEventArgs) Handles grdvwPaperBilling.MasterRowGetLevelDefaultView
    e.DefaultView = grdvwPaperServiceLines
  End Sub

  Private Sub grdvwPaperBilling_MasterRowGetRelationCount(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationCountEventArgs) Handles grdvwPaperBilling.MasterRowGetRelationCount
    e.RelationCount = 1
  End Sub

  Private Sub grdvwPaperBilling_MasterRowGetRelationName(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationNameEventArgs) Handles grdvwPaperBilling.MasterRowGetRelationName
    e.RelationName = "ServiceLines"
  End Sub

  ''' <summary>
  ''' Right-click support. The clicked row is focused before the menu shows, because the reproduce
  ''' handler reads FocusedRowHandle. Clicks outside a row show no menu.
  ''' </summary>
  Private Sub grdvwMain_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles grdvwElecMain.PopupMenuShowing
    Dim g As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
    Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = g.CalcHitInfo(e.Point)
    If hi.InRow Then
      g.FocusedRowHandle = hi.RowHandle
      ctxElecMenu.Show(g.GridControl, e.Point)
    End If
  End Sub

  Private Sub mnuitmReproduceClaim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuitmReproduceClaim.Click
    ' This is the row focused by the popup handler, or by earlier keyboard or mouse navigation.
    Dim intchange As TorteDex.Interchange = DirectCast(grdvwElecMain.GetRow(grdvwElecMain.FocusedRowHandle), TorteDex.Interchange)
    If intchange IsNot Nothing Then
      ' The progress indicator is turned on before checking IsBusy, and RunWorkerCompleted turns
      ' it off again.
      lcProgress.ContentVisible = True
      ' While an earlier reproduction is still running, no second one is started.
      If Not ReproduceClaimWorker.IsBusy Then ReproduceClaimWorker.RunWorkerAsync(intchange.Interkey)
    End If
  End Sub

  ''' <summary>
  ''' Prints synchronously on the UI thread, so the form waits until Print returns.
  ''' </summary>
  Private Sub mnuitmPrintViewPaperClaim_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuitmPrintViewPaperClaim.Click
    Dim header As TorteDex.PaperClaimHeader = CType(grdvwPaperMain.GetRow(grdvwPaperMain.FocusedRowHandle), TorteDex.PaperClaimHeader)

    If header IsNot Nothing Then
      ' The form type picks the printer class. 107 uses PaperClaim0212, while 39 and every other
      ' value fall back to PaperClaim. Both classes take the header key as their root ID.
      Select Case header.PaperFormType
        Case 39
          Dim pform1500 As New PaperClaim()
          pform1500.ClaimRootID = header.HeaderKey
          pform1500.Print()
        Case 107
          Dim pform0212 As New PaperClaim0212()
          pform0212.ClaimRootID = header.HeaderKey
          pform0212.Print()
        Case Else
          Dim pform1500 As New PaperClaim()
          pform1500.ClaimRootID = header.HeaderKey
          pform1500.Print()
      End Select
    End If

  End Sub

  ''' <summary>
  ''' Mirrors the electronic grid's handler: the clicked row is focused so mnuitmPrintViewPaperClaim
  ''' reads the right header.
  ''' </summary>
  Private Sub grdvwPaperMain_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles grdvwPaperMain.PopupMenuShowing
    Dim g As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
    Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = g.CalcHitInfo(e.Point)
    If hi.InRow Then
      g.FocusedRowHandle = hi.RowHandle
      ctxPaperMenu.Show(g.GridControl, e.Point)
    End If
  End Sub

End Class
