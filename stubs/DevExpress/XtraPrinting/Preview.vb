' Stand-in for DevExpress.XtraPrinting.Preview (DevExpress WinForms suite): the control that shows a
' document's pages (PrintControl, DocumentViewer) and the print preview form around it.

Imports System.Windows.Forms

Namespace DevExpress.XtraPrinting

    ''' <summary>Something that has a document: a report or a link.</summary>
    Public Interface IDocumentSource
        ReadOnly Property PrintingSystemBase As PrintingSystemBase
    End Interface
End Namespace

' In the suite PrintControl is DevExpress.XtraPrinting.Control.PrintControl. A namespace named Control would hide
' WinForms' Control in the program's files that import DevExpress.XtraPrinting, so it is kept with the preview.
Namespace DevExpress.XtraPrinting.Preview

    ''' <summary>Shows the pages of a printing system one under the other, scrolled and zoomed.</summary>
    Public Class PrintControl
        Inherits System.Windows.Forms.UserControl

        Private Enum ZoomFit
            None
            PageWidth
            WholePage
        End Enum

        Private _ps As PrintingSystemBase
        Private _zoom As Single = 1.0F
        Private _fit As ZoomFit = ZoomFit.None
        Private ReadOnly _scroller As New Panel()
        Private ReadOnly _canvas As New PageCanvas(Me)
        Private ReadOnly _cache As New Dictionary(Of Page, Bitmap)
        Private Const Gap As Integer = 12

        Public Sub New()
            _scroller.Dock = DockStyle.Fill
            _scroller.AutoScroll = True
            _scroller.BackColor = Color.FromArgb(160, 160, 160)
            _scroller.Controls.Add(_canvas)
            Controls.Add(_scroller)
        End Sub

        Public Property PrintingSystem As PrintingSystemBase
            Get
                Return _ps
            End Get
            Set(value As PrintingSystemBase)
                If _ps IsNot Nothing Then RemoveHandler _ps.DocumentChanged, AddressOf OnDocumentChanged
                _ps = value
                If _ps IsNot Nothing Then
                    AddHandler _ps.DocumentChanged, AddressOf OnDocumentChanged
                    _ps.EnsureDocument()
                End If
                OnDocumentChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Zoom factor: 1 shows pages at their size on a 96 dpi screen.</summary>
        Public Property Zoom As Single
            Get
                Return _zoom
            End Get
            Set(value As Single)
                _fit = ZoomFit.None
                SetZoom(value)
            End Set
        End Property

        Private Sub SetZoom(value As Single)
            value = Math.Max(0.1F, Math.Min(10.0F, value))
            If Math.Abs(value - _zoom) < 0.0001F AndAlso _canvas.Height > 0 Then Return
            _zoom = value
            ClearCache()
            LayoutPages()
        End Sub

        Private Sub OnDocumentChanged(sender As Object, e As EventArgs)
            ClearCache()
            ApplyFit()
            LayoutPages()
        End Sub

        Friend ReadOnly Property PageList As IList(Of Page)
            Get
                If _ps Is Nothing Then Return New List(Of Page)
                Return _ps.Pages
            End Get
        End Property

        Private Function PixelSize(p As Page) As Size
            Return New Size(CInt(p.SizeF.Width / p.Dpi * 96 * _zoom), CInt(p.SizeF.Height / p.Dpi * 96 * _zoom))
        End Function

        ''' <summary>Places the canvas: pages centred, one under the other.</summary>
        Private Sub LayoutPages()
            Dim w As Integer = 0, h As Integer = Gap
            For Each p In PageList
                Dim s = PixelSize(p)
                w = Math.Max(w, s.Width)
                h += s.Height + Gap
            Next
            Dim avail = _scroller.ClientSize.Width
            If h > _scroller.ClientSize.Height AndAlso Not _scroller.VerticalScroll.Visible Then avail -= SystemInformation.VerticalScrollBarWidth
            Dim cw = If(w + Gap * 2 <= avail, avail, w + Gap * 2)
            _canvas.Bounds = New Rectangle(_scroller.AutoScrollPosition.X, _scroller.AutoScrollPosition.Y, cw, Math.Max(h, 1))
            _canvas.Invalidate()
        End Sub

        Private Sub ApplyFit()
            If _fit = ZoomFit.None OrElse PageList.Count = 0 Then Return
            Dim p = PageList(0)
            Dim wIn = p.SizeF.Width / p.Dpi, hIn = p.SizeF.Height / p.Dpi
            Dim availW = Math.Max(50, _scroller.ClientSize.Width - Gap * 2 - SystemInformation.VerticalScrollBarWidth)
            Dim availH = Math.Max(50, _scroller.ClientSize.Height - Gap * 2)
            Dim z As Single = CSng(availW / (wIn * 96))
            If _fit = ZoomFit.WholePage Then z = Math.Min(z, CSng(availH / (hIn * 96)))
            _zoom = Math.Max(0.1F, z)
            ClearCache()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            If _fit <> ZoomFit.None Then ApplyFit()
            LayoutPages()
        End Sub

        Private Sub ClearCache()
            For Each b In _cache.Values
                b.Dispose()
            Next
            _cache.Clear()
        End Sub

        Friend Sub PaintPages(g As Graphics, clip As Rectangle)
            Dim y As Integer = Gap
            For Each p In PageList
                Dim s = PixelSize(p)
                Dim x As Integer = (_canvas.Width - s.Width) \ 2
                Dim r As New Rectangle(x, y, s.Width, s.Height)
                If r.IntersectsWith(clip) Then
                    Dim bmp As Bitmap = Nothing
                    If Not _cache.TryGetValue(p, bmp) Then
                        bmp = p.ToBitmap(96 * _zoom)
                        _cache(p) = bmp
                    End If
                    g.FillRectangle(Brushes.DimGray, r.X + 3, r.Y + 3, r.Width, r.Height)
                    g.DrawImage(bmp, r)
                    g.DrawRectangle(Pens.Black, r)
                End If
                y += s.Height + Gap
            Next
        End Sub

        Public Overridable Sub ExecCommand(command As PrintingSystemCommand)
            ExecCommand(command, Nothing)
        End Sub

        Public Overridable Sub ExecCommand(command As PrintingSystemCommand, args As Object())
            Select Case command
                Case PrintingSystemCommand.ZoomToPageWidth
                    _fit = ZoomFit.PageWidth : ApplyFit() : LayoutPages()
                Case PrintingSystemCommand.ZoomToWholePage
                    _fit = ZoomFit.WholePage : ApplyFit() : LayoutPages()
                Case PrintingSystemCommand.ZoomIn
                    _fit = ZoomFit.None : SetZoom(_zoom * 1.25F)
                Case PrintingSystemCommand.ZoomOut
                    _fit = ZoomFit.None : SetZoom(_zoom / 1.25F)
                Case PrintingSystemCommand.Print
                    If _ps Is Nothing Then Return
                    Using dlg As New PrintDialog()
                        dlg.PrinterSettings = _ps.PrinterSettings
                        dlg.UseEXDialog = True
                        If dlg.ShowDialog(Me) = DialogResult.OK Then _ps.PrintPages(dlg.PrinterSettings.PrinterName)
                    End Using
                Case PrintingSystemCommand.PrintDirect
                    If _ps IsNot Nothing Then _ps.PrintPages("")
                Case PrintingSystemCommand.ExportPdf
                    If _ps Is Nothing Then Return
                    Using dlg As New SaveFileDialog()
                        dlg.Filter = "PDF (*.pdf)|*.pdf"
                        dlg.DefaultExt = "pdf"
                        If dlg.ShowDialog(Me) = DialogResult.OK Then _ps.ExportToPdf(dlg.FileName)
                    End Using
                Case PrintingSystemCommand.ClosePreview
                    Dim f = FindForm()
                    If f IsNot Nothing Then f.Close()
            End Select
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then ClearCache()
            MyBase.Dispose(disposing)
        End Sub

        Private Class PageCanvas
            Inherits System.Windows.Forms.Control

            Private ReadOnly _owner As PrintControl

            Public Sub New(owner As PrintControl)
                _owner = owner
                SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
                BackColor = Color.FromArgb(160, 160, 160)
            End Sub

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                _owner.PaintPages(e.Graphics, e.ClipRectangle)
            End Sub
        End Class
    End Class
    ''' <summary>Shows the document of a report, a link or a printing system.</summary>
    Public Class DocumentViewer
        Inherits PrintControl

        Private _source As Object

        Public Property IsMetric As Boolean

        Public Property DocumentSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                Dim ps = TryCast(value, PrintingSystemBase)
                If ps Is Nothing Then
                    Dim src = TryCast(value, IDocumentSource)
                    If src IsNot Nothing Then ps = src.PrintingSystemBase
                End If
                PrintingSystem = ps
            End Set
        End Property
    End Class

    ''' <summary>The print preview window: a tool bar (print, export, zoom) over the pages.</summary>
    Public Class PrintPreviewFormEx
        Inherits DevExpress.XtraEditors.XtraForm

        Private ReadOnly _viewer As New DocumentViewer()
        Private ReadOnly _bar As New ToolStrip()

        Public Sub New()
            Text = "Print Preview"
            Size = New Size(900, 700)
            StartPosition = FormStartPosition.CenterScreen
            _viewer.Dock = DockStyle.Fill
            AddButton("Print...", PrintingSystemCommand.Print)
            AddButton("Quick Print", PrintingSystemCommand.PrintDirect)
            AddButton("Export PDF...", PrintingSystemCommand.ExportPdf)
            _bar.Items.Add(New ToolStripSeparator())
            AddButton("Zoom In", PrintingSystemCommand.ZoomIn)
            AddButton("Zoom Out", PrintingSystemCommand.ZoomOut)
            AddButton("Page Width", PrintingSystemCommand.ZoomToPageWidth)
            AddButton("Whole Page", PrintingSystemCommand.ZoomToWholePage)
            _bar.Items.Add(New ToolStripSeparator())
            AddButton("Close", PrintingSystemCommand.ClosePreview)
            Controls.Add(_viewer)
            Controls.Add(_bar)
        End Sub

        Private Sub AddButton(text As String, command As PrintingSystemCommand)
            Dim b As New ToolStripButton(text)
            AddHandler b.Click, Sub() _viewer.ExecCommand(command)
            _bar.Items.Add(b)
        End Sub

        Public Property PrintingSystem As PrintingSystemBase
            Get
                Return _viewer.PrintingSystem
            End Get
            Set(value As PrintingSystemBase)
                _viewer.PrintingSystem = value
            End Set
        End Property

        Public ReadOnly Property PrintControl As PrintControl
            Get
                Return _viewer
            End Get
        End Property
    End Class
End Namespace
