<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestSubReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.xr24hEPSDT = New DevExpress.XtraReports.UI.XRLabel
        Me.xr24gUnits = New DevExpress.XtraReports.UI.XRLabel
        Me.bx24F = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.xr24aServiceTo = New DevExpress.XtraReports.UI.XRLabel
        Me.xr24jRenderingProviderTop = New DevExpress.XtraReports.UI.XRLabel
        Me.xr24jRenderingProviderBottom = New DevExpress.XtraReports.UI.XRLabel
        Me.xr24bPlaceofService = New DevExpress.XtraReports.UI.XRLabel
        Me.xr24aServiceFrom = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.xr24cEMG = New DevExpress.XtraReports.UI.XRLabel
        Me.bx24DiagPointer = New DevExpress.XtraReports.UI.XRLabel
        Me.xr24dModifiers = New DevExpress.XtraReports.UI.XRLabel
        Me.xr24dProcedures = New DevExpress.XtraReports.UI.XRLabel
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.BillID = New DevExpress.XtraReports.Parameters.Parameter
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xr24hEPSDT, Me.xr24gUnits, Me.bx24F, Me.XrLabel12, Me.xr24aServiceTo, Me.xr24jRenderingProviderTop, Me.xr24jRenderingProviderBottom, Me.xr24bPlaceofService, Me.xr24aServiceFrom, Me.XrLabel3, Me.xr24cEMG, Me.bx24DiagPointer, Me.xr24dModifiers, Me.xr24dProcedures})
        Me.Detail.HeightF = 32.58333!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xr24hEPSDT
        '
        Me.xr24hEPSDT.CanGrow = False
        Me.xr24hEPSDT.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx24EPSDT")})
        Me.xr24hEPSDT.LocationFloat = New DevExpress.Utils.PointFloat(655.0!, 15.5!)
        Me.xr24hEPSDT.Name = "xr24hEPSDT"
        Me.xr24hEPSDT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xr24hEPSDT.SizeF = New System.Drawing.SizeF(19.79169!, 15.0!)
        Me.xr24hEPSDT.Tag = "24h. EPSDT FAMILY PLAN"
        Me.xr24hEPSDT.Text = "xr24hEPSDT"
        '
        'xr24gUnits
        '
        Me.xr24gUnits.CanGrow = False
        Me.xr24gUnits.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx24Units")})
        Me.xr24gUnits.LocationFloat = New DevExpress.Utils.PointFloat(617.5!, 15.5!)
        Me.xr24gUnits.Name = "xr24gUnits"
        Me.xr24gUnits.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xr24gUnits.SizeF = New System.Drawing.SizeF(34.5!, 15.0!)
        Me.xr24gUnits.Tag = "24g. UNITS"
        Me.xr24gUnits.Text = "xr24gUnits"
        '
        'bx24F
        '
        Me.bx24F.CanGrow = False
        Me.bx24F.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ChargeAmount", "{0:0.00}")})
        Me.bx24F.LocationFloat = New DevExpress.Utils.PointFloat(525.9167!, 15.5!)
        Me.bx24F.Name = "bx24F"
        Me.bx24F.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx24F.SizeF = New System.Drawing.SizeF(69.79169!, 15.0!)
        Me.bx24F.StylePriority.UseTextAlignment = False
        Me.bx24F.Tag = "24f. CHARGES"
        Me.bx24F.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel12
        '
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx24RendSecIDType")})
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(674.7916!, 3.000005!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(29.16669!, 16.66667!)
        Me.XrLabel12.Text = "XrLabel12"
        '
        'xr24aServiceTo
        '
        Me.xr24aServiceTo.CanGrow = False
        Me.xr24aServiceTo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx24ToDate", "{0:MM  dd  yy}")})
        Me.xr24aServiceTo.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xr24aServiceTo.LocationFloat = New DevExpress.Utils.PointFloat(117.5!, 15.5!)
        Me.xr24aServiceTo.Name = "xr24aServiceTo"
        Me.xr24aServiceTo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xr24aServiceTo.SizeF = New System.Drawing.SizeF(91.58323!, 15.0!)
        Me.xr24aServiceTo.StylePriority.UseFont = False
        Me.xr24aServiceTo.Tag = "24a. DATE(S) OF SERVICE (TO)"
        '
        'xr24jRenderingProviderTop
        '
        Me.xr24jRenderingProviderTop.CanGrow = False
        Me.xr24jRenderingProviderTop.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx24RendSecID")})
        Me.xr24jRenderingProviderTop.LocationFloat = New DevExpress.Utils.PointFloat(705.0!, 3.0!)
        Me.xr24jRenderingProviderTop.Name = "xr24jRenderingProviderTop"
        Me.xr24jRenderingProviderTop.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xr24jRenderingProviderTop.SizeF = New System.Drawing.SizeF(118.7501!, 12.58333!)
        Me.xr24jRenderingProviderTop.Tag = "24j. RENDERING PROVIDER TOP"
        '
        'xr24jRenderingProviderBottom
        '
        Me.xr24jRenderingProviderBottom.CanGrow = False
        Me.xr24jRenderingProviderBottom.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx24RendNPI")})
        Me.xr24jRenderingProviderBottom.LocationFloat = New DevExpress.Utils.PointFloat(705.0!, 15.5!)
        Me.xr24jRenderingProviderBottom.Name = "xr24jRenderingProviderBottom"
        Me.xr24jRenderingProviderBottom.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xr24jRenderingProviderBottom.SizeF = New System.Drawing.SizeF(116.6668!, 15.0!)
        Me.xr24jRenderingProviderBottom.Tag = "24j. RENDERING PROVIDER BOTTOM"
        Me.xr24jRenderingProviderBottom.Text = "xr24jRenderingProviderBottom"
        '
        'xr24bPlaceofService
        '
        Me.xr24bPlaceofService.CanGrow = False
        Me.xr24bPlaceofService.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx24PlaceOfSvc")})
        Me.xr24bPlaceofService.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xr24bPlaceofService.LocationFloat = New DevExpress.Utils.PointFloat(205.0!, 15.5!)
        Me.xr24bPlaceofService.Name = "xr24bPlaceofService"
        Me.xr24bPlaceofService.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xr24bPlaceofService.SizeF = New System.Drawing.SizeF(33.50003!, 15.0!)
        Me.xr24bPlaceofService.StylePriority.UseFont = False
        Me.xr24bPlaceofService.Tag = "24b. PLACE OF SERVICE"
        '
        'xr24aServiceFrom
        '
        Me.xr24aServiceFrom.CanGrow = False
        Me.xr24aServiceFrom.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx24FromDate", "{0:MM  dd  yy}")})
        Me.xr24aServiceFrom.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xr24aServiceFrom.LocationFloat = New DevExpress.Utils.PointFloat(30.0!, 15.5!)
        Me.xr24aServiceFrom.Name = "xr24aServiceFrom"
        Me.xr24aServiceFrom.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xr24aServiceFrom.SizeF = New System.Drawing.SizeF(86.33337!, 15.0!)
        Me.xr24aServiceFrom.StylePriority.UseFont = False
        Me.xr24aServiceFrom.Tag = "24a. DATE(S) OF SERVICE (FROM)"
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PaperClaimServiceLines.bx24SupplementalInfo")})
        Me.XrLabel3.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(30.0!, 3.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(640.7916!, 15.70833!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'xr24cEMG
        '
        Me.xr24cEMG.CanGrow = False
        Me.xr24cEMG.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx24EMG")})
        Me.xr24cEMG.LocationFloat = New DevExpress.Utils.PointFloat(242.5!, 15.5!)
        Me.xr24cEMG.Name = "xr24cEMG"
        Me.xr24cEMG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xr24cEMG.SizeF = New System.Drawing.SizeF(28.125!, 15.0!)
        Me.xr24cEMG.Tag = "24c. EMG"
        '
        'bx24DiagPointer
        '
        Me.bx24DiagPointer.CanGrow = False
        Me.bx24DiagPointer.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx24DiagPointer")})
        Me.bx24DiagPointer.LocationFloat = New DevExpress.Utils.PointFloat(467.0!, 15.5!)
        Me.bx24DiagPointer.Name = "bx24DiagPointer"
        Me.bx24DiagPointer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bx24DiagPointer.SizeF = New System.Drawing.SizeF(47.91669!, 15.0!)
        Me.bx24DiagPointer.Tag = "24e. DIAGNOSES POINTERS"
        '
        'xr24dModifiers
        '
        Me.xr24dModifiers.CanGrow = False
        Me.xr24dModifiers.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx24CPTMod")})
        Me.xr24dModifiers.LocationFloat = New DevExpress.Utils.PointFloat(342.5!, 15.5!)
        Me.xr24dModifiers.Name = "xr24dModifiers"
        Me.xr24dModifiers.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xr24dModifiers.SizeF = New System.Drawing.SizeF(183.4167!, 15.0!)
        Me.xr24dModifiers.Tag = "24d. PROCEDURES (MODIFIERS)"
        '
        'xr24dProcedures
        '
        Me.xr24dProcedures.CanGrow = False
        Me.xr24dProcedures.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bx24CPT")})
        Me.xr24dProcedures.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 15.5!)
        Me.xr24dProcedures.Name = "xr24dProcedures"
        Me.xr24dProcedures.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xr24dProcedures.SizeF = New System.Drawing.SizeF(71.83334!, 15.0!)
        Me.xr24dProcedures.Tag = "24d. PROCEDURES (CPT/HCPCS)"
        '
        '
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 2.250004!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BillID
        '
        Me.BillID.Name = "BillID"
        Me.BillID.Type = GetType(Integer)
        Me.BillID.Visible = False
        '
        '
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = GetType(TorteDex.PaperClaimServiceLine)
        '
        'TestSubReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.DataSource = Me.BindingSource1
        Me.FilterString = "[BillingKey] = ?BillID"
        Me.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 2)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.BillID})
        Me.Version = "11.1"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Public WithEvents BillID As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents xr24hEPSDT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xr24gUnits As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx24F As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xr24aServiceTo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xr24jRenderingProviderTop As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xr24jRenderingProviderBottom As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xr24bPlaceofService As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xr24aServiceFrom As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xr24cEMG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bx24DiagPointer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xr24dModifiers As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xr24dProcedures As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
End Class
