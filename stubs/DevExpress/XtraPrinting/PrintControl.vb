' Stands in for DevExpress XtraPrinting: the print preview control that shows a PrintingSystem's pages and runs its commands.
Namespace DevExpress.XtraPrinting.Control

    ''' <summary>
    ''' Shows the pages of its PrintingSystem one under another, with a tool strip for Print,
    ''' Quick Print, Page Setup and zoom. A click on a page raises the clicked report control's
    ''' PreviewClick.
    ''' </summary>
    Public Class PrintControl
        Inherits System.Windows.Forms.UserControl
        Implements IPrintControl

        Private mPrintingSystem As PrintingSystem
        Private ReadOnly tools As New ToolStrip()
        Private ReadOnly lblPages As New ToolStripLabel()
        Private ReadOnly view As New PageView()
        Private zoom As Single = 1.0F
        Private Const Gap As Integer = 16
        Private ReadOnly cache As New Dictionary(Of Page, Bitmap)

        Private Class PageView
            Inherits Panel
            Public Sub New()
                DoubleBuffered = True
                AutoScroll = True
                BackColor = Color.FromArgb(128, 128, 128)
                SetStyle(ControlStyles.Selectable, True)
            End Sub

            ''' <summary>Takes the focus under the mouse, so the wheel scrolls the pages.</summary>
            Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
                Focus()
                MyBase.OnMouseEnter(e)
            End Sub
        End Class

        Public Sub New()
            tools.Items.Add(New ToolStripButton("Print...", Nothing, Sub() Execute(PrintingSystemCommand.Print)))
            tools.Items.Add(New ToolStripButton("Quick Print", Nothing, Sub() Execute(PrintingSystemCommand.PrintDirect)))
            tools.Items.Add(New ToolStripButton("Page Setup...", Nothing, Sub() Execute(PrintingSystemCommand.PageSetup)))
            tools.Items.Add(New ToolStripSeparator())
            tools.Items.Add(New ToolStripButton("Zoom In", Nothing, Sub() SetZoom(zoom * 1.25F)))
            tools.Items.Add(New ToolStripButton("Zoom Out", Nothing, Sub() SetZoom(zoom / 1.25F)))
            tools.Items.Add(lblPages)
            view.Dock = DockStyle.Fill
            Controls.Add(view)
            Controls.Add(tools)
            AddHandler view.Paint, AddressOf PaintPages
            AddHandler view.MouseClick, AddressOf ClickPage
        End Sub

        Public Property PrintingSystem As PrintingSystem Implements IPrintControl.PrintingSystem
            Get
                Return mPrintingSystem
            End Get
            Set(ByVal value As PrintingSystem)
                ' The control of a closed preview is disposed and takes no document.
                If IsDisposed Then Throw New ObjectDisposedException(Name)
                If mPrintingSystem IsNot Nothing Then RemoveHandler mPrintingSystem.Pages.Changed, AddressOf PagesChanged
                mPrintingSystem = value
                If value IsNot Nothing Then AddHandler value.Pages.Changed, AddressOf PagesChanged
                PagesChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub Execute(ByVal command As PrintingSystemCommand)
            If mPrintingSystem IsNot Nothing Then mPrintingSystem.ExecuteCommand(command, Me)
        End Sub

        Private Sub SetZoom(ByVal value As Single)
            zoom = Math.Max(0.25F, Math.Min(4.0F, value))
            PagesChanged(Me, EventArgs.Empty)
        End Sub

        Private ReadOnly Property ViewScale As Single
            Get
                Return zoom * 0.96F
            End Get
        End Property

        Private Sub PagesChanged(ByVal sender As Object, ByVal e As EventArgs)
            For Each b As Bitmap In cache.Values
                b.Dispose()
            Next
            cache.Clear()
            Dim w As Single = 0, h As Single = Gap
            Dim count As Integer = 0
            If mPrintingSystem IsNot Nothing Then
                count = mPrintingSystem.Pages.Count
                For Each p As Page In mPrintingSystem.Pages
                    w = Math.Max(w, p.Width * ViewScale)
                    h += p.Height * ViewScale + Gap
                Next
            End If
            lblPages.Text = count & If(count = 1, " page", " pages")
            view.AutoScrollMinSize = New Size(CInt(w) + 2 * Gap, CInt(h))
            view.Invalidate()
        End Sub

        ''' <summary>Top-left of each page in the view's scrolled client coordinates.</summary>
        Private Iterator Function PagePlaces() As IEnumerable(Of KeyValuePair(Of Integer, Rectangle))
            If mPrintingSystem Is Nothing Then Return
            Dim y As Single = Gap + view.AutoScrollPosition.Y
            For i As Integer = 0 To mPrintingSystem.Pages.Count - 1
                Dim p As Page = mPrintingSystem.Pages(i)
                Dim pw As Integer = CInt(p.Width * ViewScale), ph As Integer = CInt(p.Height * ViewScale)
                Dim x As Integer = Math.Max(Gap, (view.ClientSize.Width - pw) \ 2) + view.AutoScrollPosition.X
                Yield New KeyValuePair(Of Integer, Rectangle)(i, New Rectangle(x, CInt(y), pw, ph))
                y += ph + Gap
            Next
        End Function

        Private Sub PaintPages(ByVal sender As Object, ByVal e As PaintEventArgs)
            For Each place As KeyValuePair(Of Integer, Rectangle) In PagePlaces()
                Dim r As Rectangle = place.Value
                If Not r.IntersectsWith(e.ClipRectangle) Then Continue For
                e.Graphics.DrawImageUnscaled(PageBitmap(place.Key, r.Size), r.Location)
                e.Graphics.DrawRectangle(Pens.Black, r)
            Next
        End Sub

        Private Function PageBitmap(ByVal index As Integer, ByVal size As Size) As Bitmap
            Dim p As Page = mPrintingSystem.Pages(index)
            Dim bmp As Bitmap = Nothing
            If cache.TryGetValue(p, bmp) Then Return bmp
            bmp = New Bitmap(Math.Max(1, size.Width), Math.Max(1, size.Height))
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.PageUnit = GraphicsUnit.Pixel
                g.ScaleTransform(ViewScale, ViewScale)
                g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
                Dim n, c As Integer
                mPrintingSystem.GetNumbering(index, n, c)
                p.Draw(g, n, c)
            End Using
            cache(p) = bmp
            Return bmp
        End Function

        Private Sub ClickPage(ByVal sender As Object, ByVal e As MouseEventArgs)
            For Each place As KeyValuePair(Of Integer, Rectangle) In PagePlaces()
                If place.Value.Contains(e.Location) Then
                    Dim pt As New PointF((e.X - place.Value.X) / ViewScale, (e.Y - place.Value.Y) / ViewScale)
                    Dim hit As PageItem = mPrintingSystem.Pages(place.Key).HitTest(pt)
                    If hit IsNot Nothing Then DirectCast(hit.Source, DevExpress.XtraReports.UI.XRControl).RaisePreviewClick(New DevExpress.XtraReports.UI.PreviewMouseEventArgs())
                    Return
                End If
            Next
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then PrintingSystem = Nothing
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
