' Stands in for DevExpress WinForms: DevExpress.XtraTab (XtraTabControl and XtraTabPage, on the Windows Forms TabControl).
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    ''' <summary>A page of an XtraTabControl; PageVisible shows or hides its tab.</summary>
    Public Class XtraTabPage
        Inherits TabPage

        Private m_pageVisible As Boolean = True

        Public Property Owner As XtraTabControl
        Public ReadOnly Property Appearance As New AppearanceObject()
        ''' <summary>
        ''' Image and Appearance are only stored here, and the tab header shows neither, while
        ''' DevExpress draws the page image and applies the appearance on the tab.
        ''' </summary>
        Public Property Image As Image

        Public Property PageVisible As Boolean
            Get
                Return m_pageVisible
            End Get
            Set(ByVal value As Boolean)
                m_pageVisible = value
                If Owner IsNot Nothing Then Owner.SyncPages()
            End Set
        End Property

    End Class

    Public Class XtraTabPageCollection
        Inherits Collections.ObjectModel.Collection(Of XtraTabPage)

        Private ReadOnly m_owner As XtraTabControl

        Friend Sub New(ByVal owner As XtraTabControl)
            m_owner = owner
        End Sub

        Public Sub AddRange(ByVal pages As XtraTabPage())
            For Each p As XtraTabPage In pages
                MyBase.InsertItem(Count, p)
                p.Owner = m_owner
            Next
            m_owner.SyncPages()
        End Sub

        Public Overloads Function Add(ByVal text As String) As XtraTabPage
            Dim p As New XtraTabPage()
            p.Text = text
            Add(p)
            Return p
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As XtraTabPage)
            MyBase.InsertItem(index, item)
            item.Owner = m_owner
            m_owner.SyncPages()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            m_owner.SyncPages()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            m_owner.SyncPages()
        End Sub
    End Class

    ''' <summary>Tabs over pages; only pages whose PageVisible is True show a tab.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly m_pages As XtraTabPageCollection
        Private m_wanted As XtraTabPage
        Private m_syncing As Boolean

        Public Sub New()
            m_pages = New XtraTabPageCollection(Me)
        End Sub

        ''' <summary>
        ''' StyleController is only stored and never applied, unlike DevExpress, where a style
        ''' controller sets the look of the controls it is assigned to.
        ''' </summary>
        Public Property StyleController As Object

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
            Get
                Return m_pages
            End Get
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                m_wanted = value
                If value IsNot Nothing AndAlso MyBase.TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return m_pages.IndexOf(SelectedTabPage)
            End Get
            Set(ByVal value As Integer)
                If value >= 0 AndAlso value < m_pages.Count Then SelectedTabPage = m_pages(value)
            End Set
        End Property

        ''' <summary>Shows the tabs of the visible pages, in order.</summary>
        Friend Sub SyncPages()
            m_syncing = True
            Dim sel As XtraTabPage = If(m_wanted, SelectedTabPage)
            SuspendLayout()
            MyBase.TabPages.Clear()
            For Each p As XtraTabPage In m_pages
                If p.PageVisible Then MyBase.TabPages.Add(p)
            Next
            If sel IsNot Nothing AndAlso MyBase.TabPages.Contains(sel) Then SelectedTab = sel
            ResumeLayout()
            m_syncing = False
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If m_syncing Then Return
            m_wanted = SelectedTabPage
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            SyncPages()
        End Sub
    End Class

End Namespace
