' Stands in for DevExpress WinForms: DevExpress.XtraWizard (WizardControl and its pages) and DevExpress.XtraNavBar (NavBarControl with control-container groups).

Namespace DevExpress.XtraWizard

    Public Enum WizardStyle
        Wizard97
        WizardAero
    End Enum

    Public Class WizardCommandButtonClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Page As BaseWizardPage
        Public Property Handled As Boolean
        Public Sub New(ByVal page As BaseWizardPage)
            Me.Page = page
        End Sub
    End Class

    Public Delegate Sub WizardCommandButtonClickEventHandler(ByVal sender As Object, ByVal e As WizardCommandButtonClickEventArgs)

    ''' <summary>A page of a wizard. Visible says whether the wizard steps through it, not whether it is on screen.</summary>
    Public Class BaseWizardPage
        Inherits Panel

        Private m_visible As Boolean = True
        Private m_allowNext As Boolean = True

        Public Property Wizard As WizardControl

        Public Shadows Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(ByVal value As Boolean)
                m_visible = value
                If Wizard IsNot Nothing Then Wizard.UpdateButtons()
            End Set
        End Property

        Public Property AllowNext As Boolean
            Get
                Return m_allowNext
            End Get
            Set(ByVal value As Boolean)
                m_allowNext = value
                If Wizard IsNot Nothing Then Wizard.UpdateButtons()
            End Set
        End Property

        ''' <summary>Shows or hides the page on screen.</summary>
        Friend Sub Display(ByVal value As Boolean)
            MyBase.Visible = value
        End Sub
    End Class

    Public Class WizardPage
        Inherits BaseWizardPage
    End Class

    ''' <summary>The first page; shows IntroductionText at its top.</summary>
    Public Class WelcomeWizardPage
        Inherits WizardPage

        Private ReadOnly m_intro As New Label()

        Public Sub New()
            m_intro.Dock = DockStyle.Top
            m_intro.Height = 60
            Controls.Add(m_intro)
        End Sub

        Public Property IntroductionText As String
            Get
                Return m_intro.Text
            End Get
            Set(ByVal value As String)
                m_intro.Text = value
            End Set
        End Property

    End Class

    ''' <summary>The last page.</summary>
    Public Class CompletionWizardPage
        Inherits WizardPage
    End Class

    Public Class WizardPageCollection
        Inherits Collections.ObjectModel.Collection(Of BaseWizardPage)

        Private ReadOnly m_wizard As WizardControl

        Friend Sub New(ByVal wizard As WizardControl)
            m_wizard = wizard
        End Sub

        Public Sub AddRange(ByVal pages As BaseWizardPage())
            For Each p As BaseWizardPage In pages
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseWizardPage)
            MyBase.InsertItem(index, item)
            item.Wizard = m_wizard
            m_wizard.PageAdded(item)
        End Sub
    End Class

    ''' <summary>Shows one page at a time under its title, with Back, Next, Finish and Cancel buttons.</summary>
    Public Class WizardControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly m_pages As WizardPageCollection
        Private ReadOnly m_header As New Panel()
        Private ReadOnly m_title As New Label()
        Private ReadOnly m_buttons As New Panel()
        Private ReadOnly m_back As New Button()
        Private ReadOnly m_next As New Button()
        Private ReadOnly m_cancel As New Button()
        Private m_selected As BaseWizardPage

        Public Sub New()
            m_pages = New WizardPageCollection(Me)
            m_header.Dock = DockStyle.Top
            m_header.Height = 56
            m_title.Dock = DockStyle.Top
            m_title.Height = 26
            m_title.Font = New Font(Font.FontFamily, 12, FontStyle.Bold)
            m_header.Controls.Add(m_title)
            m_buttons.Dock = DockStyle.Bottom
            m_buttons.Height = 44
            For Each b As Button In New Button() {m_back, m_next, m_cancel}
                b.Size = New Size(80, 26)
                b.Anchor = AnchorStyles.Top Or AnchorStyles.Right
                m_buttons.Controls.Add(b)
            Next
            m_back.Text = "< Back"
            m_cancel.Text = "Cancel"
            AddHandler m_back.Click, Sub(s As Object, e As EventArgs) GoBack()
            AddHandler m_next.Click, Sub(s As Object, e As EventArgs) GoNext()
            AddHandler m_cancel.Click, Sub(s As Object, e As EventArgs) DoCancel()
            AddHandler m_buttons.Resize, Sub(s As Object, e As EventArgs) PlaceButtons()
            Controls.Add(m_header)
            Controls.Add(m_buttons)
        End Sub

        Public ReadOnly Property Pages As WizardPageCollection
            Get
                Return m_pages
            End Get
        End Property

        ''' <summary>
        ''' WizardStyle and Image are only stored, so the layout is the same for both styles and no
        ''' image is drawn, while DevExpress lays out pages by style and shows the image.
        ''' </summary>
        Public Property WizardStyle As WizardStyle
        Public Property Image As Image

        Public Event NextClick As WizardCommandButtonClickEventHandler
        Public Event FinishClick As CancelEventHandler

        Private Sub PlaceButtons()
            Dim y As Integer = (m_buttons.Height - 26) \ 2
            m_cancel.Location = New Point(m_buttons.Width - 92, y)
            m_next.Location = New Point(m_cancel.Left - 92, y)
            m_back.Location = New Point(m_next.Left - 86, y)
        End Sub

        Friend Sub PageAdded(ByVal page As BaseWizardPage)
            If Not Controls.Contains(page) Then Controls.Add(page)
            page.Dock = DockStyle.Fill
            page.BringToFront()
            page.Display(False)
            If m_selected Is Nothing Then SelectedPage = page
        End Sub

        Public Property SelectedPage As BaseWizardPage
            Get
                Return m_selected
            End Get
            Set(ByVal value As BaseWizardPage)
                If value Is m_selected Then Return
                If m_selected IsNot Nothing Then m_selected.Display(False)
                m_selected = value
                If value IsNot Nothing Then
                    value.Display(True)
                    value.BringToFront()
                End If
                UpdateButtons()
            End Set
        End Property

        ''' <summary>The next or previous page the wizard steps through (pages with Visible False are skipped).</summary>
        Private Function Neighbour(ByVal direction As Integer) As BaseWizardPage
            Dim i As Integer = m_pages.IndexOf(m_selected) + direction
            While i >= 0 AndAlso i < m_pages.Count
                If m_pages(i).Visible Then Return m_pages(i)
                i += direction
            End While
            Return Nothing
        End Function

        Friend Sub UpdateButtons()
            If m_selected Is Nothing Then Return
            m_title.Text = If(TypeOf m_selected Is WelcomeWizardPage AndAlso m_selected.Text = "", "Welcome", m_selected.Text)
            Dim isLast As Boolean = Neighbour(1) Is Nothing
            m_next.Text = If(isLast, "Finish", "Next >")
            m_next.Enabled = isLast OrElse m_selected.AllowNext
            m_back.Enabled = Neighbour(-1) IsNot Nothing
        End Sub

        ''' <summary>Moves to the next page without raising NextClick.</summary>
        Public Sub SetNextPage()
            Dim n As BaseWizardPage = Neighbour(1)
            If n IsNot Nothing Then SelectedPage = n
        End Sub


        Private Sub GoNext()
            If m_selected Is Nothing Then Return
            If Neighbour(1) Is Nothing Then
                Dim ce As New CancelEventArgs()
                RaiseEvent FinishClick(Me, ce)
                Return
            End If
            Dim e As New WizardCommandButtonClickEventArgs(m_selected)
            RaiseEvent NextClick(Me, e)
            If Not e.Handled Then SetNextPage()
        End Sub

        Private Sub GoBack()
            Dim n As BaseWizardPage = Neighbour(-1)
            If m_selected IsNot Nothing AndAlso n IsNot Nothing Then SelectedPage = n
        End Sub

        Private Sub DoCancel()
            ' Cancel closes the parent form directly and raises no event, unlike DevExpress, which
            ' raises CancelClick for the Cancel button.
            If FindForm() IsNot Nothing Then FindForm().Close()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            UpdateButtons()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraNavBar.ViewInfo

    ''' <summary>Names the explorer-bar look; looks only.</summary>
    Public Class ExplorerBarViewInfoRegistrator
    End Class

End Namespace

Namespace DevExpress.XtraNavBar

    Public Enum NavBarGroupStyle
        [Default]
        LargeIconsText
        SmallIconsText
        ControlContainer
    End Enum

    Public Class NavBarGroupControlContainer
        Inherits Panel
    End Class

    ''' <summary>A group: a caption bar that shows or hides its control container.</summary>
    Public Class NavBarGroup
        Inherits Component

        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property ControlContainer As NavBarGroupControlContainer
        Public Property GroupStyle As NavBarGroupStyle
        Public Property GroupClientHeight As Integer = 100
        Public Property Expanded As Boolean = True
    End Class

    Public Class NavBarOptionsNavPane
        Public Property ExpandedWidth As Integer
    End Class

    ''' <summary>Stacks its groups: a caption button per group, then the group's container while it is expanded.</summary>
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        ''' <summary>
        ''' Groups is a plain list, so adding or removing a group does not rearrange the control.
        ''' Groups appear only at EndInit or after a caption click, while DevExpress refreshes the
        ''' control when its groups change.
        ''' </summary>
        Public ReadOnly Property Groups As New NavBarGroupCollection()
        Public ReadOnly Property OptionsNavPane As New NavBarOptionsNavPane()
        Public Property ActiveGroup As NavBarGroup
        ''' <summary>
        ''' View is only stored, so groups always appear as caption buttons over panels, whatever
        ''' view DevExpress would paint.
        ''' </summary>
        Public Property View As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Arrange()
        End Sub

        Private Sub Arrange()
            SuspendLayout()
            For i As Integer = Controls.Count - 1 To 0 Step -1
                If TypeOf Controls(i) Is Button Then Controls.RemoveAt(i)
            Next
            ' Docked Top in reverse so the first group ends up on top.
            For i As Integer = Groups.Count - 1 To 0 Step -1
                Dim g As NavBarGroup = Groups(i)
                If g.ControlContainer IsNot Nothing Then
                    If Not Controls.Contains(g.ControlContainer) Then Controls.Add(g.ControlContainer)
                    g.ControlContainer.Dock = DockStyle.Top
                    g.ControlContainer.Height = g.GroupClientHeight
                    g.ControlContainer.Visible = g.Expanded
                    g.ControlContainer.SendToBack()
                End If
                Dim b As New Button()
                b.Text = g.Caption
                b.Dock = DockStyle.Top
                b.Height = 24
                AddHandler b.Click, Sub(s As Object, e As EventArgs)
                                        g.Expanded = Not g.Expanded
                                        ActiveGroup = g
                                        Arrange()
                                    End Sub
                Controls.Add(b)
                b.SendToBack()
            Next
            ResumeLayout()
        End Sub
    End Class

    Public Class NavBarGroupCollection
        Inherits List(Of NavBarGroup)
    End Class

End Namespace
