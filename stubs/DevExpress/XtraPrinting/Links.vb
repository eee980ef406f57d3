' Stand-in for DevExpress.XtraPrinting links (DevExpress WinForms suite): PrintableComponentLink prints a component
' (a grid: its visible columns and rows) as pages, with a report header area the program draws in.

Imports System.Drawing.Printing

Namespace DevExpress.XtraPrinting

    ''' <summary>A piece of text drawn by BrickGraphics.DrawString.</summary>
    Public Class TextBrick
        Public Property Text As String
        Public Property Rect As RectangleF
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property Sides As BorderSide
    End Class

    ''' <summary>What a link's area event draws on; units are pixels (1/96 inch).</summary>
    Public Class BrickGraphics
        Friend ReadOnly Bricks As New List(Of TextBrick)
        Friend ReadOnly Formats As New List(Of BrickStringFormat)

        Friend Sub New(clientSize As SizeF)
            ClientPageSize = clientSize
        End Sub

        Public Property Font As Font = New Font("Tahoma", 8.25F)
        Public Property StringFormat As BrickStringFormat = New BrickStringFormat()
        Public Property BackColor As Color = Color.Transparent
        Public Property BorderColor As Color = Color.Black
        Public ReadOnly Property ClientPageSize As SizeF

        Public Function DrawString(text As String, foreColor As Color, rect As RectangleF, sides As BorderSide) As TextBrick
            Dim b As New TextBrick With {.Text = text, .Rect = rect, .ForeColor = foreColor, .Font = Font, .Sides = sides}
            Bricks.Add(b)
            Formats.Add(StringFormat)
            Return b
        End Function

        Public Function DrawString(text As String, rect As RectangleF) As TextBrick
            Return DrawString(text, Color.Black, rect, BorderSide.None)
        End Function

        ''' <summary>Height taken by what was drawn.</summary>
        Friend ReadOnly Property UsedHeight As Single
            Get
                If Bricks.Count = 0 Then Return 0
                Return Bricks.Max(Function(b) b.Rect.Bottom)
            End Get
        End Property

        Friend Sub DrawAt(g As Graphics, x As Single, y As Single, dpi As Single)
            For i = 0 To Bricks.Count - 1
                Dim b = Bricks(i)
                Dim r As New RectangleF(b.Rect.X + x, b.Rect.Y + y, b.Rect.Width, b.Rect.Height)
                ' Back and border colours are read from the graphics when the page is painted, so
                ' every brick takes the last BackColor and BorderColor set, unlike DevExpress,
                ' where each brick keeps the colours that were current when DrawString made it.
                Painter.FillBack(g, r, BackColor)
                Using sf = Formats(i).ToStringFormat(), f = Painter.WorldFont(b.Font, dpi), br As New SolidBrush(b.ForeColor)
                    g.DrawString(b.Text, f, br, r, sf)
                End Using
                Painter.DrawBorders(g, r, b.Sides, 1, BorderColor, BorderDashStyle.Solid)
            Next
        End Sub
    End Class

    Public Class CreateAreaEventArgs
        Inherits EventArgs

        Friend Sub New(graph As BrickGraphics)
            Me.Graph = graph
        End Sub

        Public ReadOnly Property Graph As BrickGraphics
    End Class

    Public Delegate Sub CreateAreaEventHandler(sender As Object, e As CreateAreaEventArgs)

    ''' <summary>Base of the links: page setup, the printing system that holds the pages, print and preview.</summary>
    Public MustInherit Class LinkBase
        Inherits Component

        Private _ps As PrintingSystemBase

        ''' <summary>
        ''' This stub raises only the report header area, while DevExpress links also raise marginal
        ''' header, marginal footer, detail and report footer area events.
        ''' </summary>
        Public Event CreateReportHeaderArea As CreateAreaEventHandler

        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property CustomPaperSize As Size
        Public Property Landscape As Boolean
        ''' <summary>Page margins in hundredths of an inch.</summary>
        Public Property Margins As New Margins(100, 100, 100, 100)
        ''' <summary>
        ''' PageHeaderFooter is stored but never drawn by this stub's CreateDocument, unlike
        ''' DevExpress, which prints it on the pages.
        ''' </summary>
        Public Property PageHeaderFooter As Object

        Public Property PrintingSystemBase As PrintingSystemBase
            Get
                Return _ps
            End Get
            Set(value As PrintingSystemBase)
                _ps = value
                If _ps IsNot Nothing Then _ps.Builder = AddressOf CreateDocument
            End Set
        End Property

        Friend Function EnsureSystem() As PrintingSystemBase
            If _ps Is Nothing Then PrintingSystemBase = New PrintingSystem()
            Return _ps
        End Function

        ''' <summary>Raises CreateReportHeaderArea and returns what it drew.</summary>
        Protected Function RaiseReportHeader(clientSize As SizeF) As BrickGraphics
            Dim graph As New BrickGraphics(clientSize)
            RaiseEvent CreateReportHeaderArea(Me, New CreateAreaEventArgs(graph))
            Return graph
        End Function

        ''' <summary>Page size in hundredths of an inch, from PaperKind (or CustomPaperSize) and Landscape.</summary>
        Protected Function PaperSizeHundredths() As SizeF
            Dim s As SizeF
            Select Case PaperKind
                Case PaperKind.A4 : s = New SizeF(827, 1169)
                Case PaperKind.A3 : s = New SizeF(1169, 1654)
                Case PaperKind.A5 : s = New SizeF(583, 827)
                Case PaperKind.Legal : s = New SizeF(850, 1400)
                Case PaperKind.Custom
                    s = If(CustomPaperSize.IsEmpty, New SizeF(850, 1100), New SizeF(CustomPaperSize.Width, CustomPaperSize.Height))
                ' Paper kinds other than those listed come out at Letter size in this stub, unlike
                ' DevExpress, which gives each kind its own size.
                Case Else : s = New SizeF(850, 1100)
            End Select
            If Landscape Then s = New SizeF(s.Height, s.Width)
            Return s
        End Function

        Public MustOverride Sub CreateDocument()

        Public Sub CreateDocument(ps As PrintingSystemBase)
            PrintingSystemBase = ps
            CreateDocument()
        End Sub

        Public Sub Print(printerName As String)
            CreateDocument()
            EnsureSystem().PrintPages(printerName)
        End Sub

        Public Sub Print()
            Print("")
        End Sub

        Public Sub PrintDlg()
            CreateDocument()
            Using dlg As New PrintDialog()
                dlg.PrinterSettings = EnsureSystem().PrinterSettings
                dlg.UseEXDialog = True
                If dlg.ShowDialog() = DialogResult.OK Then EnsureSystem().PrintPages(dlg.PrinterSettings.PrinterName)
            End Using
        End Sub

        Public Sub ShowPreview()
            CreateDocument()
            Dim f As New Preview.PrintPreviewFormEx()
            f.PrintingSystem = EnsureSystem()
            f.Show()
        End Sub

        Public Sub ShowPreviewDialog()
            CreateDocument()
            Using f As New Preview.PrintPreviewFormEx()
                f.PrintingSystem = EnsureSystem()
                f.ShowDialog()
            End Using
        End Sub
    End Class

    ''' <summary>Prints a component: for a grid, its view's visible columns as a table of its rows.</summary>
    Public Class PrintableComponentLink
        Inherits LinkBase

        Public Sub New()
        End Sub

        Public Sub New(ps As PrintingSystemBase)
            PrintingSystemBase = ps
        End Sub

        Public Property Component As IComponent

        Public Property PrintingSystem As PrintingSystem
            Get
                Return TryCast(PrintingSystemBase, PrintingSystem)
            End Get
            Set(value As PrintingSystem)
                PrintingSystemBase = value
            End Set
        End Property

        Public Overrides Sub CreateDocument()
            Const dpi As Single = 96.0F
            Dim paper = PaperSizeHundredths()
            Dim k As Single = dpi / 100.0F
            Dim pageSize As New SizeF(paper.Width * k, paper.Height * k)
            Dim left = Margins.Left * k, right = Margins.Right * k, top = Margins.Top * k, bottom = Margins.Bottom * k
            Dim clientWidth = pageSize.Width - left - right
            Dim header = RaiseReportHeader(New SizeF(clientWidth, pageSize.Height - top - bottom))

            ' The grid is read through late-bound members and printed as flat text rows in a fixed
            ' Tahoma font, unlike DevExpress, where the grid prints itself with its print
            ' appearances, group rows and footers.
            Dim table = GridTable.Read(Component)
            Dim font As New Font("Tahoma", 8.25F)
            Dim headFont As New Font("Tahoma", 8.25F, FontStyle.Bold)
            Dim rowHeight = Painter.MeasureText("Ag", font, 0, False, dpi).Height + 6
            ' Column widths follow the grid's, fitted to the page width.
            Dim total = table.Widths.Sum()
            Dim widths = table.Widths.Select(Function(w) If(total > 0, w / total * clientWidth, 0.0F)).ToList()

            Dim pages As New List(Of Page)
            Dim page As Page = Nothing
            Dim y As Single = 0
            Dim newPage = Sub()
                              page = New Page(pageSize, dpi)
                              pages.Add(page)
                              y = top
                              If pages.Count = 1 AndAlso header.Bricks.Count > 0 Then
                                  Dim hy = y
                                  page.Items.Add(Sub(g) header.DrawAt(g, left, hy, dpi))
                                  y += header.UsedHeight + 4
                              End If
                              If widths.Count > 0 Then
                                  Dim hy = y
                                  Dim texts = table.Headers.ToArray()
                                  page.Items.Add(Sub(g) DrawRow(g, texts, widths, left, hy, rowHeight, headFont, Color.FromArgb(230, 230, 230), dpi))
                                  y += rowHeight
                              End If
                          End Sub
            newPage()
            For Each r In table.Rows
                If y + rowHeight > pageSize.Height - bottom AndAlso y > top + rowHeight Then newPage()
                Dim ry = y
                Dim cells = r
                page.Items.Add(Sub(g) DrawRow(g, cells, widths, left, ry, rowHeight, font, Color.Empty, dpi))
                y += rowHeight
            Next
            EnsureSystem().SetPages(pages)
        End Sub

        Private Shared Sub DrawRow(g As Graphics, texts As String(), widths As List(Of Single), x As Single, y As Single,
                                   h As Single, font As Font, back As Color, dpi As Single)
            For i = 0 To Math.Min(texts.Length, widths.Count) - 1
                Dim r As New RectangleF(x, y, widths(i), h)
                Painter.FillBack(g, r, back)
                Painter.DrawText(g, texts(i), font, Color.Black, RectangleF.FromLTRB(r.Left + 3, r.Top + 1, r.Right - 3, r.Bottom - 1),
                                 TextAlignment.MiddleLeft, False, 0, dpi)
                Painter.DrawBorders(g, r, BorderSide.All, 1, Color.Gray, BorderDashStyle.Solid)
                x += widths(i)
            Next
        End Sub
    End Class

    ''' <summary>The columns and display texts of a grid, read through its public members.</summary>
    Friend Class GridTable
        Friend ReadOnly Headers As New List(Of String)
        Friend ReadOnly Widths As New List(Of Single)
        Friend ReadOnly Rows As New List(Of String())

        Friend Shared Function Read(component As Object) As GridTable
            Dim t As New GridTable()
            If component Is Nothing Then Return t
            If t.ReadView(component) Then Return t
            t.Headers.Clear() : t.Widths.Clear() : t.Rows.Clear()
            t.ReadDataSource(component)
            Return t
        End Function

        ''' <summary>A DevExpress grid: MainView's VisibleColumns, RowCount and GetRowCellDisplayText.</summary>
        Private Function ReadView(component As Object) As Boolean
            Try
                Dim view As Object = component.MainView
                If view Is Nothing Then Return False
                Dim cols As New List(Of Object)
                For Each c In view.VisibleColumns
                    cols.Add(c)
                Next
                If cols.Count = 0 Then Return False
                For Each c In cols
                    Dim caption As String = ""
                    Try
                        caption = CStr(c.GetCaption())
                    Catch
                        caption = CStr(c.Caption)
                    End Try
                    If String.IsNullOrEmpty(caption) Then caption = CStr(c.FieldName)
                    Headers.Add(caption)
                    Dim w As Single = 75
                    Try
                        w = CSng(c.Width)
                    Catch
                    End Try
                    Widths.Add(If(w > 0, w, 75))
                Next
                Dim n As Integer = CInt(view.RowCount)
                For i = 0 To n - 1
                    Dim handle As Integer = i
                    Try
                        handle = CInt(view.GetVisibleRowHandle(i))
                    Catch
                    End Try
                    Dim cells(cols.Count - 1) As String
                    For j = 0 To cols.Count - 1
                        Dim s As String
                        Try
                            s = CStr(view.GetRowCellDisplayText(handle, cols(j)))
                        Catch
                            Dim v As Object = view.GetRowCellValue(handle, cols(j))
                            s = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString())
                        End Try
                        cells(j) = s
                    Next
                    Rows.Add(cells)
                Next
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>Any bound control: the columns and rows of its DataSource.</summary>
        Private Sub ReadDataSource(component As Object)
            ' This stub prints any control that has a DataSource as a table of that source,
            ' whereas DevExpress prints only components that implement its printable interfaces.
            Dim ds As Object = Nothing, member As String = ""
            Try
                ds = component.DataSource
            Catch
                Return
            End Try
            Try
                member = CStr(component.DataMember)
            Catch
            End Try
            If ds Is Nothing Then Return
            Dim list = ListBindingHelper.GetList(ds, member)
            Dim props = ListBindingHelper.GetListItemProperties(list)
            For Each p As PropertyDescriptor In props
                Headers.Add(p.DisplayName)
                Widths.Add(75)
            Next
            Dim items = TryCast(list, IEnumerable)
            If items Is Nothing Then Return
            For Each item In items
                Dim cells(props.Count - 1) As String
                For j = 0 To props.Count - 1
                    Dim v = props(j).GetValue(item)
                    cells(j) = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString())
                Next
                Rows.Add(cells)
            Next
        End Sub
    End Class
End Namespace
