' Stands in for DevExpress XtraReports: the document builder that walks a report's data row by row in group order, binds and prints its bands, computes summaries and lays the bands out on pages.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>The rows of one report or detail report band and the row being printed.</summary>
    Friend Class DataContext
        Public Engine As ReportEngine
        Public Owner As XtraReportBase
        Public Member As String = ""
        Public Rows As New List(Of Object)
        Public Index As Integer = -1
        Public Parent As DataContext
        ''' <summary>Group headers, outermost (highest Level) first.</summary>
        Public Levels As New List(Of GroupHeaderBand)
        Public Keys As New List(Of String())
        Public PageRows As New List(Of Integer)
        Public OpenHeaders As New List(Of GroupHeaderBand)

        Public ReadOnly Property Current As Object
            Get
                If Index >= 0 AndAlso Index < Rows.Count Then Return Rows(Index)
                Return Nothing
            End Get
        End Property

        ''' <summary>True when row i starts a new group at level L or at an outer level.</summary>
        Public Function BreakAt(ByVal level As Integer, ByVal i As Integer) As Boolean
            If i <= 0 OrElse i >= Rows.Count Then Return True
            For k As Integer = 0 To level
                If Keys(i)(k) <> Keys(i - 1)(k) Then Return True
            Next
            Return False
        End Function
    End Class

    ''' <summary>A printed band: its items relative to its top-left and its height.</summary>
    Friend Class Block
        Public Height As Single
        Public ReadOnly Items As New List(Of PageItem)
        Public ReadOnly Breaks As New List(Of Single)
        Public Band As Band
        Public Ctx As DataContext
        Public RowIndex As Integer = -1
    End Class

    Friend Class ReportEngine
        Private ReadOnly report As XtraReport
        Private ReadOnly contexts As New Dictionary(Of XtraReportBase, DataContext)
        Private main As DataContext
        Private ReadOnly inline As Boolean
        Private ReadOnly inlineBlocks As New List(Of Block)
        Private ReadOnly pages As New List(Of Page)
        Private cur As Page
        Private y, bodyTop, contentBottom, pageW, pageH As Single
        Private pendingBreak As Boolean
        Private ReadOnly held As New List(Of Block)
        Private mcCol As Integer, mcTop, mcHeight As Single

        Public Sub New(ByVal report As XtraReport, Optional ByVal inline As Boolean = False)
            Me.report = report
            Me.inline = inline
        End Sub

        Public Function ContextOf(ByVal rb As XtraReportBase) As DataContext
            Dim ctx As DataContext = Nothing
            contexts.TryGetValue(rb, ctx)
            Return ctx
        End Function

#Region "Document"

        Public Function BuildPages() As List(Of Page)
            report.Engine = Me
            Dim e As New PrintEventArgs()
            report.RaiseBeforePrint(e)
            pageW = report.PageWidth : pageH = report.PageHeight
            If report.Landscape AndAlso pageW < pageH Then
                Dim t As Single = pageW : pageW = pageH : pageH = t
            End If
            Dim footer As PageFooterBand = report.Bands.OfKind(Of PageFooterBand)()
            contentBottom = pageH - report.Margins.Bottom - If(footer Is Nothing OrElse Not footer.Visible, 0, footer.H)
            main = MakeContext(report, report.DataSource, report.DataMember, Nothing)
            If Not e.Cancel Then Run(report, main)
            FlushHeld()
            If cur Is Nothing Then StartPage()
            FinishPage()
            For i As Integer = 0 To pages.Count - 1
                pages(i).OwnNumber = i + 1
                pages(i).OwnCount = pages.Count
            Next
            ' Controls with a PrintOnPage handler learn their page and may change their text.
            For i As Integer = 0 To pages.Count - 1
                For Each it As PageItem In pages(i).Items.ToArray()
                    Dim c As XRControl = TryCast(it.Source, XRControl)
                    If c Is Nothing OrElse Not c.HandlesPrintOnPage Then Continue For
                    c.Text = it.Text
                    Dim pe As New PrintOnPageEventArgs(i, pages.Count)
                    c.RaisePrintOnPage(pe)
                    If pe.Cancel Then pages(i).Items.Remove(it) Else it.Text = c.Text
                Next
            Next
            Return pages
        End Function

        ''' <summary>A subreport's bands, one under another, without pages.</summary>
        Public Function BuildInline() As List(Of Block)
            report.Engine = Me
            Dim e As New PrintEventArgs()
            report.RaiseBeforePrint(e)
            If e.Cancel Then Return inlineBlocks
            main = MakeContext(report, report.DataSource, report.DataMember, Nothing)
            Run(report, main)
            FlushHeld()
            Return inlineBlocks
        End Function

        Private Sub Run(ByVal rb As XtraReportBase, ByVal ctx As DataContext)
            Dim detail As DetailBand = rb.Bands.OfKind(Of DetailBand)()
            Dim footers As New List(Of GroupFooterBand)
            Dim details As New List(Of DetailReportBand)
            For Each b As Band In rb.Bands
                If TypeOf b Is GroupFooterBand Then footers.Add(DirectCast(b, GroupFooterBand))
                If TypeOf b Is DetailReportBand Then details.Add(DirectCast(b, DetailReportBand))
            Next
            details.Sort(Function(a, b) a.Level.CompareTo(b.Level))
            Emit(RenderBand(rb.Bands.OfKind(Of ReportHeaderBand)(), ctx))
            Dim n As Integer = ctx.Rows.Count
            For i As Integer = 0 To n - 1
                ctx.Index = i
                For L As Integer = 0 To ctx.Levels.Count - 1
                    If ctx.BreakAt(L, i) Then
                        Dim gh As GroupHeaderBand = ctx.Levels(L)
                        ' In this stub only GroupUnion.WithFirstDetail keeps a header with what
                        ' follows, and a group footer's GroupUnion is not read, while DevExpress
                        ' also honours WholePage, which moves a group that does not fit to a new
                        ' page, and WithLastDetail on group footers.
                        Emit(RenderBand(gh, ctx), gh.GroupUnion = GroupUnion.WithFirstDetail)
                    End If
                Next
                Dim blk As Block = RenderBand(detail, ctx)
                If blk IsNot Nothing Then blk.RowIndex = i
                Emit(blk)
                For Each drb As DetailReportBand In details
                    RunDetail(drb, ctx)
                Next
                ' In this stub only PageBreak.AfterBand on the detail and group footer bands
                ' starts a new page, while DevExpress also honours BeforeBand,
                ' BeforeBandExceptFirstEntry and AfterBandExceptLastEntry, and page breaks on the
                ' other bands.
                If detail IsNot Nothing AndAlso detail.PageBreak = PageBreak.AfterBand Then pendingBreak = True
                For L As Integer = ctx.Levels.Count - 1 To 0 Step -1
                    If i = n - 1 OrElse ctx.BreakAt(L, i + 1) Then
                        Dim lvl As Integer = ctx.Levels(L).Level
                        ctx.OpenHeaders.Remove(ctx.Levels(L))
                        Dim gf As GroupFooterBand = footers.Find(Function(f) f.Level = lvl)
                        Emit(RenderBand(gf, ctx))
                        If gf IsNot Nothing AndAlso gf.PageBreak = PageBreak.AfterBand Then pendingBreak = True
                    End If
                Next
            Next
            Emit(RenderBand(rb.Bands.OfKind(Of ReportFooterBand)(), ctx))
        End Sub

        ''' <summary>Prints a detail report band for the current master row.</summary>
        Private Sub RunDetail(ByVal drb As DetailReportBand, ByVal parent As DataContext)
            Dim e As New PrintEventArgs()
            drb.RaiseBeforePrint(e)
            If e.Cancel OrElse Not drb.Visible Then Return
            Dim ctx As DataContext = MakeContext(drb, If(drb.DataSource, report.DataSource), drb.DataMember, parent)
            If ctx.Rows.Count = 0 AndAlso Not drb.PrintOnEmptyDataSource Then Return
            ' Without a DataMember the band has no list of its own: it prints once, on the master row.
            If drb.DataMember = "" AndAlso ctx.Rows.Count = 0 Then
                ctx.Rows.Add(parent.Current)
                ctx.Member = parent.Member
            End If
            Run(drb, ctx)
        End Sub

#End Region

#Region "Data"

        Private Function MakeContext(ByVal rb As XtraReportBase, ByVal source As Object, ByVal member As String, ByVal parent As DataContext) As DataContext
            Dim ctx As New DataContext With {.Engine = Me, .Owner = rb, .Parent = parent, .Member = If(member, "")}
            Dim related As Boolean = False
            If parent IsNot Nothing AndAlso ctx.Member <> "" Then
                ' A member under a master's member ("Parent.Relation") or a master row's own list
                ' (navigation property, child relation) gives the master row's children.
                Dim c As DataContext = parent
                While c IsNot Nothing AndAlso Not related
                    Dim rest As String = Nothing
                    If c.Member <> "" AndAlso ctx.Member.StartsWith(c.Member & ".", StringComparison.OrdinalIgnoreCase) Then
                        rest = ctx.Member.Substring(c.Member.Length + 1)
                    ElseIf Not ctx.Member.Contains(".") Then
                        rest = ctx.Member
                    End If
                    If rest IsNot Nothing AndAlso c.Current IsNot Nothing AndAlso HasMember(c.Current, rest.Split("."c)(0)) Then
                        ctx.Rows = ChildList(c.Current, rest)
                        related = True
                    End If
                    c = c.Parent
                End While
            End If
            If Not related Then ctx.Rows = ListOf(source, ctx.Member, ctx.Member)
            ' A report without any data source prints its detail once.
            If Not related AndAlso source Is Nothing AndAlso parent Is Nothing Then ctx.Rows.Add(Nothing)
            contexts(rb) = ctx

            ' Filter, group and sort.
            If Not String.IsNullOrEmpty(rb.FilterString) Then
                ctx.Rows = ctx.Rows.Where(Function(r) ExpressionEvaluator.IsTrue(Evaluate(rb.FilterString, ctx, r))).ToList()
            End If
            Dim detail As DetailBand = rb.Bands.OfKind(Of DetailBand)()
            For Each b As Band In rb.Bands
                If TypeOf b Is GroupHeaderBand Then ctx.Levels.Add(DirectCast(b, GroupHeaderBand))
            Next
            ctx.Levels.Sort(Function(a, b) b.Level.CompareTo(a.Level))
            Dim sorts As New List(Of GroupField)
            For Each gh As GroupHeaderBand In ctx.Levels
                sorts.AddRange(gh.GroupFields)
            Next
            If detail IsNot Nothing Then sorts.AddRange(detail.SortFields)
            ' In this stub rows always sort ascending on each group and sort field, and no sort
            ' order is read, while a DevExpress GroupField has a SortOrder that can also be
            ' Descending or None.
            If sorts.Count > 0 AndAlso ctx.Rows.Count > 1 Then
                Dim keyed = ctx.Rows.Select(Function(r, i) New With {.Row = r, .Pos = i, .Values = sorts.Select(Function(f) ValueOf(ctx, r, f.FieldName)).ToArray()}).ToList()
                keyed.Sort(Function(a, b)
                               For k As Integer = 0 To sorts.Count - 1
                                   Dim c As Integer = ExpressionEvaluator.Compare(a.Values(k), b.Values(k))
                                   If c <> 0 Then Return c
                               Next
                               Return a.Pos.CompareTo(b.Pos)
                           End Function)
                ctx.Rows = keyed.Select(Function(k) k.Row).ToList()
            End If
            For Each r As Object In ctx.Rows
                ctx.Keys.Add(ctx.Levels.Select(Function(gh) String.Join(ChrW(1), gh.GroupFields.Select(Function(f) Convert.ToString(ValueOf(ctx, r, f.FieldName))))).ToArray())
            Next
            Return ctx
        End Function

        ''' <summary>The rows of a data source: DataRowViews for tables, items for lists and queries.</summary>
        Private Shared Function ListOf(ByVal source As Object, ByVal member As String, ByRef memberName As String) As List(Of Object)
            Dim rows As New List(Of Object)
            If TypeOf source Is BindingSource Then source = DirectCast(source, BindingSource).List
            If TypeOf source Is DataSet Then
                Dim ds As DataSet = DirectCast(source, DataSet)
                Dim tableName As String = If(member, "").Split("."c)(0)
                If ds.Tables.Count = 0 Then Return rows
                source = If(tableName <> "" AndAlso ds.Tables.Contains(tableName), ds.Tables(tableName), ds.Tables(0))
                memberName = DirectCast(source, DataTable).TableName
            End If
            If TypeOf source Is DataTable Then source = DirectCast(source, DataTable).DefaultView
            If TypeOf source Is IListSource Then source = DirectCast(source, IListSource).GetList()
            If TypeOf source Is IEnumerable AndAlso Not TypeOf source Is String Then
                For Each r As Object In DirectCast(source, IEnumerable)
                    rows.Add(r)
                Next
            End If
            Return rows
        End Function

        Private Shared Function HasMember(ByVal row As Object, ByVal name As String) As Boolean
            If TypeOf row Is DataRowView Then row = DirectCast(row, DataRowView).Row
            If TypeOf row Is DataRow Then
                Dim t As DataTable = DirectCast(row, DataRow).Table
                Return t.ChildRelations.Contains(name) OrElse t.Columns.Contains(name)
            End If
            Return row.GetType().GetProperty(name, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase) IsNot Nothing
        End Function

        Private Shared Function ChildList(ByVal row As Object, ByVal path As String) As List(Of Object)
            Dim rel As String = path.Split("."c)(0)
            Dim rows As New List(Of Object)
            If TypeOf row Is DataRowView AndAlso DirectCast(row, DataRowView).Row.Table.ChildRelations.Contains(rel) Then
                For Each r As DataRowView In DirectCast(row, DataRowView).CreateChildView(rel)
                    rows.Add(r)
                Next
                Return rows
            End If
            Return Expand(New List(Of Object) From {row}, rel)
        End Function

        ''' <summary>The value of a data member path ("Table.Column", "Table.Relation.Column", "Nav.Property") for the current rows.</summary>
        Public Function Resolve(ByVal ctx As DataContext, ByVal path As String) As Object
            Return ValuesAt(ctx, path).FirstOrDefault()
        End Function

        ''' <summary>All values a path reaches from the current rows (a child relation gives one per child row).</summary>
        Private Function ValuesAt(ByVal ctx As DataContext, ByVal path As String) As List(Of Object)
            If String.IsNullOrEmpty(path) Then Return New List(Of Object)
            Dim c As DataContext = ctx
            While c IsNot Nothing
                If c.Member <> "" AndAlso path.StartsWith(c.Member & ".", StringComparison.OrdinalIgnoreCase) Then
                    Return ValuesOf(c, c.Current, path.Substring(c.Member.Length + 1))
                End If
                c = c.Parent
            End While
            Return ValuesOf(ctx, ctx.Current, path)
        End Function

        Private Function ValueOf(ByVal ctx As DataContext, ByVal row As Object, ByVal path As String) As Object
            Return ValuesOf(ctx, row, path).FirstOrDefault()
        End Function

        Private Function ValuesOf(ByVal ctx As DataContext, ByVal row As Object, ByVal path As String) As List(Of Object)
            Dim values As New List(Of Object)
            If row Is Nothing OrElse String.IsNullOrEmpty(path) Then Return values
            Dim segs() As String = path.Split("."c)
            Dim calc As CalculatedField = report.CalculatedFields.Find(Function(f) String.Equals(f.Name, segs(segs.Length - 1), StringComparison.OrdinalIgnoreCase))
            If calc IsNot Nothing Then
                values.Add(Evaluate(calc.Expression, ctx, row))
                Return values
            End If
            values.Add(row)
            For Each seg As String In segs
                values = Expand(values, seg)
            Next
            ' An object path may name the list the row comes from ("Lines.Field" on a line).
            If values.Count = 0 AndAlso segs.Length > 1 AndAlso Not TypeOf row Is DataRowView AndAlso Not TypeOf row Is DataRow Then
                Return ValuesOf(ctx, row, path.Substring(segs(0).Length + 1))
            End If
            Return values
        End Function

        ''' <summary>One step along a path for each object: a column, a relation, a table name or a property.</summary>
        Private Shared Function Expand(ByVal objs As List(Of Object), ByVal name As String) As List(Of Object)
            Dim result As New List(Of Object)
            For Each o As Object In objs
                If TypeOf o Is DataRowView Then o = DirectCast(o, DataRowView).Row
                Dim v As Object = Nothing
                If TypeOf o Is DataRow Then
                    Dim r As DataRow = DirectCast(o, DataRow)
                    If r.Table.Columns.Contains(name) Then
                        v = If(r.RowState = DataRowState.Deleted OrElse IsDBNull(r(name)), Nothing, r(name))
                    ElseIf String.Equals(r.Table.TableName, name, StringComparison.OrdinalIgnoreCase) Then
                        v = r
                    ElseIf r.Table.ChildRelations.Contains(name) Then
                        v = r.GetChildRows(name)
                    ElseIf r.Table.ParentRelations.Contains(name) Then
                        v = r.GetParentRow(name)
                    End If
                ElseIf o IsNot Nothing Then
                    Dim p = o.GetType().GetProperty(name, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
                    If p IsNot Nothing AndAlso p.GetIndexParameters().Length = 0 Then v = p.GetValue(o, Nothing)
                End If
                If TypeOf v Is IEnumerable AndAlso Not TypeOf v Is String AndAlso Not TypeOf v Is Byte() Then
                    For Each item As Object In DirectCast(v, IEnumerable)
                        result.Add(item)
                    Next
                ElseIf v IsNot Nothing Then
                    result.Add(v)
                End If
            Next
            Return result
        End Function

        Private Function Evaluate(ByVal expression As String, ByVal ctx As DataContext, ByVal row As Object) As Object
            Dim root As XtraReport = If(ctx.Owner.RootReport, report)
            Return New ExpressionEvaluator(expression,
                Function(field)
                    Dim v As Object = ValueOf(ctx, row, field)
                    If v Is Nothing AndAlso field.Contains(".") AndAlso row Is ctx.Current Then v = Resolve(ctx, field)
                    Return v
                End Function,
                Function(name)
                    Dim p As DevExpress.XtraReports.Parameters.Parameter = root.Parameters(name)
                    Return If(p Is Nothing, Nothing, p.Value)
                End Function).Evaluate()
        End Function

        ''' <summary>The value of a label's summary over the rows its Running takes in.</summary>
        Public Function ComputeSummary(ByVal label As XRLabel) As Object
            Dim s As XRSummary = label.Summary
            Dim band As Band = label.Band
            Dim ctx As DataContext = If(label.OwnerReport Is Nothing, Nothing, ContextOf(label.OwnerReport))
            If s.Func = SummaryFunc.Custom Then
                Dim e As New SummaryGetResultEventArgs()
                label.RaiseSummaryGetResult(e)
                Return If(e.Handled, e.Result, Nothing)
            End If
            If ctx Is Nothing OrElse ctx.Rows.Count = 0 Then Return If(s.Func = SummaryFunc.Count, CObj(0), Nothing)
            Dim first As Integer = 0, last As Integer = ctx.Rows.Count - 1
            Dim rows As IEnumerable(Of Integer) = Nothing
            Dim groupLevel As Integer = -1
            If TypeOf band Is GroupHeaderBand Then groupLevel = ctx.Levels.IndexOf(DirectCast(band, GroupHeaderBand))
            If TypeOf band Is GroupFooterBand Then
                Dim lvl As Integer = DirectCast(band, GroupFooterBand).Level
                groupLevel = ctx.Levels.FindIndex(Function(h) h.Level = lvl)
            End If
            Dim i As Integer = Math.Max(0, Math.Min(ctx.Index, last))
            Select Case s.Running
                Case SummaryRunning.Page
                    rows = ctx.PageRows.ToList()
                Case SummaryRunning.Group
                    If groupLevel < 0 AndAlso TypeOf band Is DetailBand AndAlso ctx.Levels.Count > 0 Then groupLevel = ctx.Levels.Count - 1
                    If groupLevel >= 0 Then
                        first = i
                        While Not ctx.BreakAt(groupLevel, first) : first -= 1 : End While
                        last = i
                        While Not ctx.BreakAt(groupLevel, last + 1) : last += 1 : End While
                    End If
                    If TypeOf band Is DetailBand Then last = i
                Case SummaryRunning.None
                    If TypeOf band Is DetailBand Then first = i : last = i
            End Select
            If rows Is Nothing Then rows = Enumerable.Range(first, last - first + 1)
            Dim binding As XRBinding = label.DataBindings("Text")
            Dim values As New List(Of Object)
            Dim saved As Integer = ctx.Index
            For Each r As Integer In rows
                ctx.Index = r
                If binding Is Nothing Then values.Add(ctx.Rows(r)) Else values.AddRange(ValuesAt(ctx, binding.DataMember))
            Next
            ctx.Index = saved
            Dim nums As New List(Of Decimal)
            For Each v As Object In values
                Dim d As Decimal
                If v IsNot Nothing AndAlso Decimal.TryParse(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then nums.Add(d)
            Next
            Select Case s.Func
                Case SummaryFunc.Count : Return If(s.IgnoreNullValues, values.Count, Math.Max(values.Count, rows.Count()))
                Case Else : Return nums.Sum()
            End Select
        End Function

        Private Shared Function FormatValue(ByVal v As Object, ByVal fmt As String) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If String.IsNullOrEmpty(fmt) Then Return Convert.ToString(v)
            If fmt.Contains("{0") Then Return String.Format(fmt, v)
            If TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(fmt, Nothing)
            Return Convert.ToString(v)
        End Function

#End Region

#Region "Bands and controls"

        Private Function RenderBand(ByVal band As Band, ByVal ctx As DataContext) As Block
            If band Is Nothing Then Return Nothing
            Dim e As New PrintEventArgs()
            band.RaiseBeforePrint(e)
            If e.Cancel OrElse Not band.Visible Then Return Nothing
            Dim blk As New Block With {.Band = band, .Ctx = ctx}
            blk.Height = band.H + RenderChildren(band, ctx, 0, 0, blk)
            Return blk
        End Function

        ''' <summary>Prints a container's controls; a control that grows pushes down those below it. Returns how much the container grows.</summary>
        Private Function RenderChildren(ByVal parent As XRControl, ByVal ctx As DataContext, ByVal ox As Single, ByVal oy As Single, ByVal blk As Block) As Single
            Dim pushes As New List(Of KeyValuePair(Of Single, Single))
            Dim maxBottom As Single = 0
            For Each c As XRControl In parent.Controls.OrderBy(Function(k) k.Y).ToList()
                ' BeforePrint may move the control, so its place is read afterwards.
                If Not Prepare(c, ctx) Then Continue For
                Dim shift As Single = 0
                For Each p As KeyValuePair(Of Single, Single) In pushes
                    If p.Key <= c.Y + 0.5F Then shift = Math.Max(shift, p.Value)
                Next
                Dim h As Single = EmitControl(c, ctx, ox + c.X, oy + c.Y + shift, blk)
                c.RaiseDraw()
                If shift + h - c.H > 0.01F Then pushes.Add(New KeyValuePair(Of Single, Single)(c.Y + c.H, shift + h - c.H))
                maxBottom = Math.Max(maxBottom, c.Y + shift + h)
            Next
            Return Math.Max(0, maxBottom - parent.H)
        End Function

        ''' <summary>Binds a control, raises its BeforePrint and applies its formatting rules. False when it does not print.</summary>
        Private Function Prepare(ByVal c As XRControl, ByVal ctx As DataContext) As Boolean
            For Each b As XRBinding In c.DataBindings
                Dim v As Object = Resolve(ctx, b.DataMember)
                If String.Equals(b.PropertyName, "Rtf", StringComparison.OrdinalIgnoreCase) AndAlso TypeOf c Is XRRichText Then
                    DirectCast(c, XRRichText).Rtf = Convert.ToString(v)
                ElseIf String.Equals(b.PropertyName, "Text", StringComparison.OrdinalIgnoreCase) Then
                    c.Text = FormatValue(v, b.FormatString)
                End If
            Next
            Dim label As XRLabel = TryCast(c, XRLabel)
            If label IsNot Nothing AndAlso label.HasSummary Then
                Dim b As XRBinding = c.DataBindings("Text")
                Dim fmt As String = If(label.Summary.FormatString <> "", label.Summary.FormatString, If(b Is Nothing, "", b.FormatString))
                c.Text = FormatValue(ComputeSummary(label), fmt)
            End If
            Dim e As New PrintEventArgs()
            c.RaiseBeforePrint(e)
            If e.Cancel Then Return False
            Dim visible As Boolean = c.Visible
            For Each rule As FormattingRule In c.FormattingRules
                If String.IsNullOrEmpty(rule.Condition) OrElse rule.Formatting.Visible = DevExpress.Utils.DefaultBoolean.Default Then Continue For
                If ExpressionEvaluator.IsTrue(Evaluate(rule.Condition, ctx, ctx.Current)) Then visible = (rule.Formatting.Visible = DevExpress.Utils.DefaultBoolean.True)
            Next
            Return visible
        End Function

        Private Function NewItem(ByVal c As XRControl, ByVal kind As PageItemKind, ByVal x As Single, ByVal y As Single, ByVal h As Single) As PageItem
            Return New PageItem With {.Kind = kind, .Bounds = New RectangleF(x, y, c.W, h), .Source = c, .Text = c.Text,
                .Font = c.Font, .ForeColor = c.ForeColor, .BackColor = c.BackColor, .Borders = c.Borders, .BorderColor = c.BorderColor,
                .BorderWidth = c.BorderWidth, .Alignment = c.TextAlignment, .Padding = c.Padding}
        End Function

        Private Function EmitControl(ByVal c As XRControl, ByVal ctx As DataContext, ByVal x As Single, ByVal y As Single, ByVal blk As Block) As Single
            Dim h As Single = c.H
            If TypeOf c Is XRPageBreak Then
                blk.Breaks.Add(y)
                Return 0
            ElseIf TypeOf c Is XRTable Then
                Dim ty As Single = y
                For Each row As XRControl In c.Controls
                    If Not Prepare(row, ctx) Then Continue For
                    Dim rowH As Single = row.H
                    Dim cellItems As New List(Of PageItem)
                    Dim cx As Single = x
                    For Each cell As XRControl In row.Controls
                        If Prepare(cell, ctx) Then
                            Dim start As Integer = blk.Items.Count
                            rowH = Math.Max(rowH, EmitControl(cell, ctx, cx, ty, blk))
                            cellItems.AddRange(blk.Items.Skip(start).Where(Function(it) it.Source Is cell))
                            cell.RaiseDraw()
                        End If
                        cx += cell.W
                    Next
                    For Each it As PageItem In cellItems
                        it.Bounds.Height = rowH
                    Next
                    ty += rowH
                Next
                Return ty - y
            ElseIf TypeOf c Is XRPanel Then
                Dim box As PageItem = NewItem(c, PageItemKind.Box, x, y, h)
                blk.Items.Add(box)
                h += RenderChildren(c, ctx, x, y, blk)
                box.Bounds.Height = h
                Return h
            ElseIf TypeOf c Is XRSubreport Then
                Dim source As XtraReport = DirectCast(c, XRSubreport).ReportSource
                If source Is Nothing OrElse Not source.Visible Then Return 0
                Dim sy As Single = y
                For Each b As Block In New ReportEngine(source, True).BuildInline()
                    For Each it As PageItem In b.Items
                        blk.Items.Add(it.Offset(x, sy))
                    Next
                    sy += b.Height
                Next
                Return sy - y
            End If

            Dim item As PageItem = NewItem(c, PageItemKind.Text, x, y, h)
            If TypeOf c Is XRLine Then
                item.Kind = PageItemKind.Line
                item.LineWidth = DirectCast(c, XRLine).LineWidth
            ElseIf TypeOf c Is XRPageInfo Then
                item.Kind = PageItemKind.PageInfo
                item.Info = DirectCast(c, XRPageInfo).PageInfo
                item.Format = DirectCast(c, XRPageInfo).Format
            ElseIf TypeOf c Is XRPictureBox Then
                item.Kind = PageItemKind.Image
                item.Image = DirectCast(c, XRPictureBox).Image
                item.Sizing = DirectCast(c, XRPictureBox).Sizing
            Else
                If TypeOf c Is XRRichText Then item.Text = XRRichText.PlainText(DirectCast(c, XRRichText).Rtf)
                If TypeOf c Is WinControlContainer Then
                    Dim wc As System.Windows.Forms.Control = DirectCast(c, WinControlContainer).WinControl
                    item.Text = If(wc Is Nothing, "", wc.Text)
                End If
                Dim need As Single = PrintFonts.MeasureHeight(item.Text, item.Font, c.W - item.Padding.Left - item.Padding.Right) + item.Padding.Top + item.Padding.Bottom
                If c.CanGrow AndAlso need > h Then h = need
                ' In this stub CanShrink only drops the height to zero for empty text, while
                ' DevExpress shrinks a control to the height its content needs.
                If c.CanShrink AndAlso String.IsNullOrEmpty(item.Text) Then h = 0
                item.Bounds.Height = h
            End If
            blk.Items.Add(item)
            Return h
        End Function

#End Region

#Region "Pages"

        Private Sub Emit(ByVal blk As Block, Optional ByVal keepWithNext As Boolean = False)
            If blk Is Nothing Then Return
            If inline Then
                inlineBlocks.Add(blk)
                Return
            End If
            held.Add(blk)
            If keepWithNext Then Return
            FlushHeld()
        End Sub

        Private Sub FlushHeld()
            If held.Count = 0 OrElse inline Then Return
            Dim blocks As List(Of Block) = held.ToList()
            held.Clear()
            If cur Is Nothing Then StartPage()
            Dim isColumnDetail As Boolean = blocks.Count = 1 AndAlso IsMultiColumn(blocks(0))
            If Not isColumnDetail Then EndColumns()
            If pendingBreak Then
                pendingBreak = False
                NewPage()
            End If
            If Not (isColumnDetail AndAlso mcCol > 0) AndAlso y + blocks.Sum(Function(b) b.Height) > contentBottom AndAlso y > bodyTop + 0.5F Then NewPage()
            For Each b As Block In blocks
                If isColumnDetail Then
                    PlaceColumn(b)
                Else
                    Place(b)
                End If
                ' A placed group header repeats on the following pages until its footer.
                Dim gh As GroupHeaderBand = TryCast(b.Band, GroupHeaderBand)
                If gh IsNot Nothing AndAlso Not b.Ctx.OpenHeaders.Contains(gh) Then b.Ctx.OpenHeaders.Add(gh)
            Next
        End Sub

        Private Function IsMultiColumn(ByVal b As Block) As Boolean
            Dim d As DetailBand = TryCast(b.Band, DetailBand)
            Return d IsNot Nothing AndAlso d.MultiColumn.Mode <> MultiColumnMode.None
        End Function

        Private Sub EndColumns()
            If mcCol > 0 Then y = mcTop + mcHeight
            mcCol = 0
        End Sub

        ''' <summary>
        ''' In this stub details fill columns across the page only, with the count taken from
        ''' ColumnWidth alone, while DevExpress MultiColumn also uses ColumnCount in UseColumnCount
        ''' mode and can lay rows down then across.
        ''' </summary>
        Private Sub PlaceColumn(ByVal b As Block)
            Dim mc As MultiColumn = DirectCast(b.Band, DetailBand).MultiColumn
            Dim contentW As Single = pageW - report.Margins.Left - report.Margins.Right
            Dim colW As Single = If(mc.ColumnWidth > 0, mc.ColumnWidth, contentW)
            Dim cols As Integer = Math.Max(1, CInt(Math.Floor(contentW / colW)))
            If mcCol = 0 Then
                mcTop = y : mcHeight = 0
            End If
            PutItems(b, mcCol * colW, mcTop, 0, b.Height)
            mcHeight = Math.Max(mcHeight, b.Height)
            mcCol += 1
            y = mcTop
            If mcCol >= cols Then EndColumns()
        End Sub

        ''' <summary>
        ''' In this stub a block is cut only at its XRPageBreak positions, so one taller than the
        ''' room left moves whole to a new page and may run past the page bottom, while DevExpress
        ''' splits such content across pages unless KeepTogether is set.
        ''' </summary>
        Private Sub Place(ByVal b As Block)
            Dim from As Single = 0
            For Each brk As Single In b.Breaks.OrderBy(Function(v) v)
                PutItems(b, 0, y, from, brk)
                y += brk - from
                from = brk
                NewPage()
            Next
            If y + b.Height - from > contentBottom AndAlso y > bodyTop + 0.5F Then NewPage()
            PutItems(b, 0, y, from, b.Height)
            y += b.Height - from
        End Sub

        ''' <summary>Puts the block's items whose top lies in [from, upTo) on the page, with from at pageY.</summary>
        Private Sub PutItems(ByVal b As Block, ByVal dx As Single, ByVal pageY As Single, ByVal from As Single, ByVal upTo As Single)
            For Each it As PageItem In b.Items
                If it.Bounds.Y >= from AndAlso (it.Bounds.Y < upTo OrElse upTo >= b.Height) Then cur.Items.Add(it.Offset(report.Margins.Left + dx, pageY - from))
            Next
            If b.RowIndex >= 0 AndAlso b.Ctx IsNot Nothing Then b.Ctx.PageRows.Add(b.RowIndex)
        End Sub

        Private Sub NewPage()
            EndColumns()
            FinishPage()
            StartPage()
        End Sub

        Private Sub StartPage()
            cur = New Page(pageW, pageH)
            Dim wm As DevExpress.XtraPrinting.Drawing.PageWatermark = report.Watermark
            If wm.Image IsNot Nothing Then
                cur.WatermarkImage = wm.Image
                cur.WatermarkOpacity = Math.Max(0, 255 - wm.ImageTransparency) / 255.0F
                cur.WatermarkStretch = wm.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Stretch
            End If
            For Each ctx As DataContext In contexts.Values
                ctx.PageRows.Clear()
            Next
            Dim tm As Block = RenderBand(report.Bands.OfKind(Of TopMarginBand)(), main)
            If tm IsNot Nothing Then PutItems(tm, 0, 0, 0, tm.Height)
            y = report.Margins.Top
            Dim ph As Block = RenderBand(report.Bands.OfKind(Of PageHeaderBand)(), main)
            If ph IsNot Nothing Then
                PutItems(ph, 0, y, 0, ph.Height)
                y += ph.Height
            End If
            bodyTop = y
            For Each gh As GroupHeaderBand In main.OpenHeaders.ToList()
                If Not gh.RepeatEveryPage Then Continue For
                Dim blk As Block = RenderBand(gh, main)
                If blk IsNot Nothing Then
                    PutItems(blk, 0, y, 0, blk.Height)
                    y += blk.Height
                End If
            Next
            bodyTop = y
        End Sub

        Private Sub FinishPage()
            If cur Is Nothing Then Return
            Dim pf As Block = RenderBand(report.Bands.OfKind(Of PageFooterBand)(), main)
            If pf IsNot Nothing Then PutItems(pf, 0, pageH - report.Margins.Bottom - pf.Height, 0, pf.Height)
            Dim bm As Block = RenderBand(report.Bands.OfKind(Of BottomMarginBand)(), main)
            If bm IsNot Nothing Then PutItems(bm, 0, pageH - report.Margins.Bottom, 0, bm.Height)
            pages.Add(cur)
            cur = Nothing
        End Sub

#End Region

    End Class

    ''' <summary>
    ''' Evaluates the report expressions the designers write: [Field], ?Parameter, 'text', numbers,
    ''' + - * /, comparisons (= == != &lt;&gt; &lt; &gt; &lt;= &gt;=), And, Or, Not and Iif.
    ''' </summary>
    Friend Class ExpressionEvaluator
        Private ReadOnly tokens As New List(Of String)
        Private pos As Integer
        Private ReadOnly field As Func(Of String, Object)
        Private ReadOnly param As Func(Of String, Object)

        Public Sub New(ByVal expression As String, ByVal field As Func(Of String, Object), ByVal param As Func(Of String, Object))
            Me.field = field
            Me.param = param
            ' This evaluator reads no #date# literals and has no Like, In or Between operators,
            ' all of which the DevExpress criteria language supports.
            For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(If(expression, ""), "\[[^\]]*\]|\?\w+|'(?:[^']|'')*'|\d+(?:\.\d+)?|\w+|<>|!=|==|<=|>=|&&|\|\||[-+*/%(),=<>!]")
                tokens.Add(m.Value)
            Next
        End Sub

        Public Function Evaluate() As Object
            If tokens.Count = 0 Then Return Nothing
            Return ParseOr()
        End Function

        Private Function Peek() As String
            Return If(pos < tokens.Count, tokens(pos), "")
        End Function

        Private Function Accept(ParamArray ops() As String) As String
            Dim t As String = Peek()
            For Each op As String In ops
                If String.Equals(t, op, StringComparison.OrdinalIgnoreCase) Then
                    pos += 1
                    Return op
                End If
            Next
            Return Nothing
        End Function

        Private Function ParseOr() As Object
            Dim v As Object = ParseAnd()
            While Accept("or", "||") IsNot Nothing
                Dim r As Object = ParseAnd()
                v = IsTrue(v) OrElse IsTrue(r)
            End While
            Return v
        End Function

        Private Function ParseAnd() As Object
            Dim v As Object = ParseNot()
            While Accept("and", "&&") IsNot Nothing
                Dim r As Object = ParseNot()
                v = IsTrue(v) AndAlso IsTrue(r)
            End While
            Return v
        End Function

        Private Function ParseNot() As Object
            If Accept("not", "!") IsNot Nothing Then Return Not IsTrue(ParseNot())
            Return ParseCompare()
        End Function

        Private Function ParseCompare() As Object
            Dim v As Object = ParseAdd()
            Dim op As String = Accept("=", "==", "!=", "<>", "<", ">", "<=", ">=")
            If op Is Nothing Then Return v
            Dim c As Integer = Compare(v, ParseAdd())
            Select Case op
                Case "=", "==" : Return c = 0
                Case "!=", "<>" : Return c <> 0
                Case "<" : Return c < 0
                Case ">" : Return c > 0
                Case "<=" : Return c <= 0
                Case Else : Return c >= 0
            End Select
        End Function

        Private Function ParseAdd() As Object
            Dim v As Object = ParseMul()
            Do
                Dim op As String = Accept("+", "-")
                If op Is Nothing Then Return v
                Dim r As Object = ParseMul()
                If op = "+" AndAlso (TypeOf v Is String OrElse TypeOf r Is String) Then
                    v = Convert.ToString(v) & Convert.ToString(r)
                Else
                    v = If(op = "+", ToNumber(v) + ToNumber(r), ToNumber(v) - ToNumber(r))
                End If
            Loop
        End Function

        Private Function ParseMul() As Object
            Dim v As Object = ParseUnary()
            Do
                Dim op As String = Accept("*", "/", "%")
                If op Is Nothing Then Return v
                Dim r As Decimal = ToNumber(ParseUnary())
                Select Case op
                    Case "*" : v = ToNumber(v) * r
                    Case "/" : v = If(r = 0, CObj(Nothing), ToNumber(v) / r)
                    Case Else : v = If(r = 0, CObj(Nothing), ToNumber(v) Mod r)
                End Select
            Loop
        End Function

        Private Function ParseUnary() As Object
            If Accept("-") IsNot Nothing Then Return -ToNumber(ParseUnary())
            Dim t As String = Peek()
            pos += 1
            If t.StartsWith("[") Then Return field(t.Substring(1, t.Length - 2).Trim())
            If t.StartsWith("?") Then Return param(t.Substring(1))
            If t.StartsWith("'") Then Return t.Substring(1, t.Length - 2).Replace("''", "'")
            If t = "(" Then
                Dim v As Object = ParseOr()
                Accept(")")
                Return v
            End If
            If t.Length > 0 AndAlso Char.IsDigit(t(0)) Then Return Decimal.Parse(t, Globalization.CultureInfo.InvariantCulture)
            If String.Equals(t, "true", StringComparison.OrdinalIgnoreCase) Then Return True
            If String.Equals(t, "false", StringComparison.OrdinalIgnoreCase) Then Return False
            If String.Equals(t, "null", StringComparison.OrdinalIgnoreCase) Then Return Nothing
            ' A function call.
            Dim args As New List(Of Object)
            If Accept("(") IsNot Nothing Then
                If Accept(")") Is Nothing Then
                    Do
                        args.Add(ParseOr())
                    Loop While Accept(",") IsNot Nothing
                    Accept(")")
                End If
            End If
            If String.Equals(t, "iif", StringComparison.OrdinalIgnoreCase) AndAlso args.Count = 3 Then Return If(IsTrue(args(0)), args(1), args(2))
            ' In this stub Iif with three arguments is the only function and any other name
            ' throws, while the DevExpress criteria language also provides functions such as
            ' IsNull, Len, Upper, Substring and Today.
            Throw New InvalidOperationException("Unknown function in report expression: " & t)
        End Function

        Public Shared Function IsTrue(ByVal v As Object) As Boolean
            If v Is Nothing OrElse IsDBNull(v) Then Return False
            If TypeOf v Is Boolean Then Return DirectCast(v, Boolean)
            Dim b As Boolean
            If TypeOf v Is String AndAlso Boolean.TryParse(DirectCast(v, String), b) Then Return b
            Return ToNumber(v) <> 0
        End Function

        Private Shared Function IsNumber(ByVal v As Object) As Boolean
            Return TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse
                TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte
        End Function

        Private Shared Function ToNumber(ByVal v As Object) As Decimal
            If v Is Nothing OrElse IsDBNull(v) Then Return 0
            If TypeOf v Is Boolean Then Return If(DirectCast(v, Boolean), 1D, 0D)
            Dim d As Decimal
            Decimal.TryParse(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d)
            Return d
        End Function

        ''' <summary>Orders two values: numbers and dates by value, anything else as text; Nothing first.</summary>
        Public Shared Function Compare(ByVal a As Object, ByVal b As Object) As Integer
            If IsDBNull(a) Then a = Nothing
            If IsDBNull(b) Then b = Nothing
            If IsNumber(a) AndAlso IsNumber(b) Then Return ToNumber(a).CompareTo(ToNumber(b))
            If TypeOf a Is Date AndAlso TypeOf b Is Date Then Return DirectCast(a, Date).CompareTo(DirectCast(b, Date))
            If TypeOf a Is Boolean AndAlso TypeOf b Is Boolean Then Return DirectCast(a, Boolean).CompareTo(DirectCast(b, Boolean))
            If a Is Nothing AndAlso b Is Nothing Then Return 0
            If a Is Nothing AndAlso Not TypeOf b Is String Then Return -1
            If b Is Nothing AndAlso Not TypeOf a Is String Then Return 1
            If IsNumber(a) AndAlso TypeOf b Is String OrElse TypeOf a Is String AndAlso IsNumber(b) Then
                Dim d As Decimal
                If Decimal.TryParse(Convert.ToString(If(TypeOf a Is String, a, b)), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then Return ToNumber(a).CompareTo(ToNumber(b))
            End If
            Return String.CompareOrdinal(Convert.ToString(a), Convert.ToString(b))
        End Function
    End Class

End Namespace
