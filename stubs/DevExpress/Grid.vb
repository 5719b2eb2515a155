' Stands in for DevExpress WinForms: DevExpress.XtraGrid (GridControl, GridView, GridColumn, levels and summaries), shown through Windows Forms DataGridViews in virtual mode.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>A relation level: the view template that shows the child rows of RelationName.</summary>
    Public Class GridLevelNode
        Public Property RelationName As String = ""
        Public Property LevelTemplate As BaseView
        Public ReadOnly Property Nodes As New GridLevelNodeCollection()

        ''' <summary>The node whose template is the given view, searched below this node.</summary>
        Friend Function Find(ByVal template As BaseView) As GridLevelNode
            If LevelTemplate Is template Then Return Me
            For Each n As GridLevelNode In Nodes
                Dim f As GridLevelNode = n.Find(template)
                If f IsNot Nothing Then Return f
            Next
            Return Nothing
        End Function
    End Class

    Public Class GridLevelNodeCollection
        Inherits List(Of GridLevelNode)
    End Class

    Public Class GridLevelTree
        Inherits GridLevelNode
    End Class

    Public Class GridSummaryItem
        Public Property SummaryType As SummaryItemType
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
        ''' <summary>The value last computed for the footer.</summary>
        Public Property SummaryValue As Object

        Public Function GetDisplayText(ByVal value As Object) As String
            If String.IsNullOrEmpty(DisplayFormat) Then Return If(value Is Nothing, "", value.ToString())
            Return String.Format(DisplayFormat, value)
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits List(Of GridSummaryItem)
    End Class

    Public Class EmbeddedNavigator
        Public Property Name As String = ""
        Public Property Visible As Boolean
    End Class

    ''' <summary>Shows its MainView over DataSource; detail views open under the focused master row.</summary>
    Public Class GridControl
        Inherits Panel
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = Integer.MinValue

        Private m_dataSource As Object
        Private m_dataMember As String = ""
        Private m_mainView As BaseView
        Private m_focusedView As BaseView

        Public Sub New()
            BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property LevelTree As New GridLevelTree()
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property EmbeddedNavigator As New EmbeddedNavigator()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()

        Public Property DataSource As Object
            Get
                Return m_dataSource
            End Get
            Set(ByVal value As Object)
                m_dataSource = value
                If m_mainView IsNot Nothing Then m_mainView.Bind(value, m_dataMember)
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return m_dataMember
            End Get
            Set(ByVal value As String)
                m_dataMember = value
                If m_mainView IsNot Nothing Then m_mainView.Bind(m_dataSource, value)
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return m_mainView
            End Get
            Set(ByVal value As BaseView)
                If m_mainView IsNot Nothing Then Controls.Remove(m_mainView.Host)
                m_mainView = value
                m_focusedView = value
                If value Is Nothing Then Return
                value.GridControl = Me
                value.Host.Dock = DockStyle.Fill
                Controls.Add(value.Host)
                value.Bind(m_dataSource, m_dataMember)
            End Set
        End Property

        ''' <summary>The view that last had the focus: the main view or an open detail view.</summary>
        Public Property FocusedView As BaseView
            Get
                Return m_focusedView
            End Get
            Set(ByVal value As BaseView)
                m_focusedView = value
            End Set
        End Property

        Friend Sub RaiseClickFromView()
            OnClick(EventArgs.Empty)
        End Sub

        Public Sub ForceInitialize()
            If m_mainView IsNot Nothing Then m_mainView.Bind(m_dataSource, m_dataMember)
        End Sub

        ''' <summary>
        ''' Empty in this stub, so DataSource, DataMember and MainView set between BeginInit and
        ''' EndInit bind at once, unlike DevExpress, which holds initialization until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each v As BaseView In ViewCollection
                v.GridControl = Me
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class OptionsColumn
        Public Property [ReadOnly] As Boolean
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property FixedWidth As Boolean
    End Class

    ''' <summary>A column: a field of the rows (or unbound data), its caption, place and format.</summary>
    Public Class GridColumn
        Inherits Component

        Private m_visibleIndex As Integer = -1
        Private m_caption As String = ""
        Private m_width As Integer = 75

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property UnboundType As UnboundColumnType = UnboundColumnType.Bound
        Public Property ColumnEdit As RepositoryItem
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property OptionsColumn As New OptionsColumn()
        Public ReadOnly Property AppearanceCell As New AppearanceObject()
        Public ReadOnly Property Summary As New GridColumnSummaryItemCollection()
        Public Property SortOrder As ColumnSortOrder
        Public Property Fixed As FixedStyle
        Public Property Tag As Object

        ''' <summary>The view that holds the column.</summary>
        Public Property View As ColumnView

        Public ReadOnly Property SummaryItem As GridSummaryItem
            Get
                If Summary.Count = 0 Then Summary.Add(New GridColumnSummaryItem())
                Return Summary(0)
            End Get
        End Property

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(ByVal value As String)
                m_caption = value
                If View IsNot Nothing Then View.ColumnsChanged()
            End Set
        End Property

        Public ReadOnly Property GetCaption As String
            Get
                Return If(m_caption <> "", m_caption, FieldName)
            End Get
        End Property

        Public Property Width As Integer
            Get
                Return m_width
            End Get
            Set(ByVal value As Integer)
                m_width = value
                If View IsNot Nothing Then View.ColumnsChanged()
            End Set
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                Return If(View Is Nothing, -1, View.Columns.IndexOf(Me))
            End Get
        End Property

        ''' <summary>Its place among the shown columns; -1 hides it.</summary>
        Public Property VisibleIndex As Integer
            Get
                Return m_visibleIndex
            End Get
            Set(ByVal value As Integer)
                If View IsNot Nothing Then
                    View.MoveColumn(Me, value)
                Else
                    m_visibleIndex = value
                End If
            End Set
        End Property

        Friend Sub SetWidthQuietly(ByVal value As Integer)
            m_width = value
        End Sub

        Friend Sub SetVisibleIndex(ByVal value As Integer)
            m_visibleIndex = value
        End Sub

        Public Property Visible As Boolean
            Get
                Return m_visibleIndex >= 0
            End Get
            Set(ByVal value As Boolean)
                If value = Visible Then Return
                If value Then
                    VisibleIndex = If(View Is Nothing, 0, View.VisibleColumns.Count)
                Else
                    VisibleIndex = -1
                End If
            End Set
        End Property

        ''' <summary>A copy for a detail view cloned from a level template.</summary>
        Friend Function CloneColumn() As GridColumn
            Dim c As New GridColumn()
            c.Name = Name
            c.FieldName = FieldName
            c.m_caption = m_caption
            c.m_width = m_width
            c.m_visibleIndex = m_visibleIndex
            c.UnboundType = UnboundType
            c.ColumnEdit = ColumnEdit
            c.DisplayFormat.FormatType = DisplayFormat.FormatType
            c.DisplayFormat.FormatString = DisplayFormat.FormatString
            c.OptionsColumn.ReadOnly = OptionsColumn.ReadOnly
            c.Summary.AddRange(Summary)
            c.Tag = Tag
            Return c
        End Function
    End Class

    Public Class GridColumnCollection
        Inherits Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly m_view As ColumnView

        Friend Sub New(ByVal view As ColumnView)
            m_view = view
        End Sub

        Public Sub AddRange(ByVal columns As GridColumn())
            For Each c As GridColumn In columns
                MyBase.InsertItem(Count, c)
                c.View = m_view
            Next
            m_view.ColumnsAdded(columns)
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = m_view
            m_view.ColumnsAdded(New GridColumn() {item})
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim c As GridColumn = Me(index)
            c.VisibleIndex = -1
            MyBase.RemoveItem(index)
            c.View = Nothing
            m_view.ColumnsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c As GridColumn In Me
                c.SetVisibleIndex(-1)
                c.View = Nothing
            Next
            MyBase.ClearItems()
            m_view.ColumnsChanged()
        End Sub

        ''' <summary>The column of the given field name.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(ByVal fieldName As String) As GridColumn
            For Each c As GridColumn In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

    End Class

    Public Class GridColumnSortInfo
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As ColumnSortOrder
        Public Sub New(ByVal column As GridColumn, ByVal sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GridColumnSortInfoCollection
        Inherits Collections.ObjectModel.Collection(Of GridColumnSortInfo)

        Friend Event Changed As EventHandler

        Public Sub AddRange(ByVal infos As GridColumnSortInfo())
            For Each i As GridColumnSortInfo In infos
                MyBase.InsertItem(Count, i)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumnSortInfo)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ScrollVisibility
        Never
        Always
        [Auto]
    End Enum

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property IsGetData As Boolean
        Public ReadOnly Property IsSetData As Boolean
        Public ReadOnly Property Row As Object
        Public Property Value As Object
        Public Sub New(ByVal column As GridColumn, ByVal listSourceRowIndex As Integer, ByVal row As Object, ByVal value As Object, ByVal isGetData As Boolean)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Row = row
            Me.Value = value
            Me.IsGetData = isGetData
            Me.IsSetData = Not isGetData
        End Sub
    End Class

    Public Delegate Sub CustomColumnDataEventHandler(ByVal sender As Object, ByVal e As CustomColumnDataEventArgs)

    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property Handled As Boolean
        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal cellValue As Object, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub
    End Class

    Public Delegate Sub RowCellCustomDrawEventHandler(ByVal sender As Object, ByVal e As RowCellCustomDrawEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
    End Class

    Public Delegate Sub CellValueChangedEventHandler(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)

    Public Class RowObjectEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
        Public Sub New(ByVal rowHandle As Integer, ByVal row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub
    End Class

    Public Delegate Sub RowObjectEventHandler(ByVal sender As Object, ByVal e As RowObjectEventArgs)

    ''' <summary>A view of a GridControl.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property ViewCaption As String = ""
        Public Property PaintStyleName As String = ""
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles
        Public Property Tag As Object

        Private m_grid As GridControl
        Public Property GridControl As GridControl
            Get
                Return m_grid
            End Get
            Set(ByVal value As GridControl)
                m_grid = value
            End Set
        End Property

        ''' <summary>The control that shows the view.</summary>
        Friend MustOverride ReadOnly Property Host As Control

        Friend MustOverride Sub Bind(ByVal dataSource As Object, ByVal dataMember As String)

        ''' <summary>
        ''' Empty in this stub, so a view does not wait for EndInit before it takes settings, unlike
        ''' DevExpress, whose views defer initialization between BeginInit and EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class OptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        Public Property SummariesIgnoreNullValues As Boolean
        Public Property EditorShowMode As EditorShowMode
    End Class

    Public Class OptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property InvertSelection As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property UseIndicatorForSelection As Boolean = True
    End Class

    ''' <summary>A view of rows and columns; works out rows, cells and unbound values for GridView.</summary>
    Public MustInherit Class ColumnView
        Inherits BaseView

        Private ReadOnly m_columns As GridColumnCollection
        Private ReadOnly m_sortInfo As New GridColumnSortInfoCollection()
        Private m_list As IList
        Private m_boundList As IBindingList
        Private m_order As New List(Of Integer)
        Private ReadOnly m_unbound As New Dictionary(Of String, Object)
        Private m_dataSource As Object

        ''' <summary>The view whose events this view raises: itself, or the template it was cloned from.</summary>
        Friend Source As ColumnView

        Public Sub New()
            m_columns = New GridColumnCollection(Me)
            Source = Me
            AddHandler m_sortInfo.Changed, Sub(s As Object, e As EventArgs) Resort()
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return m_columns
            End Get
        End Property

        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
            Get
                Return m_sortInfo
            End Get
        End Property

        Public ReadOnly Property OptionsBehavior As New OptionsBehavior()
        Public ReadOnly Property OptionsSelection As New OptionsSelection()

        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event RowUpdated As RowObjectEventHandler
        Friend Function FireShowingEditor(ByVal sender As Object) As Boolean
            Dim e As New CancelEventArgs()
            RaiseEvent ShowingEditor(sender, e)
            Return Not e.Cancel
        End Function

        ''' <summary>The rows shown, as the data source gives them.</summary>
        Public ReadOnly Property DataSource As Object
            Get
                Return m_dataSource
            End Get
        End Property

        Friend Overrides Sub Bind(ByVal dataSource As Object, ByVal dataMember As String)
            If m_boundList IsNot Nothing Then RemoveHandler m_boundList.ListChanged, AddressOf List_Changed
            m_dataSource = dataSource
            m_list = Nothing
            If dataSource IsNot Nothing Then
                Dim l As Object = ListBindingHelper.GetList(dataSource, dataMember)
                If TypeOf l Is IList Then
                    m_list = DirectCast(l, IList)
                ElseIf TypeOf l Is IEnumerable Then
                    m_list = New ArrayList()
                    For Each o As Object In DirectCast(l, IEnumerable)
                        m_list.Add(o)
                    Next
                End If
            End If
            m_boundList = TryCast(m_list, IBindingList)
            If m_boundList IsNot Nothing Then AddHandler m_boundList.ListChanged, AddressOf List_Changed
            m_unbound.Clear()
            If m_columns.Count = 0 AndAlso m_list IsNot Nothing AndAlso IsShown() Then PopulateColumns()
            Resort()
        End Sub

        Private Sub List_Changed(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemChanged Then
                DataChanged(False)
            Else
                Resort()
            End If
        End Sub

        ''' <summary>True once the view is on screen; columns are made from the data only then, after the designer's own.</summary>
        Friend Overridable Function IsShown() As Boolean
            Return True
        End Function

        ''' <summary>Makes a column for each simple property of the rows.</summary>
        Public Sub PopulateColumns()
            Dim props As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(m_list)
            If (props Is Nothing OrElse props.Count = 0) AndAlso m_list IsNot Nothing AndAlso m_list.Count > 0 Then props = TypeDescriptor.GetProperties(m_list(0))
            If props Is Nothing Then Return
            Dim cols As New List(Of GridColumn)
            For Each pd As PropertyDescriptor In props
                Dim t As Type = If(Nullable.GetUnderlyingType(pd.PropertyType), pd.PropertyType)
                If Not (t.IsPrimitive OrElse t Is GetType(String) OrElse t Is GetType(Decimal) OrElse t Is GetType(Date) OrElse t Is GetType(Guid)) Then Continue For
                Dim c As New GridColumn()
                c.FieldName = pd.Name
                c.Caption = pd.DisplayName
                c.Name = "col" & pd.Name
                c.SetVisibleIndex(cols.Count)
                cols.Add(c)
            Next
            m_columns.AddRange(cols.ToArray())
        End Sub

        ''' <summary>Number of rows in the data source.</summary>
        Friend ReadOnly Property ListCount As Integer
            Get
                Return If(m_list Is Nothing, 0, m_list.Count)
            End Get
        End Property

        ''' <summary>
        ''' Without grouping or a new-item row in this stub, RowCount always equals DataRowCount,
        ''' unlike DevExpress, where group rows count toward RowCount.
        ''' </summary>
        Public ReadOnly Property RowCount As Integer
            Get
                Return m_order.Count
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return m_order.Count
            End Get
        End Property

        Public Function IsValidRowHandle(ByVal rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < m_order.Count
        End Function

        Public Function GetDataSourceRowIndex(ByVal rowHandle As Integer) As Integer
            If Not IsValidRowHandle(rowHandle) Then Return -1
            Return m_order(rowHandle)
        End Function

        Public Function GetRowHandle(ByVal listSourceRowIndex As Integer) As Integer
            Dim h As Integer = m_order.IndexOf(listSourceRowIndex)
            Return If(h < 0, GridControl.InvalidRowHandle, h)
        End Function

        ''' <summary>The row object (entity, DataRowView ...) at a row handle; Nothing when there is none.</summary>
        Public Function GetRow(ByVal rowHandle As Integer) As Object
            Dim i As Integer = GetDataSourceRowIndex(rowHandle)
            If i < 0 Then Return Nothing
            Return m_list(i)
        End Function

        ''' <summary>The value of a field for a data source row; unbound columns ask CustomUnboundColumnData.</summary>
        Public Function GetListSourceRowCellValue(ByVal listSourceRowIndex As Integer, ByVal column As GridColumn) As Object
            If m_list Is Nothing OrElse listSourceRowIndex < 0 OrElse listSourceRowIndex >= m_list.Count OrElse column Is Nothing Then Return Nothing
            Dim row As Object = m_list(listSourceRowIndex)
            If column.UnboundType <> UnboundColumnType.Bound Then
                Dim key As String = UnboundKey(column, listSourceRowIndex)
                Dim stored As Object = Nothing
                m_unbound.TryGetValue(key, stored)
                Dim e As New CustomColumnDataEventArgs(column, listSourceRowIndex, row, stored, True)
                Source.FireCustomUnboundColumnData(Me, e)
                ' A value the handler leaves unset is the bound row's property of the column's field, where it has one.
                Return If(e.Value, XtraEditors.MemberReader.GetValue(row, column.FieldName))
            End If
            Return XtraEditors.MemberReader.GetValue(row, column.FieldName)
        End Function

        Public Function GetListSourceRowCellValue(ByVal listSourceRowIndex As Integer, ByVal fieldName As String) As Object
            Dim col As GridColumn = m_columns.ColumnByFieldName(fieldName)
            If col Is Nothing Then
                If m_list Is Nothing OrElse listSourceRowIndex < 0 OrElse listSourceRowIndex >= m_list.Count Then Return Nothing
                Return XtraEditors.MemberReader.GetValue(m_list(listSourceRowIndex), fieldName)
            End If
            Return GetListSourceRowCellValue(listSourceRowIndex, col)
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            Return GetListSourceRowCellValue(GetDataSourceRowIndex(rowHandle), column)
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Return GetListSourceRowCellValue(GetDataSourceRowIndex(rowHandle), fieldName)
        End Function

        ''' <summary>The text a cell shows: its value through the column's display format.</summary>
        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal column As GridColumn) As String
            If column Is Nothing Then Return ""
            Return column.DisplayFormat.GetDisplayText(GetRowCellValue(rowHandle, column))
        End Function

        Private Shared Function UnboundKey(ByVal column As GridColumn, ByVal listIndex As Integer) As String
            Return If(column.FieldName <> "", column.FieldName, column.Name) & ChrW(0) & listIndex.ToString()
        End Function

        Friend Sub FireCustomUnboundColumnData(ByVal sender As Object, ByVal e As CustomColumnDataEventArgs)
            RaiseEvent CustomUnboundColumnData(sender, e)
        End Sub

        ''' <summary>Writes a cell: a property of the row, or unbound data through CustomUnboundColumnData.</summary>
        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Dim i As Integer = GetDataSourceRowIndex(rowHandle)
            If i < 0 OrElse column Is Nothing Then Return
            Dim row As Object = m_list(i)
            If column.UnboundType <> UnboundColumnType.Bound Then
                m_unbound(UnboundKey(column, i)) = value
                Source.FireCustomUnboundColumnData(Me, New CustomColumnDataEventArgs(column, i, row, value, False))
            Else
                Dim pd As PropertyDescriptor = TypeDescriptor.GetProperties(row).Find(column.FieldName, True)
                If pd Is Nothing OrElse pd.IsReadOnly Then Return
                Dim t As Type = If(Nullable.GetUnderlyingType(pd.PropertyType), pd.PropertyType)
                Dim v As Object = value
                If v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v) = "" AndAlso t IsNot GetType(String)) Then
                    v = If(TypeOf row Is DataRowView, DBNull.Value, Nothing)
                ElseIf Not t.IsInstanceOfType(v) AndAlso Not TypeOf v Is DBNull Then
                    v = Convert.ChangeType(v, t)
                End If
                pd.SetValue(row, v)
                If TypeOf row Is DataRowView Then DirectCast(row, DataRowView).EndEdit()
            End If
            Source.FireCellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
            DataChanged(False)
        End Sub

        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String, ByVal value As Object)
            SetRowCellValue(rowHandle, m_columns.ColumnByFieldName(fieldName), value)
        End Sub

        Friend Sub FireCellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)
            RaiseEvent CellValueChanged(sender, e)
        End Sub

        Friend Sub FireRowUpdated(ByVal sender As Object, ByVal e As RowObjectEventArgs)
            RaiseEvent RowUpdated(sender, e)
        End Sub

        ''' <summary>Ends the edit of the focused row and reports it through RowUpdated.</summary>
        Public Function UpdateCurrentRow() As Boolean
            CommitEditor()
            If IsValidRowHandle(FocusedRowHandle) Then
                Source.FireRowUpdated(Me, New RowObjectEventArgs(FocusedRowHandle, GetRow(FocusedRowHandle)))
            End If
            Return True
        End Function

        Friend Overridable Sub CommitEditor()
        End Sub

        ''' <summary>The shown columns in their order.</summary>
        Public ReadOnly Property VisibleColumns As IList(Of GridColumn)
            Get
                Dim l As New List(Of GridColumn)
                For Each c As GridColumn In m_columns
                    If c.VisibleIndex >= 0 Then l.Add(c)
                Next
                l.Sort(Function(a, b) a.VisibleIndex.CompareTo(b.VisibleIndex))
                Return l
            End Get
        End Property

        ''' <summary>Puts a column at a place among the shown columns (-1 hides it) and renumbers the others.</summary>
        Friend Sub MoveColumn(ByVal column As GridColumn, ByVal index As Integer)
            Dim l As List(Of GridColumn) = DirectCast(VisibleColumns, List(Of GridColumn))
            l.Remove(column)
            If index >= 0 Then l.Insert(Math.Min(index, l.Count), column)
            column.SetVisibleIndex(-1)
            For i As Integer = 0 To l.Count - 1
                l(i).SetVisibleIndex(i)
            Next
            ColumnsChanged()
        End Sub

        ''' <summary>Places newly added columns at the VisibleIndex each was given.</summary>
        Friend Sub ColumnsAdded(ByVal added As IEnumerable(Of GridColumn))
            Dim wanted As New List(Of KeyValuePair(Of GridColumn, Integer))
            For Each c As GridColumn In added
                If c.VisibleIndex >= 0 Then wanted.Add(New KeyValuePair(Of GridColumn, Integer)(c, c.VisibleIndex))
                c.SetVisibleIndex(-1)
            Next
            Dim l As List(Of GridColumn) = DirectCast(VisibleColumns, List(Of GridColumn))
            wanted.Sort(Function(x, y) x.Value.CompareTo(y.Value))
            For Each kv As KeyValuePair(Of GridColumn, Integer) In wanted
                l.Insert(Math.Min(kv.Value, l.Count), kv.Key)
            Next
            For i As Integer = 0 To l.Count - 1
                l(i).SetVisibleIndex(i)
            Next
            ColumnsChanged()
        End Sub

        Friend Overridable Sub ColumnsChanged()
        End Sub

        ''' <summary>Orders the rows by SortInfo.</summary>
        Friend Sub Resort()
            Dim order As New List(Of Integer)
            For i As Integer = 0 To ListCount - 1
                order.Add(i)
            Next
            If m_sortInfo.Count > 0 AndAlso ListCount > 1 Then
                Dim keys As New List(Of Object())
                For i As Integer = 0 To ListCount - 1
                    Dim k(m_sortInfo.Count - 1) As Object
                    For j As Integer = 0 To m_sortInfo.Count - 1
                        k(j) = GetListSourceRowCellValue(i, m_sortInfo(j).Column)
                    Next
                    keys.Add(k)
                Next
                order.Sort(Function(a, b)
                               For j As Integer = 0 To m_sortInfo.Count - 1
                                   Dim r As Integer = CompareValues(keys(a)(j), keys(b)(j))
                                   If m_sortInfo(j).SortOrder = ColumnSortOrder.Descending Then r = -r
                                   If r <> 0 Then Return r
                               Next
                               Return a.CompareTo(b)
                           End Function)
            End If
            m_order = order
            DataChanged(True)
        End Sub

        Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            Dim an As Boolean = a Is Nothing OrElse TypeOf a Is DBNull
            Dim bn As Boolean = b Is Nothing OrElse TypeOf b Is DBNull
            If an OrElse bn Then Return If(an, 0, 1) - If(bn, 0, 1)
            If TypeOf a Is IComparable AndAlso a.GetType() Is b.GetType() Then Return DirectCast(a, IComparable).CompareTo(b)
            Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture)
        End Function

        ''' <summary>Sorts by one column, as a click on its header does.</summary>
        Friend Sub SortBy(ByVal column As GridColumn)
            Dim order As ColumnSortOrder = ColumnSortOrder.Ascending
            If m_sortInfo.Count = 1 AndAlso m_sortInfo(0).Column Is column AndAlso m_sortInfo(0).SortOrder = ColumnSortOrder.Ascending Then order = ColumnSortOrder.Descending
            Dim focused As Integer = GetDataSourceRowIndex(FocusedRowHandle)
            m_sortInfo.Clear()
            m_sortInfo.Add(New GridColumnSortInfo(column, order))
            If focused >= 0 Then FocusedRowHandle = GetRowHandle(focused)
        End Sub

        ''' <summary>
        ''' Empty in this stub, so changes made between BeginUpdate and EndUpdate repaint at once,
        ''' unlike DevExpress, which holds painting until EndUpdate; EndUpdate here only reports a
        ''' data change.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            DataChanged(True)
        End Sub

        ''' <summary>Rows or values changed; countChanged when rows came or went.</summary>
        Friend Overridable Sub DataChanged(ByVal countChanged As Boolean)
        End Sub

        Public MustOverride Property FocusedRowHandle As Integer
        Public MustOverride Property FocusedColumn As GridColumn
        Public MustOverride Function GetSelectedRows() As Integer()
    End Class

End Namespace
