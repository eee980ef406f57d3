' Stand-in for DevExpress.XtraReports.UI (DevExpress WinForms suite): XtraReport - page setup, parameters, and
' CreateDocument, which lays the bands out on pages (a detail band for each data row, page headers and footers,
' page breaks) - and ReportPrintTool, which prints it, previews it or exports it.

Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports

    Public Enum ScriptLanguage
        CSharp = 0
        VisualBasic = 1
        JScript = 2
    End Enum
End Namespace

Namespace DevExpress.XtraReports.UI

    ''' <summary>What printing a report needs to know while bands are laid out: units and the current data rows.</summary>
    Friend Class RenderContext
        Friend ReadOnly Dpi As Single
        Friend ReadOnly ContentWidth As Single
        Private ReadOnly _stack As New List(Of KeyValuePair(Of Object, Object))
        Private ReadOnly _images As New Dictionary(Of String, Image)

        Friend Sub New(dpi As Single, contentWidth As Single)
            Me.Dpi = dpi
            Me.ContentWidth = contentWidth
        End Sub

        Friend Sub Push(source As Object, item As Object)
            _stack.Add(New KeyValuePair(Of Object, Object)(source, item))
        End Sub

        Friend Sub Pop()
            _stack.RemoveAt(_stack.Count - 1)
        End Sub

        ''' <summary>The innermost data row being printed.</summary>
        Friend ReadOnly Property CurrentItem As Object
            Get
                For i = _stack.Count - 1 To 0 Step -1
                    If _stack(i).Value IsNot Nothing Then Return _stack(i).Value
                Next
                Return Nothing
            End Get
        End Property

        Friend Shared Function GetList(source As Object, member As String) As IList
            If source Is Nothing Then Return Nothing
            Dim list = ListBindingHelper.GetList(source, If(member, ""))
            Dim il = TryCast(list, IList)
            If il IsNot Nothing Then Return il
            Dim en = TryCast(list, IEnumerable)
            If en IsNot Nothing Then Return en.Cast(Of Object)().ToList()
            Return New Object() {list}
        End Function

        ''' <summary>A field of the row being printed from that data source (or of its current row).</summary>
        Friend Function GetFieldValue(source As Object, member As String) As Object
            Dim item As Object = Nothing
            Dim found As Boolean = False
            For i = _stack.Count - 1 To 0 Step -1
                Dim e = _stack(i)
                If e.Value Is Nothing Then Continue For
                If source Is Nothing OrElse e.Key Is source OrElse SameList(e.Key, source) Then
                    item = e.Value
                    found = True
                    Exit For
                End If
            Next
            If Not found AndAlso source IsNot Nothing Then
                Dim bs = TryCast(source, BindingSource)
                If bs IsNot Nothing Then
                    item = bs.Current
                Else
                    Dim list = GetList(source, "")
                    If list IsNot Nothing AndAlso list.Count > 0 Then item = list(0)
                End If
            End If
            If item Is Nothing Then Return Nothing
            Return ReadField(item, member)
        End Function

        Private Shared Function SameList(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return False
            Dim la = ListBindingHelper.GetList(a)
            Dim lb = ListBindingHelper.GetList(b)
            Return la IsNot Nothing AndAlso la Is lb
        End Function

        Friend Shared Function ReadField(item As Object, member As String) As Object
            If String.IsNullOrEmpty(member) Then Return item
            Dim name = member
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                If Not drv.Row.Table.Columns.Contains(name) AndAlso name.Contains(".") Then name = name.Substring(name.LastIndexOf("."c) + 1)
                If drv.Row.Table.Columns.Contains(name) Then Return drv(name)
                Return Nothing
            End If
            Dim row = TryCast(item, DataRow)
            If row IsNot Nothing Then
                If Not row.Table.Columns.Contains(name) AndAlso name.Contains(".") Then name = name.Substring(name.LastIndexOf("."c) + 1)
                If row.Table.Columns.Contains(name) Then Return row(name)
                Return Nothing
            End If
            Dim props = TypeDescriptor.GetProperties(item)
            Dim p = props.Find(name, True)
            If p Is Nothing AndAlso name.Contains(".") Then p = props.Find(name.Substring(name.LastIndexOf("."c) + 1), True)
            If p Is Nothing Then Return Nothing
            Return p.GetValue(item)
        End Function

        Friend Function LoadImage(url As String) As Image
            Dim img As Image = Nothing
            If Not _images.TryGetValue(url, img) Then
                img = Painter.LoadImage(url)
                _images(url) = img
            End If
            Return img
        End Function
    End Class

    ''' <summary>Places printed bands on pages, starting new pages as they fill up.</summary>
    Friend Class PageBuilder
        Private ReadOnly _report As XtraReport
        Private ReadOnly _ctx As RenderContext
        Private ReadOnly _pageSize As SizeF
        Private ReadOnly _left As Single, _top As Single, _bottom As Single
        Private ReadOnly _roll As Boolean
        Friend ReadOnly Pages As New List(Of Page)
        Private _page As Page
        Private _y As Single
        Private _contentTop As Single
        Private _pageHeaderDone As Boolean

        Friend Sub New(report As XtraReport, ctx As RenderContext)
            _report = report
            _ctx = ctx
            _pageSize = report.PageSizeInUnits()
            _left = report.Margins.Left
            _top = report.Margins.Top
            _bottom = report.Margins.Bottom
            _roll = report.RollPaper
        End Sub

        Private ReadOnly Property FooterHeight As Single
            Get
                Dim f = _report.Bands.OfKind(Of PageFooterBand)()
                If f Is Nothing OrElse Not f.Visible Then Return 0
                Return f.HeightF
            End Get
        End Property

        Private ReadOnly Property Limit As Single
            Get
                If _roll Then Return Single.MaxValue
                Return _pageSize.Height - _bottom - FooterHeight
            End Get
        End Property

        Private Sub AddItems(r As RenderResult, x As Single, y As Single, fromY As Single, toY As Single)
            For Each p In r.Paints
                Dim paint = p
                _page.Items.Add(Sub(g)
                                    Dim st = g.Save()
                                    g.TranslateTransform(x, y - fromY)
                                    paint(g)
                                    g.Restore(st)
                                End Sub)
            Next
        End Sub

        Private Sub StartPage(withPageHeader As Boolean)
            _page = New Page(_pageSize, _ctx.Dpi)
            Pages.Add(_page)
            _y = _top
            Dim topBand = _report.Bands.OfKind(Of TopMarginBand)()
            If topBand IsNot Nothing Then
                Dim r = topBand.PrintBand(_ctx)
                If r IsNot Nothing Then AddItems(r, _left, 0, 0, r.Height)
            End If
            _contentTop = _y
            If withPageHeader Then PlacePageHeader()
        End Sub

        Private Sub PlacePageHeader()
            Dim ph = _report.Bands.OfKind(Of PageHeaderBand)()
            If ph Is Nothing Then Return
            Dim r = ph.PrintBand(_ctx)
            If r Is Nothing Then Return
            AddItems(r, _left, _y, 0, r.Height)
            _y += r.Height
            _contentTop = _y
        End Sub

        ''' <summary>On the first page the page header comes after the report header.</summary>
        Friend Sub PlacePageHeaderOnFirstPage()
            If _pageHeaderDone Then Return
            _pageHeaderDone = True
            PlacePageHeader()
        End Sub

        Private Sub FinishPage()
            If _page Is Nothing Then Return
            Dim height = _pageSize.Height
            If _roll Then
                height = _y + FooterHeight + _bottom
                _page.SizeF = New SizeF(_pageSize.Width, height)
            End If
            Dim pf = _report.Bands.OfKind(Of PageFooterBand)()
            If pf IsNot Nothing Then
                Dim r = pf.PrintBand(_ctx)
                If r IsNot Nothing Then AddItems(r, _left, height - _bottom - pf.HeightF, 0, r.Height)
            End If
            Dim bm = _report.Bands.OfKind(Of BottomMarginBand)()
            If bm IsNot Nothing Then
                Dim r = bm.PrintBand(_ctx)
                If r IsNot Nothing Then AddItems(r, _left, height - _bottom, 0, r.Height)
            End If
        End Sub

        Friend Sub Begin()
            StartPage(False)
        End Sub

        ''' <summary>Puts a printed band under the previous one; a page break or a full page starts a new page.</summary>
        Friend Sub Place(r As RenderResult)
            If r Is Nothing Then Return
            Dim cuts As New List(Of Single) From {0}
            cuts.AddRange(r.Breaks.Where(Function(b) b > 0.5F AndAlso b < r.Height - 0.5F).OrderBy(Function(b) b))
            cuts.Add(r.Height)
            For i = 0 To cuts.Count - 2
                Dim fromY = cuts(i), toY = cuts(i + 1)
                If i > 0 Then NewPage()
                Dim h = toY - fromY
                If _y + h > Limit + 0.5F AndAlso _y > _contentTop + 0.5F Then NewPage()
                AddSegment(r, fromY, toY, i = 0, i = cuts.Count - 2)
                _y += h
            Next
            For Each b In r.Breaks.Where(Function(k) k >= r.Height - 0.5F)
                NewPage()
            Next
        End Sub

        ''' <summary>Draws the part of a band between two y positions, clipped to it when the band was cut.</summary>
        Private Sub AddSegment(r As RenderResult, fromY As Single, toY As Single, isFirst As Boolean, isLast As Boolean)
            Dim x = _left, y = _y
            Dim clipTop = If(isFirst, Single.NegativeInfinity, fromY)
            Dim clipBottom = If(isLast, Single.PositiveInfinity, toY)
            Dim width = _pageSize.Width
            For Each p In r.Paints
                Dim paint = p
                _page.Items.Add(Sub(g)
                                    Dim st = g.Save()
                                    g.TranslateTransform(x, y - fromY)
                                    If Not (isFirst AndAlso isLast) Then
                                        Dim top = If(Single.IsNegativeInfinity(clipTop), -100000.0F, clipTop)
                                        Dim bottom = If(Single.IsPositiveInfinity(clipBottom), 100000.0F, clipBottom)
                                        g.IntersectClip(RectangleF.FromLTRB(-x, top, width, bottom))
                                    End If
                                    paint(g)
                                    g.Restore(st)
                                End Sub)
            Next
        End Sub

        Private Sub NewPage()
            FinishPage()
            StartPage(True)
        End Sub

        Friend Function Finish() As List(Of Page)
            FinishPage()
            Return Pages
        End Function
    End Class

    ''' <summary>A report: its bands are laid out on pages by CreateDocument and printed through a PrintDocument.</summary>
    Public Class XtraReport
        Inherits XtraReportBase
        Implements ISupportInitialize, IDocumentSource

        Private _pageWidth As Integer?
        Private _pageHeight As Integer?
        Private _printerName As String = ""
        Private ReadOnly _ps As New PrintingSystem()

        Public Sub New()
            _ps.Builder = Sub() CreateDocument()
        End Sub

        Public Property ReportUnit As ReportUnit = ReportUnit.HundredthsOfAnInch
        ''' <summary>Page margins in report units.</summary>
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property PaperName As String = ""
        Public Property Landscape As Boolean
        Public Property RollPaper As Boolean
        Public Property RequestParameters As Boolean = True
        Public Property ScriptLanguage As ScriptLanguage = ScriptLanguage.CSharp
        Public Property SnapGridSize As Single
        Public Property Version As String = ""
        Public Property DisplayName As String = ""
        Public ReadOnly Property Parameters As New Parameters.ParameterCollection
        Public ReadOnly Property FormattingRuleSheet As New FormattingRuleSheet

        ''' <summary>Page width in report units.</summary>
        Public Property PageWidth As Integer
            Get
                Return CInt(Math.Round(PageSizeInUnits().Width))
            End Get
            Set(value As Integer)
                _pageWidth = value
            End Set
        End Property

        ''' <summary>Page height in report units.</summary>
        Public Property PageHeight As Integer
            Get
                Return CInt(Math.Round(PageSizeInUnits().Height))
            End Get
            Set(value As Integer)
                _pageHeight = value
            End Set
        End Property

        Public Property PageSize As Size
            Get
                Return New Size(PageWidth, PageHeight)
            End Get
            Set(value As Size)
                _pageWidth = value.Width
                _pageHeight = value.Height
            End Set
        End Property

        ''' <summary>Report units per inch.</summary>
        Friend ReadOnly Property UnitsPerInch As Single
            Get
                Select Case ReportUnit
                    Case ReportUnit.TenthsOfAMillimeter : Return 254.0F
                    Case ReportUnit.Pixels : Return 96.0F
                    Case Else : Return 100.0F
                End Select
            End Get
        End Property

        ''' <summary>The page size: as set, else that of the paper kind (turned for landscape).</summary>
        Friend Function PageSizeInUnits() As SizeF
            Dim k = UnitsPerInch / 100.0F
            Dim paper As SizeF
            Select Case PaperKind
                Case PaperKind.A4 : paper = New SizeF(827, 1169)
                Case PaperKind.A5 : paper = New SizeF(583, 827)
                Case PaperKind.A3 : paper = New SizeF(1169, 1654)
                Case PaperKind.Legal : paper = New SizeF(850, 1400)
                ' Paper kinds other than A4, A5, A3 and Legal get Letter size in this stub, unlike
                ' DevExpress, which uses the real size of the chosen kind.
                Case Else : paper = New SizeF(850, 1100)
            End Select
            If ReportUnit = ReportUnit.TenthsOfAMillimeter Then
                Select Case PaperKind
                    Case PaperKind.A4 : paper = New SizeF(2100 / k, 2970 / k)
                    Case PaperKind.A5 : paper = New SizeF(1480 / k, 2100 / k)
                    Case PaperKind.A3 : paper = New SizeF(2970 / k, 4200 / k)
                End Select
            End If
            If Landscape Then paper = New SizeF(paper.Height, paper.Width)
            Return New SizeF(If(_pageWidth.HasValue, _pageWidth.Value, paper.Width * k),
                             If(_pageHeight.HasValue, _pageHeight.Value, paper.Height * k))
        End Function

        ''' <summary>The printer the report prints to; empty for the default printer.</summary>
        Public Property PrinterName As String
            Get
                Return _printerName
            End Get
            Set(value As String)
                _printerName = If(value, "")
                ' A printer that is not installed is not set (Mono fails on it); printing then goes to the default.
                If PrintingSystemBase.PrinterExists(_printerName) Then
                    _ps.PrinterSettings.PrinterName = _printerName
                Else
                    Dim defaultName = New PrinterSettings().PrinterName
                    If PrintingSystemBase.PrinterExists(defaultName) Then _ps.PrinterSettings.PrinterName = defaultName
                End If
            End Set
        End Property

        Public Property ShowPrintMarginsWarning As Boolean
            Get
                Return _ps.ShowMarginsWarning
            End Get
            Set(value As Boolean)
                _ps.ShowMarginsWarning = value
            End Set
        End Property

        Public Property ShowPrintStatusDialog As Boolean
            Get
                Return _ps.ShowPrintStatusDialog
            End Get
            Set(value As Boolean)
                _ps.ShowPrintStatusDialog = value
            End Set
        End Property

        Public ReadOnly Property PrintingSystem As PrintingSystemBase
            Get
                Return _ps
            End Get
        End Property

        Private ReadOnly Property DocumentPrintingSystem As PrintingSystemBase Implements IDocumentSource.PrintingSystemBase
            Get
                Return _ps
            End Get
        End Property

        Public ReadOnly Property Pages As PageList
            Get
                Return _ps.Pages
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Lays the report out on pages (kept in PrintingSystem.Pages).</summary>
        Public Sub CreateDocument()
            ' The report's own BeforePrint comes first; cancelling it leaves the document empty.
            If Not FireBeforePrint() Then
                _ps.SetPages(New List(Of Page))
                Return
            End If
            Dim size = PageSizeInUnits()
            Dim ctx As New RenderContext(UnitsPerInch, size.Width - Margins.Left - Margins.Right)
            Dim builder As New PageBuilder(Me, ctx)
            builder.Begin()
            PrintBody(ctx, builder)
            Dim pages = builder.Finish()
            For Each p In pages
                p.BackColor = If(OwnBackColor.IsEmpty, Color.White, OwnBackColor)
            Next
            _ps.SetPages(pages)
            FireAfterPrint()
        End Sub

        ''' <summary>
        ''' The flag is ignored in this stub, so pages are always fully built before the call
        ''' returns, unlike DevExpress, which with True builds them in the background.
        ''' </summary>
        Public Sub CreateDocument(buildPagesInBackground As Boolean)
            CreateDocument()
        End Sub

        ''' <summary>Prints to the named printer, else to PrinterName, else to the default printer.</summary>
        Public Sub Print(Optional printerName As String = "")
            CreateDocument()
            _ps.PrintPages(printerName)
        End Sub

        Public Function PrintDialog() As Boolean?
            Using tool As New ReportPrintTool(Me)
                Return tool.PrintDialog()
            End Using
        End Function

        Public Sub ShowPreview()
            Call New ReportPrintTool(Me).ShowPreview()
        End Sub

        Public Sub ShowPreviewDialog()
            Using tool As New ReportPrintTool(Me)
                tool.ShowPreviewDialog()
            End Using
        End Sub

        Public Sub ExportToPdf(path As String)
            CreateDocument()
            _ps.ExportToPdf(path)
        End Sub

        Public Sub ExportToPdf(stream As IO.Stream)
            CreateDocument()
            _ps.ExportToPdf(stream)
        End Sub

        Public Sub ExportToImage(path As String)
            CreateDocument()
            _ps.ExportToImage(path)
        End Sub

        Public Sub ExportToImage(stream As IO.Stream, format As Imaging.ImageFormat)
            CreateDocument()
            _ps.ExportToImage(stream, format)
        End Sub
    End Class

    ''' <summary>Prints, previews and exports a report.</summary>
    Public Class ReportPrintTool
        Implements IDisposable

        Private _form As Preview.PrintPreviewFormEx

        Public Sub New(report As XtraReport)
            Me.Report = report
        End Sub

        Public ReadOnly Property Report As XtraReport

        Public ReadOnly Property PrintingSystem As PrintingSystemBase
            Get
                Return Report.PrintingSystem
            End Get
        End Property

        Public ReadOnly Property PrinterSettings As PrinterSettings
            Get
                Return Report.PrintingSystem.PrinterSettings
            End Get
        End Property

        Public ReadOnly Property PreviewForm As Preview.PrintPreviewFormEx
            Get
                If _form Is Nothing OrElse _form.IsDisposed Then
                    _form = New Preview.PrintPreviewFormEx()
                End If
                Return _form
            End Get
        End Property

        Public ReadOnly Property PrintControl As DevExpress.XtraPrinting.Preview.PrintControl
            Get
                Return PreviewForm.PrintControl
            End Get
        End Property

        Public Sub Print()
            Report.Print()
        End Sub

        Public Sub Print(printerName As String)
            Report.Print(printerName)
        End Sub

        ''' <summary>Shows the print dialog and prints when it is confirmed.</summary>
        Public Function PrintDialog() As Boolean?
            Report.CreateDocument()
            Using dlg As New System.Windows.Forms.PrintDialog()
                dlg.PrinterSettings = PrinterSettings
                dlg.UseEXDialog = True
                If dlg.ShowDialog() <> DialogResult.OK Then Return False
                Report.PrintingSystem.PrintPages(dlg.PrinterSettings.PrinterName)
                Return True
            End Using
        End Function

        Private Sub PrepareForm()
            Report.CreateDocument()
            PreviewForm.PrintingSystem = Report.PrintingSystem
        End Sub

        Public Sub ShowPreview()
            PrepareForm()
            PreviewForm.Show()
        End Sub

        Public Sub ShowPreviewDialog()
            PrepareForm()
            PreviewForm.ShowDialog()
        End Sub

        Public Sub ShowRibbonPreview()
            ' The stub shows the plain preview form here, unlike DevExpress, which shows a
            ' ribbon-style preview.
            ShowPreview()
        End Sub

        Public Sub ShowRibbonPreviewDialog()
            ' The stub shows the plain preview form modally here, unlike DevExpress, which shows a
            ' ribbon-style preview.
            ShowPreviewDialog()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If _form IsNot Nothing AndAlso Not _form.Visible Then _form.Dispose()
        End Sub
    End Class
End Namespace
