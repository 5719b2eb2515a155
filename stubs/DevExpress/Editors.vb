' Stands in for DevExpress WinForms: DevExpress.XtraEditors (XtraForm, XtraMessageBox and the editors), built on the nearest Windows Forms controls.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default]
        MiddleCenter
        MiddleLeft
        MiddleRight
        TopCenter
        BottomCenter
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Class XtraForm
        Inherits Form

        ''' <summary>
        ''' LookAndFeel and Appearance are fresh objects that this class never reads, so skin and
        ''' appearance settings on the form change nothing; DevExpress paints the form with them.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public ReadOnly Property Appearance As New AppearanceObject()

        Private m_tabbedParent As Form

        ''' <summary>The MDI parent; under a parent with an XtraTabbedMdiManager the form is shown as one of its tabs.</summary>
        Public Shadows Property MdiParent As Form
            Get
                Return If(m_tabbedParent, MyBase.MdiParent)
            End Get
            Set(ByVal value As Form)
                Dim mgr As XtraTabbedMdi.XtraTabbedMdiManager = XtraTabbedMdi.XtraTabbedMdiManager.ManagerOf(value)
                If mgr Is Nothing Then
                    m_tabbedParent = Nothing
                    MyBase.MdiParent = value
                Else
                    m_tabbedParent = value
                    mgr.AddChild(Me)
                End If
            End Set
        End Property

        Public Property BackgroundImageStore As Image
            Get
                Return BackgroundImage
            End Get
            Set(ByVal value As Image)
                BackgroundImage = value
            End Set
        End Property

        Public Property BackgroundImageLayoutStore As ImageLayout
            Get
                Return BackgroundImageLayout
            End Get
            Set(ByVal value As ImageLayout)
                BackgroundImageLayout = value
            End Set
        End Property
    End Class

    Public NotInheritable Class XtraMessageBox
        ''' <summary>
        ''' Every overload passes straight to the Windows Forms MessageBox, so the user sees the
        ''' standard system dialog; DevExpress draws its own skinned message box.
        ''' </summary>
        Public Shared Function Show(ByVal text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
        Public Shared Function Show(ByVal text As String, ByVal caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function
    End Class

    ''' <summary>Applies the font and colours an Appearance sets to a control.</summary>
    Friend Module AppearanceApplier
        Friend Sub Apply(ByVal app As AppearanceObject, ByVal ctl As Control)
            If app.Font IsNot Nothing Then ctl.Font = app.Font
            If Not app.ForeColor.IsEmpty Then ctl.ForeColor = app.ForeColor
            If Not app.BackColor.IsEmpty Then ctl.BackColor = app.BackColor
        End Sub
    End Module

    Public Class SimpleButton
        Inherits Button

        ''' <summary>
        ''' StyleController and ImageLocation are only stored here; DevExpress applies the
        ''' controller's appearance and places the image by ImageLocation.
        ''' </summary>
        Public Property StyleController As Object
        Public Property ImageLocation As ImageLocation
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            AppearanceApplier.Apply(Appearance, Me)
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Private m_sizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default

        Public Sub New()
            AutoSize = True
        End Sub

        Public Property StyleController As Object
        Public ReadOnly Property Appearance As New AppearanceObject()

        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return m_sizeMode
            End Get
            Set(ByVal value As LabelAutoSizeMode)
                m_sizeMode = value
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
                FitHeight()
            End Set
        End Property

        Private Sub FitHeight()
            If m_sizeMode = LabelAutoSizeMode.Vertical AndAlso Width > 0 Then
                Height = TextRenderer.MeasureText(Text, Font, New Size(Width, Integer.MaxValue), TextFormatFlags.WordBreak).Height + 2
            End If
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            FitHeight()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            AppearanceApplier.Apply(Appearance, Me)
            If Appearance.TextOptions.HAlignment = HorzAlignment.Center Then TextAlign = ContentAlignment.MiddleCenter
            FitHeight()
        End Sub
    End Class

    ''' <summary>A one-line text editor; EditValue is its text.</summary>
    Public Class TextEdit
        Inherits TextBox

        Protected m_props As RepositoryItemTextEdit
        Private m_value As Object

        Public Sub New()
            m_props = CreateProperties()
            AddHandler m_props.Changed, AddressOf ApplyProperties
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit()
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return m_props
            End Get
        End Property

        Public Property StyleController As Object

        Public Event EditValueChanged As EventHandler

        Protected Overridable Sub ApplyProperties(ByVal sender As Object, ByVal e As EventArgs)
            MyBase.ReadOnly = m_props.ReadOnly OrElse m_props.TextEditStyle = TextEditStyles.DisableTextEditor
            MyBase.PasswordChar = m_props.PasswordChar
            AppearanceApplier.Apply(m_props.Appearance, Me)
        End Sub

        ''' <summary>The edited value: the value last given, shown through the display format, or the text typed.</summary>
        Public Property EditValue As Object
            Get
                Return m_value
            End Get
            Set(ByVal value As Object)
                m_value = value
                Dim s As String = m_props.DisplayFormat.GetDisplayText(value)
                If MyBase.Text <> s Then
                    m_settingText = True
                    MyBase.Text = s
                    m_settingText = False
                End If
                ' EditValueChanged is raised on every set, even when the new value equals the old
                ' one; DevExpress raises it only when the value actually changes.
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private m_settingText As Boolean

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If Not m_settingText Then
                m_value = MyBase.Text
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End If
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            ScrollBars = Windows.Forms.ScrollBars.Vertical
            WordWrap = True
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemMemoEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(m_props, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    ''' <summary>A text editor with buttons at its right edge that raise ButtonClick, then Click on the editor.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Private ReadOnly m_buttons As New List(Of Button)

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(m_props, RepositoryItemButtonEdit)
            End Get
        End Property

        Public Event ButtonClick As ButtonPressedEventHandler

        Protected Overrides Sub ApplyProperties(ByVal sender As Object, ByVal e As EventArgs)
            MyBase.ApplyProperties(sender, e)
            For Each b As Button In m_buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            m_buttons.Clear()
            ' Each visible button goes at the right edge and stays clickable whatever
            ' EditorButton.Enabled says; DevExpress disables such buttons and can put them at the
            ' left.
            For Each eb As EditorButton In Properties.Buttons
                If Not eb.Visible Then Continue For
                Dim b As New Button()
                b.Width = If(eb.Width > 0, eb.Width, 20)
                b.FlatStyle = FlatStyle.Flat
                b.FlatAppearance.BorderSize = 1
                b.Padding = Windows.Forms.Padding.Empty
                b.Font = New Font(Font.FontFamily, 7)
                b.BackColor = SystemColors.Control
                b.Text = If(eb.Caption <> "", eb.Caption, If(eb.Kind = ButtonPredefines.Combo, "v", "..."))
                If eb.Image IsNot Nothing Then b.Image = eb.Image : b.Text = ""
                b.Tag = eb
                b.Cursor = Cursors.Default
                AddHandler b.Click, Sub(s As Object, a As EventArgs)
                                        RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(DirectCast(DirectCast(s, Button).Tag, EditorButton)))
                                        OnClick(a)
                                    End Sub
                m_buttons.Add(b)
                Controls.Add(b)
            Next
            PlaceButtons()
        End Sub

        ''' <summary>Puts the buttons side by side at the right edge, full height.</summary>
        Private Sub PlaceButtons()
            Dim x As Integer = ClientSize.Width
            For Each b As Button In m_buttons
                x -= b.Width
                b.SetBounds(x, 0, b.Width, ClientSize.Height)
            Next
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            PlaceButtons()
        End Sub
    End Class

    ''' <summary>A date editor; EditValue is Nothing until a date is chosen.</summary>
    Public Class DateEdit
        Inherits DateTimePicker

        Private ReadOnly m_props As New RepositoryItemDateEdit()
        Private m_value As Object
        Private m_setting As Boolean

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            CustomFormat = " "
            AddHandler m_props.Changed, Sub(s As Object, e As EventArgs) AppearanceApplier.Apply(m_props.Appearance, Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return m_props
            End Get
        End Property

        Public Property StyleController As Object

        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                Return m_value
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull OrElse (TypeOf value Is String AndAlso CStr(value) = "") Then
                    m_value = Nothing
                Else
                    m_value = CDate(value)
                End If
                ShowValue()
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Shows the value, or an empty box when there is none.</summary>
        Private Sub ShowValue()
            If m_value Is Nothing Then
                CustomFormat = " "
            Else
                Dim d As Date = CDate(m_value)
                CustomFormat = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
                m_setting = True
                If d >= MinDate AndAlso d <= MaxDate Then Value = d
                m_setting = False
            End If
        End Sub

        ''' <summary>The chosen date, or DateTime.MinValue when none is chosen.</summary>
        Public Property DateTime As Date
            Get
                If m_value Is Nothing Then Return Date.MinValue
                Return CDate(m_value)
            End Get
            Set(ByVal value As Date)
                EditValue = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If m_value Is Nothing Then Return ""
                Return CDate(m_value).ToShortDateString()
            End Get
            Set(ByVal value As String)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            ShowValue()
        End Sub

        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            MyBase.OnValueChanged(e)
            If Not m_setting Then EditValue = Value.Date
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Delete Then EditValue = Nothing
        End Sub

        ''' <summary>A date picked from the calendar counts even when it is the date the picker already held.</summary>
        Protected Overrides Sub OnCloseUp(ByVal eventargs As EventArgs)
            MyBase.OnCloseUp(eventargs)
            If m_value Is Nothing Then EditValue = Value.Date
        End Sub
    End Class

    ''' <summary>A drop-down list of Properties.Items.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Private ReadOnly m_props As New RepositoryItemComboBox()

        Public Sub New()
            AddHandler m_props.Changed, AddressOf ApplyProperties
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return m_props
            End Get
        End Property

        Public Property StyleController As Object

        Public Event EditValueChanged As EventHandler

        Private Sub ApplyProperties(ByVal sender As Object, ByVal e As EventArgs)
            DropDownStyle = If(m_props.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            Dim sel As Object = SelectedItem
            BeginUpdate()
            Items.Clear()
            For Each o As Object In m_props.Items
                Items.Add(o)
            Next
            If sel IsNot Nothing Then SelectedIndex = Items.IndexOf(sel)
            EndUpdate()
            AppearanceApplier.Apply(m_props.Appearance, Me)
        End Sub

        Public Property EditValue As Object
            Get
                If SelectedItem IsNot Nothing Then Return SelectedItem
                Return Text
            End Get
            Set(ByVal value As Object)
                Dim i As Integer = If(value Is Nothing, -1, Items.IndexOf(value))
                If i < 0 AndAlso value IsNot Nothing Then
                    For j As Integer = 0 To Items.Count - 1
                        If Items(j).ToString() = value.ToString() Then i = j : Exit For
                    Next
                End If
                If i >= 0 OrElse DropDownStyle = ComboBoxStyle.DropDownList Then
                    SelectedIndex = i
                Else
                    Text = If(value Is Nothing, "", value.ToString())
                End If
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If Properties.IsLoading Then Return
            MyBase.OnSelectedIndexChanged(e)
            If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>One row of a LookUpEdit's list: the text shown and the value returned.</summary>
    Friend Class LookUpRow
        Public ReadOnly Display As String
        Public ReadOnly Value As Object
        Public ReadOnly Row As Object
        Public Sub New(ByVal display As String, ByVal value As Object, ByVal row As Object)
            Me.Display = display
            Me.Value = value
            Me.Row = row
        End Sub
        Public Overrides Function ToString() As String
            Return Display
        End Function
    End Class

    ''' <summary>Reads member values of list rows (DataRowView, entities, anonymous objects).</summary>
    Friend Module MemberReader
        Friend Function GetValue(ByVal row As Object, ByVal member As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(member) Then Return row
            Dim obj As Object = row
            For Each part As String In member.Split("."c)
                If obj Is Nothing Then Return Nothing
                Dim pd As PropertyDescriptor = TypeDescriptor.GetProperties(obj).Find(part, True)
                If pd Is Nothing Then Return Nothing
                obj = pd.GetValue(obj)
            Next
            Return obj
        End Function
    End Module

    ''' <summary>A drop-down list of Properties.DataSource; EditValue is the ValueMember of the chosen row.</summary>
    Public Class LookUpEdit
        Inherits ComboBox

        Private ReadOnly m_props As New RepositoryItemLookUpEdit()
        Private m_boundList As IBindingList
        Private m_filling As Boolean

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            DrawMode = DrawMode.OwnerDrawFixed
            AddHandler m_props.Changed, AddressOf Fill
        End Sub

        ''' <summary>Draws the rows' display text, and NullText while nothing is chosen.</summary>
        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            Dim text As String = If(e.Index >= 0, Items(e.Index).ToString(), m_props.NullText)
            Dim color As Color = If(e.Index >= 0, e.ForeColor, SystemColors.GrayText)
            TextRenderer.DrawText(e.Graphics, text, e.Font, e.Bounds, color, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            e.DrawFocusRectangle()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return m_props
            End Get
        End Property

        Public Property StyleController As Object

        Public Event EditValueChanged As EventHandler

        ''' <summary>
        ''' Each row shows only its DisplayMember text in a plain drop-down; DevExpress shows the
        ''' lookup columns in a grid popup.
        ''' </summary>
        Private Sub Fill(ByVal sender As Object, ByVal e As EventArgs)
            Dim oldValue As Object = EditValue
            If m_boundList IsNot Nothing Then RemoveHandler m_boundList.ListChanged, AddressOf Fill
            m_boundList = TryCast(m_props.DataSource, IBindingList)
            If m_boundList IsNot Nothing Then AddHandler m_boundList.ListChanged, AddressOf Fill
            m_filling = True
            BeginUpdate()
            Items.Clear()
            Dim list As IList = If(m_props.DataSource Is Nothing, Nothing, ListBindingHelper.GetList(m_props.DataSource))
            If TypeOf list Is IList Then
                For Each row As Object In list
                    Dim disp As Object = MemberReader.GetValue(row, m_props.DisplayMember)
                    Items.Add(New LookUpRow(If(disp Is Nothing, "", disp.ToString()), MemberReader.GetValue(row, m_props.ValueMember), row))
                Next
            End If
            EndUpdate()
            m_filling = False
            SelectValue(oldValue)
        End Sub

        Private Sub SelectValue(ByVal value As Object)
            Dim idx As Integer = -1
            If value IsNot Nothing Then
                For i As Integer = 0 To Items.Count - 1
                    If Object.Equals(DirectCast(Items(i), LookUpRow).Value, value) OrElse
                       (DirectCast(Items(i), LookUpRow).Value IsNot Nothing AndAlso DirectCast(Items(i), LookUpRow).Value.ToString() = value.ToString()) Then
                        idx = i
                        Exit For
                    End If
                Next
            End If
            SelectedIndex = idx
        End Sub

        ''' <summary>The ValueMember of the chosen row; Nothing until one is chosen.</summary>
        Public Property EditValue As Object
            Get
                Dim r As LookUpRow = TryCast(SelectedItem, LookUpRow)
                If r Is Nothing Then Return Nothing
                Return r.Value
            End Get
            Set(ByVal value As Object)
                ' A value with no matching row leaves nothing selected, so EditValue then reads
                ' back as Nothing, also when it was set before the DataSource; DevExpress
                ' LookUpEdit keeps the EditValue it was given even without a matching row.
                SelectValue(value)
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If Properties.IsLoading Then Return
            MyBase.OnSelectedIndexChanged(e)
            If Not m_filling AndAlso Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Private ReadOnly m_props As New RepositoryItemCheckEdit()

        Public Sub New()
            AddHandler m_props.Changed, Sub(s As Object, e As EventArgs)
                                            Text = m_props.Caption
                                            AutoCheck = Not m_props.ReadOnly
                                            AppearanceApplier.Apply(m_props.Appearance, Me)
                                        End Sub
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return m_props
            End Get
        End Property

        Public Property StyleController As Object

        Public Event EditValueChanged As EventHandler

        ''' <summary>
        ''' EditValue here is always the Boolean Checked, and Nothing or DBNull unchecks the box;
        ''' DevExpress compares EditValue with the ValueChecked and ValueUnchecked settings.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(ByVal value As Object)
                Checked = value IsNot Nothing AndAlso Not TypeOf value Is DBNull AndAlso CBool(value)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            If Properties.IsLoading Then Return
            MyBase.OnCheckedChanged(e)
            If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A group of radio buttons, one per item in Properties.Items.</summary>
    Public Class RadioGroup
        Inherits Panel

        Private ReadOnly m_props As New RepositoryItemRadioGroup()
        Private ReadOnly m_radios As New List(Of RadioButton)
        Private m_value As Object
        Private m_index As Integer = -1

        Public Sub New()
            AddHandler m_props.Changed, AddressOf BuildButtons
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return m_props
            End Get
        End Property

        Public Property StyleController As Object

        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler

        Private Sub BuildButtons(ByVal sender As Object, ByVal e As EventArgs)
            SuspendLayout()
            For Each r As RadioButton In m_radios
                Controls.Remove(r)
                r.Dispose()
            Next
            m_radios.Clear()
            If m_index >= m_props.Items.Count Then m_index = -1
            If m_index < 0 Then m_index = IndexOfValue(m_value)
            For i As Integer = 0 To m_props.Items.Count - 1
                Dim r As New RadioButton()
                r.Text = m_props.Items(i).Description
                r.Tag = i
                r.Checked = (i = m_index)
                r.Enabled = m_props.Items(i).Enabled AndAlso Not m_props.ReadOnly
                AddHandler r.CheckedChanged, AddressOf Radio_CheckedChanged
                m_radios.Add(r)
                Controls.Add(r)
            Next
            ArrangeButtons()
            ResumeLayout()
        End Sub

        Private Sub ArrangeButtons()
            Dim n As Integer = m_radios.Count
            If n = 0 Then Return
            Dim rowH As Integer = 22
            If Height >= n * rowH Then
                For i As Integer = 0 To n - 1
                    m_radios(i).SetBounds(4, 2 + i * Math.Max(rowH, (Height - 4) \ n), Math.Max(20, Width - 8), rowH)
                Next
            Else
                Dim w As Integer = Math.Max(20, (Width - 8) \ n)
                For i As Integer = 0 To n - 1
                    m_radios(i).SetBounds(4 + i * w, Math.Max(0, (Height - rowH) \ 2), w, rowH)
                Next
            End If
        End Sub

        Protected Overrides Sub OnResize(ByVal eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            ArrangeButtons()
        End Sub

        Private Sub Radio_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim r As RadioButton = DirectCast(sender, RadioButton)
            If r.Checked Then SelectedIndex = CInt(r.Tag)
        End Sub

        ''' <summary>The chosen item; -1 when none is.</summary>
        Public Property SelectedIndex As Integer
            Get
                Return m_index
            End Get
            Set(ByVal value As Integer)
                If value < -1 OrElse value >= m_props.Items.Count OrElse value = m_index Then Return
                m_index = value
                m_value = If(value >= 0, m_props.Items(value).Value, Nothing)
                Changed()
            End Set
        End Property

        ''' <summary>The value of the chosen item; it may be set before the items are there.</summary>
        Public Property EditValue As Object
            Get
                Return m_value
            End Get
            Set(ByVal value As Object)
                If Object.Equals(value, m_value) AndAlso m_index >= 0 Then Return
                m_value = value
                Dim idx As Integer = IndexOfValue(value)
                Dim indexChanged As Boolean = (idx <> m_index)
                m_index = idx
                Changed(indexChanged)
            End Set
        End Property

        Private Function IndexOfValue(ByVal value As Object) As Integer
            For i As Integer = 0 To m_props.Items.Count - 1
                If Object.Equals(m_props.Items(i).Value, value) Then Return i
            Next
            Return -1
        End Function

        Private Sub Changed(Optional ByVal indexChanged As Boolean = True)
            For i As Integer = 0 To m_radios.Count - 1
                m_radios(i).Checked = (i = m_index)
            Next
            If m_props.IsLoading Then Return
            If indexChanged Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A checked list; bound through DataSource/DisplayMember/ValueMember like a ListBox.</summary>
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize

        Private Sub BeginInitList() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInitList() Implements ISupportInitialize.EndInit
        End Sub

        Public Property StyleController As Object
        ''' <summary>
        ''' IncrementalSearch and SortOrder are only stored, so items are neither searched as the
        ''' user types nor sorted, unlike in DevExpress.
        ''' </summary>
        Public Property IncrementalSearch As Boolean
        Public Property SortOrder As SortOrder

        ''' <summary>Only single selection is possible in a checked list.</summary>
        Public Shadows Property SelectionMode As SelectionMode
            Get
                Return MyBase.SelectionMode
            End Get
            Set(ByVal value As SelectionMode)
                MyBase.SelectionMode = If(value = SelectionMode.None, SelectionMode.None, SelectionMode.One)
            End Set
        End Property

        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Function GetItemValue(ByVal index As Integer) As Object
            Dim item As Object = Items(index)
            If String.IsNullOrEmpty(ValueMember) Then Return item
            Return MemberReader.GetValue(item, ValueMember)
        End Function

        ''' <summary>Binds the data source now, even before the control sits on a shown form.</summary>
        Public Sub ForceInitialize()
            If BindingContext Is Nothing Then BindingContext = New BindingContext()
        End Sub
    End Class

    ''' <summary>
    ''' Clicking the link opens nothing in this stub; DevExpress HyperLinkEdit starts the link when
    ''' it is clicked.
    ''' </summary>
    Public Class HyperLinkEdit
        Inherits LinkLabel

        Private ReadOnly m_props As New RepositoryItemHyperLinkEdit()

        Public ReadOnly Property Properties As RepositoryItemHyperLinkEdit
            Get
                Return m_props
            End Get
        End Property

        Public Property StyleController As Object

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = If(value Is Nothing, "", value.ToString())
            End Set
        End Property
    End Class

    Public Class PictureEdit
        Inherits PictureBox

        Private ReadOnly m_props As New RepositoryItemPictureEdit()

        Public Sub New()
            AddHandler m_props.Changed, Sub(s As Object, e As EventArgs)
                                            ' Clip and Squeeze both fall to CenterImage;
                                            ' DevExpress Squeeze shrinks a picture larger than the
                                            ' control to fit, which CenterImage does not.
                                            SizeMode = If(m_props.SizeMode = PictureSizeMode.Stretch, PictureBoxSizeMode.StretchImage,
                                                          If(m_props.SizeMode = PictureSizeMode.Zoom, PictureBoxSizeMode.Zoom, PictureBoxSizeMode.CenterImage))
                                        End Sub
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return m_props
            End Get
        End Property

        Public Property StyleController As Object

        Public Event EditValueChanged As EventHandler

        ''' <summary>The picture shown: an Image or the bytes of one.</summary>
        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(ByVal value As Object)
                If TypeOf value Is Byte() Then
                    Image = Image.FromStream(New IO.MemoryStream(DirectCast(value, Byte())))
                Else
                    Image = TryCast(value, Image)
                End If
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class MarqueeProgressBarControl
        Inherits ProgressBar

        Private ReadOnly m_props As New RepositoryItemMarqueeProgressBar()
        Private m_value As Object

        Public Sub New()
            Style = ProgressBarStyle.Marquee
            AddHandler m_props.Changed, Sub(s As Object, e As EventArgs) MarqueeAnimationSpeed = m_props.MarqueeAnimationSpeed
        End Sub

        Public ReadOnly Property Properties As RepositoryItemMarqueeProgressBar
            Get
                Return m_props
            End Get
        End Property

        Public Property StyleController As Object

        Public Event EditValueChanged As EventHandler

        ''' <summary>The title shown on the bar.</summary>
        Public Property EditValue As Object
            Get
                Return m_value
            End Get
            Set(ByVal value As Object)
                m_value = value
                ' The Windows Forms ProgressBar does not paint its Text, so the title never
                ' appears here; DevExpress draws it on the bar when ShowTitle is set.
                Text = If(value Is Nothing, "", value.ToString())
                Invalidate()
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class SplitContainerControl
        Inherits SplitContainer
        Implements ISupportInitialize

        Private Sub BeginInitSplit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInitSplit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(ByVal value As Integer)
                If value > 0 Then SplitterDistance = value
            End Set
        End Property

        ''' <summary>True puts the panels side by side.</summary>
        Public Property Horizontal As Boolean
            Get
                Return Orientation = Windows.Forms.Orientation.Vertical
            End Get
            Set(ByVal value As Boolean)
                Orientation = If(value, Windows.Forms.Orientation.Vertical, Windows.Forms.Orientation.Horizontal)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph
        Combo
        Ellipsis
        Close
        OK
        Delete
        Search
        Plus
        Minus
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum TextEditStyles
        Standard
        HideTextEditor
        DisableTextEditor
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default]
        Buffered
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        Squeeze
    End Enum

    Public Enum ShowDropDown
        Never
        SingleClick
        DoubleClick
    End Enum

    ''' <summary>A button of a ButtonEdit or its repository item.</summary>
    Public Class EditorButton
        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property ImageLocation As ImageLocation
        Public Property Image As Image
        Public Property Appearance As AppearanceObject = New AppearanceObject()
        Public Property Tag As Object

        Public Sub New()
        End Sub
        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        ''' <summary>
        ''' isLeft, shortcut, toolTip, superTip and enableImageTransparency are taken but dropped in
        ''' this stub, whereas DevExpress uses them for button side, shortcut key and tooltips.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean, ByVal visible As Boolean,
                       ByVal isLeft As Boolean, ByVal imageLocation As ImageLocation, ByVal image As Image, ByVal shortcut As KeyShortcut,
                       ByVal appearance As AppearanceObject, ByVal toolTip As String, ByVal tag As Object, ByVal superTip As Object, ByVal enableImageTransparency As Boolean)
            Me.Kind = kind
            Me.Caption = caption
            Me.Width = width
            Me.Enabled = enabled
            Me.Visible = visible
            Me.ImageLocation = imageLocation
            Me.Image = image
            If appearance IsNot Nothing Then Me.Appearance = appearance
            Me.Tag = tag
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(ByVal button As EditorButton)
            Me.Button = button
        End Sub
    End Class

    Public Delegate Sub ButtonPressedEventHandler(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)

    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True
        Public Sub New(ByVal value As Object, ByVal description As String)
            Me.Value = value
            Me.Description = description
        End Sub
    End Class

    Public Class LookUpColumnInfo
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True
        Public Property Alignment As HorzAlignment
        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As FormatType,
                       ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As HorzAlignment)
            Me.FieldName = fieldName
            Me.Caption = caption
            Me.Width = width
            Me.FormatType = formatType
            Me.FormatString = formatString
            Me.Visible = visible
            Me.Alignment = alignment
        End Sub
    End Class

    ''' <summary>A list that tells its owner when it changes.</summary>
    Public Class NotifyingCollection(Of T)
        Inherits Collections.ObjectModel.Collection(Of T)

        Friend Event Changed As EventHandler

        Public Sub AddRange(ByVal items As IEnumerable(Of T))
            For Each it As T In items
                MyBase.InsertItem(Count, it)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits NotifyingCollection(Of EditorButton)
    End Class

    Public Class RadioGroupItemCollection
        Inherits NotifyingCollection(Of RadioGroupItem)
    End Class

    Public Class ComboBoxItemCollection
        Inherits NotifyingCollection(Of Object)
        Public Shadows Sub AddRange(ByVal items As ICollection)
            MyBase.AddRange(items.Cast(Of Object)())
        End Sub
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits NotifyingCollection(Of LookUpColumnInfo)
    End Class

End Namespace
