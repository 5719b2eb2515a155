Imports System.ComponentModel
Imports System.IO
Imports ClaimsManager
Imports DevExpress.XtraGrid.Views.Grid
Imports Xunit

''' <summary>
''' Tests in one xUnit collection run one after another, so they never touch the shared database at
''' the same time.
''' </summary>
<Collection("ClaimDatabase")>
Public Class ClaimHistoryTests
    Private ReadOnly fx As ClaimDatabase

    Public Sub New(ByVal fixture As ClaimDatabase)
        fx = fixture
    End Sub

    ''' <summary>Files an electronic and a paper claim today, as Produce Claims does.</summary>
    Private Sub ProduceToday(ByRef eclaim As EClaim, ByRef pclaim As PaperClaim0212)
        Dim electronic As ClaimRows = fx.AddClaim("1234567893")
        Dim paper As PaperRows = PaperRows.Insert(fx.Db.ConnectionString, "Paige", "Blue Paper Health", 107, 75D)
        Dim processor As New ClaimsProcessor
        ' Both charges go into one distribution list, which the same processor then files twice,
        ' once per filing kind.
        processor.DistributionList = ClaimRows.Distributions(electronic.CCDiId, paper.CCDiId)
        eclaim = processor.ProcessBy(New ElectronicFiling With {.ClaimFreqTypeCode = ClaimFreqTypeCode.Original})
        ' The path comes from Common before Print writes the 837 there; the paper filing needs no
        ' file.
        eclaim.FilePath = Common.GetEClaimFilePath()
        eclaim.Print()
        pclaim = processor.ProcessBy(New PaperFiling0212)
    End Sub

    ''' <summary>
    ''' Today's claims show in both grids, the electronic batch with its billing provider's first
    ''' name, the paper batch down to its service lines; a day with no claims shows empty grids.
    ''' </summary>
    <Fact>
    Public Sub ClaimHistory_ListsTheClaimsOfTheChosenDate()
        Dim eclaim As EClaim = Nothing, pclaim As PaperClaim0212 = Nothing
        ProduceToday(eclaim, pclaim)
        Dim frm As New frmClaimHistory
        frm.Show()
        Application.DoEvents()

        ' The grid's data source is an Interchange array, and the new batch is found by its
        ' ClaimRootID as Interkey.
        Dim interchanges = CType(frm.grdElecClaims.DataSource, TorteDex.Interchange())
        Assert.Contains(eclaim.ClaimRootID, From i In interchanges Select i.Interkey)
        ' The array index is used as the row handle. DoEvents then lets the focused row open its
        ' detail grids.
        frm.grdvwElecMain.FocusedRowHandle = Array.FindIndex(interchanges, Function(i) i.Interkey = eclaim.ClaimRootID)
        Application.DoEvents()
        ' Reads row 0 of the nested grid column headed like colBillProvFirstName; "Dana" is the
        ' first name ClaimRows inserts for the provider.
        Dim firstNames = From g In Grids(frm.grdElecClaims) From c In g.Columns.Cast(Of DataGridViewColumn)()
                         Where c.HeaderText = frm.colBillProvFirstName.Caption Select g(c.Index, 0).Value
        Assert.Equal("Dana", firstNames.Single)
        Dim headers = CType(frm.grdPaperClaims.DataSource, TorteDex.PaperClaimHeader())
        Dim handle As Integer = Array.FindIndex(headers, Function(h) h.HeaderKey = pclaim.ClaimRootID)
        Assert.True(handle >= 0)
        ' The event args are built by hand and passed straight to the handler, which fills
        ' ChildList with the header's billing rows.
        Dim billings As New MasterRowGetChildListEventArgs(handle, 0)
        CallPrivate(frm, "grdvwPaperMain_MasterRowGetChildList", frm.grdvwPaperMain, billings)
        Dim billing As TorteDex.PaperClaimBilling = billings.ChildList.Cast(Of TorteDex.PaperClaimBilling).Single
        Assert.Equal("Paige, Pat", billing.bx2)
        ' 75 is the amount handed to PaperRows.Insert.
        Assert.Equal(75D, billing.PaperClaimServiceLines.Single.ChargeAmount.Value)

        ' Setting the date alone reloads both grids, since nothing else is called before the
        ' emptiness checks.
        frm.dteClaimDate.DateTime = Today.AddYears(-30)
        Assert.Empty(CType(frm.grdElecClaims.DataSource, TorteDex.Interchange()))
        Assert.Empty(CType(frm.grdPaperClaims.DataSource, TorteDex.PaperClaimHeader()))
        frm.Close()
    End Sub

    ''' <summary>The tables shown inside a control, the open detail levels included.</summary>
    Private Shared Function Grids(ByVal ctl As Control) As IEnumerable(Of DataGridView)
        ' Takes the control's own DataGridView children, then recurses into every child control; a
        ' control without children yields nothing, which ends the recursion.
        Return ctl.Controls.OfType(Of DataGridView).Concat(ctl.Controls.Cast(Of Control).SelectMany(AddressOf Grids))
    End Function

    ''' <summary>
    ''' Reproduce Claim writes a new 837 with the same claims as the original.
    ''' </summary>
    <Fact>
    Public Sub ReproduceClaim_WritesTheSameClaimsAgain()
        Dim eclaim As EClaim = Nothing, pclaim As PaperClaim0212 = Nothing
        ProduceToday(eclaim, pclaim)
        Dim frm As New frmClaimHistory
        ' The worker's DoWork handler runs synchronously on this thread, so Result is ready as
        ' soon as the call returns.
        Dim work As New DoWorkEventArgs(eclaim.ClaimRootID)
        CallPrivate(frm, "ReproduceClaimWorker_DoWork", frm, work)
        Dim again As ClaimProcessResult = work.Result

        Assert.NotEqual(eclaim.FilePath, again.ElectClaim.FilePath)
        ' CLM segments are compared in file order. NotEmpty keeps two empty lists from passing as
        ' equal.
        Dim clms = Function(path As String) (From s In File.ReadAllText(path).Split("~"c) Where s.Trim().StartsWith("CLM*") Select s.Trim()).ToList
        Assert.NotEmpty(clms(eclaim.FilePath))
        Assert.Equal(clms(eclaim.FilePath), clms(again.ElectClaim.FilePath))
    End Sub

End Class
