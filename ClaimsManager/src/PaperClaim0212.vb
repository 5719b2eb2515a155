''' <summary>
''' Builds a preview of a claim's paper billing rows laid out on a CMS form report, with support for
''' adjusting where fields sit on the page and for intercepting print commands. Print, and each
''' preview button handler, loads the rows for ClaimRootID and the settings table into the shared
''' cmsform. Each then attaches a PrintCommandHandler to the preview's printing system, builds the
''' document and shows the preview. Because cmsform, mySettings and preview are fields, each rebuild
''' replaces the data of the previous one. Clicking a report field loads that field's tag and
''' position into the preview's alignment controls.
''' </summary>
Public Class PaperClaim0212
	Inherits Claim
	''' <summary>
	''' Declared WithEvents so that ReportFieldClicked from the report reaches
	''' cmsform_ReportFieldClicked.
	''' </summary>
	Private WithEvents cmsform As New CMSForm0212
	''' <summary>
	''' Copied into cmsform before every document build, so a change takes effect on the next
	''' rebuild.
	''' </summary>
	Friend isAlignMode As Boolean = False
	Friend sortByDestinationPayer As Boolean = False

	''' <summary>
	''' Only Print sets this adapter's connection string, so the button handlers' Fill calls depend
	''' on Print having run first.
	''' </summary>
	Private mySettings As New Tutor5010DatasetTableAdapters.CMS15000212TableAdapter
	Private WithEvents preview As New frmPreview
	Public Overrides Sub Print()
		Dim db As New TorteDex.PaperClaimEntities(Common.GetPaperClaimEntityConnection)
		Dim ds As IEnumerable
		' With provider sorting, rows are ordered by trimmed bx11c and then by bx2; for example,
		' bx11c values "B " and "A" put the "A" rows first. Otherwise rows are ordered by trimmed
		' bx2 alone.
		If Common.isPaperSortedByProvider Then
			ds = (From b In db.PaperClaimBillings Where b.HeaderKey = ClaimRootID Select b).OrderBy(Of String)(Function(b) b.bx11c.Trim).ThenBy(Function(b) b.bx2)
		Else
			ds = (From b In db.PaperClaimBillings Where b.HeaderKey = ClaimRootID Select b).OrderBy(Function(b) b.bx2.Trim)
		End If

		' The query is deferred, so it runs against db only when the report reads its data source.
		cmsform.DataSource = ds
		cmsform.mySettings = mySettings
		mySettings.Connection.ConnectionString = Common.GetDatasetConnection
		mySettings.Fill(cmsform.mySettingsDT)
		cmsform.isAlignMode = isAlignMode
		If IsNothing(preview) Then
			preview = New frmPreview
		End If
		' If the assignment throws, a new preview replaces the old one and the assignment is tried
		' once more outside the Try, so a second failure propagates. Reassigning a WithEvents
		' field moves the Handles wiring to the new form.
		Try
			preview.PrintControl1.PrintingSystem = cmsform.PrintingSystem
		Catch ex As Exception
			preview = New frmPreview
			preview.PrintControl1.PrintingSystem = cmsform.PrintingSystem
		End Try

		' Sends the Print, PrintDirect and PageSetup commands to cmsform instead of to the
		' preview's default handling.
		preview.PrintControl1.PrintingSystem.AddCommandHandler(New PrintCommandHandler(cmsform))
		' The document is built before Show so that the preview opens on finished pages.
		cmsform.CreateDocument()
		preview.Show()
	End Sub

	''' <summary>
	''' Opens the template that sits next to the assembly for modification. The file is saved under
	''' its bare name, so it is written relative to the current working directory.
	''' </summary>
	Private Sub GeneratePDF(ByVal cmsform As CMSForm)
		Dim pdfName As String = "CMS_1500_template.pdf"

		Dim path As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().CodeBase)
		Dim pathtodoc As String = String.Format("{0}/{1}", path, pdfName)
		Dim tempDoc As PdfSharp.Pdf.PdfDocument = PdfSharp.Pdf.IO.PdfReader.Open(pathtodoc, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Modify)


		tempDoc.Save(pdfName)
	End Sub

	''' <summary>
	''' Replaces the value of the AcroForm field with the given name by a PDF string.
	''' </summary>
	Private Sub FillFormField(ByVal d As PdfSharp.Pdf.PdfDocument, ByVal FormField As String, ByVal FormValue As String)
		d.AcroForm.Fields(FormField).Value = New PdfSharp.Pdf.PdfString(FormValue)
	End Sub

	''' <summary>
	''' ReportField is late-bound, so its Tag and LocationF are resolved at run time. Its X and Y
	''' seed the adjustment editors.
	''' </summary>
	Private Sub cmsform_ReportFieldClicked(ByVal ReportField As Object) Handles cmsform.ReportFieldClicked
		preview.SelectedReportField = ReportField
		preview.bsiSelectedField.Caption = ReportField.Tag
		preview.barFieldAlignment.Visible = True
		ReportField.Visible = True
		preview.beiXAdjustment.EditValue = ReportField.LocationF.X
		preview.beiYAdjustment.EditValue = ReportField.LocationF.Y
	End Sub

	''' <summary>
	''' Rebuilds the report with the rows ordered by bxDestPayerInfo rather than by Print's
	''' ordering. Unlike Print, the assignment of the printing system is not wrapped in a Try.
	''' </summary>
	Private Sub preview_GlobalResetButtonClick() Handles preview.GlobalResetButtonClick
		Dim db As New TorteDex.PaperClaimEntities(Common.GetPaperClaimEntityConnection)
		Dim ds As IOrderedQueryable(Of TorteDex.PaperClaimBilling) = (From b In db.PaperClaimBillings Where b.HeaderKey = ClaimRootID Select b).OrderBy(Of String)(Function(b) b.bxDestPayerInfo)
		If sortByDestinationPayer Then
			ds.OrderBy(Function(x) x.bxDestPayerInfo).ToList()
		End If
		cmsform.DataSource = ds
		cmsform.mySettings = mySettings
		mySettings.Fill(cmsform.mySettingsDT)
		cmsform.isAlignMode = isAlignMode
		preview.PrintControl1.PrintingSystem = cmsform.PrintingSystem
		preview.PrintControl1.PrintingSystem.AddCommandHandler(New PrintCommandHandler(cmsform))
		cmsform.CreateDocument()
		preview.Show()
	End Sub

	''' <summary>
	''' Performs the same rebuild as the global reset handler.
	''' </summary>
	Private Sub preview_GlobalSaveButtonClick() Handles preview.GlobalSaveButtonClick
		Dim db As New TorteDex.PaperClaimEntities(Common.GetPaperClaimEntityConnection)
		Dim ds As IOrderedQueryable(Of TorteDex.PaperClaimBilling) = (From b In db.PaperClaimBillings Where b.HeaderKey = ClaimRootID Select b).OrderBy(Of String)(Function(b) b.bxDestPayerInfo)
		If sortByDestinationPayer Then
			ds.OrderBy(Function(x) x.bxDestPayerInfo).ToList()
		End If
		cmsform.DataSource = ds
		cmsform.mySettings = mySettings
		mySettings.Fill(cmsform.mySettingsDT)
		cmsform.isAlignMode = isAlignMode
		preview.PrintControl1.PrintingSystem = cmsform.PrintingSystem
		preview.PrintControl1.PrintingSystem.AddCommandHandler(New PrintCommandHandler(cmsform))
		cmsform.CreateDocument()
		preview.Show()
	End Sub

	''' <summary>
	''' The global alignment bar is shown whenever the preview loads.
	''' </summary>
	Private Sub preview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles preview.Load
		preview.barGlobalAlignment.Visible = True
	End Sub

	''' <summary>
	''' Performs the same rebuild as the global reset handler.
	''' </summary>
	Private Sub preview_ResetButtonClick() Handles preview.ResetButtonClick
		Dim db As New TorteDex.PaperClaimEntities(Common.GetPaperClaimEntityConnection)
		Dim ds As IOrderedQueryable(Of TorteDex.PaperClaimBilling) = (From b In db.PaperClaimBillings Where b.HeaderKey = ClaimRootID Select b).OrderBy(Of String)(Function(b) b.bxDestPayerInfo)
		If sortByDestinationPayer Then
			ds.OrderBy(Function(x) x.bxDestPayerInfo).ToList()
		End If
		cmsform.DataSource = ds
		cmsform.mySettings = mySettings
		mySettings.Fill(cmsform.mySettingsDT)
		cmsform.isAlignMode = isAlignMode
		preview.PrintControl1.PrintingSystem = cmsform.PrintingSystem
		preview.PrintControl1.PrintingSystem.AddCommandHandler(New PrintCommandHandler(cmsform))
		cmsform.CreateDocument()
		preview.Show()

	End Sub

	''' <summary>
	''' Performs the same rebuild as the global reset handler.
	''' </summary>
	Private Sub preview_SaveButtonClick() Handles preview.SaveButtonClick
		Dim db As New TorteDex.PaperClaimEntities(Common.GetPaperClaimEntityConnection)
		Dim ds As IOrderedQueryable(Of TorteDex.PaperClaimBilling) = (From b In db.PaperClaimBillings Where b.HeaderKey = ClaimRootID Select b).OrderBy(Of String)(Function(b) b.bxDestPayerInfo)
		If sortByDestinationPayer Then
			ds.OrderBy(Function(x) x.bxDestPayerInfo).ToList()
		End If
		cmsform.DataSource = ds
		cmsform.mySettings = mySettings
		mySettings.Fill(cmsform.mySettingsDT)
		cmsform.isAlignMode = isAlignMode

		preview.PrintControl1.PrintingSystem = cmsform.PrintingSystem
		preview.PrintControl1.PrintingSystem.AddCommandHandler(New PrintCommandHandler(cmsform))
		cmsform.CreateDocument()
		preview.Show()
	End Sub

	''' <summary>
	''' Takes over the print, direct print and page setup commands so the report can be regenerated
	''' in printing mode first.
	''' </summary>
	Public Class PrintCommandHandler
		Implements DevExpress.XtraPrinting.ICommandHandler

		Dim cmsform As DevExpress.XtraReports.UI.XtraReport
		Public Overridable Sub HandleCommand(ByVal command As DevExpress.XtraPrinting.PrintingSystemCommand, ByVal args() As Object, ByVal control As DevExpress.XtraPrinting.IPrintControl, ByRef handled As Boolean) Implements DevExpress.XtraPrinting.ICommandHandler.HandleCommand
			' For any other command, handled stays False, so the printing system handles it
			' itself.
			If Not CanHandleCommand(command, control) Then
			Return
			End If

			' The report's IsPrinting parameter is set, and the watermark is made fully
			' transparent (255 is the top of the 0 to 255 range), before the document is
			' regenerated. The output therefore differs from the preview.
			cmsform.Parameters("IsPrinting").Value = True
			cmsform.Watermark.ImageTransparency = 255
			' Generate the document.
			cmsform.CreateDocument()
			If command = DevExpress.XtraPrinting.PrintingSystemCommand.Print Then
			cmsform.PrintDialog()
			ElseIf command = DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect Then
			cmsform.Print()
			ElseIf command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup Then
			cmsform.ShowPageSetupDialog()
			End If
			' Set for all three accepted commands, which stops the default action from also
			' running.
			handled = True
		End Sub
		Public Overridable Function CanHandleCommand(ByVal command As DevExpress.XtraPrinting.PrintingSystemCommand, ByVal control As DevExpress.XtraPrinting.IPrintControl) As Boolean Implements DevExpress.XtraPrinting.ICommandHandler.CanHandleCommand
			Return command = DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect OrElse command = DevExpress.XtraPrinting.PrintingSystemCommand.Print OrElse command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup
		End Function

		''' <summary>
		''' The parameter is untyped, so converting it to XtraReport happens at run time and fails
		''' there if the form is not a report.
		''' </summary>
		Public Sub New(ByRef form)
			cmsform = form
		End Sub

	End Class
End Class
