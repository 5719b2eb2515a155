' Stands in for DevExpress WinForms: DevExpress.XtraEditors.Repository (the editors' Properties and grid cell editors).
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The settings of an editor; tells the editor that shows it when they change.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private m_readOnly As Boolean
        Private m_init As Integer

        Public Sub New()
        End Sub

        Friend Event Changed As EventHandler

        ''' <summary>True between BeginInit and EndInit, while the designer sets the editor up; the editor raises no change events then.</summary>
        Public ReadOnly Property IsLoading As Boolean
            Get
                Return m_init > 0
            End Get
        End Property

        Protected Sub OnChanged()
            If m_init = 0 Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Sub SetField(Of T)(ByRef field As T, ByVal value As T)
            field = value
            OnChanged()
        End Sub

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()

        Public Property [ReadOnly] As Boolean
            Get
                Return m_readOnly
            End Get
            Set(ByVal value As Boolean)
                SetField(m_readOnly, value)
            End Set
        End Property

        ''' <summary>Raised by a grid cell that shows this item when it is clicked.</summary>
        Public Event Click As EventHandler

        Friend Sub RaiseClick(ByVal sender As Object)
            RaiseEvent Click(sender, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If m_init > 0 Then m_init -= 1
            OnChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private m_password As Char
        Private m_style As TextEditStyles = TextEditStyles.Standard

        ''' <summary>
        ''' These settings and the firing mode are plain stored values that raise no Changed, unlike
        ''' ReadOnly or PasswordChar; DevExpress reports a properties change for them as well.
        ''' </summary>
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property EditFormat As New FormatInfo()
        Public Property HideSelection As Boolean = True
        Public Property MaxLength As Integer
        Public Property NullText As String = ""
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode

        Public Property PasswordChar As Char
            Get
                Return m_password
            End Get
            Set(ByVal value As Char)
                SetField(m_password, value)
            End Set
        End Property

        Public Property TextEditStyle As TextEditStyles
            Get
                Return m_style
            End Get
            Set(ByVal value As TextEditStyles)
                SetField(m_style, value)
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemButtonEdit
        Public Property ShowIcon As Boolean = True
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private ReadOnly m_buttons As New EditorButtonCollection()

        Public Sub New()
            AddHandler m_buttons.Changed, Sub(s As Object, e As EventArgs) OnChanged()
        End Sub

        Public ReadOnly Property Buttons As EditorButtonCollection
            Get
                Return m_buttons
            End Get
        End Property
    End Class

    ''' <summary>A numeric editor; a bar item that shows it holds a Decimal.</summary>
    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property VistaTimeProperties As New RepositoryItemButtonEdit()
        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick
        Public Property MinValue As Date = Date.MinValue
        Public Property MaxValue As Date = Date.MaxValue
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Private ReadOnly m_items As New ComboBoxItemCollection()

        Public Sub New()
            AddHandler m_items.Changed, Sub(s As Object, e As EventArgs) OnChanged()
        End Sub

        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                Return m_items
            End Get
        End Property

        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit

        Private m_dataSource As Object
        Private m_display As String = ""
        Private m_value As String = ""
        Private ReadOnly m_columns As New LookUpColumnInfoCollection()

        Public Property DataSource As Object
            Get
                Return m_dataSource
            End Get
            Set(ByVal value As Object)
                SetField(m_dataSource, value)
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return m_display
            End Get
            Set(ByVal value As String)
                SetField(m_display, value)
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return m_value
            End Get
            Set(ByVal value As String)
                SetField(m_value, value)
            End Set
        End Property

        Public ReadOnly Property Columns As LookUpColumnInfoCollection
            Get
                Return m_columns
            End Get
        End Property

    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private m_caption As String = ""

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(ByVal value As String)
                SetField(m_caption, value)
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Private ReadOnly m_items As New RadioGroupItemCollection()

        Public Sub New()
            AddHandler m_items.Changed, Sub(s As Object, e As EventArgs) OnChanged()
        End Sub

        Public ReadOnly Property Items As RadioGroupItemCollection
            Get
                Return m_items
            End Get
        End Property
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemTextEdit
        Public Property Caption As String = ""
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private m_sizeMode As PictureSizeMode

        Public Property SizeMode As PictureSizeMode
            Get
                Return m_sizeMode
            End Get
            Set(ByVal value As PictureSizeMode)
                SetField(m_sizeMode, value)
            End Set
        End Property

        Public Property PictureAlignment As ContentAlignment = ContentAlignment.MiddleCenter
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem

        Private m_speed As Integer = 100

        Public Property MarqueeAnimationSpeed As Integer
            Get
                Return m_speed
            End Get
            Set(ByVal value As Integer)
                SetField(m_speed, value)
            End Set
        End Property

        Public Property ShowTitle As Boolean
    End Class

End Namespace
