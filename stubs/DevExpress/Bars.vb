' Stands in for DevExpress WinForms: DevExpress.XtraBars (BarManager, bars and bar items shown as tool strips) and DevExpress.XtraTabbedMdi (MDI children as tabs).
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    <Flags()>
    Public Enum BarCanDockStyle
        None = 0
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Enum BarLinkUserDefines
        None
        Caption
        Glyph
        PaintStyle
        Width
        KeyTip
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As LinkPersistInfo
        Public Sub New(ByVal item As BarItem, ByVal link As LinkPersistInfo)
            Me.Item = item
            Me.Link = link
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    ''' <summary>A command of a bar; each link to it shows as a tool strip item.</summary>
    Public Class BarItem
        Inherits Component

        Private m_caption As String = ""
        Private m_enabled As Boolean = True
        Private m_visibility As BarItemVisibility = BarItemVisibility.Always
        Friend ReadOnly Shown As New List(Of ToolStripItem)

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property ImageIndex As Integer = -1
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Alignment As BarItemLinkAlignment
        Public Property Width As Integer
        Public Property Tag As Object
        ''' <summary>
        ''' The item's Appearance is never applied to its strip items, unlike DevExpress, which
        ''' paints the item with it.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property Manager As BarManager

        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(ByVal value As String)
                m_caption = value
                For Each t As ToolStripItem In Shown
                    If Not TypeOf t Is ToolStripControlHost Then t.Text = value
                Next
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return m_enabled
            End Get
            Set(ByVal value As Boolean)
                m_enabled = value
                For Each t As ToolStripItem In Shown
                    t.Enabled = value
                Next
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return m_visibility
            End Get
            Set(ByVal value As BarItemVisibility)
                m_visibility = value
                For Each t As ToolStripItem In Shown
                    t.Visible = (value = BarItemVisibility.Always OrElse value = BarItemVisibility.OnlyInRuntime)
                Next
            End Set
        End Property

        Friend Sub OnClick(ByVal link As LinkPersistInfo)
            ' A click on an item of the manager ends the editing in its edit items first.
            For Each it As BarItem In Manager.Items
                If TypeOf it Is BarEditItem Then CType(it, BarEditItem).PostEdit()
            Next
            RaiseEvent ItemClick(Manager, New ItemClickEventArgs(Me, link))
        End Sub

        ''' <summary>Makes the tool strip item that shows a link to this item.</summary>
        Friend Overridable Function CreateStripItem(ByVal link As LinkPersistInfo, ByVal images As ImageCollection, ByVal vertical As Boolean) As ToolStripItem
            Dim b As New ToolStripButton(m_caption)
            Dim style As BarItemPaintStyle = If(link.PaintStyle <> BarItemPaintStyle.Standard, link.PaintStyle, PaintStyle)
            Dim img As Image = Nothing
            If images IsNot Nothing AndAlso ImageIndex >= 0 AndAlso ImageIndex < images.Images.Count Then img = images.Images(ImageIndex)
            b.Image = img
            If TypeOf Me Is BarLargeButtonItem Then
                b.TextImageRelation = TextImageRelation.ImageAboveText
                b.ImageScaling = ToolStripItemImageScaling.None
                b.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            Else
                b.DisplayStyle = If(img Is Nothing OrElse style = BarItemPaintStyle.CaptionGlyph, ToolStripItemDisplayStyle.ImageAndText, ToolStripItemDisplayStyle.Image)
                If img Is Nothing Then b.DisplayStyle = ToolStripItemDisplayStyle.Text
            End If
            AddHandler b.Click, Sub(s As Object, e As EventArgs) OnClick(link)
            Return b
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarLargeButtonItem
        Inherits BarButtonItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property TextAlignment As StringAlignment
        ''' <summary>
        ''' TextAlignment, AutoSize and the item's image are ignored: the label shows only the
        ''' caption, unlike the DevExpress static item, which honours them.
        ''' </summary>
        Public Property AutoSize As Integer

        Friend Overrides Function CreateStripItem(ByVal link As LinkPersistInfo, ByVal images As ImageCollection, ByVal vertical As Boolean) As ToolStripItem
            Return New ToolStripLabel(Caption)
        End Function
    End Class

    ''' <summary>An editor in a bar; EditValue is what it holds, posted from its box when the editing ends.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private m_value As Object
        Private m_box As ToolStripTextBox

        Public Event EditValueChanged As EventHandler

        ''' <summary>The editor the item shows; with a spin editor EditValue is a number.</summary>
        Public Property Edit As RepositoryItem

        Public Property EditValue As Object
            Get
                Return m_value
            End Get
            Set(ByVal value As Object)
                m_value = value
                If m_box IsNot Nothing Then m_box.Text = If(value Is Nothing, "", value.ToString())
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Takes what was typed into the box as EditValue; the box then shows EditValue.</summary>
        Friend Sub PostEdit()
            If m_box Is Nothing OrElse Object.Equals(If(m_value Is Nothing, "", m_value.ToString()), m_box.Text) Then Return
            If TypeOf Edit Is RepositoryItemSpinEdit Then
                ' An empty or unreadable box holds 0.
                Dim number As Decimal
                Decimal.TryParse(m_box.Text, number)
                EditValue = number
            Else
                EditValue = m_box.Text
            End If
        End Sub

        Friend Overrides Function CreateStripItem(ByVal link As LinkPersistInfo, ByVal images As ImageCollection, ByVal vertical As Boolean) As ToolStripItem
            m_box = New ToolStripTextBox()
            ' Mono's tool strip lays a text box out at its preferred width, 0; a minimum width keeps the item's.
            If Width > 0 Then m_box.TextBox.MinimumSize = New Size(Width, 0)
            m_box.Text = If(m_value Is Nothing, "", m_value.ToString())
            m_box.ToolTipText = Caption
            AddHandler m_box.KeyDown, Sub(s As Object, e As KeyEventArgs)
                                          If e.KeyCode = Keys.Enter Then PostEdit()
                                      End Sub
            AddHandler m_box.Leave, Sub(s As Object, e As EventArgs) PostEdit()
            Return m_box
        End Function
    End Class

    ''' <summary>A link of a bar to one of the manager's items.</summary>
    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property PaintStyle As BarItemPaintStyle
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal item As BarItem, ByVal paintStyle As BarItemPaintStyle)
            Me.Item = item
            Me.PaintStyle = paintStyle
        End Sub
        ''' <summary>
        ''' Caption, visible, width and glyph are dropped, and userDefine is ignored. The link
        ''' always shows the item's own caption and image, unlike DevExpress, where the flags named
        ''' in userDefine let a link override them.
        ''' </summary>
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal item As BarItem, ByVal caption As String, ByVal beginGroup As Boolean,
                       ByVal visible As Boolean, ByVal mostRecentlyUsed As Boolean, ByVal width As Integer, ByVal glyph As Image, ByVal paintStyle As BarItemPaintStyle)
            Me.Item = item
            Me.BeginGroup = beginGroup
            Me.PaintStyle = paintStyle
        End Sub
    End Class

    Public Class OptionsBar
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
        ''' <summary>
        ''' The OptionsBar values are only stored. No quick-customization menu, multi-line layout or
        ''' drag border is ever shown for the strip.
        ''' </summary>
        Public Property AllowQuickCustomization As Boolean = True
        Public Property RotateWhenVertical As Boolean = True
        Public Property DrawDragBorder As Boolean = True
    End Class

    Public Class LinksPersistInfoCollection
        Inherits List(Of LinkPersistInfo)
    End Class

    ''' <summary>A tool bar; shown as a tool strip in the dock control of its side.</summary>
    Public Class Bar
        Private m_visible As Boolean = True
        Friend Strip As ToolStrip

        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        ''' <summary>
        ''' CanDockStyle is only stored. The strips have a hidden grip and cannot be dragged or
        ''' floated, unlike DevExpress bars, which the user can move to the sides this allows.
        ''' </summary>
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        ''' <summary>
        ''' DockCol and DockRow are only stored. Bars of one side follow their order in Bars, unlike
        ''' DevExpress, which places a bar by its row and column in the dock.
        ''' </summary>
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public ReadOnly Property LinksPersistInfo As New LinksPersistInfoCollection()
        Public ReadOnly Property OptionsBar As New OptionsBar()
        ''' <summary>
        ''' Appearance is kept but never applied to the strip, unlike DevExpress, which paints the
        ''' bar with it.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property Manager As BarManager

        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(ByVal value As Boolean)
                m_visible = value
                If Strip IsNot Nothing Then
                    Strip.Visible = value
                    If Manager IsNot Nothing Then Manager.SizeDocksFriend()
                End If
            End Set
        End Property
    End Class

    Public Class BarDockControl
        Inherits Panel

        Public Property Manager As BarManager
    End Class

    Public Class BarsCollection
        Inherits List(Of Bar)
    End Class

    Public Class BarItemsCollection
        Inherits List(Of BarItem)
    End Class

    Public Class BarDockControlsCollection
        Inherits List(Of BarDockControl)
    End Class

    ''' <summary>Holds the bars and items of a form and shows the bars as tool strips.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As New BarsCollection()
        Public ReadOnly Property Items As New BarItemsCollection()
        Public ReadOnly Property DockControls As New BarDockControlsCollection()
        Public Property Form As Control
        Public Property Images As ImageCollection
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' AllowQuickCustomization is only stored. This manager offers no customization at all,
        ''' unlike DevExpress.
        ''' </summary>
        Public Property AllowQuickCustomization As Boolean = True

        ''' <summary>
        ''' BeginInit does nothing in this stub. All the work waits for EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' Tool strips are made only here. A bar added after EndInit shows up only if EndInit runs
        ''' again, unlike DevExpress, which shows bars added at runtime. Bars that already have a
        ''' strip are skipped.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            BuildBars()
        End Sub

        ''' <summary>Puts one tool strip per bar into the dock control of its side.</summary>
        Private Sub BuildBars()
            For Each it As BarItem In Items
                it.Manager = Me
            Next
            For Each b As Bar In Bars
                b.Manager = Me
                If b.Strip IsNot Nothing Then Continue For
                Dim host As BarDockControl = FindDock(b.DockStyle)
                Dim vertical As Boolean = (b.DockStyle = BarDockStyle.Left OrElse b.DockStyle = BarDockStyle.Right)
                Dim strip As ToolStrip = If(b Is StatusBar, New StatusStrip(), New ToolStrip())
                strip.GripStyle = ToolStripGripStyle.Hidden
                strip.Dock = If(vertical, DockStyle.Fill, DockStyle.Top)
                If vertical Then
                    strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
                    strip.AutoSize = False
                    strip.Width = If(host IsNot Nothing AndAlso host.Width > 0, host.Width, 120)
                End If
                If Images IsNot Nothing AndAlso Images.ImageSize.Width > 16 Then strip.ImageScalingSize = Images.ImageSize
                For Each link As LinkPersistInfo In b.LinksPersistInfo
                    If link.BeginGroup Then strip.Items.Add(New ToolStripSeparator())
                    link.Item.Manager = Me
                    Dim t As ToolStripItem = link.Item.CreateStripItem(link, Images, vertical)
                    t.Enabled = link.Item.Enabled
                    t.Visible = (link.Item.Visibility = BarItemVisibility.Always OrElse link.Item.Visibility = BarItemVisibility.OnlyInRuntime)
                    If link.Item.Alignment = BarItemLinkAlignment.Right Then t.Alignment = ToolStripItemAlignment.Right
                    link.Item.Shown.Add(t)
                    strip.Items.Add(t)
                Next
                strip.Visible = b.Visible
                b.Strip = strip
                If host IsNot Nothing Then
                    host.Controls.Add(strip)
                ElseIf Form IsNot Nothing Then
                    strip.Dock = If(b.DockStyle = BarDockStyle.Bottom, DockStyle.Bottom, If(vertical, DockStyle.Left, DockStyle.Top))
                    Form.Controls.Add(strip)
                End If
            Next
            SizeDocks()
        End Sub

        Friend Sub SizeDocksFriend()
            SizeDocks()
        End Sub

        ''' <summary>Gives each dock control the room its tool strips need, and none when it holds no bar.</summary>
        Private Sub SizeDocks()
            For Each d As BarDockControl In DockControls
                Dim extent As Integer = 0
                Dim vertical As Boolean = (d.Dock = DockStyle.Left OrElse d.Dock = DockStyle.Right)
                For Each bar As Bar In Bars
                    Dim strip As ToolStrip = bar.Strip
                    If strip Is Nothing OrElse strip.Parent IsNot d OrElse Not bar.Visible Then Continue For
                    Dim need As Integer = 0
                    For Each it As ToolStripItem In strip.Items
                        Dim sz As Size = it.GetPreferredSize(Size.Empty)
                        need = Math.Max(need, If(vertical, sz.Width + it.Margin.Horizontal, sz.Height + it.Margin.Vertical))
                    Next
                    need += If(vertical, strip.Padding.Horizontal, strip.Padding.Vertical) + 4
                    If Not vertical Then strip.Height = need
                    extent = If(vertical, Math.Max(extent, need), extent + need)
                Next
                If vertical Then d.Width = extent Else d.Height = extent
            Next
        End Sub

        Private Function FindDock(ByVal style As BarDockStyle) As BarDockControl
            Dim want As DockStyle
            Select Case style
                Case BarDockStyle.Left : want = DockStyle.Left
                Case BarDockStyle.Right : want = DockStyle.Right
                Case BarDockStyle.Bottom : want = DockStyle.Bottom
                Case Else : want = DockStyle.Top
            End Select
            For Each d As BarDockControl In DockControls
                If d.Dock = want Then Return d
            Next
            Return Nothing
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraTabbedMdi

    ''' <summary>The tab of one MDI child.</summary>
    Public Class XtraMdiTabPage
        Public ReadOnly Property MdiChild As Form
        Friend ReadOnly Tab As TabPage
        Friend Sub New(ByVal child As Form, ByVal tab As TabPage)
            MdiChild = child
            Me.Tab = tab
        End Sub
        Public ReadOnly Property Text As String
            Get
                Return MdiChild.Text
            End Get
        End Property
    End Class

    ''' <summary>Shows each MDI child of MdiParent as a tab page filling the MDI area.</summary>
    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Private Shared ReadOnly s_managers As New Dictionary(Of Form, XtraTabbedMdiManager)

        Private m_parent As Form
        Private m_tabs As TabControl
        Private m_removing As Boolean
        Private ReadOnly m_pages As New List(Of XtraMdiTabPage)

        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()

        ''' <summary>The manager that shows the MDI children of a form, if any.</summary>
        Friend Shared Function ManagerOf(ByVal parent As Form) As XtraTabbedMdiManager
            Dim m As XtraTabbedMdiManager = Nothing
            If parent IsNot Nothing Then s_managers.TryGetValue(parent, m)
            Return m
        End Function

        Public Property MdiParent As Form
            Get
                Return m_parent
            End Get
            Set(ByVal value As Form)
                If m_parent IsNot Nothing Then s_managers.Remove(m_parent)
                m_parent = value
                If value IsNot Nothing Then s_managers(value) = Me
            End Set
        End Property

        Public ReadOnly Property Pages As IList(Of XtraMdiTabPage)
            Get
                Return m_pages.AsReadOnly()
            End Get
        End Property

        Public Property SelectedPage As XtraMdiTabPage
            Get
                If m_tabs Is Nothing Then Return Nothing
                Dim i As Integer = m_tabs.SelectedIndex
                If i < 0 OrElse i >= m_tabs.TabPages.Count Then Return Nothing
                Dim tp As TabPage = m_tabs.TabPages(i)
                Return m_pages.Find(Function(p) p.Tab Is tp)
            End Get
            Set(ByVal value As XtraMdiTabPage)
                If value Is Nothing OrElse m_tabs Is Nothing OrElse m_tabs.SelectedTab Is value.Tab Then Return
                m_tabs.SelectedTab = value.Tab
            End Set
        End Property

        ''' <summary>The tab area, laid over the MDI area of the parent.</summary>
        Private Sub EnsureTabs()
            If m_tabs IsNot Nothing Then Return
            m_tabs = New TabControl()
            m_tabs.Dock = DockStyle.Fill
            m_tabs.Visible = False
            AddHandler m_tabs.SelectedIndexChanged, Sub(s As Object, e As EventArgs) FitSelected()
            AddHandler m_tabs.SizeChanged, Sub(s As Object, e As EventArgs) FitSelected()
            m_parent.Controls.Add(m_tabs)
            m_tabs.BringToFront()
        End Sub

        ''' <summary>Puts a child form into a new tab page and selects it.</summary>
        Friend Sub AddChild(ByVal f As Form)
            If m_pages.Exists(Function(p) p.MdiChild Is f) Then Return
            EnsureTabs()
            If Not m_tabs.Visible Then
                m_tabs.Visible = True
                m_parent.PerformLayout()
            End If
            f.TopLevel = False
            f.WindowState = FormWindowState.Normal
            f.FormBorderStyle = FormBorderStyle.None
            f.Dock = DockStyle.Fill
            Dim tp As New TabPage(f.Text)
            tp.Controls.Add(f)
            ' A form that is not top-level does not always follow Dock on Mono, so it is sized with its page.
            AddHandler tp.Resize, Sub(s As Object, e As EventArgs) FitSelected()
            AddHandler f.VisibleChanged, Sub(s As Object, e As EventArgs) FitSelected()
            Dim page As New XtraMdiTabPage(f, tp)
            m_pages.Add(page)
            AddHandler f.TextChanged, Sub(s As Object, e As EventArgs) tp.Text = f.Text
            AddHandler f.FormClosed, Sub(s As Object, e As FormClosedEventArgs) RemoveChild(page)
            AddHandler f.Disposed, Sub(s As Object, e As EventArgs) RemoveChild(page)
            m_tabs.TabPages.Add(tp)
            m_tabs.Visible = True
            m_tabs.SelectedTab = tp
            FitSelected()
        End Sub

        ''' <summary>Makes the form of the selected tab fill its page.</summary>
        Private Sub FitSelected()
            If m_removing Then Return
            Dim page As XtraMdiTabPage = SelectedPage
            If page Is Nothing Then Return
            Dim r As Rectangle = m_tabs.DisplayRectangle
            page.MdiChild.Bounds = New Rectangle(0, 0, r.Width, r.Height)
        End Sub

        Private Sub RemoveChild(ByVal page As XtraMdiTabPage)
            If Not m_pages.Remove(page) Then Return
            m_removing = True
            Try
                ' Another tab is selected first: Mono's TabControl keeps a stale index when the selected page goes.
                Dim i As Integer = m_tabs.TabPages.IndexOf(page.Tab)
                If m_pages.Count = 0 Then
                    m_tabs.Visible = False
                ElseIf i = m_tabs.SelectedIndex Then
                    m_tabs.SelectedIndex = If(i > 0, i - 1, 1)
                End If
                m_tabs.TabPages.Remove(page.Tab)
            Finally
                m_removing = False
            End Try
            FitSelected()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' EndInit does nothing here. Tabs come only from AddChild, which a form's MDI children do
        ''' not reach by themselves through this class.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
