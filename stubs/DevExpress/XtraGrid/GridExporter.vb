' Stand-in for the export of DevExpress.XtraGrid (DevExpress WinForms suite): writes the rows a view shows, with its
' visible columns, to .xlsx (through ClosedXML), .csv, text or HTML.

Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Writes the rows with handles 0 to RowCount - 1 under a header row of column captions, using
    ''' the view's visible columns minus PictureEdit columns. Xlsx cells get raw values unless
    ''' options are given, RawDataMode is off and WYSIWYG is the default export type; byte-array and
    ''' image values are left empty, and numbers are written as Double. The sheet name loses []:*?/\
    ''' and is cut to 31 characters. CSV and text write display text as UTF-8 with a byte order
    ''' mark, and HTML writes it without one. A view of Nothing makes them write nothing, while xlsx
    ''' throws.
    ''' </summary>
    Friend NotInheritable Class GridExporter
        Private Sub New()
        End Sub

        Private Shared Function Columns(view As ColumnView) As List(Of GridColumn)
            Return view.VisibleColumns.Where(Function(c) Not (TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit)).ToList()
        End Function

        Private Shared Function CellValue(view As ColumnView, rowHandle As Integer, c As GridColumn, raw As Boolean) As Object
            Dim v = view.GetRowCellValue(rowHandle, c)
            If v Is Nothing OrElse IsDBNull(v) Then Return Nothing
            If TypeOf v Is Byte() OrElse TypeOf v Is Image Then Return Nothing
            If raw Then Return v
            Return view.GetRowCellDisplayText(rowHandle, c)
        End Function

        Friend Shared Sub ExportXlsx(view As ColumnView, filePath As String, options As DevExpress.XtraPrinting.XlsxExportOptions)
            Using fs As New IO.FileStream(filePath, IO.FileMode.Create, IO.FileAccess.Write)
                ExportXlsx(view, fs, options)
            End Using
        End Sub

        Friend Shared Sub ExportXlsx(view As ColumnView, stream As IO.Stream, options As DevExpress.XtraPrinting.XlsxExportOptions)
            If view Is Nothing Then Throw New InvalidOperationException("The grid has no view to export.")
            Dim raw = options Is Nothing OrElse options.RawDataMode OrElse DevExpress.Export.ExportSettings.DefaultExportType <> DevExpress.Export.ExportType.WYSIWYG
            Dim sheetName = If(options Is Nothing OrElse String.IsNullOrWhiteSpace(options.SheetName), "Sheet", options.SheetName)
            For Each ch In "[]:*?/\"
                sheetName = sheetName.Replace(ch, "_"c)
            Next
            If sheetName.Length > 31 Then sheetName = sheetName.Substring(0, 31)
            Dim cols = Columns(view)
            Using wb As New ClosedXML.Excel.XLWorkbook()
                Dim ws = wb.Worksheets.Add(sheetName)
                For i = 0 To cols.Count - 1
                    ws.Cell(1, i + 1).Value = cols(i).GetCaption()
                    ws.Cell(1, i + 1).Style.Font.Bold = True
                Next
                For h = 0 To view.RowCount - 1
                    For i = 0 To cols.Count - 1
                        Dim v = CellValue(view, h, cols(i), raw)
                        If v Is Nothing Then Continue For
                        Dim cell = ws.Cell(h + 2, i + 1)
                        If TypeOf v Is String Then
                            cell.SetValue(CStr(v))
                        ElseIf TypeOf v Is DateTime Then
                            cell.SetValue(CDate(v))
                        ElseIf TypeOf v Is Boolean Then
                            cell.SetValue(CBool(v))
                        ElseIf TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse
                               TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte OrElse TypeOf v Is UInteger OrElse TypeOf v Is ULong Then
                            cell.SetValue(Convert.ToDouble(v))
                        Else
                            cell.SetValue(v.ToString())
                        End If
                    Next
                Next
                wb.SaveAs(stream)
            End Using
        End Sub

        Private Shared Function CsvField(s As String) As String
            If s.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then Return """" & s.Replace("""", """""") & """"
            Return s
        End Function

        Friend Shared Sub ExportCsv(view As ColumnView, filePath As String)
            WriteDelimited(view, filePath, ",", AddressOf CsvField)
        End Sub

        Friend Shared Sub ExportText(view As ColumnView, filePath As String)
            WriteDelimited(view, filePath, vbTab, Function(s) s.Replace(vbTab, " "))
        End Sub

        Private Shared Sub WriteDelimited(view As ColumnView, filePath As String, sep As String, quote As Func(Of String, String))
            If view Is Nothing Then Return
            Dim cols = Columns(view)
            Using w As New IO.StreamWriter(filePath, False, New System.Text.UTF8Encoding(True))
                w.WriteLine(String.Join(sep, cols.Select(Function(c) quote(c.GetCaption()))))
                For h = 0 To view.RowCount - 1
                    Dim rh = h
                    w.WriteLine(String.Join(sep, cols.Select(Function(c) quote(view.GetRowCellDisplayText(rh, c)))))
                Next
            End Using
        End Sub

        Friend Shared Sub ExportHtml(view As ColumnView, filePath As String)
            If view Is Nothing Then Return
            Dim cols = Columns(view)
            Dim enc = Function(s As String) System.Net.WebUtility.HtmlEncode(s)
            Using w As New IO.StreamWriter(filePath, False, New System.Text.UTF8Encoding(False))
                w.WriteLine("<!DOCTYPE html>")
                w.WriteLine("<html><head><meta charset=""utf-8""><title>" & enc(view.Name) & "</title></head><body>")
                w.WriteLine("<table border=""1"" cellspacing=""0"" cellpadding=""3"">")
                w.WriteLine("<tr>" & String.Concat(cols.Select(Function(c) "<th>" & enc(c.GetCaption()) & "</th>")) & "</tr>")
                For h = 0 To view.RowCount - 1
                    Dim rh = h
                    w.WriteLine("<tr>" & String.Concat(cols.Select(Function(c) "<td>" & enc(view.GetRowCellDisplayText(rh, c)) & "</td>")) & "</tr>")
                Next
                w.WriteLine("</table></body></html>")
            End Using
        End Sub
    End Class
End Namespace
