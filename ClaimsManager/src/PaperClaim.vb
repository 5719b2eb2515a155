' Prints a paper claim by binding its billing rows to a CMS form report and showing that report in
' a preview window. A nested handler intercepts the preview's print, direct-print and page-setup
' commands, flags the report as printing, and rebuilds it before acting. Two PdfSharp helpers open
' a PDF template and set AcroForm field values.
Imports ClaimsModel
Imports TorteDex
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraReports.UI
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.AcroForms
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf.IO
Imports System.IO

Public Class PaperClaim
    Inherits Claim
    Public Overrides Sub Print()


        Dim paper_entities As New PaperClaimEntities(GetPaperClaimEntityConnection)
        Dim cms As New CMSForm
        ' Only billings whose HeaderKey matches this claim's ClaimRootID are bound, ordered by
        ' bxDestPayerInfo.
        cms.DataSource = (From b In paper_entities.PaperClaimBillings Where b.HeaderKey = ClaimRootID Select b Order By b.bxDestPayerInfo)
        Dim printpreview As New frmPreview
        printpreview.PrintControl1.PrintingSystem = cms.PrintingSystem
        ' The handler shares this printing system, so the preview's print commands reach it before
        ' the default handling.
        printpreview.PrintControl1.PrintingSystem.AddCommandHandler(New PrintCommandHandler(cms))

        ' The report is built after the handler is attached and before the preview opens.
        cms.CreateDocument()
        printpreview.Show()



    End Sub

    Private Sub GeneratePDF(ByVal cmsform As CMSForm)
        Dim filename As String = "CMS_1500_template.pdf"
        Dim path As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' The template is read from the executing assembly's folder and opened in Modify mode so
        ' it can be saved.
        Dim document As PdfDocument = PdfReader.Open(String.Format("{0}/{1}", path, filename), PdfDocumentOpenMode.Modify)
        ' A bare file name saves relative to the current working directory, not the template's
        ' folder.
        document.Save(filename)
    End Sub

    Private Sub FillFormField(ByVal d As PdfDocument, ByVal FormField As String, ByVal FormValue As String)
        d.AcroForm.Fields(FormField).Value = New PdfString(FormValue)
    End Sub

    Public Class PrintCommandHandler
        Implements DevExpress.XtraPrinting.ICommandHandler

        Private cmsform As XtraReport

        ''' <summary>
        ''' The argument must convert to XtraReport at run time, or the assignment throws
        ''' InvalidCastException.
        ''' </summary>
        Public Sub New(ByRef form As Object)
            MyBase.New()


            cmsform = form
        End Sub

        Public Overridable Sub HandleCommand(ByVal command As DevExpress.XtraPrinting.PrintingSystemCommand, ByVal args() As Object, ByVal control As DevExpress.XtraPrinting.IPrintControl, ByRef handled As Boolean) Implements DevExpress.XtraPrinting.ICommandHandler.HandleCommand
            If Not CanHandleCommand(command, control) Then Return
            ' Re-creating the document after setting IsPrinting and maximum watermark transparency
            ' lets the printed output differ from the preview.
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
            ' Marking the command handled stops the printing system from running its own version
            ' as well.
            handled = True
        End Sub

        Public Overridable Function CanHandleCommand(ByVal command As DevExpress.XtraPrinting.PrintingSystemCommand, ByVal control As DevExpress.XtraPrinting.IPrintControl) As Boolean Implements DevExpress.XtraPrinting.ICommandHandler.CanHandleCommand
            Return command = PrintingSystemCommand.PrintDirect OrElse command = PrintingSystemCommand.Print OrElse command = PrintingSystemCommand.PageSetup
        End Function

    End Class

End Class
