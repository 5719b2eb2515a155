' Stands in for DevExpress XtraReports: the report controls (XRControl and its kinds), data bindings, summaries, styles and formatting rules.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>
    ''' This stub has no Both member, while DevExpress VerticalAnchorStyles also defines Both, which
    ''' anchors a control to its top and bottom at once.
    ''' </summary>
    Public Enum VerticalAnchorStyles
        None
        Top
        Bottom
    End Enum

    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum

    ''' <summary>
    ''' This stub has only Sum, Count and Custom, while DevExpress SummaryFunc also offers Avg, Min,
    ''' Max, Median, RunningSum, Percentage and other functions.
    ''' </summary>
    Public Enum SummaryFunc
        Sum
        Count
        Custom
    End Enum

    Public Delegate Sub DrawEventHandler(ByVal sender As Object, ByVal e As DrawEventArgs)
    Public Delegate Sub PreviewMouseEventHandler(ByVal sender As Object, ByVal e As PreviewMouseEventArgs)
    Public Delegate Sub PrintOnPageEventHandler(ByVal sender As Object, ByVal e As PrintOnPageEventArgs)
    Public Delegate Sub SummaryGetResultHandler(ByVal sender As Object, ByVal e As SummaryGetResultEventArgs)

    Public Class DrawEventArgs
        Inherits EventArgs
    End Class

    Public Class PreviewMouseEventArgs
        Inherits EventArgs
    End Class

    Public Class PrintOnPageEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property PageIndex As Integer
        Public ReadOnly Property PageCount As Integer
        Public Sub New(ByVal pageIndex As Integer, ByVal pageCount As Integer)
            Me.PageIndex = pageIndex : Me.PageCount = pageCount
        End Sub
    End Class

    Public Class SummaryGetResultEventArgs
        Inherits EventArgs
        Public Property Result As Object
        Public Property Handled As Boolean
    End Class

    ''' <summary>Which of a style's properties win over the control's own.</summary>
    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True

        Friend Function Uses(ByVal key As String) As Boolean
            Return CBool(CallByName(Me, "Use" & key, CallType.Get))
        End Function
    End Class

    ''' <summary>
    ''' Appearance shared by the report, its bands and controls: an unset value comes from the
    ''' control's style, then from its parent.
    ''' </summary>
    Public MustInherit Class XRAppearance
        Inherits Component
        Friend ReadOnly Props As New Dictionary(Of String, Object)
        Private Shared ReadOnly DefaultReportFont As New Font("Times New Roman", 9.75F)

        Friend Overridable Function GetProp(ByVal key As String, ByVal dflt As Object) As Object
            Dim v As Object = Nothing
            If Props.TryGetValue(key, v) Then Return v
            Return dflt
        End Function

        Public Property Font As Font
            Get
                Return DirectCast(GetProp("Font", DefaultReportFont), Font)
            End Get
            Set(ByVal value As Font)
                Props("Font") = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return DirectCast(GetProp("ForeColor", Color.Black), Color)
            End Get
            Set(ByVal value As Color)
                Props("ForeColor") = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return DirectCast(GetProp("BackColor", Color.Transparent), Color)
            End Get
            Set(ByVal value As Color)
                Props("BackColor") = value
            End Set
        End Property

        Public Property Borders As BorderSide
            Get
                Return DirectCast(GetProp("Borders", BorderSide.None), BorderSide)
            End Get
            Set(ByVal value As BorderSide)
                Props("Borders") = value
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return DirectCast(GetProp("BorderColor", Color.Black), Color)
            End Get
            Set(ByVal value As Color)
                Props("BorderColor") = value
            End Set
        End Property

        Public Property BorderWidth As Single
            Get
                Return CSng(GetProp("BorderWidth", 1.0F))
            End Get
            Set(ByVal value As Single)
                Props("BorderWidth") = value
            End Set
        End Property

        Public Property Padding As PaddingInfo
            Get
                Return DirectCast(GetProp("Padding", New PaddingInfo()), PaddingInfo)
            End Get
            Set(ByVal value As PaddingInfo)
                Props("Padding") = value
            End Set
        End Property

        Public Property TextAlignment As TextAlignment
            Get
                Return DirectCast(GetProp("TextAlignment", TextAlignment.TopLeft), TextAlignment)
            End Get
            Set(ByVal value As TextAlignment)
                Props("TextAlignment") = value
            End Set
        End Property
    End Class

    Public Class XRControlStyle
        Inherits XRAppearance
        Public Property Name As String
    End Class

    ''' <summary>
    ''' Base of every report element. Positions and sizes are in hundredths of an inch.
    ''' </summary>
    Public Class XRControl
        Inherits XRAppearance
        Implements ISupportInitialize

        Friend X, Y, W, H As Single
        Friend mParent As XRControl
        Private ReadOnly mControls As XRControlCollection

        Public Property Name As String
        Public Property Tag As Object
        Public Overridable Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property KeepTogether As Boolean
        Public Property Multiline As Boolean
        Public Property StyleName As String
        Public Property AnchorVertical As VerticalAnchorStyles
        Public ReadOnly Property StylePriority As New StylePriority()
        Public ReadOnly Property DataBindings As New XRBindingCollection()
        Public ReadOnly Property FormattingRules As New List(Of FormattingRule)()

        Public Event BeforePrint As PrintEventHandler
        Public Event Draw As DrawEventHandler
        Public Event PreviewClick As PreviewMouseEventHandler
        Public Event PrintOnPage As PrintOnPageEventHandler

        Public Sub New()
            mControls = New XRControlCollection(Me)
        End Sub

        Public ReadOnly Property Controls As XRControlCollection
            Get
                Return mControls
            End Get
        End Property

        ''' <summary>The report or detail report band this control prints in.</summary>
        Friend ReadOnly Property OwnerReport As XtraReportBase
            Get
                Dim c As XRControl = mParent
                While c IsNot Nothing AndAlso Not TypeOf c Is XtraReportBase
                    c = c.mParent
                End While
                Return DirectCast(c, XtraReportBase)
            End Get
        End Property

        Friend ReadOnly Property RootReport As XtraReport
            Get
                Dim c As XRControl = Me
                While c IsNot Nothing AndAlso Not TypeOf c Is XtraReport
                    c = c.mParent
                End While
                Return DirectCast(c, XtraReport)
            End Get
        End Property

        Friend ReadOnly Property Band As Band
            Get
                Dim c As XRControl = Me
                While c IsNot Nothing AndAlso Not TypeOf c Is Band
                    c = c.mParent
                End While
                Return DirectCast(c, Band)
            End Get
        End Property

        Friend Overrides Function GetProp(ByVal key As String, ByVal dflt As Object) As Object
            Dim v As Object = Nothing
            Dim root As XtraReport = RootReport
            If root IsNot Nothing Then
                Dim style As XRControlStyle = root.FindStyle(Me)
                If style IsNot Nothing AndAlso style.Props.TryGetValue(key, v) AndAlso (StylePriority.Uses(key) OrElse Not Props.ContainsKey(key)) Then Return v
            End If
            If Props.TryGetValue(key, v) Then Return v
            ' Borders pass from a table to its rows and cells only.
            If key.StartsWith("Border") AndAlso Not (TypeOf Me Is XRTableRow OrElse TypeOf Me Is XRTableCell) Then Return dflt
            If mParent IsNot Nothing Then Return mParent.GetProp(key, dflt)
            Return dflt
        End Function

        Public Property Location As Point
            Get
                Return New Point(CInt(X), CInt(Y))
            End Get
            Set(ByVal value As Point)
                X = value.X : Y = value.Y
            End Set
        End Property

        Public Property LocationF As PointF
            Get
                Return New PointF(X, Y)
            End Get
            Set(ByVal value As PointF)
                X = value.X : Y = value.Y
            End Set
        End Property

        Public Property LocationFloat As DevExpress.Utils.PointFloat
            Get
                Return New DevExpress.Utils.PointFloat(X, Y)
            End Get
            Set(ByVal value As DevExpress.Utils.PointFloat)
                X = value.X : Y = value.Y
            End Set
        End Property

        Public Property Size As Size
            Get
                Return New Size(CInt(W), CInt(H))
            End Get
            Set(ByVal value As Size)
                W = value.Width : H = value.Height
            End Set
        End Property

        Public Property SizeF As SizeF
            Get
                Return New SizeF(W, H)
            End Get
            Set(ByVal value As SizeF)
                W = value.Width : H = value.Height
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return CInt(H)
            End Get
            Set(ByVal value As Integer)
                H = value
            End Set
        End Property

        Public Property HeightF As Single
            Get
                Return H
            End Get
            Set(ByVal value As Single)
                H = value
            End Set
        End Property

        ''' <summary>The designers bracket their settings with these; nothing waits for the end.</summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Sub RaiseBeforePrint(ByVal e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub

        Friend Sub RaiseDraw()
            RaiseEvent Draw(Me, New DrawEventArgs())
        End Sub

        Friend Sub RaisePreviewClick(ByVal e As PreviewMouseEventArgs)
            RaiseEvent PreviewClick(Me, e)
        End Sub

        Friend ReadOnly Property HandlesPrintOnPage As Boolean
            Get
                Return PrintOnPageEvent IsNot Nothing
            End Get
        End Property

        Friend Sub RaisePrintOnPage(ByVal e As PrintOnPageEventArgs)
            RaiseEvent PrintOnPage(Me, e)
        End Sub
    End Class

    Public Class XRControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRControl)
        Private ReadOnly owner As XRControl

        Friend Sub New(ByVal owner As XRControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal controls As IEnumerable(Of XRControl))
            For Each c As XRControl In controls
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As XRControl)
            item.mParent = owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ''' <summary>Binds a control property ("Text" or "Rtf") to a data member path of the report's data, with an optional format string.</summary>
    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataMember As String
        Public Property FormatString As String

        ''' <summary>
        ''' This stub drops the dataSource argument and keeps only the member path, unlike
        ''' DevExpress XRBinding, which keeps it in its DataSource property.
        ''' </summary>
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Default Public Overloads ReadOnly Property Item(ByVal propertyName As String) As XRBinding
            Get
                Return Find(Function(b) String.Equals(b.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A label's summary over the bound field: Running says over which rows (its group, the page
    ''' or the report), Func how they are combined. GetResult gives the value for the rows so far.
    ''' </summary>
    Public Class XRSummary
        Public Property Running As SummaryRunning
        Public Property Func As SummaryFunc
        Public Property FormatString As String = ""
        Public Property IgnoreNullValues As Boolean
        Friend Owner As XRLabel

        Public Function GetResult() As Object
            If Owner Is Nothing Then Return Nothing
            Dim root As XtraReport = Owner.RootReport
            Dim engine As ReportEngine = If(root Is Nothing, Nothing, root.Engine)
            If engine Is Nothing Then Return Nothing
            Return engine.ComputeSummary(Owner)
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
        Private mSummary As New XRSummary() With {.Owner = Me}
        ''' <summary>
        ''' Only SummaryGetResult is raised in this stub, while DevExpress XRLabel also raises
        ''' SummaryReset and SummaryRowChanged, through which a Custom summary gathers its values
        ''' row by row.
        ''' </summary>
        Public Event SummaryGetResult As SummaryGetResultHandler

        Public Property Summary As XRSummary
            Get
                Return mSummary
            End Get
            Set(ByVal value As XRSummary)
                mSummary = value
                If value IsNot Nothing Then value.Owner = Me
            End Set
        End Property

        ''' <summary>True when the designer set a summary (running over rows or with a function other than Sum).</summary>
        Friend ReadOnly Property HasSummary As Boolean
            Get
                Return mSummary IsNot Nothing AndAlso (mSummary.Running <> SummaryRunning.None OrElse mSummary.Func <> SummaryFunc.Sum)
            End Get
        End Property

        Friend Sub RaiseSummaryGetResult(ByVal e As SummaryGetResultEventArgs)
            RaiseEvent SummaryGetResult(Me, e)
        End Sub
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public Property EvenStyleName As String
        Public Property OddStyleName As String

        Public ReadOnly Property Cells As XRControlCollection
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XRTable
        Inherits XRControl
        Public Property EvenStyleName As String
        Public Property OddStyleName As String

        Public ReadOnly Property Rows As XRControlCollection
            Get
                Return Controls
            End Get
        End Property
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineWidth As Integer = 1
    End Class

    Public Class XRPageBreak
        Inherits XRControl
    End Class

    Public Class XRPageInfo
        Inherits XRControl
        Public Property PageInfo As PageInfo = PageInfo.NumberOfTotal
        Public Property Format As String = ""
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class

    ''' <summary>Rich text; it prints as plain text.</summary>
    Public Class XRRichText
        Inherits XRControl
        Public Property Rtf As String = ""

        Public Property SerializableRtfString As String
            Get
                Return Rtf
            End Get
            Set(ByVal value As String)
                Rtf = value
            End Set
        End Property

        ''' <summary>The text of an RTF string without its control words and groups.</summary>
        Friend Shared Function PlainText(ByVal rtf As String) As String
            If String.IsNullOrEmpty(rtf) OrElse Not rtf.TrimStart().StartsWith("{\rtf") Then Return rtf
            Dim sb As New System.Text.StringBuilder()
            Dim skipDepth As New Stack(Of Boolean)
            Dim skipping As Boolean = False
            Dim i As Integer = 0
            While i < rtf.Length
                Dim ch As Char = rtf(i)
                If ch = "{"c Then
                    skipDepth.Push(skipping)
                    If rtf.Substring(i).StartsWith("{\*") OrElse System.Text.RegularExpressions.Regex.IsMatch(rtf.Substring(i, Math.Min(12, rtf.Length - i)), "^\{\\(fonttbl|colortbl|stylesheet|info|pict)") Then skipping = True
                    i += 1
                ElseIf ch = "}"c Then
                    skipping = If(skipDepth.Count > 0, skipDepth.Pop(), False)
                    i += 1
                ElseIf ch = "\"c Then
                    Dim m = System.Text.RegularExpressions.Regex.Match(rtf.Substring(i), "^\\([a-z]+)(-?\d+)? ?|^\\'([0-9a-fA-F]{2})|^\\(.)")
                    If Not skipping Then
                        If m.Groups(1).Success AndAlso (m.Groups(1).Value = "par" OrElse m.Groups(1).Value = "line") Then sb.AppendLine()
                        If m.Groups(1).Success AndAlso m.Groups(1).Value = "tab" Then sb.Append(vbTab)
                        If m.Groups(3).Success Then sb.Append(ChrW(Convert.ToInt32(m.Groups(3).Value, 16)))
                        If m.Groups(4).Success AndAlso "\{}".Contains(m.Groups(4).Value) Then sb.Append(m.Groups(4).Value)
                    End If
                    i += Math.Max(1, m.Length)
                Else
                    If Not skipping AndAlso ch <> vbCr AndAlso ch <> vbLf Then sb.Append(ch)
                    i += 1
                End If
            End While
            Return sb.ToString().TrimEnd()
        End Function
    End Class

    ''' <summary>Prints another report inline at its place, over that report's own data source.</summary>
    Public Class XRSubreport
        Inherits XRControl
        Public Property ReportSource As XtraReport
    End Class

    ''' <summary>Hosts a Windows Forms control; its text prints.</summary>
    Public Class WinControlContainer
        Inherits XRControl
        Public Property WinControl As System.Windows.Forms.Control
    End Class

    ''' <summary>
    ''' In this stub a rule carries only Visible, while DevExpress rule formatting also covers
    ''' colors, font, borders and other appearance settings.
    ''' </summary>
    Public Class FormattingRuleFormatting
        Public Property Visible As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    ''' <summary>When Condition is true for the current row, Formatting applies to the control (e.g. hides it).</summary>
    Public Class FormattingRule
        Inherits Component
        Public Property Name As String
        Public Property DataMember As String
        Public Property DataSource As Object
        Public Property Condition As String = ""
        Public ReadOnly Property Formatting As New FormattingRuleFormatting()
    End Class

End Namespace
