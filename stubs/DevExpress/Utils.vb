' Stands in for DevExpress WinForms: DevExpress.Utils, DevExpress.Data, DevExpress.Skins and DevExpress.LookAndFeel (appearance, enums, ImageCollection, skins).
Imports System.Runtime.Serialization

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum Locations
        [Default]
        Left
        Top
        Right
        Bottom
    End Enum

    Public Enum EditorShowMode
        [Default]
        MouseDown
        MouseUp
        Click
    End Enum

    Public Enum GroupElementLocation
        [Default]
        BeforeText
        AfterText
    End Enum

    ''' <summary>A point with single-precision coordinates.</summary>
    <Serializable()>
    Public Structure PointFloat
        Public Property X As Single
        Public Property Y As Single
        Public Sub New(ByVal x As Single, ByVal y As Single)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Class KeyShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub
    End Class

    ''' <summary>Which appearance values are in force (looks only).</summary>
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
        Public Property UseBorderColor As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>Font, colours and text layout of a visual element.</summary>
    Public Class AppearanceObject
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property Image As Image
        Public ReadOnly Property Options As New AppearanceOptions()
        Public ReadOnly Property TextOptions As New TextOptions()
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""

        ''' <summary>Formats a value the way the column or editor shows it.</summary>
        Public Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If FormatType <> FormatType.None AndAlso FormatString <> "" AndAlso TypeOf value Is IFormattable Then
                If FormatString.Contains("{") Then Return String.Format(FormatString, value)
                Return DirectCast(value, IFormattable).ToString(FormatString, Nothing)
            End If
            Return value.ToString()
        End Function
    End Class

    ''' <summary>The images of an ImageCollection as stored in a form's resources.</summary>
    <Serializable()>
    Public Class ImageCollectionStreamer
        Implements ISerializable
        Public ReadOnly Property Images As New List(Of Image)
        Public Sub New()
        End Sub
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            For Each entry As SerializationEntry In info
                If TypeOf entry.Value Is Byte() Then
                    Using ms As New IO.MemoryStream(DirectCast(entry.Value, Byte()))
                        Images.Add(New Bitmap(ms))
                    End Using
                End If
            Next
        End Sub
        Public Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
            For i As Integer = 0 To Images.Count - 1
                Using ms As New IO.MemoryStream()
                    Images(i).Save(ms, Imaging.ImageFormat.Png)
                    info.AddValue("Image" & i, ms.ToArray())
                End Using
            Next
        End Sub
    End Class

    ''' <summary>A list of images that bar items and editors pick by index.</summary>
    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_list As New ImageList()

        Public Sub New()
            m_list.ColorDepth = ColorDepth.Depth32Bit
        End Sub
        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ImageSize As Size
            Get
                Return m_list.ImageSize
            End Get
            Set(ByVal value As Size)
                m_list.ImageSize = value
            End Set
        End Property

        Public Property ImageStream As ImageCollectionStreamer
            Get
                Dim s As New ImageCollectionStreamer()
                For Each img As Image In m_list.Images
                    s.Images.Add(img)
                Next
                Return s
            End Get
            Set(ByVal value As ImageCollectionStreamer)
                m_list.Images.Clear()
                If value IsNot Nothing Then
                    For Each img As Image In value.Images
                        m_list.Images.Add(img)
                    Next
                End If
            End Set
        End Property

        Public ReadOnly Property Images As ImageList.ImageCollection
            Get
                Return m_list.Images
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.Data

    Public Enum UnboundColumnType
        Bound
        [Integer]
        [Decimal]
        [DateTime]
        [String]
        [Boolean]
        [Object]
    End Enum

    Public Enum SummaryItemType
        None
        Sum
        Min
        Max
        Count
        Average
        Custom
    End Enum

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

End Namespace

Namespace DevExpress.Skins

    ''' <summary>
    ''' EnableFormSkins does nothing here, while in DevExpress it makes forms draw their title bars
    ''' and borders with the current skin.
    ''' </summary>
    Public NotInheritable Class SkinManager
        ''' <summary>Skins are looks only; nothing to switch on.</summary>
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        ''' <summary>
        ''' SkinName is only stored and changes no control here, unlike DevExpress, where the
        ''' default look and feel applies the named skin across the application.
        ''' </summary>
        Public Property SkinName As String = ""
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

End Namespace
