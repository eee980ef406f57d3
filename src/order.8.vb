' Prepares and manages the customer's design for an order. The main path builds a layered PSD from
' the customer image held in orignalCustomImg, either on a downloaded template or in a new
' document carrying the order's text customizations. It then opens the file in the external editor
' from settings and watches for the edited file to come back. Helpers rotate, stream and measure
' that image at 150 px per inch. Other handlers send print-layout settings and design undos to the
' server and act on its JSON replies, open linked order forms, and draw status icons in the grid.
' Option Compare Text makes this file's string comparisons case-insensitive.
Option Compare Text
Imports System.ComponentModel
Imports System.IO
Imports Aspose.PSD.FileFormats.Psd
Imports Aspose.PSD.FileFormats.Psd.Layers
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq


Partial Public Class order
    Inherits DevExpress.XtraEditors.XtraForm
    Implements INotifyPropertyChanged


    ''' <summary>
    ''' Builds the PSD the editor will open. It checks the editor path, that the download has
    ''' finished and that an image exists before touching disk, and it creates D:\dtf and its
    ''' template folder on demand. The file watcher is armed only after the editor process starts.
    ''' </summary>
    Private Sub transferToPs()
        saveFileMsgTxt.Text = ""

        If My.Settings.photoshopPath = "" Then
            MsgBox("Photoshop path is empty!  PHOTOSHOP 路径未设置！")
            Return
        End If

        If customImageLoaded = False Then
            MsgBox("The orignal file has not downloaded yet. 原始图片还未下载完毕！", MsgBoxStyle.Critical)
            Return
        End If
        If Not Directory.Exists("D:\dtf") Then
            Directory.CreateDirectory("D:\dtf")
        End If

        If Not Directory.Exists("D:\dtf\template") Then
            Directory.CreateDirectory("D:\dtf\template")
        End If
        If orignalCustomImg Is Nothing Then
            MsgBox("Please load a image.请载入一张图片！ 请注意 无法修改生成后的文件", MsgBoxStyle.Critical)
            Return
        End If

        Dim finalFilePath, finalFileName As String

        ' A non-empty templatepsd picks the template branch; otherwise a new document is built
        ' from the image plus its text customizations.
        If templatepsd <> "" Then
            finalFilePath = "D:\dtf\temPsd.psd"
            finalFileName = "temPsd.psd"

            temp2Cb.Checked = False
            'Downloaded templates
            Dim psdFile As String = My.Settings.ServerUrl & "CallaLia/" + templatepsd
            Dim psdfilename As String = IO.Path.GetFileName(psdFile)
            Dim downloadedFile = "D:\dtf\template\" & psdfilename
            ' Templates are cached by file name under D:\dtf\template, so one is downloaded only
            ' the first time it is used.
            If Not File.Exists(downloadedFile) Then
                My.Computer.Network.DownloadFile(psdFile, downloadedFile)
            End If

            ' The stream is disposed right after Load, so the template file is not held open while
            ' the document is edited.
            Dim fs As FileStream = New FileStream(downloadedFile, System.IO.FileMode.Open)
            Dim bg As PsdImage = DirectCast(Aspose.PSD.Image.Load(fs), PsdImage)
            fs.Dispose()
            fs.Close()
            Dim bt As Aspose.PSD.FileFormats.Psd.Layers.Layer = Nothing
            bt = New Aspose.PSD.FileFormats.Psd.Layers.Layer(ImageToStream(orignalCustomImg))
            bt.DisplayName = "image"
            Dim ratio1 As Double = (bt.Width / bt.Height)
            ' Scales the image down only when it is wider than the template, keeping its aspect
            ' ratio. Example: a 3000x2000 image on a 1500-wide template gives ratio 2 and a size
            ' of 1500x1000.
            If bt.Width > bg.Width Then
                Dim ratio As Double = bt.Width / bg.Width
                bt.Resize(bg.Width, bt.Height / ratio)
            Else
                bt.Resize(bt.Width, bt.Height)
            End If

            bg.AddLayer(bt)
            For Each layer In bg.Layers
                ' With Option Compare Text, this type-name match ignores case.
                If layer.GetType.ToString = "Aspose.PSD.FileFormats.Psd.Layers.TextLayer" Then
                    Dim textl = CType(layer, TextLayer)
                    textl.UpdateText("abcc")
                End If
            Next

            bg.Save(finalFilePath, New Aspose.PSD.ImageOptions.PsdOptions())
            bg.Dispose()
        Else
            'process customProduct 

            Dim bg As New Aspose.PSD.FileFormats.Psd.PsdImage(orignalCustomImg.Width, orignalCustomImg.Height)


            Dim bl As New Aspose.PSD.FileFormats.Psd.Layers.Layer(ImageToStream(orignalCustomImg))
            bl.DisplayName = "mainImage"
            bg.AddLayer(bl)

            ' Picks this order item's text-customization rows. Each row with a non-empty
            ' inputValue becomes one text layer, with its font from tag and its colour from
            ' optionValue.
            Dim textCustomRow As DataRow() = customInfoDt.Select("orderItemId='" & currentOrderItemId & "' and type ='TextCustomization'")

            If textCustomRow.Count > 0 Then

                For Each drrowe As DataRow In textCustomRow
                    If drrowe.Item("inputValue").ToString <> "" Then
                        Dim fontname As String = drrowe.Item("tag").ToString
                        Dim psFontName As String = Aspose.PSD.FontSettings.GetAdobeFontName(fontname)
                        ' In VB, = treats Nothing and "" as equal, so this catches both a missing
                        ' and an empty font name and falls back to Arial.
                        If psFontName = vbNullString Then
                            psFontName = Aspose.PSD.FontSettings.GetAdobeFontName("Arial")
                            MsgBox("Can not find the font in the system! Please manually repalce the font!  在系统里找不到该字体，请手动替换为正确的字体!" & fontname, MsgBoxStyle.Critical)
                        End If


                        Dim w As Integer = bg.Width
                        Dim h As Integer = bg.Height
                        ' The text box spans the full width, starting at mid-height and 20% of the
                        ' height tall. For a 1000x800 document that is y=400 and height 160.
                        Dim textx As Integer = w * 0.2 / 2
                        Dim texty As Integer = h / 2
                        Dim textAreaRect As Aspose.PSD.Rectangle = New Aspose.PSD.Rectangle(0, texty, w, h * 0.2)
                        bg.AddTextLayer(drrowe.Item("inputValue").ToString, textAreaRect)

                        ' Takes the layer at index 2 as the text layer just added and renames it.
                        Dim ly As Aspose.PSD.FileFormats.Psd.Layers.TextLayer = CType(bg.Layers(2), Aspose.PSD.FileFormats.Psd.Layers.TextLayer)
                        ly.DisplayName = "inputText"
                        Dim existItems As Aspose.PSD.FileFormats.Psd.Layers.Text.ITextPortion() = ly.TextData.Items
                        existItems(0).Style.FontName = psFontName
                        existItems(0).Style.FontSize = 10
                        Dim htmlColor As String = drrowe.Item("optionValue").ToString
                        ' optionValue must be an HTML colour string that ColorTranslator.FromHtml
                        ' accepts, or this throws.
                        Dim color As Drawing.Color = System.Drawing.ColorTranslator.FromHtml(htmlColor)
                        existItems(0).Style.FillColor = Aspose.PSD.Color.FromArgb(color.ToArgb)
                        ly.TextData.UpdateLayerData()

                        ' Grows the font by 20 points per pass, after a first pass at 10, until
                        ' the text layer is wider than half the document: 30, 50, 70 and so on.
                        ' UpdateLayerData runs each time so Width reflects the new size.
                        Do
                            ly.TextData.Items(0).Style.FontSize = ly.TextData.Items(0).Style.FontSize + 20
                            ly.TextData.UpdateLayerData()
                        Loop Until ly.Width / bg.Width > 0.5


                    End If
                Next


            End If
            ' This branch saves to designerTempFile, the same path passed to the editor below.
            bg.Save(designerTempFile, New Aspose.PSD.ImageOptions.PsdOptions())
            bg.Dispose()
            finalFilePath = IO.Path.GetDirectoryName(designerTempFile)
            finalFileName = IO.Path.GetFileName(designerTempFile)
        End If

        Dim myProcess As Process = New Process()
        myProcess.StartInfo.FileName = My.Settings.photoshopPath
        ' The editor receives designerTempFile after -open.
        myProcess.StartInfo.Arguments = "-open " & designerTempFile
        myProcess.Start()

        ' The watcher reacts to renames of a file named finalFileName. editFile is set so
        ' fileRevised knows an edit is pending.
        filewatcher.NotifyFilter = IO.NotifyFilters.FileName
        editFile = True
        filewatcher.Filter = finalFileName
        AddHandler filewatcher.Renamed, AddressOf fileRevised
        filewatcher.EnableRaisingEvents = True
        Return

    End Sub
    ''' <summary>
    ''' Encodes the image as PNG into a memory stream and rewinds it to position 0, so the Layer
    ''' constructor reads from the start. The caller owns the returned stream.
    ''' </summary>
    Public Function ImageToStream(image As Drawing.Image) As Stream
        Dim _m As New MemoryStream()
        image.Save(_m, System.Drawing.Imaging.ImageFormat.Png)
        _m.Seek(0, SeekOrigin.Begin)
        Return _m
    End Function


    ''' <summary>
    ''' Returns False and shows a message when an existing file at path cannot be opened
    ''' exclusively. Otherwise it saves a copy of bmp there and returns True.
    ''' </summary>
    Private Function SaveBMP(ByVal bmp As Bitmap, ByVal path As String) As Boolean
        If File.Exists(path) Then
            Dim info As New IO.FileInfo(path)
            If fileIsOpen(info) Then
                MsgBox("Please close the opened file!  该文件已被打开，请关闭然后重新保存！")
                Return False
            End If
        End If

        Dim bitmap1 As New Bitmap(bmp)
        bitmap1.Save(path)
        Return True

    End Function
    ''' <summary>
    ''' Tests for an open file by requesting exclusive read/write access. Any exception from that
    ''' open is reported as True, and a successful open is released at once.
    ''' </summary>
    Private Function fileIsOpen(ByVal file As FileInfo)
        Try
            Dim stream As FileStream = file.Open(FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            stream.Dispose()
            stream.Close()
        Catch ex As Exception
            Return True
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Shows the pixel size and the print size at 150 px per inch, for example 1800x1200 px gives
    ''' 12 x 8 in. It then fills the layout fields from calculateAlignment, passing reset through.
    ''' </summary>
    Private Sub caculateImgSize(reset As Boolean)
        Try
            Dim width As Double = Math.Round(orignalCustomImg.Width / 150D, 2)
            Dim height As Double = Math.Round(orignalCustomImg.Height / 150D, 2)
            customOrignalImgPe.Properties.Caption.Text = "Width:" & orignalCustomImg.Width & "px  Height:" & orignalCustomImg.Height & " px Print size:" & width & "In. x" & height & " In."
            Dim alignmentRes As New alignmentInfo
            Dim result = calculateAlignment(reset)
            ' A Nothing result from calculateAlignment leaves the quantity and size fields
            ' unchanged.
            If result IsNot Nothing Then
                alignmentRes = result
                xQtyTxt.Text = alignmentRes.maxXqty.ToString
                yQtyTxt.Text = alignmentRes.maxYqty.ToString
                ' calculatedYNum keeps the row count for use elsewhere in the form.
                calculatedYNum = alignmentRes.maxYqty
                actualWidth.Text = Math.Round(alignmentRes.actualPrintWidth / 150D, 2).ToString
                actualHeight.Text = Math.Round(alignmentRes.actualPrintHeight / 150D, 2).ToString
            End If

        Catch ex As Exception
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Rotates the preview and the stored original by the same angle, then crops the original with
    ''' ConstStr.cropImageRemoveTransparentParts. The bordered crop replaces the preview and the
    ''' sizes are recalculated. A non-integer angle makes CType throw.
    ''' </summary>
    Private Sub customImgRotateBtn_Click(sender As Object, e As EventArgs) Handles customImgRotateBtn.Click
        Dim rotate = CType(rotateDegressTxt.Text, Integer)
        Dim newImg As Bitmap = RotateImage(customOrignalImgPe.Image, rotate)
        customOrignalImgPe.Image = newImg
        customOrignalImgPe.Refresh()
        orignalCustomImg = RotateImage(orignalCustomImg, rotate).Clone
        caculateImgSize(False)
        Dim bitmapCrop = ConstStr.cropImageRemoveTransparentParts(orignalCustomImg)
        orignalCustomImg = bitmapCrop
        customOrignalImgPe.Image = addBoarderToImage(bitmapCrop, False)
        caculateImgSize(False)
    End Sub

    ''' <summary>
    ''' Draws the bitmap rotated about its centre on a square canvas whose side is the diagonal, so
    ''' any angle fits. Example: 300x400 gives a 500x500 canvas with the image placed at (100,50)
    ''' before rotation.
    ''' </summary>
    Private Function RotateImage(ByVal bmp As Bitmap, ByVal angle As Single) As Bitmap
        Dim height As Single = bmp.Height
        Dim width As Single = bmp.Width
        Dim hypotenuse = Convert.ToInt32(Math.Floor(Math.Sqrt(height * height + width * width)))
        Dim rotatedImage As Bitmap = New Bitmap(hypotenuse, hypotenuse)
        ' The resolution is copied so the rotated image keeps the source DPI.
        rotatedImage.SetResolution(bmp.HorizontalResolution, bmp.VerticalResolution)
        Using g As Graphics = Graphics.FromImage(rotatedImage)
            g.TranslateTransform(rotatedImage.Width / 2, rotatedImage.Height / 2)
            g.RotateTransform(angle)
            g.TranslateTransform(-rotatedImage.Width / 2, -rotatedImage.Height / 2)
            g.DrawImage(bmp, (hypotenuse - width) / 2, (hypotenuse - height) / 2, width, height)
        End Using
        Return rotatedImage
    End Function
    Private Sub customPnl_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub customPnl_KeyDown(sender As Object, e As KeyEventArgs)
        ' F2 starts the same PSD preparation as the main export path.
        If e.KeyCode = Keys.F2 Then
            Call transferToPs()

        End If
        If e.KeyCode = Keys.F3 Then

        End If
    End Sub

    ''' <summary>
    ''' Runs the import directly, with editFile set as the watcher path does, for when no rename
    ''' event arrives.
    ''' </summary>
    Private Sub editedImportBtn_Click(sender As Object, e As EventArgs) Handles editedImportBtn.Click
        editFile = True
        fileRevised()
    End Sub

    ''' <summary>
    ''' Validates the form fields and sends the SKU's print layout to the server. Only the maximum
    ''' width is checked, as a number of at most 12.5 inches. Other values are sent as typed.
    ''' </summary>
    Private Sub CustomProductStyleBtn_Click(sender As Object, e As EventArgs) Handles CustomProductStyleBtn.Click
        Dim result = MsgBox("Please confrim you want to revise or add the template. 请确认你想增加或者修改该模版", MsgBoxStyle.YesNo)
        If result = MsgBoxResult.No Then
            Return
        End If

        Dim MaxWidth As String = MaxWidthTxt.Text
        If Not IsNumeric(MaxWidth) Then
            MsgBox("Maxinum width must be a number", MsgBoxStyle.Critical)
            MaxWidthTxt.Focus()
            Return
        End If

        If CDbl(MaxWidth) > 12.5 Then
            MsgBox("Maxinum width must be less than 12.5 In.", MsgBoxStyle.Critical)
            MaxWidthTxt.Focus()
            Return
        End If

        Dim param As New Dictionary(Of String, String)
        param.Add("action", "customProductPrintStyle")
        param.Add("sku", currentCustomItemSku)
        param.Add("maxWidth", MaxWidthTxt.Text)
        param.Add("maxHeight", MaxHeightTxt.Text)
        param.Add("xGap", xGapTxt.Text)
        param.Add("yGap", yGapTxt.Text)
        param.Add("type", "dtf")

        param.Add("singleWidth", singleWidthTxt.Text)
        param.Add("singleHeight", singleHeightTxt.Text)


        ' The gap switches are sent as 1 when on and -1 when off.
        If forceXgapSwitch.Checked = True Then
            param.Add("isMinXgap", 1)
        Else
            param.Add("isMinXgap", -1)
        End If
        If forceYGapSwitch.Checked = True Then
            param.Add("isMinYgap", 1)
        Else
            param.Add("isMinYgap", -1)
        End If

        Dim response As New callaliaRequest.Getresponse()


        Dim reqClass As New callaliaRequest()
        response = reqClass.sendRequest(param, "customProductPrintStyle")
        Dim root As Object = New Object()
        ' root is late-bound, so status and msg are read from the reply's JSON by name. The save
        ' icon is shown only when status is true.
        root = CType(JsonConvert.DeserializeObject(response.data), JObject)
        If root.Item("status") = True Then
            CustomProductStyleBtn.Image = My.Resources.saveall_16x16
            MsgBox(root.Item("msg").ToString, MsgBoxStyle.Information)

        Else
            MsgBox(root.Item("msg").ToString, MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' On double-click, a comma-separated order id list is opened, but only when the configured
    ''' account id matches its expected store id. Any other account returns without action.
    ''' </summary>
    Private Sub rorderId_Click(sender As Object, e As EventArgs) Handles rorderId.DoubleClick
        If ConstStr.amazonAccountId = "" Then Return
        Dim orderSn As String() = rorderId.Text.Split(",")
        Select Case ConstStr.amazonAccountId
            Case "shop.one@store.example"
                If storeId = 12 Then loadAmazonOrder(orderSn)
            Case "shop.two@store.example"
                If storeId = 11 Then loadAmazonOrder(orderSn)
            Case Else
                Return
        End Select

    End Sub
    ''' <summary>
    ''' Opens one borderless child form per order id and loads that order into it. It then looks in
    ''' shippingLog for labels that are neither void nor return labels. Exactly one copies its
    ''' tracking number to the clipboard. Zero or several only show a message. The function returns
    ''' no value.
    ''' </summary>
    Private Function loadAmazonOrder(OrderSn() As String)
        If OrderSn.Count > 1 Then
            MsgBox(OrderSn.Count & " orders found!", MsgBoxStyle.Information)
        End If
        For Each order As String In OrderSn

            Dim amazonOrder = New amazonOrderDownload()
            amazonOrder.Owner = ConstStr.parentMdi
            amazonOrder.MdiParent = ConstStr.parentMdi
            amazonOrder.FormBorderStyle = FormBorderStyle.None
            amazonOrder.Show()
            amazonOrder.LoadAmazonOrderInfoBySn(order)
        Next
        If shippingLog.Rows.Count > 0 Then
            Dim currentLabelInfo As DataRow() = shippingLog.Select("void=0 and isReturnLabel=0")
            If currentLabelInfo.Count = 1 Then
                My.Computer.Clipboard.SetText(currentLabelInfo(0).Item("shipmentTrackingNumber").ToString)
                MsgBox("Carrier Name:" & currentLabelInfo(0).Item("carrierName").ToString, MsgBoxStyle.Information)

            ElseIf currentLabelInfo.Count > 1 Then
                MsgBox("Found More than one trakcing number 找到超过1个运单号！", MsgBoxStyle.Critical)
            ElseIf currentLabelInfo.Count = 0 Then
                MsgBox("No trakcking number information availabel无可用运单信息", MsgBoxStyle.Critical)

            End If


        End If

    End Function

    ''' <summary>
    ''' Opens the Designs subfolder of the design path in the shell, after checking that the setting
    ''' is set and the folder exists.
    ''' </summary>
    Private Sub showFolderBtn_Click(sender As Object, e As EventArgs) Handles showFolderBtn.Click
        If My.Settings.designFilePath = "" Then
            MsgBox("Design folder path is empty! 请设置存储设计的路径")
            Return
        End If

        If Not Directory.Exists(My.Settings.designFilePath & "\Designs") Then
            MsgBox("Design folder path does not exist! 保存设计的文件夹不存在，请检查路径设置")
            Return
        End If
        Process.Start(My.Settings.designFilePath & "\Designs")
    End Sub

    ''' <summary>
    ''' Asks the server to mark the selected design as undone, clears the design fields in the local
    ''' row, and deletes the local design file whose name the server returns.
    ''' </summary>
    Private Sub deleteDesignBtn_Click(sender As Object, e As EventArgs) Handles deleteDesignBtn.Click
        Dim customImgRow As DataRow() = customInfoDt.Select("orderItemId='" & currentOrderItemId & "' and type ='ImageCustomization'")
        Dim currentImgRow As DataRow() = customInfoDt.Select("orderItemId='" & currentOrderItemId & "' and type='ImageCustomization'")
        ' ImageIdSelected is replaced only when exactly one image row exists; otherwise its
        ' earlier value is sent.
        If currentImgRow.Count = 1 Then
            ImageIdSelected = currentImgRow(0).Item("id")
        End If
        Dim param As New Dictionary(Of String, String)
        param.Add("action", "markDesignUndo")
        param.Add("id", ImageIdSelected)
        Dim response As New callaliaRequest.Getresponse()
        Dim reqClass As New callaliaRequest()
        response = reqClass.sendRequest(param, "markDesignUndo")
        Dim root As Object = New Object()
        root = CType(JsonConvert.DeserializeObject(response.data), JObject)

        ' The cancellation message appears only when the reply reports a pre-print cancel request.
        ' Its prePrintCancellation flag picks an info or an error box.
        If root.Item("data").Item("prePrintCancelRequest") = True Then
            If root.Item("data").Item("prePrintCancellation") = True Then
                MsgBox(root.Item("data").Item("msg"), MsgBoxStyle.Information)
            Else
                MsgBox(root.Item("data").Item("msg"), MsgBoxStyle.Critical)
            End If
        End If


        customImgRow(0).Item("designFileName") = ""
        customImgRow(0).Item("designFinished") = 0

        Dim fileName As String = root.Item("data").Item("fileName").ToString
        Dim filePath As String = My.Settings.designFilePath & "\Designs\" & fileName

        If IO.File.Exists(filePath) Then
            Dim info As New IO.FileInfo(filePath)
            ' When the file is open, the method returns after the row fields are already cleared,
            ' skipping the image reload and the finalImage reset.
            If fileIsOpen(info) Then
                MsgBox("Current design file is open, please close it ! 当前文件是打开状态，请关闭！", MsgBoxStyle.Critical)
                Return
            End If

            File.Delete(filePath)
            deleteDesignBtn.Visible = False

            MsgBox("File deleted!", MsgBoxStyle.Information)
        Else
            MsgBox("can not find the design file in design folder. 在本地没有找到该设计文件！", MsgBoxStyle.Critical)
        End If
        ' Reloads the customer's original upload from the server into the preview.
        If customImgRow.Count = 1 Then
            Dim imageName = customImgRow(0).Item("imageName").ToString
            customOrignalImgPe.LoadAsync(My.Settings.ServerUrl & "CallaLia/image/customizeImgs/" & imageName)
        End If
        finalImage = Nothing

    End Sub

    ''' <summary>
    ''' For orderItemId cells only, collects a check icon when the design is finished and an ID icon
    ''' when isHeader is 1. It combines them into the cell's context image, and CalcViewInfo
    ''' recomputes the layout to make room for it. Cells with no image row keep their default look.
    ''' </summary>
    Private Sub GridView12_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GridView12.CustomDrawCell
        Dim newImageList As New ImageList
        If e.Column.FieldName = "orderItemId" Then
            Dim orderItemId As String = GridView12.GetRowCellValue(e.RowHandle, "orderItemId").ToString
            Dim Row As DataRow() = customInfoDt.Select("orderItemId='" & orderItemId & "' and type = 'ImageCustomization'")

            If Row.Count = 0 Then
                Return
            End If
            If Row(0).Item("designFinished").ToString = "1" Then
                newImageList.Images.Add(My.Resources.checkbox_16x16)
            End If

            If Row(0).Item("isHeader").ToString = "1" Then
                newImageList.Images.Add(My.Resources.ID)
            End If


        End If
        If newImageList.Images.Count > 0 Then
            Dim info As GridCellInfo = TryCast(e.Cell, GridCellInfo)
            Dim edit As TextEditViewInfo = TryCast(info.ViewInfo, TextEditViewInfo)
            If edit IsNot Nothing Then
                edit.ContextImage = ConstStr.CombineIcons(newImageList, 15)
                edit.CalcViewInfo()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the logo checkbox state straight into My.Settings.printLogo on every change.
    ''' </summary>
    Private Sub valrodexLogoShowCb_CheckedChanged(sender As Object, e As EventArgs) Handles valrodexLogoShowCb.CheckedChanged
        My.Settings.printLogo = valrodexLogoShowCb.Checked

    End Sub

End Class
