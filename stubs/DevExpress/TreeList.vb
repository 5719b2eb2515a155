' Stands in for DevExpress WinForms: DevExpress.XtraTreeList (TreeList with unbound nodes and columns), shown as an indented Windows Forms ListView.
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class TreeListOptionsColumn
        Public Property FixedWidth As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property AllowSort As Boolean = True
    End Class

    Public Class TreeListColumn
        Inherits Component

        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property Width As Integer = 75
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        ''' <summary>
        ''' Fixed is stored but ignored, so the column scrolls with the rest, while DevExpress pins
        ''' a fixed column to the left or right edge.
        ''' </summary>
        Public Property Fixed As FixedStyle
        Public ReadOnly Property OptionsColumn As New TreeListOptionsColumn()
        Public ReadOnly Property AppearanceCell As New AppearanceObject()
        Public Property TreeList As TreeList

        ''' <summary>Its position among the columns of the tree, which is where node values sit.</summary>
        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                Return If(TreeList Is Nothing, -1, TreeList.Columns.IndexOf(Me))
            End Get
        End Property
    End Class

    Public Class TreeListColumnCollection
        Inherits Collections.ObjectModel.Collection(Of TreeListColumn)

        Private ReadOnly m_tree As TreeList

        Friend Sub New(ByVal tree As TreeList)
            m_tree = tree
        End Sub

        Public Sub AddRange(ByVal columns As TreeListColumn())
            For Each c As TreeListColumn In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As TreeListColumn)
            MyBase.InsertItem(index, item)
            item.TreeList = m_tree
            m_tree.Rebuild()
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As TreeListColumn
            Get
                For Each c As TreeListColumn In Me
                    If c.FieldName = fieldName Then Return c
                Next
                Return Nothing
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes

    ''' <summary>A node: one value per column of the tree, and child nodes.</summary>
    Public Class TreeListNode
        Private ReadOnly m_values As New List(Of Object)
        Friend Item As ListViewItem

        Public ReadOnly Property TreeList As TreeList
        Public ReadOnly Property ParentNode As TreeListNode
        Public ReadOnly Property Nodes As TreeListNodes
        Public Property Tag As Object
        ''' <summary>
        ''' Changing Expanded redraws nothing, so the rows change only at the next Rebuild, and no
        ''' expand button is drawn; DevExpress draws expand buttons and updates the tree at once.
        ''' </summary>
        Public Property Expanded As Boolean = True
        Public ReadOnly Property Id As Integer

        Friend Sub New(ByVal tree As TreeList, ByVal parent As TreeListNode, ByVal values As Object(), ByVal id As Integer)
            TreeList = tree
            ParentNode = parent
            Me.Id = id
            Nodes = New TreeListNodes(tree)
            If values IsNot Nothing Then m_values.AddRange(values)
        End Sub

        Public ReadOnly Property Level As Integer
            Get
                Return If(ParentNode Is Nothing, 0, ParentNode.Level + 1)
            End Get
        End Property

        Private Function IndexOf(ByVal column As Object) As Integer
            If TypeOf column Is TreeListColumn Then Return DirectCast(column, TreeListColumn).AbsoluteIndex
            If TypeOf column Is Integer Then Return CInt(column)
            Dim c As TreeListColumn = TreeList.Columns(CStr(column))
            Return If(c Is Nothing, -1, c.AbsoluteIndex)
        End Function

        ''' <summary>The value of a column (a TreeListColumn, its index or its field name); Nothing when the node has none.</summary>
        Public Function GetValue(ByVal column As Object) As Object
            Dim i As Integer = IndexOf(column)
            If i < 0 OrElse i >= m_values.Count Then Return Nothing
            Return m_values(i)
        End Function

        Public Function GetDisplayText(ByVal column As Object) As String
            Dim v As Object = GetValue(column)
            Return If(v Is Nothing, "", v.ToString())
        End Function

        Public Sub SetValue(ByVal column As Object, ByVal value As Object)
            Dim i As Integer = IndexOf(column)
            If i < 0 Then Return
            While m_values.Count <= i
                m_values.Add(Nothing)
            End While
            m_values(i) = value
            TreeList.Rebuild()
        End Sub
    End Class

    Public Class TreeListNodes
        Inherits List(Of TreeListNode)

        Public ReadOnly Property TreeList As TreeList

        Friend Sub New(ByVal tree As TreeList)
            TreeList = tree
        End Sub

    End Class

End Namespace

Namespace DevExpress.XtraTreeList

    Public Class TreeListOptionsView
        Public Property ShowIndicator As Boolean = True
        Public Property ShowRoot As Boolean = True
    End Class

    Public Class TreeListOptionsBehavior
        ''' <summary>
        ''' Editable is stored, but no cell can be edited in this stub, whereas DevExpress allows
        ''' in-place editing while it is True.
        ''' </summary>
        Public Property Editable As Boolean = True
    End Class

    Public Class TreeListOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
    End Class

    Public Class GetCustomNodeCellStyleEventArgs
        Inherits EventArgs
        Public ReadOnly Property Node As TreeListNode
        Public ReadOnly Property Column As TreeListColumn
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New(ByVal node As TreeListNode, ByVal column As TreeListColumn, ByVal appearance As AppearanceObject)
            Me.Node = node
            Me.Column = column
            Me.Appearance = appearance
        End Sub
    End Class

    Public Delegate Sub GetCustomNodeCellStyleEventHandler(ByVal sender As Object, ByVal e As GetCustomNodeCellStyleEventArgs)

    ''' <summary>Rows of unbound nodes under the tree's columns; child nodes are indented under their parent.</summary>
    Public Class TreeList
        Inherits ListView
        Implements ISupportInitialize

        Private ReadOnly m_columns As TreeListColumnCollection
        Private ReadOnly m_nodes As TreeListNodes
        Private m_loading As Integer
        Private m_nextId As Integer

        Public Sub New()
            m_columns = New TreeListColumnCollection(Me)
            m_nodes = New TreeListNodes(Me)
            View = Windows.Forms.View.Details
            FullRowSelect = True
            HideSelection = False
            MultiSelect = False
            GridLines = True
        End Sub

        Public Shadows ReadOnly Property Columns As TreeListColumnCollection
            Get
                Return m_columns
            End Get
        End Property

        Public ReadOnly Property Nodes As TreeListNodes
            Get
                Return m_nodes
            End Get
        End Property

        Public ReadOnly Property OptionsView As New TreeListOptionsView()
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior()
        Public ReadOnly Property OptionsSelection As New TreeListOptionsSelection()
        ''' <summary>
        ''' Appearance, IndicatorWidth and StyleController are only stored, and nothing here reads
        ''' them, while DevExpress applies them when painting.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property IndicatorWidth As Integer
        Public Property StyleController As Object

        Public Event NodeCellStyle As GetCustomNodeCellStyleEventHandler

        Public Sub ClearNodes()
            m_nodes.Clear()
            m_focused = Nothing
            Rebuild()
        End Sub

        Public Sub BeginUnboundLoad()
            m_loading += 1
        End Sub

        Public Sub EndUnboundLoad()
            If m_loading > 0 Then m_loading -= 1
            Rebuild()
        End Sub

        ''' <summary>Adds a node with one value per column, under parentNode (Nothing for the top level).</summary>
        Public Function AppendNode(ByVal nodeData As Object, ByVal parentNode As TreeListNode) As TreeListNode
            Dim values As Object() = TryCast(nodeData, Object())
            If values Is Nothing AndAlso nodeData IsNot Nothing Then values = New Object() {nodeData}
            Dim n As New TreeListNode(Me, parentNode, values, m_nextId)
            m_nextId += 1
            If parentNode Is Nothing Then m_nodes.Add(n) Else parentNode.Nodes.Add(n)
            Rebuild()
            Return n
        End Function

        Private m_focused As TreeListNode

        ''' <summary>The node of the selected row.</summary>
        Public Property FocusedNode As TreeListNode
            Get
                Return m_focused
            End Get
            Set(ByVal value As TreeListNode)
                m_focused = value
                If value Is Nothing OrElse value.Item Is Nothing Then
                    SelectedItems.Clear()
                    Return
                End If
                value.Item.Selected = True
                value.Item.Focused = True
                value.Item.EnsureVisible()
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If SelectedItems.Count > 0 Then m_focused = DirectCast(SelectedItems(0).Tag, TreeListNode)
        End Sub

        ''' <summary>Lays the columns and nodes out as list rows.</summary>
        Friend Sub Rebuild()
            If m_loading > 0 Then Return
            Dim focused As TreeListNode = FocusedNode
            BeginUpdate()
            MyBase.Columns.Clear()
            Items.Clear()
            Dim shown As New List(Of TreeListColumn)
            For Each c As TreeListColumn In m_columns
                If c.Visible OrElse c.VisibleIndex >= 0 Then shown.Add(c)
            Next
            shown.Sort(Function(a, b) a.VisibleIndex.CompareTo(b.VisibleIndex))
            For Each c As TreeListColumn In shown
                MyBase.Columns.Add(c.Caption, c.Width)
            Next
            ' Headers are unclickable, so AllowSort has no effect here; in DevExpress, clicking a
            ' header sorts a column whose AllowSort is True.
            HeaderStyle = ColumnHeaderStyle.Nonclickable
            AddNodes(m_nodes, shown)
            EndUpdate()
            If focused IsNot Nothing Then FocusedNode = focused
        End Sub

        Private Sub AddNodes(ByVal nodes As TreeListNodes, ByVal shown As List(Of TreeListColumn))
            For Each n As TreeListNode In nodes
                Dim it As New ListViewItem()
                it.UseItemStyleForSubItems = False
                it.Tag = n
                For i As Integer = 0 To shown.Count - 1
                    Dim text As String = n.GetDisplayText(shown(i))
                    Dim si As ListViewItem.ListViewSubItem
                    If i = 0 Then
                        ' Nesting shows only as four spaces of indent per level in the first shown
                        ' column, not as the drawn tree of DevExpress.
                        it.Text = New String(" "c, 4 * n.Level) & text
                        si = it.SubItems(0)
                    Else
                        si = it.SubItems.Add(text)
                    End If
                    Dim app As New AppearanceObject()
                    ' NodeCellStyle is raised once per cell on each Rebuild, and only BackColor,
                    ' ForeColor and Font of the handler's appearance are used; DevExpress raises
                    ' it as cells are painted.
                    RaiseEvent NodeCellStyle(Me, New GetCustomNodeCellStyleEventArgs(n, shown(i), app))
                    If Not app.BackColor.IsEmpty Then si.BackColor = app.BackColor
                    If Not app.ForeColor.IsEmpty Then si.ForeColor = app.ForeColor
                    If app.Font IsNot Nothing Then si.Font = app.Font
                Next
                n.Item = it
                Items.Add(it)
                If n.Expanded Then AddNodes(n.Nodes, shown)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Rebuild()
        End Sub
    End Class

End Namespace
