' Builds and edits a DTF print order for one customer, with the order held in the orderlist
' DataTable. Rows come from two places: premade PNG designs matched to sold SKUs, and images
' downloaded from a URL on the clipboard. The grid keeps each row's print width and height in
' proportion. A 1000 px wide JPEG confirmation sheet is drawn from the same rows.
' customerDesignFileFolder must be set, by the customer search or the sold-DTF button, before
' downloads or previews run. Option Compare Text makes every String "=" here case-insensitive,
' including the duplicate file-name check.
Option Compare Text

Imports DevExpress.XtraEditors
Imports System.IO


Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports Spire.Pdf
Imports System.Runtime.InteropServices.WindowsRuntime
Imports System.Collections.Generic
Imports Lanhu.Core
Imports System.ComponentModel



Partial Public Class DtfImageEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gallery group of design images. LoadImgByUrl checks its captions for duplicate names, the
    ''' sold button clears it, and addAllBtn turns every item into an order row.
    ''' </summary>
    Dim designImgList As DevExpress.XtraBars.Ribbon.GalleryItemGroup
    ''' <summary>
    ''' Order rows with fileName, path, quantity, printWidth, printHeight and rotate columns. The
    ''' preview sheet and its footer totals are built only from these rows.
    ''' </summary>
    Dim orderlist As DataTable
    ''' <summary>
    ''' Message that is shown when searchCustomer returns False.
    ''' </summary>
    Dim errMsg As String
    Dim customerInfoDt As DataTable
    Dim selectedItem As DevExpress.XtraBars.Ribbon.GalleryItem
    Const dpi As Integer = 150
    Dim filmWidth As Double
    Dim totalPrintHeight As Integer


    ''' <summary>
    ''' Base folder for the current customer's files. While it is empty, LoadImgByUrl and the
    ''' preview refuse to run. It is set by the sold button.
    ''' </summary>
    Dim customerDesignFileFolder As String


    ''' <summary>
    ''' Working folder. The sold button overwrites it with the customer folder, and each
    ''' LoadImgByUrl call overwrites it with a dated "online" subfolder.
    ''' </summary>
    Dim folderPath As String

    ''' <summary>
    ''' Splits the form 55/45. For example, a 1000 px form gives a 550 px group box, and the
    ''' designer starts at 555 with a width of 445. It then loads a default customer and reports
    ''' errMsg if the search fails.
    ''' </summary>
    Private Sub DtfImageEditor_Shown(sender As Object, e As EventArgs)
        GroupBox1.Width = Me.Width * 0.55
        DtfDesigner1.Left = GroupBox1.Width + 5
        DtfDesigner1.Width = Me.Width - GroupBox1.Width - 5

        customerInfoTxt.Text = "VALRODEX"

        If Not searchCustomer() Then
            MsgBox(errMsg, MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub recalculateBtn_Click(sender As Object, e As EventArgs) Handles recalculateBtn.Click
        CalculateLength()
    End Sub

    Private Sub printFileNameCb_CheckedChanged(sender As Object, e As EventArgs) Handles printFileNameCb.CheckedChanged
        ' The single-design option only makes sense while file names are printed. Unchecking this
        ' box also clears and locks that option.
        If printFileNameCb.Checked = True Then
            onSingleDeisgnCb.Enabled = True

        Else
            onSingleDeisgnCb.Checked = False
            onSingleDeisgnCb.Enabled = False

        End If
    End Sub

    Private Sub idtxt_EditValueChanged(sender As Object, e As EventArgs) Handles idtxt.EditValueChanged

    End Sub

    ''' <summary>
    ''' Loads premade designs for sold SKUs. It first needs the design path setting and its
    ''' "premade" subfolder, then fills in fixed id, PO and customer values and the customer\11000
    ''' folder.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles soldDTFBtn.Click
        If My.Settings.designFilePath = "" Then
            MsgBox("PreMade Deisgn folder not set yet!现货设计的文件夹未指定", MsgBoxStyle.Critical)

        ElseIf Directory.Exists(My.Settings.designFilePath & "\premade") = False Then
            MsgBox("PreMade Deisgn folder does not exist!现货设计的文件夹不存在" & vbCr & My.Settings.designFilePath & "\premade", MsgBoxStyle.Critical)
        Else

            idtxt.Text = "10000"
            poTxt.Text = "10000"
            customerInfoTxt.Text = "VALRODEX"


            customerDesignFileFolder = My.Settings.designFilePath & "\customer\11000\"
            customerFilepathTxt.Text = My.Settings.designFilePath & "\customer\11000\"

            folderPath = customerFilepathTxt.Text

            'create skusoldList 

            Dim pk As New pickup
            pk.orderStatusId = 1
            pk.loadpickupData(0)

            Dim dt As DataTable = pk.getPickupOrderDt
            Dim soldSkuList As New List(Of soldSkuList)
            For Each dr As DataRow In dt.Rows
                ' A DBNull sku also gives "" from ToString, so rows with a missing or blank SKU
                ' are skipped. A repeated SKU adds a separate entry.
                If Not dr("sku").ToString = "" Then
                    Dim pd As New soldSkuList
                    pd.sku = dr("sku")
                    pd.quantiy = dr("qty")
                    soldSkuList.Add(pd)
                End If

            Next

            ' Both lists are emptied first, so this button replaces the current order rather than
            ' appending to it.
            designImgList.Items.Clear()
            orderlist.Rows.Clear()

            For Each ss As soldSkuList In soldSkuList
                Dim imgPath As String = My.Settings.designFilePath & "\premade\" & ss.sku & ".png"

                ' A SKU with no matching premade PNG is dropped silently. The count reported below
                ' includes only the SKUs that were matched.
                If File.Exists(imgPath) = True Then
                    Dim orderRow As DataRow = orderlist.NewRow
                    orderRow("fileName") = Path.GetFileNameWithoutExtension(imgPath)
                    orderRow("path") = imgPath
                    orderRow("quantity") = ss.quantiy

                    Dim bmp As Image = Image.FromFile(imgPath)
                    ' Print size in inches is pixels divided by the image's own DPI. For example,
                    ' 3000 px at 300 dpi gives 10 in.
                    orderRow("printWidth") = Math.Round((bmp.Width / bmp.HorizontalResolution), 2)
                    orderRow("printHeight") = Math.Round((bmp.Height / bmp.VerticalResolution), 2)
                    orderRow("rotate") = 0

                    orderlist.Rows.Add(orderRow)
                End If

            Next
            ' If nothing matched, the checkboxes stay as they were. Otherwise printFileNameCb is
            ' checked before onSingleDeisgnCb, so its handler has already enabled the
            ' single-design box.
            If orderlist.Rows.Count = 0 Then
                MsgBox(" NO quality order founded! 未找到任何匹配的sku", MsgBoxStyle.Information)
            Else
                fileNameBardCodeCb.Checked = True
                Me.printFileNameCb.Checked = True
                onSingleDeisgnCb.Checked = True
                MsgBox(orderlist.Rows.Count & " skus added", MsgBoxStyle.Information)
            End If


        End If


    End Sub

    Private Sub DeleteRowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteRowToolStripMenuItem.Click
        GridView1.DeleteRow(GridView1.FocusedRowHandle)

    End Sub

    Private Sub SimpleButton3_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        ' Opens the premade folder in Explorer, and does nothing when that folder is missing.
        If Not Directory.Exists(My.Settings.designFilePath & "\premade") Then
            Return
        End If
        Dim proccess As System.Diagnostics.Process = System.Diagnostics.Process.Start("explorer.exe", My.Settings.designFilePath & "\premade")

    End Sub

    Private Sub poTxt_EditValueChanged(sender As Object, e As EventArgs) Handles poTxt.EditValueChanged
    End Sub

    ''' <summary>
    ''' Cancelling the Validating event keeps focus in the PO editor and shows ErrorText until
    ''' ValidFileName accepts the text.
    ''' </summary>
    Private Sub poTxt_Validating(sender As Object, e As CancelEventArgs) Handles poTxt.Validating
        If ValidFileName(poTxt.Text) = False Then
            poTxt.ErrorText = "invalid PO # , can not use some special chars"
            e.Cancel = True

        End If
    End Sub
    ''' <summary>
    ''' Keeps the aspect ratio. imageRatio is width divided by height, so a ratio of 2 turns a width
    ''' of 10 into a height of 5, and a height of 4 into a width of 8. The handler detaches itself
    ''' while it calls SetRowCellValue, so the paired update does not re-enter and ping-pong between
    ''' the two columns. Non-numeric input changes nothing.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        RemoveHandler Me.GridView1.CellValueChanged, AddressOf GridView1_CellValueChanged


        Dim imageRatio As Double = GridView1.GetRowCellValue(e.RowHandle, "imageRatio")
        If e.Column.FieldName = "printWidth" Then
            If IsNumeric(e.Value) Then
                Dim printW As Double = e.Value

                Dim printH As Double = Math.Round(printW / imageRatio, 2)
                Me.GridView1.SetRowCellValue(e.RowHandle, "printHeight", printH)
            End If
        ElseIf e.Column.FieldName = "printHeight" Then
            If IsNumeric(e.Value) Then
                Dim printH As Double = e.Value

                Dim printW As Double = Math.Round(printH * imageRatio, 2)
                Me.GridView1.SetRowCellValue(e.RowHandle, "printWidth", printW)
            End If


        End If
        AddHandler Me.GridView1.CellValueChanged, AddressOf GridView1_CellValueChanged

    End Sub

    ''' <summary>
    ''' Empty text fails. Otherwise RelativeOrAbsolute accepts almost any string, which is why
    ''' LoadImgByUrl also builds an absolute Uri inside a Try.
    ''' </summary>
    Private Function validUrl(ByVal url As String) As Boolean
        If url = "" Then Return False
        Dim result As Uri
        Return Uri.TryCreate(url, UriKind.RelativeOrAbsolute, result)
    End Function

    Private Sub pasteUrlImgBtn_Click(sender As Object, e As EventArgs) Handles pasteUrlImgBtn.Click
        Dim url As String = My.Computer.Clipboard.GetText

        LoadImgByUrl(url, "")

    End Sub
    ''' <summary>
    ''' Downloads one image into the customer's dated "online" folder and hands it to addImgToList
    ''' with the unit "px" and the given tip. It returns True only after the file is saved and
    ''' added. Any earlier failure shows a message and returns False.
    ''' </summary>
    Public Function LoadImgByUrl(ByVal url As String, ByVal tip As String) As Boolean
        If customerDesignFileFolder = "" Then
            MsgBox("Please load customer information! Folder path is not available", MsgBoxStyle.Critical)
            Return False
        End If
        ' The folder name uses the MM_dd_yyyy format, so downloads from the same day share a
        ' folder. It is created on first use.
        folderPath = customerDesignFileFolder & "\online\" & DateTime.Now.ToString("MM_dd_yyyy") & "\"

        If Directory.Exists(folderPath) = False Then
            Directory.CreateDirectory(folderPath)
        End If

        Dim fileName As String

        If validUrl(url) = False Then
            MsgBox("Invalid Url Please check copied url link 无效的图片地址链接 ", MsgBoxStyle.Critical)
            Return False

        Else
            Dim uriAddress As Uri


            Try

                ' New Uri without a kind only accepts absolute addresses, so a relative string
                ' that passed validUrl is rejected here.
                uriAddress = New Uri(url)

            Catch ex As Exception
                MsgBox(ex.ToString, MsgBoxStyle.Critical)
                Return False
            End Try

            ' The name is the last segment of the path, with any query dropped. For example, the
            ' path "/img/shirt.png" gives "shirt.png".
            fileName = Path.GetFileName(uriAddress.AbsolutePath)

            ' Because of Option Compare Text, "Shirt.PNG" counts as a duplicate of "shirt.png".
            For Each item As DevExpress.XtraBars.Ribbon.GalleryItem In designImgList.Items
                If item.Caption.ToString = fileName Then
                    MsgBox(fileName & " does exist in the folder! 同名文件存在不可下载", MsgBoxStyle.Critical)
                    Return False
                End If
            Next

            Dim targetPath As String = folderPath & fileName
            Dim webClient As System.Net.WebClient = New System.Net.WebClient()

            Try
                webClient.DownloadFile(New Uri(url), targetPath)

            Catch ex As Exception
                MsgBox(ex.ToString, MsgBoxStyle.Critical)
                Return False
            End Try
            ' GetExtension keeps the leading dot, for example ".png".
            Dim extension As String = Path.GetExtension(targetPath)
            addImgToList(extension, targetPath, "px", tip)
            Return True
        End If
    End Function
    ''' <summary>
    ''' Finds the bounding box of every pixel that is not opaque white and copies that region into a
    ''' new bitmap. Any pixel with alpha below 255, fully transparent ones included, counts as
    ''' content, so only opaque white is trimmed. Content spanning x=10..49 gives minX 10, maxX 49
    ''' and a width of 39. GetPixel visits every pixel, so large images are slow.
    ''' </summary>
    Private Function cropTransparent(originalBitmap As Bitmap) As Bitmap
        Dim minX As Integer = Integer.MaxValue
        Dim minY As Integer = Integer.MaxValue
        Dim maxX As Integer = Integer.MinValue
        Dim maxY As Integer = Integer.MinValue

        For x As Integer = 0 To originalBitmap.Width - 1
            For y As Integer = 0 To originalBitmap.Height - 1
                Dim pixelColor As Color = originalBitmap.GetPixel(x, y)
                If pixelColor.R <> 255 OrElse pixelColor.G <> 255 OrElse pixelColor.B <> 255 OrElse pixelColor.A < 255 Then
                    If x < minX Then minX = x
                    If y < minY Then minY = y
                    If x > maxX Then maxX = x
                    If y > maxY Then maxY = y
                End If
            Next
        Next
        Dim cropArea As New Rectangle(minX, minY, maxX - minX, maxY - minY)
        Dim croppedBitmap As New Bitmap(cropArea.Width, cropArea.Height)

        Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(croppedBitmap)
            ' This DrawImage overload copies only the cropArea source region to the origin of the
            ' new bitmap.
            g.DrawImage(originalBitmap, 0, 0, cropArea, GraphicsUnit.Pixel)
        End Using

        Return croppedBitmap
    End Function
    ''' <summary>
    ''' Checking shows headerCb, and any change resets it to unchecked. Unchecking does not hide it
    ''' again.
    ''' </summary>
    Private Sub onSingleDeisgnCb_CheckedChanged(sender As Object, e As EventArgs) Handles onSingleDeisgnCb.CheckedChanged
        If onSingleDeisgnCb.Checked = True Then
            headerCb.Visible = True

        End If
        headerCb.Checked = False

    End Sub

    ''' <summary>
    ''' Enforces that the header can only be on together with single-design. Setting Checked to
    ''' False fires this handler again, and that second call changes nothing.
    ''' </summary>
    Private Sub headerCb_CheckedChanged(sender As Object, e As EventArgs) Handles headerCb.CheckedChanged
        If onSingleDeisgnCb.Checked = False Then
            headerCb.Checked = False

        End If
    End Sub

    ''' <summary>
    ''' Renders the confirmation sheet: header, title, one block per order row, then quantity and
    ''' length totals. It saves the sheet as a timestamped JPEG in the customer folder and opens it.
    ''' </summary>
    Private Sub previewBtn_Click(sender As Object, e As EventArgs) Handles previewBtn.Click
        If customerDesignFileFolder = "" Then
            MsgBox("Please select the customer!", MsgBoxStyle.Critical)
            Return
        End If



        ' The canvas height is worked out before drawing. It starts at 270 and adds, for each row,
        ' the image scaled to 800 px wide plus 256. That 256 matches each block's 136 px info band
        ' plus its 120 px reminder area.
        Dim Height As Integer = 270 ' 整个图片的高度 总高度是整张图片的长度+header的长度+footer的长度
        Dim blackBrush As New SolidBrush(Color.Black)
        Dim redBrush As New SolidBrush(Color.Red)
        Dim whiteBrush As New SolidBrush(Color.White)
        Dim greenBrush As New SolidBrush(Color.Green)

        For Each dr As DataRow In orderlist.Rows
            Dim bmp As Image = Image.FromFile(dr("path").ToString)
            ' The image is scaled to 800 px wide. For example, 2400x1200 has a factor of 3, so
            ' ImgH is 400.
            Dim ImgH As Integer = bmp.Height / (bmp.Width / 800)
            bmp.Dispose()
            Height = Height + ImgH + 111 + 25 + 120
        Next

        Dim TempFlyerImage As New Bitmap(1000, Height)
        Dim TempFlyerGraphics As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(TempFlyerImage)
        TempFlyerGraphics.TextRenderingHint = TextRenderingHint.AntiAlias
        TempFlyerImage.SetResolution(72, 72)
        TempFlyerGraphics.Clear(Color.White)


        Dim customerNam As String = customerInfoTxt.Text

        ' The header is stretched to 1000 px wide, and its height is scaled by the same factor.
        Dim headerImageRaw As Image = drawHeader(customerNam, poTxt.Text, True)
        'draw header 
        Dim HeaderHeight As Integer = headerImageRaw.Height / (headerImageRaw.Width / 1000)

        TempFlyerGraphics.DrawImage(headerImageRaw, 0, 0, 1000, HeaderHeight)
        Dim mainTitle As String = "DTF PRINT DESIGN Confirmation"
        Dim maintitleSize As SizeF = TempFlyerGraphics.MeasureString(mainTitle, New Font("Arial", 35, FontStyle.Bold))
        TempFlyerGraphics.DrawString(mainTitle, New Font("Arial", 35), blackBrush, (1000 - maintitleSize.Width) / 2, headerImageRaw.Height)


        ' Y offset where the first design block is pasted. It advances by each block's height.
        Dim printH As Integer = 190
        For Each dr As DataRow In orderlist.Rows
            Dim bmp As Image = Image.FromFile(dr("path").ToString)
            Dim ImgH As Integer = bmp.Height / (bmp.Width / 800)

            ' Each block has a 136 px band on top for the name, quantity, arrows and width
            ' markers. The image sits below it at x=100, 800 px wide.
            Dim infoHeight As Integer = 136
            Dim oneDesignHeight As Integer = ImgH + infoHeight
            Dim quantity As Integer = dr("quantity").ToString

            Dim TempFlyerImageInfo As New Bitmap(1000, oneDesignHeight + 120)
            Dim TempFlyerGraphicsInfo As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(TempFlyerImageInfo)
            TempFlyerImageInfo.SetResolution(72, 72)
            TempFlyerGraphicsInfo.TextRenderingHint = TextRenderingHint.AntiAlias

            Dim lightgrayPen As Pen = New Pen(Color.LightGray, 2)
            Dim bluePen As Pen = New Pen(Color.Blue, 2)

            'draw infomation 
            Dim tittleFont As Font = New Font("Arial", 20)
            'filename
            TempFlyerGraphicsInfo.DrawString("FileName:" & dr("fileName").ToString, tittleFont, blackBrush, 25, 20)
            'Quantity and Size  
            Dim quantityString As String = "Quantity : X " & dr("quantity").ToString & " Pcs"
            Dim quantitySize As SizeF = TempFlyerGraphicsInfo.MeasureString(quantityString, New Font("Arial", 25, FontStyle.Bold))
            ' The quantity is right-aligned 20 px from the edge, as white text on a black box of
            ' the measured size.
            Dim qX As Integer = 1000 - quantitySize.Width - 20
            Dim quantityPoint As Point = New Point(qX, 15)
            Dim quantityBoxRect As New RectangleF(quantityPoint.X, quantityPoint.Y, quantitySize.Width, quantitySize.Height)
            TempFlyerGraphicsInfo.FillRectangle(Brushes.Black, quantityBoxRect)

            TempFlyerGraphicsInfo.DrawString(quantityString, New Font("Arial", 25), whiteBrush, quantityPoint)

            Dim arrow As String = "↓↓↓↓↓↓"
            Dim arrowFont As New Font("Arial", 30, FontStyle.Bold)
            Dim arrowsize As SizeF = TempFlyerGraphicsInfo.MeasureString(arrow, arrowFont)
            TempFlyerGraphicsInfo.DrawString(arrow, arrowFont, greenBrush, (1000 - arrowsize.Width) / 2, 10)
            TempFlyerGraphicsInfo.DrawLine(lightgrayPen, 25, 60, 975, 60)


            Dim HeightWidth As Integer = 100

            ' Height marker: ticks run from x=25 to 75, and the vertical line is at x=50. With
            ' ImgH 400, yH is 150. The upper line then runs from y=146 to 296, the label sits at
            ' 296 and 331, and the lower line runs from 376 to 526.
            Dim xH As Integer = (HeightWidth - 50) / 2
            TempFlyerGraphicsInfo.DrawLine(bluePen, xH, infoHeight, xH + 50, infoHeight)
            Dim yH As Integer = (ImgH - 80) / 2 - 10
            Dim yH1 As Integer = infoHeight + 10 + yH
            TempFlyerGraphicsInfo.DrawLine(bluePen, HeightWidth \ 2, infoHeight + 10, HeightWidth \ 2, yH1)

            TempFlyerGraphicsInfo.DrawString("Height:", New Font("Arial", 18), redBrush, 0, yH1)
            TempFlyerGraphicsInfo.DrawString(dr("printHeight").ToString & " In.", New Font("Arial", 18), redBrush, 0, yH1 + 35)


            Dim yH2 As Integer = oneDesignHeight - 10 - yH

            TempFlyerGraphicsInfo.DrawLine(bluePen, HeightWidth \ 2, yH2, HeightWidth \ 2, oneDesignHeight - 10)
            TempFlyerGraphicsInfo.DrawLine(bluePen, xH, oneDesignHeight, xH + 50, oneDesignHeight)

            'draw related length 
            Dim dixianHeight As Integer = 100
            ' Ticks at x=100 and x=900 mark the image edges. The width line at y=101 is split
            ' around the "Width:" label at x=403.
            TempFlyerGraphicsInfo.DrawLine(bluePen, dixianHeight, infoHeight - 50 - 10, dixianHeight, infoHeight - 10)

            Dim widthLineX As Integer = 300
            TempFlyerGraphicsInfo.DrawLine(bluePen, HeightWidth + 10, infoHeight - 10 - 25, HeightWidth + widthLineX, infoHeight - 10 - 25)
            TempFlyerGraphicsInfo.DrawString("Width:" & dr("printWidth").ToString & " In.", New Font("Arial", 20), redBrush, HeightWidth + widthLineX + 3, infoHeight - 10 - 25 - 15)
            Dim startX As Integer = HeightWidth + widthLineX + 200 - 10
            TempFlyerGraphicsInfo.DrawLine(bluePen, startX, infoHeight - 10 - 25, startX + widthLineX, infoHeight - 10 - 25)
            TempFlyerGraphicsInfo.DrawLine(bluePen, dixianHeight + 800, infoHeight - 50 - 10, dixianHeight + 800, infoHeight - 10)
            'End draw related length

            'draw backgound 
            Dim sb As New SolidBrush(customBgSelectCpe.Color)
            ' The chosen background colour is drawn under the image so transparent areas are
            ' visible. The reminder text states that it is not printed.
            TempFlyerGraphicsInfo.FillRectangle(sb, HeightWidth, infoHeight, 800, ImgH)

            'draw bmp image 
            TempFlyerGraphicsInfo.DrawImage(bmp, HeightWidth, infoHeight, 800, ImgH)

            'draw image box
            Dim reminderWidth As Integer = 980
            ' A gray 980x80 reminder box starts 10 px below the image.
            TempFlyerGraphicsInfo.FillRectangle(New SolidBrush(Color.LightGray), 10, infoHeight + ImgH + 10, reminderWidth, 80)

            Dim reminderStartY As Integer = infoHeight + ImgH + 15
            Dim printsizeText As String = "The background color is added for reference only and will not be printed."
            Dim printTextSize As Font = New Font("Arial", 18)
            Dim reminderSize As SizeF = TempFlyerGraphics.MeasureString(printsizeText, printTextSize)

            TempFlyerGraphicsInfo.DrawString(printsizeText, printTextSize, blackBrush, (1000 - reminderSize.Width) / 2, reminderStartY)

            Dim printsizeText2 = "Please check the print size and if it contains text, please check the spelling of the words."
            Dim reminderSize2 As SizeF = TempFlyerGraphics.MeasureString(printsizeText2, printTextSize)

            TempFlyerGraphicsInfo.DrawString(printsizeText2, printTextSize, redBrush, (1000 - reminderSize2.Width) / 2, reminderStartY + (reminderSize.Height) + 5)
            ' Pastes the finished block onto the sheet at the current offset.
            TempFlyerGraphics.DrawImage(TempFlyerImageInfo, 0, printH, TempFlyerImageInfo.Width, TempFlyerImageInfo.Height)
            TempFlyerGraphicsInfo.Dispose()
            printH = printH + TempFlyerImageInfo.Height

        Next
        'draw footer 
        Dim totalquantity As Integer = orderlist.Compute("sum(quantity)", "")
        Dim totalLength As Double = 0
        For Each dr As DataRow In orderlist.Rows
            totalLength = totalLength + dr("quantity") * dr("printHeight")
        Next
        Dim total As Double = Math.Round(totalLength + totalquantity * yGapTxt.Text, 1)

        Dim footerText1 As String = "Total Quantity: " & totalquantity & " Pcs " & ",Total Length:" & total & " In."
        Dim printTextSize1 As Font = New Font("Arial", 25)
        Dim footersize1 As SizeF = TempFlyerGraphics.MeasureString(footerText1, printTextSize1)
        TempFlyerGraphics.DrawString(footerText1, printTextSize1, blackBrush, (1000 - footersize1.Width) / 2, printH)

        Dim footerText2 As String = "Thank you for your bussiness!"
        Dim footersize2 As SizeF = TempFlyerGraphics.MeasureString(footerText2, printTextSize1)
        TempFlyerGraphics.DrawString(footerText2, printTextSize1, blackBrush, (1000 - footersize2.Width) / 2, printH + footersize1.Height + 5)


        Dim dt As DateTime = DateTime.Now
        Dim nowString As String = dt.ToString("yyyyMMdd_HH_mm_ss")

        ' The file name is the timestamp followed by "Preview.jpg", so repeated previews do not
        ' overwrite each other. Process.Start opens it with the default viewer.
        Dim savePath As String = customerDesignFileFolder & "\" & nowString & "Preview.jpg"

        TempFlyerImage.Save(savePath, System.Drawing.Imaging.ImageFormat.Jpeg)
        Process.Start(savePath)
        MsgBox("Preview Create and copied path to the clipboard ! 预览生成成功，已讲文件地址复制到剪贴板！ ", MsgBoxStyle.Critical)
        TempFlyerGraphics.Dispose()
        TempFlyerImage.Dispose()


    End Sub

    ''' <summary>
    ''' Every gallery item is added with the same quantity. qtyTxt is converted implicitly, so
    ''' non-numeric text throws.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles addAllBtn.Click
        Dim qty As Integer = qtyTxt.Text
        For Each item As DevExpress.XtraBars.Ribbon.GalleryItem In designImgList.Items
            addRow(item, qty)
        Next
    End Sub

End Class
''' <summary>
''' Carries a SKU and its quantity from the pickup order rows to the premade design lookup.
''' </summary>
Public Class soldSkuList
    Public sku As String
    Public quantiy As Integer
End Class
