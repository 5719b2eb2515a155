' Stands in for DevExpress XtraReports: report bands, group fields, and the report classes (XtraReport, DetailReportBand) with their data, parameters and calculated fields.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing

Namespace DevExpress.XtraReports.UI

    Public Enum XRColumnSortOrder
        Ascending
    End Enum

    Public Enum PageBreak
        None
        AfterBand
    End Enum

    Public Enum GroupUnion
        None
        WithFirstDetail
    End Enum

    Public Enum GroupFooterUnion
        None
        WithLastDetail
    End Enum

    Public Enum MultiColumnMode
        None
        UseColumnWidth
    End Enum

    Public Enum ColumnDirection
        DownThenAcross
        AcrossThenDown
    End Enum

    Public Class GroupField
        Public Property FieldName As String
        Public Property SortOrder As XRColumnSortOrder = XRColumnSortOrder.Ascending

        Public Sub New()
        End Sub

        Public Sub New(ByVal fieldName As String, ByVal sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class MultiColumn
        Public Property Mode As MultiColumnMode
        Public Property ColumnWidth As Single
        Public Property Direction As ColumnDirection
    End Class

    Public MustInherit Class Band
        Inherits XRControl
        Public Property PageBreak As PageBreak
    End Class

    Public Class DetailBand
        Inherits Band
        Public ReadOnly Property SortFields As New List(Of GroupField)()
        Public ReadOnly Property MultiColumn As New MultiColumn()
        Public Property PrintOnEmptyDataSource As Boolean = True
    End Class

    Public Class GroupHeaderBand
        Inherits Band
        Public ReadOnly Property GroupFields As New List(Of GroupField)()
        Public Property GroupUnion As GroupUnion
        Public Property RepeatEveryPage As Boolean
        Public Property Level As Integer
    End Class

    Public Class GroupFooterBand
        Inherits Band
        Public Property GroupUnion As GroupFooterUnion
        Public Property Level As Integer
        Public Property RepeatEveryPage As Boolean
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class BandCollection
        Inherits System.Collections.ObjectModel.Collection(Of Band)
        Private ReadOnly owner As XRControl

        Friend Sub New(ByVal owner As XRControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal bands As IEnumerable(Of Band))
            For Each b As Band In bands
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Band)
            item.mParent = owner
            MyBase.InsertItem(index, item)
        End Sub

        Friend Function OfKind(Of T As Band)() As T
            For Each b As Band In Me
                If TypeOf b Is T Then Return DirectCast(b, T)
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>
    ''' A report or a detail report band: bands over a data source. GetCurrentRow and
    ''' GetCurrentColumnValue read the row being printed.
    ''' </summary>
    Public MustInherit Class XtraReportBase
        Inherits Band
        Private ReadOnly mBands As BandCollection
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property DataAdapter As Object
        Public Property FilterString As String = ""
        Public Property PrintOnEmptyDataSource As Boolean = True

        Public Sub New()
            mBands = New BandCollection(Me)
        End Sub

        Public ReadOnly Property Bands As BandCollection
            Get
                Return mBands
            End Get
        End Property

        Public Function GetCurrentRow() As Object
            Dim ctx As DataContext = CurrentContext()
            Return If(ctx Is Nothing, Nothing, ctx.Current)
        End Function

        Public Function GetCurrentColumnValue(ByVal columnName As String) As Object
            Dim ctx As DataContext = CurrentContext()
            If ctx Is Nothing Then Return Nothing
            Return ctx.Engine.Resolve(ctx, columnName)
        End Function

        Friend Function CurrentContext() As DataContext
            Dim root As XtraReport = RootReport
            If root Is Nothing OrElse root.Engine Is Nothing Then Return Nothing
            Return root.Engine.ContextOf(Me)
        End Function
    End Class

    Public Class DetailReportBand
        Inherits XtraReportBase
        Public Property Level As Integer
    End Class

    ''' <summary>A field computed per row from an expression over the row's fields.</summary>
    Public Class CalculatedField
        Inherits Component
        Public Property Name As String
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property Expression As String = ""
    End Class

    Public Class CalculatedFieldCollection
        Inherits List(Of CalculatedField)
    End Class

    Public Class XRControlStyleSheet
        Inherits List(Of XRControlStyle)
    End Class

    Public Class FormattingRuleSheet
        Inherits List(Of FormattingRule)
    End Class

    ''' <summary>
    ''' A report: bands over a data source laid out on pages of its paper size and margins by
    ''' CreateDocument, shown in a PrintControl or printed.
    ''' </summary>
    Public Class XtraReport
        Inherits XtraReportBase

        Private mPrintingSystem As PrintingSystem
        Friend Engine As ReportEngine
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property Landscape As Boolean
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property Version As String
        Public Property DataSourceSchema As String
        Public Property RequestParameters As Boolean = True
        Public Property ShowPrintingWarnings As Boolean = True
        Public Property ShowPrintMarginsWarning As Boolean = True
        Public ReadOnly Property Watermark As New PageWatermark()
        Public ReadOnly Property Parameters As New DevExpress.XtraReports.Parameters.ParameterCollection()
        Public ReadOnly Property CalculatedFields As New CalculatedFieldCollection()
        Public ReadOnly Property StyleSheet As New XRControlStyleSheet()
        Public ReadOnly Property FormattingRuleSheet As New FormattingRuleSheet()

        Public Event DataSourceDemanded As EventHandler

        Public ReadOnly Property PrintingSystem As PrintingSystem
            Get
                If mPrintingSystem Is Nothing Then mPrintingSystem = New PrintingSystem() With {.Owner = Me}
                Return mPrintingSystem
            End Get
        End Property

        Public ReadOnly Property Pages As PageList
            Get
                Return PrintingSystem.Pages
            End Get
        End Property

        ''' <summary>The control's style: its StyleName, else the odd or even row style of its table or row for the row being printed.</summary>
        Friend Function FindStyle(ByVal c As XRControl) As XRControlStyle
            If StyleSheet.Count = 0 Then Return Nothing
            Dim name As String = c.StyleName
            Dim p As XRControl = c
            While String.IsNullOrEmpty(name) AndAlso p IsNot Nothing AndAlso Not TypeOf p Is Band
                Dim odd As String = Nothing, even As String = Nothing
                If TypeOf p Is XRTable Then odd = DirectCast(p, XRTable).OddStyleName : even = DirectCast(p, XRTable).EvenStyleName
                If TypeOf p Is XRTableRow Then odd = DirectCast(p, XRTableRow).OddStyleName : even = DirectCast(p, XRTableRow).EvenStyleName
                If Not String.IsNullOrEmpty(odd) OrElse Not String.IsNullOrEmpty(even) Then
                    Dim ctx As DataContext = If(c.OwnerReport Is Nothing OrElse Engine Is Nothing, Nothing, Engine.ContextOf(c.OwnerReport))
                    If ctx IsNot Nothing AndAlso ctx.Index >= 0 Then name = If(ctx.Index Mod 2 = 0, even, odd)
                End If
                p = p.mParent
            End While
            If String.IsNullOrEmpty(name) Then Return Nothing
            Return StyleSheet.Find(Function(s) s.Name = name)
        End Function

        Friend Sub RaiseDataSourceDemanded()
            RaiseEvent DataSourceDemanded(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Lays the report out over its data into the printing system's pages.</summary>
        Public Sub CreateDocument()
            RaiseDataSourceDemanded()
            Dim pages As List(Of Page) = New ReportEngine(Me).BuildPages()
            PrintingSystem.Pages.Clear()
            PrintingSystem.Pages.AddRange(pages)
        End Sub

        Private Sub EnsureDocument()
            If PrintingSystem.Pages.Count = 0 Then CreateDocument()
        End Sub

        Public Sub Print()
            EnsureDocument()
            PrintingSystem.Print()
        End Sub

        Public Function PrintDialog() As DialogResult
            EnsureDocument()
            Return PrintingSystem.PrintDialog()
        End Function

        ''' <summary>Lets the user change paper orientation and margins; the document is built again.</summary>
        Public Function ShowPageSetupDialog() As DialogResult
            Using dlg As New PageSetupDialog()
                dlg.PageSettings = New PageSettings() With {.Landscape = Landscape, .Margins = New Margins(Margins.Left, Margins.Right, Margins.Top, Margins.Bottom)}
                dlg.EnableMetric = False
                Dim result As DialogResult = dlg.ShowDialog()
                If result = DialogResult.OK Then
                    If dlg.PageSettings.Landscape <> Landscape Then
                        Landscape = dlg.PageSettings.Landscape
                        Dim w As Integer = PageWidth
                        PageWidth = PageHeight : PageHeight = w
                    End If
                    Margins = dlg.PageSettings.Margins
                    CreateDocument()
                End If
                Return result
            End Using
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraReports.Parameters

    Public Class Parameter
        Inherits Component
        Public Property Name As String
        Public Property Type As Type = GetType(String)
        Public Property Value As Object
        Public Property Visible As Boolean = True
    End Class

    Public Class ParameterCollection
        Inherits System.Collections.ObjectModel.Collection(Of Parameter)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Parameter
            Get
                For Each p As Parameter In Me
                    If String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase) Then Return p
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(ByVal parameters As IEnumerable(Of Parameter))
            For Each p As Parameter In parameters
                Add(p)
            Next
        End Sub
    End Class

End Namespace
