Imports System.Data.SqlClient
Imports ClaimsManager
Imports Xunit

<Collection("ClaimDatabase")>
Public Class PaperClaimsTests
    Private ReadOnly fx As ClaimDatabase

    Public Sub New(ByVal fixture As ClaimDatabase)
        fx = fixture
    End Sub

    Private Shared Function Produce(ByVal filing As Filing, ByVal distributions As List(Of FenneTor.InsuranceDistribution)) As Claim
        Dim processor As New ClaimsProcessor
        processor.DistributionList = distributions
        Return processor.ProcessBy(filing)
    End Function

    ''' <summary>A report control or a claim's report, read from its WithEvents field.</summary>
    Private Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        Return GetPrivate(target, "_" & name)
    End Function

    ''' <summary>
    ''' Produce Claims runs the electronic filing and both paper filings over the same charges: each
    ''' paper charge lands on its insurer's form only, with its boxes filled.
    ''' </summary>
    <Fact>
    Public Sub ProduceClaims_FilesEachPaperChargeOnItsInsurersForm()
        Dim smith As PaperRows = PaperRows.Insert(fx.Db.ConnectionString, "Smith", "Blue Paper Health", 107, 150D)
        Dim jones As PaperRows = PaperRows.Insert(fx.Db.ConnectionString, "Jones", "Old Form Mutual", 39, 120D)
        Dim electronic As ClaimRows = fx.AddClaim("1234567893")
        Dim distributions = ClaimRows.Distributions(smith.CCDiId, jones.CCDiId, electronic.CCDiId)
        Dim eclaim As EClaim = Produce(New ElectronicFiling, distributions)
        Dim claim0805 As PaperClaim = Produce(New PaperFiling, distributions)
        Dim claim0212 As PaperClaim0212 = Produce(New PaperFiling0212, distributions)

        Assert.Equal(electronic.CCDiId, eclaim.DistributionList.Single.CCDiId)
        Dim db As New TorteDex.PaperClaimEntities(Common.GetPaperClaimEntityConnection)
        Dim header0212 = (From h In db.PaperClaimHeaders Where h.HeaderKey = claim0212.ClaimRootID).Single
        Dim header0805 = (From h In db.PaperClaimHeaders Where h.HeaderKey = claim0805.ClaimRootID).Single
        Assert.Equal(107, header0212.PaperFormType)
        Assert.Equal(39, header0805.PaperFormType)
        Dim billing = header0212.PaperClaimBillings.Single
        Assert.Equal("Smith, Pat", billing.bx2)
        Assert.Equal("POL" & smith.ClntId, billing.bx1aSubPolicyID)
        Assert.Equal("SELF", billing.bx6)
        Assert.Contains("Blue Paper Health", billing.bxDestPayerInfo)
        Dim line = billing.PaperClaimServiceLines.Single
        Assert.Equal("90834", line.bx24CPT)
        Assert.Equal(150D, line.ChargeAmount.Value)
        Assert.Equal("1234567893", line.bx24RendNPI)
        Assert.Equal("Jones, Pat", header0805.PaperClaimBillings.Single.bx2)
        Assert.Equal(jones.CCDiId, claim0805.DistributionList.Single.CCDiId)
    End Sub

    ''' <summary>
    ''' The preview of each form binds the claim's boxes: one page per claim, the patient in box 2
    ''' and the service lines' total in box 28.
    ''' </summary>
    <Fact>
    Public Sub ClaimForms_BindTheBillingsBoxes()
        Dim smith As PaperRows = PaperRows.Insert(fx.Db.ConnectionString, "Smith", "Blue Paper Health", 107, 150D)
        Dim jones As PaperRows = PaperRows.Insert(fx.Db.ConnectionString, "Jones", "Old Form Mutual", 39, 120D)
        Dim distributions = ClaimRows.Distributions(smith.CCDiId, jones.CCDiId)
        Dim claim0805 As PaperClaim = Produce(New PaperFiling, distributions)
        Dim claim0212 As PaperClaim0212 = Produce(New PaperFiling0212, distributions)

        Dim db As New TorteDex.PaperClaimEntities(Common.GetPaperClaimEntityConnection)
        Dim form0805 As New CMSForm
        form0805.DataSource = (From b In db.PaperClaimBillings Where b.HeaderKey = claim0805.ClaimRootID).ToList
        form0805.CreateDocument()
        Assert.Equal(1, form0805.Pages.Count)
        Assert.Equal("Jones, Pat", CType(Field(form0805, "bx2"), DevExpress.XtraReports.UI.XRLabel).Text)
        Assert.Equal("120 00", CType(Field(form0805, "bx28"), DevExpress.XtraReports.UI.XRLabel).Text)

        claim0212.Print()
        Dim form0212 As CMSForm0212 = Field(claim0212, "cmsform")
        Assert.Equal(1, form0212.Pages.Count)
        Assert.Equal("Smith, Pat", CType(Field(form0212, "bx2"), DevExpress.XtraReports.UI.XRLabel).Text)
        Assert.Equal("150 00", CType(Field(form0212, "bx28"), DevExpress.XtraReports.UI.XRLabel).Text)
        CType(Field(claim0212, "preview"), Form).Close()
    End Sub

    ''' <summary>
    ''' The 02/12 batch prints sorted by plan (box 11c) then patient, or by patient alone.
    ''' </summary>
    <Fact>
    Public Sub Print0212_SortsByProviderOrPatientAsChosen()
        Dim zeta As PaperRows = PaperRows.Insert(fx.Db.ConnectionString, "Adams", "Zeta Health", 107, 90D)
        Dim blue As PaperRows = PaperRows.Insert(fx.Db.ConnectionString, "Smith", "Blue Paper Health", 107, 150D)
        Dim claim As PaperClaim0212 = Produce(New PaperFiling0212, ClaimRows.Distributions(zeta.CCDiId, blue.CCDiId))

        Dim order As New List(Of String)
        For Each sorted As Boolean In {True, False}
            Common.isPaperSortedByProvider = sorted
            claim.Print()
            Dim form As CMSForm0212 = Field(claim, "cmsform")
            order.Add(String.Join("|", (From b As TorteDex.PaperClaimBilling In CType(form.DataSource, IEnumerable) Select b.bx2)))
        Next
        CType(Field(claim, "preview"), Form).Close()
        Assert.Equal("Smith, Pat|Adams, Pat", order(0))
        Assert.Equal("Adams, Pat|Smith, Pat", order(1))
    End Sub

    ''' <summary>
    ''' A click on a field of the 02/12 preview selects it for alignment; the offset boxes are numeric
    ''' and post on Enter (a negative offset becomes 0, an emptied box holds 0); Save Field posts the
    ''' typed offsets, fraction included, and writes them to the field's CMS15000212 row, and the
    ''' rebuilt form prints the field there. Closed, the preview opens anew.
    ''' </summary>
    <Fact>
    Public Sub FieldAlignment_SaveMovesTheFieldInTheRebuiltForm()
        Dim rows As PaperRows = PaperRows.Insert(fx.Db.ConnectionString, "Align", "Blue Paper Health", 107, 60D)
        Dim claim As PaperClaim0212 = Produce(New PaperFiling0212, ClaimRows.Distributions(rows.CCDiId))
        claim.Print()
        Dim form As CMSForm0212 = Field(claim, "cmsform")
        Dim preview As frmPreview = Field(claim, "preview")
        Dim label As DevExpress.XtraReports.UI.XRLabel = Field(form, "bx2")
        CallPrivate(form, "ReportField_PreviewClick", label, Nothing)
        Assert.True(preview.barFieldAlignment.Visible)

        Dim items = preview.barDockControlTop.Controls.OfType(Of ToolStrip).SelectMany(Function(s) s.Items.OfType(Of ToolStripItem))
        Dim boxes = items.OfType(Of ToolStripTextBox).ToDictionary(Function(b) b.ToolTipText)
        For Each typed As String In {"-", "-2", "-25"} : boxes("X").Text = typed : Next
        Assert.Equal("-25", boxes("X").Text)
        boxes("Y").Text = ""
        CallPrivate(boxes("X").TextBox, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        CallPrivate(boxes("Y").TextBox, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("0", boxes("X").Text)
        Assert.Equal(0D, CDec(preview.beiXAdjustment.EditValue))
        Assert.Equal(0D, preview.beiYAdjustment.EditValue)
        boxes("X").Text = "40.5"
        boxes("Y").Text = "120"
        items.Single(Function(i) i.Text = "Save Field").PerformClick()

        Using conn As New SqlConnection(fx.Db.ConnectionString)
            conn.Open()
            Assert.Equal(40.5D, CDec(New SqlCommand("SELECT Xpos FROM CMS15000212 WHERE CtlName = 'bx2'", conn).ExecuteScalar()))
        End Using
        Dim rebuilt As CMSForm0212 = Field(claim, "cmsform")
        Assert.Equal(New Drawing.PointF(40.5, 120), CType(Field(rebuilt, "bx2"), DevExpress.XtraReports.UI.XRLabel).LocationF)
        ' Printing again after the preview is closed opens a new one.
        preview.Close()
        claim.Print()
        Assert.NotSame(preview, Field(claim, "preview"))
        CType(Field(claim, "preview"), Form).Close()
    End Sub

End Class
