' Stands in for DevExpress WinForms: DevExpress.XtraGrid.Views.Grid (GridView and its events), drawn by a Windows Forms DataGridView in virtual mode.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    Public Class GridHitInfo
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public Property InRow As Boolean
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
    End Enum

    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
    End Class

    Public Class GridOptionsDetail
        Public Property SmartDetailHeight As Boolean
        Public Property EnableDetailToolTip As Boolean
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowGroup As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowSort As Boolean = True
    End Class

    Public Class GridOptionsFilter
        Public Property AllowMRUFilterList As Boolean = True
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowColumnMRUFilterList As Boolean = True
    End Class

    Public Class GridOptionsMenu
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableColumnMenu As Boolean = True
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property FooterPanel As New AppearanceObject()
        Public ReadOnly Property Row As New AppearanceObject()
        Public ReadOnly Property ViewCaption As New AppearanceObject()
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal cellValue As Object, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub
    End Class

    Public Delegate Sub RowCellStyleEventHandler(ByVal sender As Object, ByVal e As RowCellStyleEventArgs)

    Public Class CustomFilterDialogEventArgs
        Inherits EventArgs
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub CustomFilterDialogEventHandler(ByVal sender As Object, ByVal e As CustomFilterDialogEventArgs)

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public ReadOnly Property Point As Point
        Public Sub New(ByVal point As Point)
            Me.Point = point
        End Sub
    End Class

    Public Delegate Sub PopupMenuShowingEventHandler(ByVal sender As Object, ByVal e As PopupMenuShowingEventArgs)

    Public Class MasterRowEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property RelationIndex As Integer
        Public Sub New(ByVal rowHandle As Integer, ByVal relationIndex As Integer)
            Me.RowHandle = rowHandle
            Me.RelationIndex = relationIndex
        End Sub
    End Class

    Public Class MasterRowEmptyEventArgs
        Inherits MasterRowEventArgs
        Public Property IsEmpty As Boolean
        Public Sub New(ByVal rowHandle As Integer, ByVal relationIndex As Integer)
            MyBase.New(rowHandle, relationIndex)
        End Sub
    End Class

    Public Class MasterRowGetChildListEventArgs
        Inherits MasterRowEventArgs
        Public Property ChildList As IList
        Public Sub New(ByVal rowHandle As Integer, ByVal relationIndex As Integer)
            MyBase.New(rowHandle, relationIndex)
        End Sub
    End Class

    Public Class MasterRowGetRelationCountEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Property RelationCount As Integer
        Public Sub New(ByVal rowHandle As Integer, ByVal relationCount As Integer)
            Me.RowHandle = rowHandle
            Me.RelationCount = relationCount
        End Sub
    End Class

    Public Class MasterRowGetRelationNameEventArgs
        Inherits MasterRowEventArgs
        Public Property RelationName As String
        Public Sub New(ByVal rowHandle As Integer, ByVal relationIndex As Integer, ByVal relationName As String)
            MyBase.New(rowHandle, relationIndex)
            Me.RelationName = relationName
        End Sub
    End Class

    Public Class MasterRowGetLevelDefaultViewEventArgs
        Inherits MasterRowEventArgs
        Public Property DefaultView As BaseView
        Public Sub New(ByVal rowHandle As Integer, ByVal relationIndex As Integer, ByVal defaultView As BaseView)
            MyBase.New(rowHandle, relationIndex)
            Me.DefaultView = defaultView
        End Sub
    End Class

    Public Delegate Sub MasterRowEmptyEventHandler(ByVal sender As Object, ByVal e As MasterRowEmptyEventArgs)
    Public Delegate Sub MasterRowGetChildListEventHandler(ByVal sender As Object, ByVal e As MasterRowGetChildListEventArgs)
    Public Delegate Sub MasterRowGetRelationCountEventHandler(ByVal sender As Object, ByVal e As MasterRowGetRelationCountEventArgs)
    Public Delegate Sub MasterRowGetRelationNameEventHandler(ByVal sender As Object, ByVal e As MasterRowGetRelationNameEventArgs)
    Public Delegate Sub MasterRowGetLevelDefaultViewEventHandler(ByVal sender As Object, ByVal e As MasterRowGetLevelDefaultViewEventArgs)

    ''' <summary>Rows and columns in a table; the detail of the focused master row opens below it.</summary>
    Public Class GridView
        Inherits ColumnView

        Private m_host As Panel
        Private m_dgv As DataGridView
        Private m_footer As Panel
        Private m_detailPanel As Panel
        Private m_detailCaption As Label
        Private m_splitter As Splitter
        Private m_detailView As GridView
        Private m_detailOpen As Boolean
        Private m_masterView As GridView
        Private m_focused As Integer = GridControl.InvalidRowHandle
        Private m_syncing As Boolean
        Private m_columnsDirty As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal grid As GridControl)
            GridControl = grid
        End Sub

        Public ReadOnly Property OptionsView As New GridOptionsView()
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail()
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization()
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter()
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu()
        Public ReadOnly Property Appearance As New GridViewAppearances()
        Public Property DetailHeight As Integer = 350
        Public Property VertScrollVisibility As ScrollVisibility = ScrollVisibility.Auto

        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event CustomDrawCell As RowCellCustomDrawEventHandler
        Public Event CustomFilterDialog As CustomFilterDialogEventHandler
        Public Event PopupMenuShowing As PopupMenuShowingEventHandler
        Public Event MasterRowEmpty As MasterRowEmptyEventHandler
        Public Event MasterRowGetChildList As MasterRowGetChildListEventHandler
        Public Event MasterRowGetRelationCount As MasterRowGetRelationCountEventHandler
        Public Event MasterRowGetRelationName As MasterRowGetRelationNameEventHandler
        Public Event MasterRowGetLevelDefaultView As MasterRowGetLevelDefaultViewEventHandler

        Private ReadOnly Property Src As GridView
            Get
                Return DirectCast(Source, GridView)
            End Get
        End Property

#Region "Display"

        Friend Overrides ReadOnly Property Host As Control
            Get
                If m_host Is Nothing Then CreateHost()
                Return m_host
            End Get
        End Property

        Private Sub CreateHost()
            m_host = New Panel()
            m_host.AutoScroll = True
            m_dgv = New DataGridView()
            m_dgv.Dock = DockStyle.Fill
            m_dgv.VirtualMode = True
            m_dgv.AllowUserToAddRows = False
            m_dgv.AllowUserToDeleteRows = False
            m_dgv.AllowUserToResizeRows = False
            m_dgv.AutoGenerateColumns = False
            m_dgv.BackgroundColor = SystemColors.Window
            m_dgv.BorderStyle = Windows.Forms.BorderStyle.None
            m_dgv.RowHeadersWidth = 24
            m_footer = New Panel()
            m_footer.Dock = DockStyle.Bottom
            m_footer.Height = 20
            m_footer.Visible = False
            AddHandler m_footer.Paint, AddressOf Footer_Paint
            m_detailPanel = New Panel()
            m_detailPanel.Dock = DockStyle.Bottom
            m_detailPanel.Height = Math.Max(120, Math.Min(DetailHeight, 250))
            m_detailPanel.Visible = False
            m_detailCaption = New Label()
            m_detailCaption.Dock = DockStyle.Top
            m_detailCaption.Height = 18
            m_detailCaption.BackColor = SystemColors.ControlLight
            m_detailPanel.Controls.Add(m_detailCaption)
            m_splitter = New Splitter()
            m_splitter.Dock = DockStyle.Bottom
            m_splitter.Visible = False
            m_host.Controls.Add(m_dgv)
            m_host.Controls.Add(m_footer)
            m_host.Controls.Add(m_splitter)
            m_host.Controls.Add(m_detailPanel)
            AddHandler m_dgv.CellValueNeeded, AddressOf Dgv_CellValueNeeded
            AddHandler m_dgv.CellValuePushed, AddressOf Dgv_CellValuePushed
            AddHandler m_dgv.CellFormatting, AddressOf Dgv_CellFormatting
            AddHandler m_dgv.CellBeginEdit, AddressOf Dgv_CellBeginEdit
            AddHandler m_dgv.CurrentCellDirtyStateChanged, AddressOf Dgv_DirtyStateChanged
            AddHandler m_dgv.CurrentCellChanged, AddressOf Dgv_CurrentCellChanged
            AddHandler m_dgv.CellContentClick, AddressOf Dgv_CellContentClick
            AddHandler m_dgv.ColumnHeaderMouseClick, AddressOf Dgv_ColumnHeaderMouseClick
            AddHandler m_dgv.MouseUp, AddressOf Dgv_MouseUp
            AddHandler m_dgv.DataError, Sub(s As Object, e As DataGridViewDataErrorEventArgs) e.ThrowException = False
            AddHandler m_dgv.Enter, Sub(s As Object, e As EventArgs) If GridControl IsNot Nothing Then GridControl.FocusedView = Me
            AddHandler m_dgv.Click, Sub(s As Object, e As EventArgs)
                                        If GridControl IsNot Nothing Then GridControl.FocusedView = Me
                                        If GridControl IsNot Nothing Then GridControl.RaiseClickFromView()
                                    End Sub
            AddHandler m_dgv.ColumnWidthChanged, Sub(s As Object, e As DataGridViewColumnEventArgs) m_footer.Invalidate()
            AddHandler m_dgv.Scroll, Sub(s As Object, e As ScrollEventArgs) m_footer.Invalidate()
            AddHandler m_dgv.HandleCreated, Sub(s As Object, e As EventArgs)
                                                If Columns.Count = 0 AndAlso DataSource IsNot Nothing Then Bind(DataSource, If(GridControl IsNot Nothing AndAlso GridControl.MainView Is Me, GridControl.DataMember, ""))
                                                SyncFocus()
                                            End Sub
            SyncColumns()
        End Sub

        Private Sub ApplyOptions()
            If m_dgv Is Nothing Then Return
            m_dgv.RowHeadersVisible = OptionsView.ShowIndicator
            m_dgv.ColumnHeadersVisible = OptionsView.ShowColumnHeaders
            m_dgv.ReadOnly = Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly
            ' Selection here is always a single full row. DevExpress honours
            ' OptionsSelection.MultiSelect and GridMultiSelectMode, which allow several rows or a
            ' block of cells to be selected.
            m_dgv.MultiSelect = False
            m_dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' A detail shows all its rows at its master's width, so it needs no scroll bars.
            m_dgv.ScrollBars = If(m_masterView IsNot Nothing, ScrollBars.None, If(VertScrollVisibility = ScrollVisibility.Never, ScrollBars.Horizontal, ScrollBars.Both))
            m_dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            m_footer.Visible = OptionsView.ShowFooter
            If Appearance.Row.Font IsNot Nothing Then m_dgv.DefaultCellStyle.Font = Appearance.Row.Font
            If Not OptionsSelection.EnableAppearanceFocusedRow Then
                ' The focused row is drawn like the others.
                m_dgv.DefaultCellStyle.SelectionBackColor = m_dgv.DefaultCellStyle.BackColor
                m_dgv.DefaultCellStyle.SelectionForeColor = m_dgv.DefaultCellStyle.ForeColor
            End If
        End Sub

        ''' <summary>The type of values of a column: its unbound type or the property type of its field.</summary>
        Private Function ColumnValueType(ByVal col As GridColumn) As Type
            Select Case col.UnboundType
                Case UnboundColumnType.Boolean : Return GetType(Boolean)
                Case UnboundColumnType.Bound
                    Dim l As Object = If(DataSource Is Nothing, Nothing, ListBindingHelper.GetList(DataSource))
                    If l Is Nothing Then Return Nothing
                    Dim pd As PropertyDescriptor = ListBindingHelper.GetListItemProperties(l).Find(col.FieldName, True)
                    If pd Is Nothing AndAlso RowCount > 0 Then pd = TypeDescriptor.GetProperties(GetRow(0)).Find(col.FieldName, True)
                    If pd Is Nothing Then Return Nothing
                    Return If(Nullable.GetUnderlyingType(pd.PropertyType), pd.PropertyType)
            End Select
            Return Nothing
        End Function

        ''' <summary>Makes one DataGridView column per shown column, in VisibleIndex order.</summary>
        Private Sub SyncColumns()
            If m_dgv Is Nothing Then Return
            m_columnsDirty = False
            m_syncing = True
            ApplyOptions()
            m_dgv.RowCount = 0
            m_dgv.Columns.Clear()
            Dim totalWidth As Integer = 0
            For Each gc As GridColumn In VisibleColumns
                Dim dc As DataGridViewColumn
                If TypeOf gc.ColumnEdit Is RepositoryItemCheckEdit OrElse ColumnValueType(gc) Is GetType(Boolean) Then
                    dc = New DataGridViewCheckBoxColumn()
                ElseIf TypeOf gc.ColumnEdit Is RepositoryItemHyperLinkEdit Then
                    dc = New DataGridViewLinkColumn()
                Else
                    dc = New DataGridViewTextBoxColumn()
                End If
                dc.HeaderText = gc.GetCaption
                dc.Name = If(gc.Name <> "", gc.Name, gc.FieldName)
                dc.Width = Math.Max(20, gc.Width)
                dc.Tag = gc
                dc.SortMode = If(OptionsCustomization.AllowSort AndAlso gc.OptionsColumn.AllowSort <> DefaultBoolean.False,
                                 DataGridViewColumnSortMode.Programmatic, DataGridViewColumnSortMode.NotSortable)
                dc.ReadOnly = gc.OptionsColumn.ReadOnly
                dc.Frozen = False
                If gc.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center Then dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                If gc.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far Then dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                totalWidth += dc.Width
                m_dgv.Columns.Add(dc)
            Next
            If m_dgv.Columns.Count > 0 Then
                m_dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                For Each dc As DataGridViewColumn In m_dgv.Columns
                    dc.FillWeight = Math.Max(1, dc.Width)
                Next
            End If
            For Each info As GridColumnSortInfo In SortInfo
                For Each dc As DataGridViewColumn In m_dgv.Columns
                    If dc.Tag Is info.Column Then dc.HeaderCell.SortGlyphDirection = If(info.SortOrder = ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.Ascending)
                Next
            Next
            If m_dgv.Columns.Count > 0 Then m_dgv.RowCount = RowCount
            m_syncing = False
            SyncFocus()
        End Sub

        Friend Overrides Function IsShown() As Boolean
            Return m_dgv IsNot Nothing AndAlso m_dgv.IsHandleCreated
        End Function

        Friend Overrides Sub ColumnsChanged()
            m_columnsDirty = True
            If m_dgv IsNot Nothing Then SyncColumns()
        End Sub

        Public Overrides Sub EndInit()
            If m_dgv IsNot Nothing Then SyncColumns()
        End Sub

        Friend Overrides Sub DataChanged(ByVal countChanged As Boolean)
            ComputeSummaries()
            If RowCount = 0 Then
                m_focused = GridControl.InvalidRowHandle
            ElseIf m_focused < 0 Then
                m_focused = 0
            ElseIf m_focused >= RowCount Then
                m_focused = RowCount - 1
            End If
            If m_dgv IsNot Nothing Then
                If countChanged OrElse m_columnsDirty Then
                    SyncColumns()
                Else
                    m_dgv.Invalidate()
                End If
                m_footer.Invalidate()
            End If
            ShowDetail()
        End Sub

        Private Function GridColumnAt(ByVal columnIndex As Integer) As GridColumn
            If columnIndex < 0 OrElse columnIndex >= m_dgv.Columns.Count Then Return Nothing
            Return DirectCast(m_dgv.Columns(columnIndex).Tag, GridColumn)
        End Function

        Private Sub Dgv_CellValueNeeded(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs)
            Dim gc As GridColumn = GridColumnAt(e.ColumnIndex)
            If gc Is Nothing OrElse e.RowIndex >= RowCount Then Return
            Dim v As Object = GetRowCellValue(e.RowIndex, gc)
            If TypeOf m_dgv.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                e.Value = v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso CBool(v)
            ElseIf TypeOf gc.ColumnEdit Is RepositoryItemHyperLinkEdit AndAlso DirectCast(gc.ColumnEdit, RepositoryItemHyperLinkEdit).Caption <> "" Then
                e.Value = DirectCast(gc.ColumnEdit, RepositoryItemHyperLinkEdit).Caption
            Else
                e.Value = gc.DisplayFormat.GetDisplayText(v)
            End If
        End Sub

        ''' <summary>Set while a value from the cell editor is being stored, so committing the editor then does not push it again.</summary>
        Private m_pushing As Boolean

        Private Sub Dgv_CellValuePushed(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs)
            Dim gc As GridColumn = GridColumnAt(e.ColumnIndex)
            If gc Is Nothing Then Return
            m_pushing = True
            Try
                SetRowCellValue(e.RowIndex, gc, e.Value)
            Finally
                m_pushing = False
            End Try
        End Sub

        Private Sub Dgv_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            Dim gc As GridColumn = GridColumnAt(e.ColumnIndex)
            If gc Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim app As New AppearanceObject()
            app.BackColor = gc.AppearanceCell.BackColor
            app.ForeColor = gc.AppearanceCell.ForeColor
            app.Font = gc.AppearanceCell.Font
            Dim v As Object = GetRowCellValue(e.RowIndex, gc)
            Src.FireRowCellStyle(Me, New RowCellStyleEventArgs(e.RowIndex, gc, v, app))
            ' CustomDrawCell is raised while the cell is being formatted, and only the colours and
            ' font left in the appearance are used. DevExpress raises it while painting and passes
            ' the cell's Graphics and bounds, so a handler can draw the cell itself and set
            ' Handled.
            Src.FireCustomDrawCell(Me, New RowCellCustomDrawEventArgs(e.RowIndex, gc, v, app))
            If Not app.BackColor.IsEmpty Then
                e.CellStyle.BackColor = app.BackColor
                e.CellStyle.SelectionBackColor = app.BackColor
                e.CellStyle.SelectionForeColor = If(app.ForeColor.IsEmpty, SystemColors.ControlText, app.ForeColor)
            End If
            If Not app.ForeColor.IsEmpty Then e.CellStyle.ForeColor = app.ForeColor
            If app.Font IsNot Nothing Then e.CellStyle.Font = app.Font
        End Sub

        Friend Sub FireRowCellStyle(ByVal sender As Object, ByVal e As RowCellStyleEventArgs)
            RaiseEvent RowCellStyle(sender, e)
        End Sub

        Friend Sub FireCustomDrawCell(ByVal sender As Object, ByVal e As RowCellCustomDrawEventArgs)
            RaiseEvent CustomDrawCell(sender, e)
        End Sub

        Private Sub Dgv_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs)
            Dim gc As GridColumn = GridColumnAt(e.ColumnIndex)
            If gc Is Nothing OrElse Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly OrElse gc.OptionsColumn.ReadOnly Then
                e.Cancel = True
                Return
            End If
            If Not Src.FireShowingEditor(Me) Then e.Cancel = True
        End Sub

        Private Sub Dgv_DirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs)
            If m_dgv.IsCurrentCellDirty AndAlso TypeOf m_dgv.CurrentCell Is DataGridViewCheckBoxCell Then
                m_dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        Friend Overrides Sub CommitEditor()
            If m_dgv IsNot Nothing AndAlso m_dgv.IsCurrentCellInEditMode AndAlso Not m_pushing Then m_dgv.EndEdit()
        End Sub

        Private Sub Dgv_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            Dim gc As GridColumn = GridColumnAt(e.ColumnIndex)
            If gc Is Nothing OrElse e.RowIndex < 0 Then Return
            If GridControl IsNot Nothing Then GridControl.FocusedView = Me
            If TypeOf gc.ColumnEdit Is RepositoryItemHyperLinkEdit Then
                FocusedRowHandle = e.RowIndex
                gc.ColumnEdit.RaiseClick(Me)
            End If
        End Sub

        Private Sub Dgv_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs)
            If e.Button <> MouseButtons.Left Then Return
            Dim gc As GridColumn = GridColumnAt(e.ColumnIndex)
            If gc Is Nothing OrElse m_dgv.Columns(e.ColumnIndex).SortMode = DataGridViewColumnSortMode.NotSortable Then Return
            SortBy(gc)
        End Sub

        Private Sub Dgv_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
            If e.Button <> MouseButtons.Right OrElse GridControl Is Nothing Then Return
            GridControl.FocusedView = Me
            Dim pt As Point = GridControl.PointToClient(m_dgv.PointToScreen(e.Location))
            ' This is raised on every right-button release over the table, and the arguments carry
            ' only the point. In DevExpress the arguments also carry the menu, its type and the
            ' hit info, so a handler can fill the menu or stop it from showing.
            Src.FirePopupMenuShowing(Me, New PopupMenuShowingEventArgs(pt))
        End Sub

        Friend Sub FirePopupMenuShowing(ByVal sender As Object, ByVal e As PopupMenuShowingEventArgs)
            RaiseEvent PopupMenuShowing(sender, e)
        End Sub

        ''' <summary>What lies at a point given in GridControl coordinates.</summary>
        Public Function CalcHitInfo(ByVal pt As Point) As GridHitInfo
            Dim hi As New GridHitInfo()
            If m_dgv Is Nothing OrElse GridControl Is Nothing Then Return hi
            Dim p As Point = m_dgv.PointToClient(GridControl.PointToScreen(pt))
            Dim ht As DataGridView.HitTestInfo = m_dgv.HitTest(p.X, p.Y)
            ' Only cells and row headers count as a row here. Column headers, the footer and empty
            ' space give a GridHitInfo with an invalid row handle and InRow false. DevExpress also
            ' reports which of those areas was hit, through a HitTest value.
            If ht.Type = DataGridViewHitTestType.Cell OrElse ht.Type = DataGridViewHitTestType.RowHeader Then
                hi.InRow = True
                hi.RowHandle = ht.RowIndex
            End If
            Return hi
        End Function

        Public Sub BestFitColumns()
            If m_dgv Is Nothing Then Return
            m_dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            m_dgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
            For Each dc As DataGridViewColumn In m_dgv.Columns
                DirectCast(dc.Tag, GridColumn).SetWidthQuietly(dc.Width)
            Next
        End Sub

#End Region

#Region "Focus and selection"

        Private Sub Dgv_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            If m_syncing OrElse m_dgv.CurrentCell Is Nothing Then Return
            Dim row As Integer = m_dgv.CurrentCell.RowIndex
            If row <> m_focused Then
                m_focused = row
                ShowDetail()
            End If
            m_dgv.InvalidateColumn(0)
            m_dgv.Invalidate()
        End Sub

        Private Sub SyncFocus()
            If m_dgv Is Nothing OrElse m_dgv.Columns.Count = 0 OrElse m_focused < 0 OrElse m_focused >= m_dgv.RowCount Then Return
            If m_dgv.CurrentCell IsNot Nothing AndAlso m_dgv.CurrentCell.RowIndex = m_focused Then Return
            m_syncing = True
            Try
                Dim colIndex As Integer = If(m_dgv.CurrentCell Is Nothing, 0, m_dgv.CurrentCell.ColumnIndex)
                m_dgv.CurrentCell = m_dgv(colIndex, m_focused)
            Catch ex As InvalidOperationException
            Finally
                m_syncing = False
            End Try
        End Sub

        Public Overrides Property FocusedRowHandle As Integer
            Get
                Return m_focused
            End Get
            Set(ByVal value As Integer)
                If value = m_focused OrElse Not IsValidRowHandle(value) Then Return
                m_focused = value
                SyncFocus()
                ShowDetail()
            End Set
        End Property

        Public Overrides Property FocusedColumn As GridColumn
            Get
                If m_dgv Is Nothing OrElse m_dgv.CurrentCell Is Nothing Then
                    Dim v As IList(Of GridColumn) = VisibleColumns
                    Return If(v.Count > 0, v(0), Nothing)
                End If
                Return GridColumnAt(m_dgv.CurrentCell.ColumnIndex)
            End Get
            Set(ByVal value As GridColumn)
                If m_dgv Is Nothing OrElse m_focused < 0 Then Return
                For i As Integer = 0 To m_dgv.Columns.Count - 1
                    If m_dgv.Columns(i).Tag Is value Then m_dgv.CurrentCell = m_dgv(i, m_focused)
                Next
            End Set
        End Property

        ''' <summary>The handles of the selected rows: the focused row (the code sets no multi-selection).</summary>
        Public Overrides Function GetSelectedRows() As Integer()
            ' At most one handle is returned, and an empty array when no valid row is focused. In
            ' DevExpress, with multi-selection on, every selected row's handle is returned.
            Return If(IsValidRowHandle(m_focused), New Integer() {m_focused}, New Integer() {})
        End Function

#End Region

#Region "Summaries"

        Private Sub ComputeSummaries()
            For Each gc As GridColumn In Columns
                For Each item As GridSummaryItem In gc.Summary
                    Dim field As String = If(item.FieldName <> "", item.FieldName, gc.FieldName)
                    Dim col As GridColumn = If(Columns.ColumnByFieldName(field), gc)
                    Dim count As Integer = 0
                    Dim sum As Decimal = 0
                    Dim min As Object = Nothing
                    Dim max As Object = Nothing
                    For h As Integer = 0 To RowCount - 1
                        Dim v As Object = GetRowCellValue(h, col)
                        If v Is Nothing OrElse TypeOf v Is DBNull Then
                            If Not OptionsBehavior.SummariesIgnoreNullValues AndAlso item.SummaryType = SummaryItemType.Count Then count += 1
                            Continue For
                        End If
                        count += 1
                        If IsNumeric(v) Then sum += CDec(v)
                        If min Is Nothing OrElse Comparer.Default.Compare(v, min) < 0 Then min = v
                        If max Is Nothing OrElse Comparer.Default.Compare(v, max) > 0 Then max = v
                    Next
                    Select Case item.SummaryType
                        Case SummaryItemType.Sum : item.SummaryValue = sum
                        Case SummaryItemType.Count : item.SummaryValue = count
                        Case SummaryItemType.Average : item.SummaryValue = If(count = 0, CObj(Nothing), sum / count)
                        Case SummaryItemType.Min : item.SummaryValue = min
                        Case SummaryItemType.Max : item.SummaryValue = max
                    End Select
                Next
            Next
        End Sub

        Private Sub Footer_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
            e.Graphics.Clear(SystemColors.Control)
            For i As Integer = 0 To m_dgv.Columns.Count - 1
                Dim gc As GridColumn = GridColumnAt(i)
                If gc Is Nothing OrElse gc.Summary.Count = 0 Then Continue For
                Dim r As Rectangle = m_dgv.GetColumnDisplayRectangle(i, False)
                If r.Width = 0 Then Continue For
                Dim text As String = String.Join(" ", gc.Summary.Select(Function(s) s.GetDisplayText(s.SummaryValue)))
                Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
                If Appearance.FooterPanel.TextOptions.HAlignment = HorzAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
                TextRenderer.DrawText(e.Graphics, text, If(Appearance.FooterPanel.Font, m_footer.Font), New Rectangle(r.X + 2, 0, r.Width - 4, m_footer.Height), SystemColors.ControlText, flags)
            Next
        End Sub

#End Region

#Region "Master-detail"

        Friend Sub FireMasterRowEmpty(ByVal sender As Object, ByVal e As MasterRowEmptyEventArgs)
            RaiseEvent MasterRowEmpty(sender, e)
        End Sub
        Friend Sub FireMasterRowGetChildList(ByVal sender As Object, ByVal e As MasterRowGetChildListEventArgs)
            RaiseEvent MasterRowGetChildList(sender, e)
        End Sub
        Friend Sub FireMasterRowGetRelationCount(ByVal sender As Object, ByVal e As MasterRowGetRelationCountEventArgs)
            RaiseEvent MasterRowGetRelationCount(sender, e)
        End Sub
        Friend Sub FireMasterRowGetRelationName(ByVal sender As Object, ByVal e As MasterRowGetRelationNameEventArgs)
            RaiseEvent MasterRowGetRelationName(sender, e)
        End Sub
        Friend Sub FireMasterRowGetLevelDefaultView(ByVal sender As Object, ByVal e As MasterRowGetLevelDefaultViewEventArgs)
            RaiseEvent MasterRowGetLevelDefaultView(sender, e)
        End Sub

        ''' <summary>The level nodes below this view's level in the grid's LevelTree.</summary>
        Private Function ChildLevels() As GridLevelNodeCollection
            If GridControl Is Nothing Then Return New GridLevelNodeCollection()
            If Src Is GridControl.MainView Then Return GridControl.LevelTree.Nodes
            Dim n As GridLevelNode = GridControl.LevelTree.Find(Src)
            Return If(n Is Nothing, New GridLevelNodeCollection(), n.Nodes)
        End Function

        ''' <summary>Opens the detail of the focused row below the rows, as the MasterRow* events give it.</summary>
        Private Sub ShowDetail()
            If m_host Is Nothing Then Return
            Dim detailList As IList = Nothing
            Dim template As GridView = Nothing
            Dim caption As String = ""
            ' Only the focused row's detail is shown, in a panel docked under the rows, and it
            ' changes whenever focus moves. DevExpress opens a detail inline under each master row
            ' the user expands, and several can be open at once.
            Dim h As Integer = m_focused
            If IsValidRowHandle(h) Then
                Dim levels As GridLevelNodeCollection = ChildLevels()
                Dim ce As New MasterRowGetRelationCountEventArgs(h, levels.Count)
                Src.FireMasterRowGetRelationCount(Me, ce)
                If ce.RelationCount > 0 Then
                    ' Only relation index 0 is asked for and shown, whatever count the
                    ' RelationCount handlers set. DevExpress shows each relation of an expanded
                    ' row, as tabs when there is more than one.
                    Dim ee As New MasterRowEmptyEventArgs(h, 0)
                    Src.FireMasterRowEmpty(Me, ee)
                    If Not ee.IsEmpty Then
                        Dim ne As New MasterRowGetRelationNameEventArgs(h, 0, If(levels.Count > 0, levels(0).RelationName, ""))
                        Src.FireMasterRowGetRelationName(Me, ne)
                        Dim node As GridLevelNode = levels.Find(Function(n) n.RelationName = ne.RelationName)
                        Dim ve As New MasterRowGetLevelDefaultViewEventArgs(h, 0, If(node Is Nothing, Nothing, node.LevelTemplate))
                        Src.FireMasterRowGetLevelDefaultView(Me, ve)
                        Dim le As New MasterRowGetChildListEventArgs(h, 0)
                        Src.FireMasterRowGetChildList(Me, le)
                        detailList = le.ChildList
                        If detailList Is Nothing Then
                            Dim row As Object = GetRow(h)
                            If TypeOf row Is DataRowView Then
                                detailList = DirectCast(row, DataRowView).CreateChildView(ne.RelationName)
                            Else
                                Dim v As Object = XtraEditors.MemberReader.GetValue(row, ne.RelationName)
                                If TypeOf v Is IList Then
                                    detailList = DirectCast(v, IList)
                                ElseIf TypeOf v Is IEnumerable AndAlso Not TypeOf v Is String Then
                                    detailList = New ArrayList()
                                    For Each o As Object In DirectCast(v, IEnumerable)
                                        detailList.Add(o)
                                    Next
                                End If
                            End If
                        End If
                        template = If(TryCast(ve.DefaultView, GridView), New GridView())
                        caption = If(template.ViewCaption <> "", template.ViewCaption, ne.RelationName)
                    End If
                End If
            End If
            m_detailOpen = detailList IsNot Nothing AndAlso template IsNot Nothing
            If Not m_detailOpen Then
                m_detailPanel.Visible = False
                m_splitter.Visible = False
                FitDetail()
                Return
            End If
            If m_detailView Is Nothing OrElse m_detailView.Source IsNot template Then
                If m_detailView IsNot Nothing Then m_detailPanel.Controls.Remove(m_detailView.Host)
                m_detailView = template.CloneView(GridControl)
                m_detailView.m_masterView = Me
                m_detailView.Host.Dock = DockStyle.Fill
                m_detailPanel.Controls.Add(m_detailView.Host)
                m_detailView.Host.BringToFront()
            End If
            m_detailCaption.Text = " " & caption
            m_detailView.Bind(detailList, "")
            m_detailPanel.Visible = True
            m_splitter.Visible = True
            FitDetail()
        End Sub

        ''' <summary>The height that shows the header, rows of the given height, the footer and the open detail.</summary>
        Private Function NeededHeight(ByVal rowsHeight As Integer) As Integer
            Dim h As Integer = rowsHeight + 2
            If m_dgv.ColumnHeadersVisible Then h += m_dgv.ColumnHeadersHeight
            If OptionsView.ShowFooter Then h += m_footer.Height
            If m_detailOpen Then h += m_splitter.Height + m_detailPanel.Height
            Return h
        End Function

        ''' <summary>
        ''' Gives the open detail the room for all its rows and the detail it holds, and has the master view do the same.
        ''' The top view keeps room for one row of its own and scrolls the rest; its host scrolls when the whole does not fit.
        ''' </summary>
        Private Sub FitDetail()
            ' The detail is made tall enough for all its rows, so DetailHeight sets no upper limit
            ' here. In DevExpress, DetailHeight is the largest height a detail may take, and
            ' longer details scroll inside it.
            If m_detailOpen Then m_detailPanel.Height = m_detailCaption.Height + m_detailView.NeededHeight(m_detailView.m_dgv.Rows.GetRowsHeight(DataGridViewElementStates.Visible))
            If m_masterView IsNot Nothing Then
                m_masterView.FitDetail()
            Else
                m_host.AutoScrollMinSize = New Size(0, NeededHeight(m_dgv.RowTemplate.Height + SystemInformation.HorizontalScrollBarHeight))
            End If
        End Sub

        ''' <summary>A copy of this template view for one detail; its events reach the template's handlers.</summary>
        Friend Function CloneView(ByVal grid As GridControl) As GridView
            Dim v As New GridView()
            v.Source = Me
            v.Name = Name
            v.ViewCaption = ViewCaption
            v.GridControl = grid
            v.DetailHeight = DetailHeight
            v.OptionsView.ShowFooter = OptionsView.ShowFooter
            v.OptionsView.ShowIndicator = OptionsView.ShowIndicator
            v.OptionsView.ShowColumnHeaders = OptionsView.ShowColumnHeaders
            v.OptionsBehavior.Editable = OptionsBehavior.Editable
            v.OptionsBehavior.ReadOnly = OptionsBehavior.ReadOnly
            v.OptionsCustomization.AllowSort = OptionsCustomization.AllowSort
            Dim cols As New List(Of GridColumn)
            For Each c As GridColumn In Columns
                cols.Add(c.CloneColumn())
            Next
            v.Columns.AddRange(cols.ToArray())
            For Each si As GridColumnSortInfo In SortInfo
                v.SortInfo.Add(New GridColumnSortInfo(v.Columns(Columns.IndexOf(si.Column)), si.SortOrder))
            Next
            Return v
        End Function

#End Region

    End Class

End Namespace
