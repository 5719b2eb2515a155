' Stands in for DevExpress WinForms: DevExpress.XtraLayout (LayoutControl, groups, items, tabbed groups). Controls stay where the designer puts them; items and groups show, hide, enable and caption them.
Imports DevExpress.Utils
Imports DevExpress.XtraLayout.Utils

Namespace DevExpress.XtraLayout.Utils

    Public Enum LayoutVisibility
        Always
        Never
        OnlyInCustomization
        OnlyInRuntime
    End Enum

    Public Structure Padding
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Sub New(ByVal all As Integer)
            Me.New(all, all, all, all)
        End Sub
        Public Sub New(ByVal left As Integer, ByVal right As Integer, ByVal top As Integer, ByVal bottom As Integer)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Structure

End Namespace

Namespace DevExpress.XtraLayout.Converter

    ''' <summary>Used by the form designer only.</summary>
    Public Class LayoutConverter
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Default]
        SupportHorzAlignment
        Custom
    End Enum

    Public Enum TextAlignModeItem
        UseParentOptions
        AutoSize
        CustomSize
    End Enum

    Public Class OptionsItemText
        Public Property TextToControlDistance As Integer = 5
    End Class

    Public Class OptionsView
        Public Property UseDefaultDragAndDropRendering As Boolean = True
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    Public Class LayoutAppearanceCollection
        Public ReadOnly Property DisabledLayoutItem As New AppearanceObject()
        Public ReadOnly Property DisabledLayoutGroupCaption As New AppearanceObject()
        Public ReadOnly Property Control As New AppearanceObject()
    End Class

    ''' <summary>An item of a layout: a position, a size and a caption.</summary>
    Public MustInherit Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private m_visibility As LayoutVisibility = LayoutVisibility.Always
        Private m_text As String = ""

        Public Property Name As String = ""
        Public Property CustomizationFormText As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property MinSize As Size
        Public Property MaxSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property Padding As Padding
        Public Property Spacing As Padding
        Public Property TextLocation As Locations
        Public Property TextSize As Size
        Public Property TextToControlDistance As Integer = 5
        Public Property TextAlignMode As TextAlignModeItem
        Public Property AllowHotTrack As Boolean = True
        Public Property AllowHide As Boolean = True
        ''' <summary>
        ''' The image is only stored: nothing in this stub draws it, unlike DevExpress, which shows
        ''' an item's image in its caption area.
        ''' </summary>
        Public Property Image As Image
        Public Property ImageAlignment As ContentAlignment
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject()
        Public Property Tag As Object

        ''' <summary>The group that holds the item.</summary>
        Public Property Parent As BaseLayoutItem

        Public Overridable Property Text As String
            Get
                Return m_text
            End Get
            Set(ByVal value As String)
                m_text = value
                Repaint()
            End Set
        End Property

        Private m_textVisible As Boolean = True
        Public Property TextVisible As Boolean
            Get
                Return m_textVisible
            End Get
            Set(ByVal value As Boolean)
                m_textVisible = value
                Repaint()
            End Set
        End Property

        Public Property Visibility As LayoutVisibility
            Get
                Return m_visibility
            End Get
            Set(ByVal value As LayoutVisibility)
                m_visibility = value
                Refresh()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                ' Only Never counts as hidden here, so an item set to OnlyInCustomization keeps
                ' its controls shown at run time, whereas DevExpress shows such items only while
                ' the layout is being customized.
                Return m_visibility <> LayoutVisibility.Never
            End Get
            Set(ByVal value As Boolean)
                Visibility = If(value, LayoutVisibility.Always, LayoutVisibility.Never)
            End Set
        End Property

        ''' <summary>The LayoutControl whose tree holds the item.</summary>
        Public ReadOnly Property Owner As LayoutControl
            Get
                Dim it As BaseLayoutItem = Me
                While it.Parent IsNot Nothing
                    it = it.Parent
                End While
                Return it.m_owner
            End Get
        End Property
        Friend m_owner As LayoutControl

        ''' <summary>Shows or hides, enables or disables the controls below this item as it and its groups now say.</summary>
        Protected Friend Sub Refresh()
            Dim lc As LayoutControl = Owner
            If lc Is Nothing OrElse Not lc.Ready Then Return
            Apply(EffectiveVisible(), EffectiveEnabled())
            lc.Invalidate()
        End Sub

        Friend Function EffectiveVisible() As Boolean
            If Not Visible Then Return False
            If Parent Is Nothing Then Return Owner IsNot Nothing AndAlso Owner.Root Is Me
            If TypeOf Parent Is TabbedGroup AndAlso Not DirectCast(Parent, TabbedGroup).IsSelected(Me) Then Return False
            Return Parent.EffectiveVisible()
        End Function

        Friend Function EffectiveEnabled() As Boolean
            Dim it As BaseLayoutItem = Me
            While it IsNot Nothing
                If TypeOf it Is LayoutGroup AndAlso Not DirectCast(it, LayoutGroup).Enabled Then Return False
                it = it.Parent
            End While
            Return True
        End Function

        Protected Sub Repaint()
            Dim lc As LayoutControl = Owner
            If lc IsNot Nothing Then lc.Invalidate()
        End Sub

        ''' <summary>Sets the visibility and enabled state of the controls the item holds.</summary>
        Friend Overridable Sub Apply(ByVal visible As Boolean, ByVal enabled As Boolean)
        End Sub

        ''' <summary>The bounds, in LayoutControl coordinates, of what the item shows; Empty when nothing.</summary>
        Friend Overridable Function ShownBounds() As Rectangle
            Return Rectangle.Empty
        End Function

        Friend Overridable Sub Paint(ByVal g As Graphics, ByVal lc As LayoutControl)
        End Sub
    End Class

    ''' <summary>Holds one control and its caption.</summary>
    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Private m_control As Control
        Private m_contentVisible As Boolean = True

        Public Property FillControlToClientArea As Boolean = True
        Public Property ControlAlignment As ContentAlignment

        Public Property Control As Control
            Get
                Return m_control
            End Get
            Set(ByVal value As Control)
                m_control = value
                Refresh()
            End Set
        End Property

        Public Property ContentVisible As Boolean
            Get
                Return m_contentVisible
            End Get
            Set(ByVal value As Boolean)
                m_contentVisible = value
                Refresh()
            End Set
        End Property

        Friend Overrides Sub Apply(ByVal visible As Boolean, ByVal enabled As Boolean)
            If m_control Is Nothing Then Return
            m_control.Visible = visible AndAlso m_contentVisible
            Dim lc As LayoutControl = Owner
            If lc IsNot Nothing Then lc.SetGroupEnabled(m_control, enabled)
        End Sub

        Private Function CaptionShown() As Boolean
            Return TextVisible AndAlso Not String.IsNullOrEmpty(Text) AndAlso m_control IsNot Nothing AndAlso m_control.Visible
        End Function

        Private Function CaptionBounds(ByVal lc As LayoutControl) As Rectangle
            Dim font As Font = If(AppearanceItemCaption.Font, lc.Font)
            Dim sz As Size = TextRenderer.MeasureText(Text, font)
            Dim c As Rectangle = m_control.Bounds
            Select Case TextLocation
                Case Locations.Top
                    Return New Rectangle(c.Left, c.Top - sz.Height - 2, Math.Max(sz.Width, c.Width), sz.Height)
                Case Locations.Right
                    Return New Rectangle(c.Right + TextToControlDistance, c.Top + (c.Height - sz.Height) \ 2, sz.Width, sz.Height)
                Case Locations.Bottom
                    Return New Rectangle(c.Left, c.Bottom + 2, Math.Max(sz.Width, c.Width), sz.Height)
                Case Else
                    Dim w As Integer = If(TextSize.Width > 0 AndAlso TextAlignMode = TextAlignModeItem.CustomSize, TextSize.Width, sz.Width)
                    Dim x As Integer = Math.Max(0, c.Left - TextToControlDistance - w)
                    Return New Rectangle(x, c.Top + Math.Max(0, (Math.Min(c.Height, 22) - sz.Height) \ 2), Math.Max(0, Math.Min(w, c.Left - x)), sz.Height)
            End Select
        End Function

        Friend Overrides Function ShownBounds() As Rectangle
            If m_control Is Nothing OrElse Not m_control.Visible Then Return Rectangle.Empty
            Dim lc As LayoutControl = Owner
            Dim b As Rectangle = m_control.Bounds
            If m_control.Parent IsNot lc Then Return Rectangle.Empty
            If CaptionShown() Then b = Rectangle.Union(b, CaptionBounds(lc))
            Return b
        End Function

        Friend Overrides Sub Paint(ByVal g As Graphics, ByVal lc As LayoutControl)
            If Not CaptionShown() OrElse m_control.Parent IsNot lc Then Return
            Dim font As Font = If(AppearanceItemCaption.Font, lc.Font)
            Dim color As Color = If(AppearanceItemCaption.ForeColor.IsEmpty, lc.ForeColor, AppearanceItemCaption.ForeColor)
            ' A disabled control's caption is drawn in SystemColors.GrayText; the stub never reads
            ' the LayoutControl's Appearance.DisabledLayoutItem, which DevExpress uses for
            ' disabled items.
            If Not m_control.Enabled Then color = SystemColors.GrayText
            TextRenderer.DrawText(g, Text, font, CaptionBounds(lc), color, TextFormatFlags.Left Or TextFormatFlags.NoPadding Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    ''' <summary>
    ''' A SimpleLabelItem keeps the base class's empty Paint in this stub, so its Text never
    ''' appears, while DevExpress draws that text as a label in the layout.
    ''' </summary>
    Public Class SimpleLabelItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutGroupItemCollection
        Inherits Collections.ObjectModel.Collection(Of BaseLayoutItem)

        Private ReadOnly m_group As BaseLayoutItem

        Friend Sub New(ByVal group As BaseLayoutItem)
            m_group = group
        End Sub

        Public Sub AddRange(ByVal items As BaseLayoutItem())
            For Each it As BaseLayoutItem In items
                Add(it)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseLayoutItem)
            MyBase.InsertItem(index, item)
            item.Parent = m_group
            item.Refresh()
        End Sub
    End Class

    ''' <summary>A group of items, optionally with a border and caption.</summary>
    Public MustInherit Class LayoutGroup
        Inherits BaseLayoutItem

        Private ReadOnly m_items As LayoutGroupItemCollection
        Private m_enabled As Boolean = True

        Public Sub New()
            m_items = New LayoutGroupItemCollection(Me)
        End Sub

        Public ReadOnly Property Items As LayoutGroupItemCollection
            Get
                Return m_items
            End Get
        End Property

        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean = DefaultBoolean.Default
        Public Property ExpandButtonVisible As Boolean
        Public Property ExpandOnDoubleClick As Boolean
        ''' <summary>
        ''' Expanded is only stored: a group set to False still shows and enables its items here,
        ''' while DevExpress collapses such a group to its caption and hides its contents.
        ''' </summary>
        Public Property Expanded As Boolean = True
        Public Property ExpandButtonLocation As GroupElementLocation
        Public ReadOnly Property OptionsItemText As New OptionsItemText()

        Public Property Enabled As Boolean
            Get
                Return m_enabled
            End Get
            Set(ByVal value As Boolean)
                m_enabled = value
                Refresh()
            End Set
        End Property

        Friend Overrides Sub Apply(ByVal visible As Boolean, ByVal enabled As Boolean)
            For Each it As BaseLayoutItem In m_items
                it.Apply(visible AndAlso it.Visible, enabled AndAlso m_enabled)
            Next
        End Sub

        Friend Overrides Function ShownBounds() As Rectangle
            Dim b As Rectangle = Rectangle.Empty
            For Each it As BaseLayoutItem In m_items
                Dim r As Rectangle = it.ShownBounds()
                If r.IsEmpty Then Continue For
                b = If(b.IsEmpty, r, Rectangle.Union(b, r))
            Next
            If Not b.IsEmpty AndAlso HasFrame() Then
                b = Rectangle.FromLTRB(b.Left - 6, b.Top - If(TextVisible, 20, 6), b.Right + 6, b.Bottom + 6)
            End If
            Return b
        End Function

        Private Function HasFrame() As Boolean
            Return Parent IsNot Nothing AndAlso GroupBordersVisible AndAlso Not TypeOf Parent Is TabbedGroup
        End Function

        Friend Overrides Sub Paint(ByVal g As Graphics, ByVal lc As LayoutControl)
            If HasFrame() Then
                Dim b As Rectangle = ShownBounds()
                If Not b.IsEmpty Then
                    Using pen As New Pen(SystemColors.ControlDark)
                        g.DrawRectangle(pen, b.Left, b.Top + If(TextVisible, 7, 0), b.Width - 1, b.Height - 1 - If(TextVisible, 7, 0))
                    End Using
                    If TextVisible AndAlso Text <> "" Then
                        Dim font As Font = lc.Font
                        Dim sz As Size = TextRenderer.MeasureText(Text, font)
                        Dim r As New Rectangle(b.Left + 8, b.Top, sz.Width, sz.Height)
                        Using br As New SolidBrush(lc.BackColor)
                            g.FillRectangle(br, r)
                        End Using
                        TextRenderer.DrawText(g, Text, font, r, If(m_enabled, lc.ForeColor, SystemColors.GrayText), TextFormatFlags.NoPadding)
                    End If
                End If
            End If
            For Each it As BaseLayoutItem In m_items
                If it.Visible Then it.Paint(g, lc)
            Next
        End Sub
    End Class

    Public Class LayoutControlGroup
        Inherits LayoutGroup
    End Class

    Public Class LayoutTabPageChangingEventArgs
        Inherits EventArgs
        Public ReadOnly Property Page As LayoutGroup
        Public Property Cancel As Boolean
        Public Sub New(ByVal page As LayoutGroup)
            Me.Page = page
        End Sub
    End Class

    Public Delegate Sub LayoutTabPageChangingEventHandler(ByVal sender As Object, ByVal e As LayoutTabPageChangingEventArgs)

    ''' <summary>Groups shown one at a time under a row of tabs.</summary>
    Public Class TabbedGroup
        Inherits BaseLayoutItem

        Private ReadOnly m_pages As LayoutGroupItemCollection
        Private m_selected As Integer
        Private m_strip As TabControl
        Private m_syncing As Boolean

        Public Sub New()
            m_pages = New LayoutGroupItemCollection(Me)
        End Sub

        Public ReadOnly Property TabPages As LayoutGroupItemCollection
            Get
                Return m_pages
            End Get
        End Property

        Friend Function IsSelected(ByVal page As BaseLayoutItem) As Boolean
            Return m_pages.IndexOf(page) = m_selected
        End Function

        Public Event SelectedPageChanging As LayoutTabPageChangingEventHandler

        Public Property SelectedTabPageIndex As Integer
            Get
                Return m_selected
            End Get
            Set(ByVal value As Integer)
                If value = m_selected OrElse value < 0 OrElse value >= m_pages.Count Then Return
                Dim e As New LayoutTabPageChangingEventArgs(DirectCast(m_pages(value), LayoutGroup))
                RaiseEvent SelectedPageChanging(Me, e)
                If e.Cancel Then
                    SyncStrip()
                    Return
                End If
                m_selected = value
                Refresh()
            End Set
        End Property

        Public Property SelectedTabPage As LayoutGroup
            Get
                If m_selected < 0 OrElse m_selected >= m_pages.Count Then Return Nothing
                Return DirectCast(m_pages(m_selected), LayoutGroup)
            End Get
            Set(ByVal value As LayoutGroup)
                Dim i As Integer = m_pages.IndexOf(value)
                If i >= 0 Then SelectedTabPageIndex = i
            End Set
        End Property

        Friend Overrides Sub Apply(ByVal visible As Boolean, ByVal enabled As Boolean)
            For i As Integer = 0 To m_pages.Count - 1
                m_pages(i).Apply(visible AndAlso i = m_selected AndAlso m_pages(i).Visible, enabled)
            Next
            Dim lc As LayoutControl = Owner
            If lc Is Nothing Then Return
            ' The tab row sits over the space the designer left above the pages' controls.
            Dim b As Rectangle = Rectangle.Empty
            For Each p As BaseLayoutItem In m_pages
                Dim r As Rectangle = AllBounds(p)
                If Not r.IsEmpty Then b = If(b.IsEmpty, r, Rectangle.Union(b, r))
            Next
            If m_strip Is Nothing Then
                ' The tabs are a WinForms TabControl added to the LayoutControl's own Controls,
                ' with empty pages that carry only each page's index in Tag; DevExpress paints tab
                ' headers itself and adds no such child, so code that walks lc.Controls sees one
                ' extra control here for each tabbed group that has been applied.
                m_strip = New TabControl()
                AddHandler m_strip.SelectedIndexChanged, Sub(s As Object, a As EventArgs)
                                                             If Not m_syncing Then SelectedTabPageIndex = CInt(m_strip.SelectedTab.Tag)
                                                         End Sub
                lc.Controls.Add(m_strip)
            End If
            SyncStrip()
            m_strip.Visible = visible AndAlso Not b.IsEmpty
            m_strip.Enabled = enabled
            If Not b.IsEmpty Then
                m_strip.SetBounds(b.Left - 4, b.Top - 26, b.Width + 8, 24)
                m_strip.SendToBack()
            End If
        End Sub

        ''' <summary>The bounds of all controls a page holds, shown or not.</summary>
        Private Shared Function AllBounds(ByVal it As BaseLayoutItem) As Rectangle
            Dim b As Rectangle = Rectangle.Empty
            If TypeOf it Is LayoutControlItem Then
                Dim c As Control = DirectCast(it, LayoutControlItem).Control
                If c IsNot Nothing AndAlso c.Parent Is it.Owner Then b = c.Bounds
            ElseIf TypeOf it Is LayoutGroup Then
                For Each child As BaseLayoutItem In DirectCast(it, LayoutGroup).Items
                    Dim r As Rectangle = AllBounds(child)
                    If Not r.IsEmpty Then b = If(b.IsEmpty, r, Rectangle.Union(b, r))
                Next
            End If
            Return b
        End Function

        Private Sub SyncStrip()
            If m_strip Is Nothing Then Return
            m_syncing = True
            m_strip.TabPages.Clear()
            For i As Integer = 0 To m_pages.Count - 1
                If Not m_pages(i).Visible Then Continue For
                Dim tp As New TabPage(m_pages(i).Text)
                tp.Tag = i
                m_strip.TabPages.Add(tp)
                If i = m_selected Then m_strip.SelectedTab = tp
            Next
            m_syncing = False
        End Sub

        Friend Overrides Function ShownBounds() As Rectangle
            Dim b As Rectangle = If(SelectedTabPage Is Nothing, Rectangle.Empty, SelectedTabPage.ShownBounds())
            If m_strip IsNot Nothing AndAlso m_strip.Visible Then b = If(b.IsEmpty, m_strip.Bounds, Rectangle.Union(b, m_strip.Bounds))
            Return b
        End Function

        Friend Overrides Sub Paint(ByVal g As Graphics, ByVal lc As LayoutControl)
            If SelectedTabPage IsNot Nothing Then SelectedTabPage.Paint(g, lc)
        End Sub
    End Class

    Public Class TabbedControlGroup
        Inherits TabbedGroup
    End Class

    ''' <summary>Hosts controls at the places the designer gives them and shows the captions, groups and tabs of its items.</summary>
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Private m_root As LayoutControlGroup
        Private m_init As Integer

        Public Sub New()
            AutoScroll = True
            HiddenItems = New LayoutGroupItemCollection(New HiddenGroup(Me))
        End Sub

        ''' <summary>Holds the items taken out of the layout.</summary>
        Private Class HiddenGroup
            Inherits TabbedGroup
            Public Sub New(ByVal lc As LayoutControl)
                m_owner = lc
            End Sub
        End Class

        Public ReadOnly Property HiddenItems As LayoutGroupItemCollection
        Public ReadOnly Property OptionsView As New OptionsView()
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()
        Public ReadOnly Property OptionsItemText As New OptionsItemText()
        Public ReadOnly Property Appearance As New LayoutAppearanceCollection()
        Public Property AllowCustomizationMenu As Boolean = True
        Public Property StyleController As Object
        ''' <summary>
        ''' Painting in this stub never reads LookAndFeel or StyleController, so a skin set through
        ''' them does not change how captions, frames or tabs look, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()

        Public Property Root As LayoutControlGroup
            Get
                Return m_root
            End Get
            Set(ByVal value As LayoutControlGroup)
                m_root = value
                If value IsNot Nothing Then value.m_owner = Me
                UpdateItems()
            End Set
        End Property

        Friend ReadOnly Property Ready As Boolean
            Get
                Return m_init = 0 AndAlso m_root IsNot Nothing
            End Get
        End Property

        Private ReadOnly m_disabledByGroup As New HashSet(Of Control)

        ''' <summary>Disables a control of a disabled group, and enables it again only if a group disabled it.</summary>
        Friend Sub SetGroupEnabled(ByVal ctl As Control, ByVal enabled As Boolean)
            If Not enabled Then
                If ctl.Enabled Then
                    ctl.Enabled = False
                    m_disabledByGroup.Add(ctl)
                End If
            ElseIf m_disabledByGroup.Remove(ctl) Then
                ctl.Enabled = True
            End If
        End Sub

        ''' <summary>Shows, hides, enables and disables all controls as their items and groups say.</summary>
        Friend Sub UpdateItems()
            If Not Ready Then Return
            m_root.Apply(m_root.Visible, m_root.Enabled)
            For Each it As BaseLayoutItem In HiddenItems
                it.Apply(False, True)
            Next
            Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If m_init > 0 Then m_init -= 1
            UpdateItems()
        End Sub

        Public Sub BeginUpdate()
            m_init += 1
        End Sub

        Public Sub EndUpdate()
            EndInit()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If m_root Is Nothing Then Return
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            m_root.Paint(e.Graphics, Me)
        End Sub
    End Class

End Namespace
