Imports System.Collections.Specialized
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports System.Net
Imports System.Threading
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' What the whole program shares: the reply types, the state every screen reads (templates, the main
''' window, the scanner table...) and the helpers for images, the server's small actions and the label
''' printers. A Module, so its members (and its nested types) are reached with or without "ConstStr.".
''' The members that need DevExpress, the label class or the scanner SDK are in ConstStr.Dx.vb and
''' ConstStr.Scanner.vb.
''' </summary>
Partial Public Module ConstStr

#Region "Types"
    ''' <summary>The answer of a callaliaRequest helper: sucess, a message, and the reply's JSON text.</summary>
    Public Structure JsonResponse
        Public sucess As Boolean
        Public msg As String
        Public json As String
    End Structure

    ''' <summary>An Amazon order handed to createOrder: buyer, address and the items (columns sku, qty).</summary>
    Public Class amazonOrderInfo
        Public sellerId As String
        Public orderId As String
        Public userName As String
        Public receiverName As String
        Public company As String
        Public addressLine1 As String
        Public addressLine2 As String
        Public city As String
        Public state As String
        Public country As String
        Public zipCode As String
        Public phone As String
        Public itemList As DataTable = newItemList()

        Private Shared Function newItemList() As DataTable
            Dim dt As New DataTable
            dt.Columns.Add("sku")
            dt.Columns.Add("qty", GetType(Integer))
            Return dt
        End Function
    End Class

    ''' <summary>The package size an order was loaded with, to tell whether the user changed it.</summary>
    Public Structure orignalPackageInfo
        Public height As Double
        Public width As Double
        Public length As Double
        Public weight As Double
    End Structure
#End Region

#Region "Shared state"
    ''' <summary>The quick-reply templates (id, categoryId, category, topic, content, shortKey); getMsgTemplate reloads it.</summary>
    Public MsgTemplates As DataTable = templateTable(New DataTable)
    ''' <summary>The text of the last successful translate.</summary>
    Public translatedTxt As String = ""
    ''' <summary>The main window (Index), the MDI parent of the screens.</summary>
    Public parentMdi As Form
    ''' <summary>Numbers the product forms so that each gets its own Name.</summary>
    Public AddNewFormInt As Integer = 0
    ''' <summary>The Amazon account the user works with; empty when none.</summary>
    Public amazonAccountId As String = ""
    ''' <summary>
    ''' The local folder for the pictures the program makes, prints and uploads (StartupPath\img\, which Login
    ''' makes), built with the system's separator: GDI+ saves pictures to the path as it is given.
    ''' </summary>
    Public ReadOnly ImgpathRoot As String = Path.Combine(Application.StartupPath, "img") & Path.DirectorySeparatorChar
    ''' <summary>The scanners found on this computer (id, modelNumber, serialNumber).</summary>
    Public scannerDt As New DataTable
    ''' <summary>The scanner id of the Zebra scale, or "" when there is none.</summary>
    Public weightScannerId As String = ""
    ''' <summary>The package size being worked on in scanPrint.</summary>
    Public pDimension As New packageDemensionvb

    ''' <summary>The signed-in user's name (Login keeps it in My.Settings.UserName).</summary>
    Public ReadOnly Property User_Name As String
        Get
            Return My.Settings.UserName
        End Get
    End Property
#End Region

#Region "Server"
    ''' <summary>
    ''' Posts the fields to api.php and returns the {status, msg, data} part of their action. A post that
    ''' fails, or a reply that is not what api.php answers, comes back as status False with the reason in msg.
    ''' </summary>
    Private Function callAction(fields As Dictionary(Of String, String)) As JObject
        Dim action As String = fields("action")
        Dim rq As New Request
        Dim web As New Web
        Dim res As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", rq.RequestData(fields))
        If Not web.getResStatus() Then Return failed(res)
        Return actionPart(res, action)
    End Function

    Private Function actionPart(res As String, action As String) As JObject
        Try
            Dim reply As JObject = JObject.Parse(res)
            If Not reply.Value(Of Boolean)("status") Then Return failed(reply("msg").ToString())
            Dim part As JObject = TryCast(reply("data")?(action), JObject)
            If part Is Nothing Then Return failed("no answer for " & action)
            Return part
        Catch ex As Exception
            Return failed("invalid Json String:" & vbCr & res)
        End Try
    End Function

    Private Function failed(msg As String) As JObject
        Return New JObject From {{"status", False}, {"msg", msg}, {"data", ""}}
    End Function

    Private Function isOk(part As JObject) As Boolean
        Return part.Value(Of Boolean)("status")
    End Function

    ''' <summary>Reloads MsgTemplates from the server. Screens bound to the old table must bind the new one.</summary>
    Public Function getMsgTemplate() As Boolean
        Dim r = callAction(New Dictionary(Of String, String) From {{"action", "getMsgTemplate"}})
        If Not isOk(r) Then
            MsgBox(r("msg").ToString(), MsgBoxStyle.Critical)
            Return False
        End If
        MsgTemplates = templateTable(JsonConvert.DeserializeObject(Of DataTable)(r("data").ToString()))
        Return True
    End Function

    ''' <summary>Makes sure the template table has the columns the screens filter and show, even when empty.</summary>
    Private Function templateTable(dt As DataTable) As DataTable
        If dt Is Nothing Then dt = New DataTable
        For Each c In {"id", "categoryId", "category", "topic", "content", "shortKey"}
            If Not dt.Columns.Contains(c) Then dt.Columns.Add(c)
        Next
        Return dt
    End Function

    ''' <summary>The users matching the fields (e.g. userType) as JSON rows of id, uId and caption; "[]" when none.</summary>
    Public Function getUserNames(fields As List(Of KeyValuePair(Of String, String))) As String
        Dim post As New Dictionary(Of String, String) From {{"action", "getUserNames"}}
        For Each f In fields
            post(f.Key) = f.Value
        Next
        Dim r = callAction(post)
        If Not isOk(r) Then
            MsgBox(r("msg").ToString(), MsgBoxStyle.Critical)
            Return "[]"
        End If
        Return r("data").ToString()
    End Function

    ''' <summary>Translates the text into Chinese. True puts the result in translatedTxt; False shows why.</summary>
    Public Function translate(text As String) As Boolean
        Dim r = callAction(New Dictionary(Of String, String) From {{"action", "translate"}, {"text", text}, {"target", "zh-CN"}})
        If Not isOk(r) Then
            MsgBox(r("msg").ToString(), MsgBoxStyle.Critical)
            Return False
        End If
        translatedTxt = r("data").ToString()
        Return True
    End Function

    ''' <summary>Splits the orders in ids (comma-separated) off the combined order orderId.</summary>
    Public Function splitOrder(orderId As String, ids As String) As Boolean
        Dim r = callAction(New Dictionary(Of String, String) From {{"action", "splitOrder"}, {"orderId", orderId}, {"splitOrderIds", ids}})
        MsgBox(r("msg").ToString(), If(isOk(r), MsgBoxStyle.Information, MsgBoxStyle.Critical))
        Return isOk(r)
    End Function

    ''' <summary>Sends the order's card payment to the card reader (My.Settings.posReaderId) again.</summary>
    Public Function retryOrderPayment(orderId As String) As Boolean
        Dim r = callAction(New Dictionary(Of String, String) From {{"action", "retryOrderPayment"}, {"orderId", orderId}, {"readerId", My.Settings.posReaderId}})
        MsgBox(r("msg").ToString(), If(isOk(r), MsgBoxStyle.Information, MsgBoxStyle.Critical))
        Return isOk(r)
    End Function

    ''' <summary>Fills the city and state boxes for a zip code.</summary>
    Public Sub zipToCity(zip As String, cityCtl As Control, stateCtl As Control)
        Dim r = callAction(New Dictionary(Of String, String) From {{"action", "zipToCity"}, {"zipCode", zip}})
        If Not isOk(r) Then
            MsgBox(r("msg").ToString(), MsgBoxStyle.Critical)
            Return
        End If
        cityCtl.Text = r("data")("city").ToString()
        stateCtl.Text = r("data")("state").ToString()
    End Sub

    ''' <summary>The id of the city (the value of the city lookups), or "" when the server has none.</summary>
    Public Function getAreaCode(province As String, city As String) As String
        Dim r = callAction(New Dictionary(Of String, String) From {{"action", "getAreaCode"}, {"province", province}, {"city", city}})
        If Not isOk(r) Then Return ""
        Return r("data")("id").ToString()
    End Function

    ''' <summary>The label of a shipment as the server keeps it (see printShippingLabel), or Nothing.</summary>
    Public Function rePrintLabel(shipmentId As String, isPdf As Boolean) As Object
        Dim r = callAction(New Dictionary(Of String, String) From {{"action", "rePrintLabel"}, {"shipmentId", shipmentId}, {"isPdf", If(isPdf, "1", "0")}})
        If Not isOk(r) Then
            MsgBox(r("msg").ToString(), MsgBoxStyle.Critical)
            Return Nothing
        End If
        Return r("data")
    End Function

    ''' <summary>
    ''' Uploads a picture into the server's image folder (e.g. "attachments") under fileName and returns its
    ''' URL, or "" when the upload failed. The picture is kept in ImgpathRoot first, and that file is sent.
    ''' </summary>
    Public Function uploadImage(img As Image, fileName As String, folder As String) As String
        If img Is Nothing Then Return ""
        Directory.CreateDirectory(ImgpathRoot)
        Dim localPath As String = ImgpathRoot & fileName
        Dim format As ImageFormat = If(Path.GetExtension(fileName).ToLower() = ".png", ImageFormat.Png, ImageFormat.Jpeg)
        Using bmp As New Bitmap(img)
            bmp.Save(localPath, format)
        End Using
        Return uploadFile(localPath, fileName, folder)
    End Function

    ''' <summary>Uploads a file of this computer into the server's image folder and returns its URL, or "".</summary>
    Public Function uploadDesign(filePath As String, folder As String) As String
        If Not File.Exists(filePath) Then
            MsgBox("File not found: " & filePath, MsgBoxStyle.Critical)
            Return ""
        End If
        Return uploadFile(filePath, Path.GetFileName(filePath), folder)
    End Function

    Private Function uploadFile(localPath As String, fileName As String, folder As String) As String
        Dim fields As New NameValueCollection
        Dim rq As New Request
        For Each f In rq.RequestData(New Dictionary(Of String, String) From {{"action", "uploadImage"}, {"folder", folder}, {"fileName", fileName}})
            fields.Add(f.Key, f.Value)
        Next
        Dim contentType As String = If(Path.GetExtension(fileName).ToLower() = ".png", "image/png", If(Path.GetExtension(fileName).ToLower() = ".pdf", "application/pdf", "image/jpeg"))
        Dim res As String = (New WebRequestImgUpload).HttpUploadFile(My.Settings.ServerUrl & "CallaLia/api.php", localPath, "file", contentType, fields)
        If res = "" Then
            MsgBox("Upload failed: " & fileName, MsgBoxStyle.Critical)
            Return ""
        End If
        Dim r = actionPart(res, "uploadImage")
        If Not isOk(r) Then
            MsgBox(r("msg").ToString(), MsgBoxStyle.Critical)
            Return ""
        End If
        ' The server answers the path from its root.
        Return My.Settings.ServerUrl & r("data").ToString()
    End Function
#End Region

#Region "Images"
    ''' <summary>The picture at the URL, or Nothing when it can't be had.</summary>
    Public Function GetImageFromURL(url As String) As Image
        If String.IsNullOrEmpty(url) Then Return Nothing
        Try
            Using wc As New WebClient()
                Return ByteToImage(wc.DownloadData(url))
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function GetImgFromUrl(url As String) As Image
        Return GetImageFromURL(url)
    End Function

    ''' <summary>The bytes of a product picture of the server's image folder (a row's imgPath), or Nothing.</summary>
    Public Function GetImgFromFileName(fileName As String) As Byte()
        If String.IsNullOrEmpty(fileName) Then Return Nothing
        Try
            Using wc As New WebClient()
                Return wc.DownloadData(My.Settings.ServerUrl & "CallaLia/image/group/" & fileName)
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>The product picture of an imgPath, for a picture box.</summary>
    Public Function pictureEditLoadSkuImg(fileName As String) As Image
        Return ByteToImage(GetImgFromFileName(fileName))
    End Function

    ''' <summary>The picture's bytes (as JPEG when it came as one, else PNG), or Nothing.</summary>
    Public Function ImageToByte(img As Image) As Byte()
        If img Is Nothing Then Return Nothing
        Dim format As ImageFormat = ImageFormat.Png
        If img.RawFormat.Equals(ImageFormat.Jpeg) Then format = ImageFormat.Jpeg
        Using ms As New MemoryStream()
            img.Save(ms, format)
            Return ms.ToArray()
        End Using
    End Function

    ''' <summary>The picture of the bytes (a grid cell's value), or Nothing for an empty cell or bytes that are no picture.</summary>
    Public Function ByteToImage(bytes As Object) As Image
        If bytes Is Nothing OrElse IsDBNull(bytes) OrElse Not TypeOf bytes Is Byte() Then Return Nothing
        Dim b As Byte() = CType(bytes, Byte())
        If b.Length = 0 Then Return Nothing
        Try
            ' The stream stays open: GDI+ reads from it for as long as the picture lives.
            Return Image.FromStream(New MemoryStream(b))
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>The picture drawn at the given size.</summary>
    Public Function resizeImage(img As Image, size As Size) As Image
        If img Is Nothing Then Return Nothing
        Dim bmp As New Bitmap(Math.Max(1, size.Width), Math.Max(1, size.Height))
        Using g As Graphics = Graphics.FromImage(bmp)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.DrawImage(img, 0, 0, bmp.Width, bmp.Height)
        End Using
        Return bmp
    End Function

    ''' <summary>The picture cut down to its pixels that are not fully transparent, at the same resolution.</summary>
    Public Function cropImageRemoveTransparentParts(img As Image) As Bitmap
        Dim src As New Bitmap(img)
        Dim data = src.LockBits(New Rectangle(0, 0, src.Width, src.Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
        Dim pixels(data.Stride * src.Height - 1) As Byte
        Runtime.InteropServices.Marshal.Copy(data.Scan0, pixels, 0, pixels.Length)
        src.UnlockBits(data)
        Dim left = src.Width, top = src.Height, right = -1, bottom = -1
        For y = 0 To src.Height - 1
            Dim rowStart = y * data.Stride
            For x = 0 To src.Width - 1
                If pixels(rowStart + x * 4 + 3) <> 0 Then
                    If x < left Then left = x
                    If x > right Then right = x
                    If y < top Then top = y
                    If y > bottom Then bottom = y
                End If
            Next
        Next
        If right < 0 Then
            src.SetResolution(img.HorizontalResolution, img.VerticalResolution)
            Return src
        End If
        Dim cropped As Bitmap = src.Clone(New Rectangle(left, top, right - left + 1, bottom - top + 1), PixelFormat.Format32bppArgb)
        cropped.SetResolution(img.HorizontalResolution, img.VerticalResolution)
        src.Dispose()
        Return cropped
    End Function

    ''' <summary>A carrier's label fitted, centred on white, into the standard 4 x 6 inch label at 150 dpi.</summary>
    Public Function ReSizeShippingLabelStandard(img As Image) As Bitmap
        Const dpi As Integer = 150
        Dim bmp As New Bitmap(4 * dpi, 6 * dpi)
        bmp.SetResolution(dpi, dpi)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            If img IsNot Nothing Then
                Dim scale As Double = Math.Min(bmp.Width / img.Width, bmp.Height / img.Height)
                Dim w = CInt(img.Width * scale), h = CInt(img.Height * scale)
                g.InterpolationMode = InterpolationMode.HighQualityBicubic
                g.DrawImage(img, (bmp.Width - w) \ 2, (bmp.Height - h) \ 2, w, h)
            End If
        End Using
        Return bmp
    End Function

    ''' <summary>The icons of the list side by side, each size x size, as one picture (for a grid cell).</summary>
    Public Function CombineIcons(icons As ImageList, size As Integer) As Image
        If icons Is Nothing OrElse icons.Images.Count = 0 Then Return Nothing
        Dim bmp As New Bitmap(size * icons.Images.Count, size)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            For i = 0 To icons.Images.Count - 1
                g.DrawImage(icons.Images(i), i * size, 0, size, size)
            Next
        End Using
        Return bmp
    End Function

    ''' <summary>
    ''' Fills the picture column of each row with the product picture named in its path column, on a thread
    ''' of its own, so the grid shows at once and the pictures come in as they arrive. Each cell is set on
    ''' the form's thread, since the table is bound to its grid.
    ''' </summary>
    Public Sub loadImgToDataTable(dt As DataTable, pathCol As String, picCol As String, form As Form)
        If dt Is Nothing OrElse Not dt.Columns.Contains(pathCol) OrElse Not dt.Columns.Contains(picCol) Then Return
        Dim rows As DataRow() = dt.Select()
        Dim loader As New Thread(Sub() fillPictures(rows, pathCol, picCol, form))
        loader.IsBackground = True
        loader.Start()
    End Sub

    Private Sub fillPictures(rows As DataRow(), pathCol As String, picCol As String, form As Form)
        Dim loaded As New Dictionary(Of String, Byte())
        For Each row In rows
            Try
                If row.RowState = DataRowState.Detached OrElse row.RowState = DataRowState.Deleted Then Continue For
                Dim name As String = row(pathCol).ToString().Trim()
                If name = "" Then Continue For
                If Not loaded.ContainsKey(name) Then loaded(name) = GetImgFromFileName(name)
                Dim bytes = loaded(name)
                If bytes Is Nothing Then Continue For
                Dim setCell As Action = Sub()
                                            If row.RowState <> DataRowState.Detached AndAlso row.RowState <> DataRowState.Deleted Then row(picCol) = bytes
                                        End Sub
                If form IsNot Nothing AndAlso form.IsHandleCreated AndAlso Not form.IsDisposed Then
                    form.Invoke(setCell)
                Else
                    setCell()
                End If
            Catch ex As ObjectDisposedException
                Exit For
            Catch ex As InvalidOperationException
                Exit For
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>Fills the picture column of each row with the picture at the URL in its URL column (here and now).</summary>
    Public Sub loadUrlImgToDt(dt As DataTable, urlCol As String, picCol As String)
        If dt Is Nothing OrElse Not dt.Columns.Contains(urlCol) OrElse Not dt.Columns.Contains(picCol) Then Return
        For Each row As DataRow In dt.Rows
            Dim url As String = row(urlCol).ToString().Trim()
            If url = "" Then Continue For
            Dim bytes = ImageToByte(GetImageFromURL(url))
            If bytes IsNot Nothing Then row(picCol) = bytes
        Next
    End Sub
#End Region

#Region "Small helpers"
    ''' <summary>Seconds since 1970-01-01 UTC.</summary>
    Public Function DateTimeToUnix(time As DateTime) As Integer
        Return CInt((time.ToUniversalTime() - New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)).TotalSeconds)
    End Function

    ''' <summary>Puts the sku typed or scanned in the box into its usual form (no spaces, capitals) and returns it.</summary>
    Public Function formatSku(skuCtl As Control) As String
        Dim sku As String = String.Concat(skuCtl.Text.Where(Function(c) Not Char.IsWhiteSpace(c))).ToUpper()
        skuCtl.Text = sku
        Return sku
    End Function

    Public Function IfcontainColumn(columnName As String, dt As DataTable) As Boolean
        Return dt IsNot Nothing AndAlso dt.Columns.Contains(columnName)
    End Function

    ''' <summary>Deletes a temporary file once the program it was handed to has had time to open it.</summary>
    Public Sub DeleteFile(filePath As String)
        Dim remover As New Thread(Sub()
                                      Thread.Sleep(10000)
                                      Try
                                          If File.Exists(filePath) Then File.Delete(filePath)
                                      Catch ex As Exception
                                      End Try
                                  End Sub)
        remover.IsBackground = True
        remover.Start()
    End Sub
#End Region

#Region "Product labels"
    ''' <summary>
    ''' Prints qty product labels (2 x 1 inch) on My.Settings.LabelPrinterName: name, colour and size, the
    ''' sku as a Code 128 barcode, the sku, UPC and item id, and the batch the goods came in with.
    ''' </summary>
    Public Function print_product_label(upc As String, sku As String, size As String, name As String, itemId As String,
                                        color As String, batchLog As String, qty As Integer) As Boolean
        Dim lines As New List(Of String) From {name, Trim(color & " " & size)}
        Dim bottom As New List(Of String) From {Trim(sku & "  " & If(upc <> "", "UPC " & upc, "")), Trim(If(itemId <> "", "#" & itemId & "  ", "") & batchLog)}
        Return printLabelCopies(200, 100, lines, sku, bottom, qty)
    End Function

    ''' <summary>Prints copies retail price labels: title, colour and size, the sku barcode, the retail price and the sale price.</summary>
    Public Function print_retail_label(sku As String, size As String, color As String, title As String,
                                       retail As Double, sale As Double, copies As Integer) As Boolean
        Dim lines As New List(Of String) From {title, Trim(color & " " & size)}
        Dim bottom As New List(Of String) From {sku, "Retail $" & retail.ToString("0.00") & "   Sale $" & sale.ToString("0.00")}
        Return printLabelCopies(200, 125, lines, sku, bottom, copies)
    End Function

    ''' <summary>Prints a label of the given size (hundredths of an inch): text lines, a barcode, text lines.</summary>
    Private Function printLabelCopies(width As Integer, height As Integer, top As List(Of String), barcode As String,
                                      bottom As List(Of String), copies As Integer) As Boolean
        If My.Settings.LabelPrinterName = "" Then
            MsgBox("Printer setting is missing! ", MsgBoxStyle.Critical)
            Return False
        End If
        If copies < 1 Then copies = 1
        Using doc As New PrintDocument()
            doc.PrinterSettings.PrinterName = My.Settings.LabelPrinterName
            doc.PrinterSettings.Copies = CShort(Math.Min(copies, Short.MaxValue))
            doc.DefaultPageSettings.PaperSize = New PaperSize("label", width, height)
            doc.DefaultPageSettings.Margins = New Margins(5, 5, 5, 5)
            doc.DocumentName = "label " & barcode
            AddHandler doc.PrintPage, Sub(sender, e) drawLabel(e, top, barcode, bottom)
            Try
                doc.Print()
                Return True
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Return False
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Draws the label as a 300 dpi picture and puts the picture on the page, so that text and barcode keep their
    ''' places whatever units the printer's driver draws text in.
    ''' </summary>
    Private Sub drawLabel(e As PrintPageEventArgs, top As List(Of String), barcode As String, bottom As List(Of String))
        Const dpi As Integer = 300
        Dim area As RectangleF = e.MarginBounds
        Using bmp As New Bitmap(CInt(area.Width * dpi / 100), CInt(area.Height * dpi / 100))
            bmp.SetResolution(dpi, dpi)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.TextRenderingHint = Text.TextRenderingHint.AntiAliasGridFit
                ' Seven rows: the text lines take one each, the barcode the rest.
                Dim lineHeight As Single = bmp.Height / 7.0F
                Dim y As Single = 0
                Dim fits As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                Using f As New Font("Arial", lineHeight * 0.7F, FontStyle.Bold, GraphicsUnit.Pixel)
                    For Each line In top
                        g.DrawString(line, f, Brushes.Black, New RectangleF(0, y, bmp.Width, lineHeight), fits)
                        y += lineHeight
                    Next
                End Using
                Dim barHeight As Single = bmp.Height - lineHeight * (top.Count + bottom.Count)
                If barcode <> "" AndAlso barHeight > 0 Then
                    Dim writer As New ZXing.BarcodeWriter With {.Format = ZXing.BarcodeFormat.CODE_128,
                        .Options = New ZXing.Common.EncodingOptions With {.Width = bmp.Width, .Height = CInt(barHeight * 0.9F), .Margin = 0, .PureBarcode = True}}
                    Using bar As Bitmap = writer.Write(barcode)
                        g.DrawImageUnscaled(bar, (bmp.Width - bar.Width) \ 2, CInt(y + barHeight * 0.05F))
                    End Using
                    y += barHeight
                End If
                fits.Alignment = StringAlignment.Center
                Using f As New Font("Arial", lineHeight * 0.65F, FontStyle.Regular, GraphicsUnit.Pixel)
                    For Each line In bottom
                        g.DrawString(line, f, Brushes.Black, New RectangleF(0, y, bmp.Width, lineHeight), fits)
                        y += lineHeight
                    Next
                End Using
            End Using
            e.Graphics.DrawImage(bmp, area)
        End Using
        e.HasMorePages = False
    End Sub
#End Region

End Module
