' Runs the image-customization step of order fulfilment. The save handler checks the output
' quantity and save path, then reports the design as finished through callaliaRequest. It renders
' the design bitmap, adding a barcode header when the row asks for one, and saves it as a 150-dpi
' TIFF under the configured Designs folder. Other handlers crop, enhance and clip the working
' image in orignalCustomImg, and after most edits they redisplay it with a border and call
' caculateImgSize. Handlers find rows in customInfoDt by currentOrderItemId or by the row selected
' in GridView12. Image enhancement runs on a worker thread and uses Invoke delegates to return to
' the UI thread.
Option Compare Text

Imports System.IO
Imports System.Threading
Imports System.Net.Http
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraWaitForm
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class order
    Inherits DevExpress.XtraEditors.XtraForm
    Implements System.ComponentModel.INotifyPropertyChanged

    Private Sub savePSBtn_Click(sender As Object, e As EventArgs) Handles savePSBtn.Click

        ' Exactly one image-customization row is expected for the current item. Several matches
        ' mean the image was downloaded more than once, so the save stops. No match leaves the
        ' header as Nothing.
        Dim customInfoRows As DataRow() = customInfoDt.Select("orderItemId='" & currentOrderItemId & "' and type='ImageCustomization'")
        Dim myHeader As IdHeader = New IdHeader
        If customInfoRows.Count = 1 Then

            ImageIdSelected = CInt(customInfoRows(0)("id"))
            ' Only a row flagged isHeader gets a header, with the main order id as both barcode
            ' and title plus the print logo. Otherwise generateImg receives Nothing.
            If customInfoRows(0)("isHeader") = 1 Then
                myHeader.barcode = mainOrderId
                myHeader.title = mainOrderId
                myHeader.logo = My.Resources.aokpngPrint
            Else
                myHeader = Nothing
            End If
        ElseIf customInfoRows.Count > 1 Then
            MsgBox("找到超过1张图片，检查该图片是否重复下载了！")
            Exit Sub
        Else
            myHeader = Nothing
        End If

        Dim xQty As Integer = CInt(xQtyTxt.Text)
        Dim yQty As Integer = CInt(yQtyTxt.Text)
        ' The chosen grid must hold at least as many pieces as the original fit. For example, with
        ' an original of 3×4=12, a grid of 2×5=10 is refused and 4×3 passes. CInt throws if the
        ' text is not numeric.
        If xQty * yQty < customOriFitXQty * customOriFitYQty Then
            MsgBox("Ouput Quantity  Horizontal：" & xQty & "pcs * Vertial:" & yQty & " pcs=" & xQty * yQty & " pcs is less than the Minumum ordered quantiy(" & customOriFitXQty * customOriFitYQty & "pcs)", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim folderPath As String
        Dim designPath As String = designSavePathTxt.Text.ToString
        ' An empty child path saves straight under Designs. Text starting with "@" is shown as the
        ' error itself. Any other text must end in "/", and the folder used then comes from the
        ' row's folderPath column, not from the text box.
        If designPath = "" Then
            folderPath = ""
        ElseIf designPath.StartsWith("@") Then
            MsgBox(designPath, MsgBoxStyle.Critical)
            Exit Sub
        Else
            If Not designPath.EndsWith("/") Then
                designSavePathTxt.Focus()
                MsgBox("Incorect child folder path!错误格式的子目录", MsgBoxStyle.Critical)
                Exit Sub
            End If
            folderPath = customInfoRows(0)("folderPath")
        End If
        Dim prePrintCB As Integer
        Dim forceFlag As Integer
        If forceCb.Checked = True Then
            forceFlag = 1
        Else
            forceFlag = 0
        End If

        If cutomPrePrintCb.Checked = True Then
            prePrintCB = 1
        Else
            prePrintCB = 0
        End If

        ' The request carries every value as a string, so ImageIdSelected and forceFlag are
        ' converted implicitly.
        Dim headers As New Dictionary(Of String, String)
        headers.Add("action", "markDesignFinished")
        headers.Add("id", ImageIdSelected)
        headers.Add("folderPath", folderPath)
        headers.Add("prePrint", prePrintCB.ToString)
        headers.Add("force", forceFlag)

        Dim result As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim ws As callaliaRequest = New callaliaRequest
        result = ws.sendRequest(headers, "markDesignFinished")
        Dim dataStatus As Object = New Object

        ' On success the JSON holds status plus data.fileName and, for pre-print,
        ' data.prePrintStatus and data.prePrintReason. On failure it holds msg. Declaring it As
        ' Object lets the item() chains bind late without casts.
        dataStatus = CType(JsonConvert.DeserializeObject(result.data), JObject)

        If dataStatus.item("status") = True Then
            ' The manual crop offsets are reset so generateImg renders from an unshifted
            ' placement.
            adjustX = 0
            adjustY = 0
            Dim oldVersionBmp As Bitmap = generateImg(myHeader)
            ' A Nothing bitmap stops the handler before any folder is created, any file is written
            ' or any row is updated.
            If oldVersionBmp Is Nothing Then
                MsgBox("Design file create failed！ 设计生成文件失败，可能原因为 打印数量为0", MsgBoxStyle.Critical)
                Return
            End If
            Dim oldVersionBmpImg As Kaliko.ImageLibrary.KalikoImage = New Kaliko.ImageLibrary.KalikoImage(oldVersionBmp)
            oldVersionBmpImg.VerticalResolution = 150
            oldVersionBmpImg.HorizontalResolution = 150
            deleteDesignBtn.Visible = True
            Dim finalPath As String
            Dim designFileName As String = dataStatus.item("data").item("fileName").ToString
            If prePrintCB.ToString = "1" Then
                ' A failed pre-print only shows its reason; the design is still saved.
                If dataStatus.item("data").item("prePrintStatus") = False Then
                    MsgBox(dataStatus.item("data").item("prePrintReason").ToString, MsgBoxStyle.Critical)
                End If
            End If

            ' The path is designFilePath, then \Designs\, then folderPath, which ends in "/" when
            ' set, so the file name can be appended directly. For example, "D:\out" with "a/b/"
            ' gives "D:\out\Designs\a/b/" followed by the file name.
            finalPath = My.Settings.designFilePath & "\Designs\" & folderPath
            If Not Directory.Exists(finalPath) Then
                Directory.CreateDirectory(finalPath)
            End If

            ' The 150-dpi TIFF output is what getTotalLenBtn_Click scans, and it assumes that
            ' resolution.
            oldVersionBmpImg.SaveImage(finalPath & designFileName, Imaging.ImageFormat.Tiff, True)
            finalDesignFilePath = finalPath & designFileName
            ' The local row is marked finished and given its folder and file name, so the form
            ' reflects the save without reloading.
            Dim customInfoRowsFinish As DataRow() = customInfoDt.Select("orderItemId='" & currentOrderItemId & "' and type ='ImageCustomization'")
            customInfoRowsFinish(0)("designFinished") = 1
            customInfoRowsFinish(0)("folderPath") = folderPath
            customInfoRowsFinish(0)("designFileName") = designFileName
        Else
            MsgBox(dataStatus.item("msg").ToString, MsgBoxStyle.Critical)
            Exit Sub
        End If

        forceCb.Checked = False
        saveFileMsgTxt.Text = "DONE！完成"
        If outPsCk.Checked = True Then
            ' FindWindow looks the editor up by window class. A found window is maximized
            ' (ShowWindow command 3) and brought to the top; otherwise the program at the
            ' configured path is started.
            Dim hwndMain As Long = FindWindow("Photoshop", vbNullString)
            If hwndMain > 0 Then
                ShowWindow(hwndMain, 3)
                BringWindowToTop(hwndMain)
            Else
                System.Diagnostics.Process.Start(My.Settings.photoshopPath)
            End If
        End If

    End Sub

    Private Sub getTotalLenBtn_Click(sender As Object, e As EventArgs) Handles getTotalLenBtn.Click
        If My.Settings.designFilePath = "" Then
            MsgBox("deisign path is empty!")
            Exit Sub
        End If
        Dim totalHeight As Integer
        Dim MaxWidth As Integer = 0
        Dim totalFiles As Integer = 0
        ' Every .tif below Designs, subfolders included, is counted. Heights are summed and the
        ' widest width is kept.
        For Each s As String In Directory.GetFiles(My.Settings.designFilePath & "\Designs", "*.tif", SearchOption.AllDirectories)

            ' Passing validateImageData False skips full image validation, which is enough to read
            ' the size.
            Dim oImg As Image = Image.FromStream(File.OpenRead(s), False, False)
            totalHeight = totalHeight + oImg.Height
            If oImg.Width > MaxWidth Then
                MaxWidth = oImg.Width
            End If
            totalFiles = totalFiles + 1
        Next
        ' Pixels become inches at 150 dpi. For example, 7480 px tall gives 49.87, rounded to 50.
        Dim totalLengh As Double = Math.Round(totalHeight / 150)

        ' The length is divided by 374 and rounded to hours. For example, 50/374 gives 0.13 h,
        ' which the message shows as 0Hour7Minutes.
        Dim time As TimeSpan = TimeSpan.FromHours(Math.Round(totalLengh / 374, 2))
        MsgBox("Found: " & totalFiles & " Files." & Chr(13) & " Total Height: " & totalLengh & " In." & Chr(13) & " Maxinum Width : " & Math.Round(MaxWidth / 150, 2) & " In." & Chr(13) & "EST. Print Time: " & time.Hours & "Hour" & time.Minutes & "Minutes")
    End Sub

    Private Sub imageCombinerBtn_Click(sender As Object, e As EventArgs)

        ' Opens the combiner modally, so the form waits until it closes.
        Dim imgC As ImageCombiner = New ImageCombiner
        imgC.ShowDialog()


    End Sub

    ''' <summary>
    ''' Asks the server to recompute the save folder for ImageIdSelected as last set, for example by
    ''' savePSBtn_Click. Failure text is read from errMsg here, not from msg.
    ''' </summary>
    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        Dim headers As New Dictionary(Of String, String)
        headers.Add("action", "reComputeTheSaveFolderPath")
        headers.Add("id", ImageIdSelected)

        Dim result As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim ws As callaliaRequest = New callaliaRequest
        result = ws.sendRequest(headers, "reComputeTheSaveFolderPath")
        Dim ReData As Object = New Object

        ReData = CType(JsonConvert.DeserializeObject(result.data), JObject)

        If ReData.item("status") = True Then
            MsgBox("重新计算文件夹完毕!", MsgBoxStyle.Information)
        Else
            MsgBox(ReData.item("errMsg"), MsgBoxStyle.Critical)
        End If
    End Sub


    Private Sub TabPane1_DragDrop(sender As Object, e As DragEventArgs) Handles TabPane1.DragDrop

    End Sub

    Private Sub TabPane1_SelectedPageChanged(sender As Object, e As DevExpress.XtraBars.Navigation.SelectedPageChangedEventArgs) Handles TabPane1.SelectedPageChanged

        ' With no customization rows there is nothing to load when the page changes.
        If customInfoDt.Rows.Count = 0 Then
            Exit Sub
        End If
        ' Opening the customization page creates a watcher on a fixed folder, makes the first
        ' row's item current and loads it through loadCustomInfo.
        If TabPane1.SelectedPage.Name = "customizationPage" Then
            filewatcher = New FileSystemWatcher("d:\dtf\")
            currentOrderItemId = customInfoDt.Rows(0)("orderItemId")
            loadCustomInfo()

        End If

    End Sub

    ''' <summary>
    ''' Recomputes the output size of the current image through caculateImgSize with False.
    ''' </summary>
    Private Sub reCalBtn_Click(sender As Object, e As EventArgs) Handles reCalBtn.Click
        caculateImgSize(False)
    End Sub

    ''' <summary>
    ''' Flips the header flag on the selected item's customization row. A missing or duplicated row
    ''' leaves everything unchanged.
    ''' </summary>
    Private Sub setDtfIdBtn_Click(sender As Object, e As EventArgs) Handles setDtfIdBtn.Click
        Dim selectedRow As Integer
        Dim selectIndex = GridView12.GetSelectedRows()
        If selectIndex.Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            selectedRow = selectIndex(0)
        End If
        Dim orderItemId As String = GridView12.GetRowCellValue(selectedRow, "orderItemId")
        Dim isHeader As Integer
        Dim currentRows As DataRow() = customInfoDt.Select("orderItemId='" & orderItemId & "' and type = 'ImageCustomization'")
        If currentRows.Count = 1 Then
            isHeader = currentRows(0)("isHeader")
        Else
            Exit Sub
        End If

        If isHeader = 1 Then
            Dim currentHeaderRows As DataRow() = customInfoDt.Select("isHeader=1")

            ' The first row of customInfoDt must keep its header. The message warns that without
            ' it the print would go to another order, so only later rows can be turned off.
            If customInfoDt.Rows.IndexOf(currentRows(0)) = 0 Then
                MsgBox(" The first line must print header ! 第一行必须为打印头， 否则会导致该打印被错误的发送给其他订单！", MsgBoxStyle.Critical)

            Else
                currentRows(0)("isHeader") = 0
            End If


        Else

            currentRows(0)("isHeader") = 1
        End If
    End Sub

    ''' <summary>
    ''' Raises the vertical gap by 0.1; non-numeric text is left alone. For example, "1.2" becomes
    ''' 1.3, converted back to text implicitly.
    ''' </summary>
    Private Sub plusBtn_Click(sender As Object, e As EventArgs) Handles plusBtn.Click
        Dim tempStr As String
        tempStr = yGapTxt.Text
        If IsNumeric(tempStr) Then
            yGapTxt.Text = CDbl(tempStr) + 0.1
        End If
    End Sub

    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles improveImgBtn.Click

        ' The button stays disabled while the request runs; the worker thread re-enables it
        ' through ctrEnable when it finishes.
        SimpleButton13.Enabled = False
        Dim p As ThreadStart = AddressOf increateImageQuaility
        Dim newThread As Thread = New Thread(p)
        newThread.Start()


    End Sub


    ''' <summary>
    ''' Called through Invoke so enabling the control happens on the UI thread.
    ''' </summary>
    Private Sub ctrEnable(button As DevExpress.XtraEditors.SimpleButton, enable As Boolean)
        button.Enabled = enable
    End Sub

    ''' <summary>
    ''' Runs on the UI thread through the Dg delegate. The display gets a bordered copy, while
    ''' orignalCustomImg keeps the unbordered result.
    ''' </summary>
    Private Sub loadProcessImg(resImg As Bitmap)
        customOrignalImgPe.Image = addBoarderToImage(resImg, False)
        orignalCustomImg = resImg
    End Sub
    Private Sub loadingVisible(ctr As ProgressPanel, visible As Boolean)
        ctr.Visible = visible
    End Sub
    ''' <summary>
    ''' Worker-thread body. It shows pickWishLoading, posts the current image for enhancement, saves
    ''' the reply to localPath, and reloads it as the new working image.
    ''' </summary>
    Private Sub increateImageQuaility()
        Dim prevLoadState As pickWishLoadVisible = New pickWishLoadVisible(AddressOf loadingVisible)
        Me.Invoke(prevLoadState, pickWishLoading, True)
        Dim localPath As String
        localPath = folderPickWishResolution & currentFileName
        ' When loadExist returns True for the folder, no request is sent; the panel is hidden and
        ' the button re-enabled.
        If loadExist(folderPickWishResolution) Then
            SimpleButton13.Invoke(Sub() ctrEnable(SimpleButton13, True))
            Me.Invoke(prevLoadState, pickWishLoading, False)
            Exit Sub
        End If

        ' The current working image is sent as bytes in a multipart form, together with the sync,
        ' type and return_type fields.
        Dim ImageByte = ConstStr.ImageToByte(orignalCustomImg)

        Using client As New HttpClient()
            ' The two-minute timeout covers the slow upload. The .Result calls block only this
            ' worker thread, not the UI.
            client.Timeout = TimeSpan.FromMinutes(2)

            Using formData As New MultipartFormDataContent

                formData.Headers.Add("X-API-KEY", "YOUR_API_KEY")
                formData.Add(New ByteArrayContent(ImageByte), "image_file", currentFileName)
                formData.Add(New StringContent("1"), "sync")
                formData.Add(New StringContent("clean"), "type")
                formData.Add(New StringContent("3"), "return_type")

                Try
                    Dim responseMessage = client.PostAsync("https://techsz.aoscdn.com/api/tasks/visual/scale", formData).Result
                    If responseMessage.IsSuccessStatusCode Then
                        ' Wait holds until the reply body is fully written and the stream
                        ' disposed. FileShare.ReadWrite lets the file be reopened for reading
                        ' straight after.
                        Dim fs = New FileStream(localPath, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)
                        responseMessage.Content.CopyToAsync(fs).ContinueWith(
                            Sub(copyTask)
                                fs.Dispose()
                            End Sub).Wait()
                        fs.Dispose()
                        Thread.Sleep(600)
                        Dim imageStream As Stream
                        Dim returnImg As Image

                        Try
                            imageStream = New FileStream(localPath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                            returnImg = Image.FromStream(imageStream)
                            imageStream.Close()
                        Catch ex As Exception
                            MsgBox("Load returned image failded.Please try again!载入返回图片失败，请重新尝试 ", MsgBoxStyle.Critical)
                            Exit Sub
                        End Try
                        ' The loaded image is handed to the UI thread, because controls may not be
                        ' touched from this thread.
                        Dim d As Dg = New Dg(AddressOf loadProcessImg)
                        Me.Invoke(d, CType(returnImg, Bitmap))

                    Else
                        ' A non-success status shows the reply body as the error text.
                        MsgBox("Error: " & responseMessage.Content.ReadAsStringAsync().Result, MsgBoxStyle.Critical)
                    End If
                Catch ex As Exception
                    MsgBox("Please submit the request again! 请再次提交请求")

                    SimpleButton13.Invoke(Sub() ctrEnable(SimpleButton13, True))
                    Exit Sub
                End Try
            End Using
        End Using
        Me.Invoke(prevLoadState, pickWishLoading, False)
        SimpleButton13.Invoke(Sub() ctrEnable(SimpleButton13, True))
    End Sub

    ''' <summary>
    ''' Clears near-white pixels, where every channel is 240 or more, in place and returns the same
    ''' bitmap. For example, (245,250,241) is cleared and (239,255,255) is kept. Nothing in gives
    ''' Nothing out.
    ''' </summary>
    Function ImgDelBlack(ByVal img As System.Drawing.Bitmap) As Bitmap

        If img Is Nothing Then
            Exit Function
        End If
        For i = 0 To img.Width - 1
            For j = 0 To img.Height - 1
                Dim c1 As Color = img.GetPixel(i, j)
                If c1.R >= 240 AndAlso c1.G >= 240 AndAlso c1.B >= 240 Then
                    img.SetPixel(i, j, Color.Transparent)
                End If

            Next

        Next
        Return img
    End Function

    Private Sub transparentCropBtn_click(sender As Object, e As EventArgs) Handles transparentCropBtn.Click
        ' Trims transparent margins, replaces the working image, and recomputes its size so the
        ' quantities follow the new dimensions.
        Dim transparentCropBmp As Bitmap = ConstStr.cropImageRemoveTransparentParts(orignalCustomImg)
        orignalCustomImg = transparentCropBmp
        customOrignalImgPe.Image = addBoarderToImage(transparentCropBmp, False)
        caculateImgSize(False)
    End Sub

    ''' <summary>
    ''' Copies the public URL of the selected item's customization image, built from ServerUrl and
    ''' imageName. It acts only when exactly one row matches.
    ''' </summary>
    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        Dim selectedRow As Integer
        Dim selectIndex = GridView12.GetSelectedRows()
        If selectIndex.Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            selectedRow = selectIndex(0)
        End If
        Dim orderItemId As String = GridView12.GetRowCellValue(selectedRow, "orderItemId")
        Dim currentRows As DataRow() = customInfoDt.Select("orderItemId='" & orderItemId & "' and type = 'ImageCustomization'")
        If currentRows.Count = 1 Then
            Dim imgName As String = currentRows(0)("imageName").ToString
            My.Computer.Clipboard.SetText(My.Settings.ServerUrl & "CallaLia/image/customizeImgs/" & imgName)
            MsgBox("Url copied !  网址复制成功 ！", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub copyBtn_Click(sender As Object, e As EventArgs) Handles copyBtn.Click
        If orignalCustomImg Is Nothing Then
            MsgBox("Image does not exist 图片不存在！", MsgBoxStyle.Critical)

        Else
            ' Places the unbordered working image on the clipboard. The message warns that PNGs
            ' gain a background colour.
            My.Computer.Clipboard.SetImage(orignalCustomImg)
            MsgBox("Image Copied!注意 png会自动增加背景颜色！", MsgBoxStyle.Information)

        End If


    End Sub

    Private Sub customPreImg_EditValueChanged(sender As Object, e As EventArgs) Handles customPreImg.EditValueChanged

    End Sub

    ''' <summary>
    ''' Lowers the vertical count by one when it is positive. Unless forceYGapSwitch is on, it first
    ''' widens the gap by 0.1 and recomputes, so caculateImgSize still sees the old count.
    ''' </summary>
    Private Sub minusQtyBtn_Click(sender As Object, e As EventArgs) Handles minusQtyBtn.Click
        If IsNumeric(yQtyTxt.Text) Then
            Dim y As Integer = yQtyTxt.Text
            If y <= 0 Then
            Else
                If forceYGapSwitch.Checked = False Then
                    plusBtn_Click(Nothing, Nothing)
                    caculateImgSize(False)
                End If

                yQtyTxt.Text = y - 1
            End If

        End If
    End Sub

    Private Sub searchBox_Paint(sender As Object, e As PaintEventArgs) Handles searchBox.Paint

    End Sub

    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click

        Dim LoadPreFileDialog = New OpenFileDialog

        LoadPreFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Downloads"
        LoadPreFileDialog.Filter = "Images (*.BMP;*.JPG;*.JPEG;*.PNG;*.TIF;*.TIFF;*.GIF)|*.BMP;*.JPG;*.JPEG;*.PNG;*.TIF;*.TIFF;*.GIF"
        LoadPreFileDialog.FilterIndex = 2
        LoadPreFileDialog.RestoreDirectory = True

        ' A chosen file becomes designerTempFile with editFile True for fileRevisedOld; cancelling
        ' changes nothing.
        If LoadPreFileDialog.ShowDialog() = DialogResult.OK Then
            designerTempFile = LoadPreFileDialog.FileName
            editFile = True
            fileRevisedOld()
        Else
            Exit Sub
        End If
        ' Afterwards the temp path returns to the fixed PSD location, and the new image is trimmed
        ' and measured like transparentCropBtn.
        designerTempFile = "d:\dtf\tempFile.psd"
        Dim transparentCropBmp As Bitmap = ConstStr.cropImageRemoveTransparentParts(orignalCustomImg)
        orignalCustomImg = transparentCropBmp
        customOrignalImgPe.Image = addBoarderToImage(transparentCropBmp, False)
        caculateImgSize(False)
    End Sub

    ''' <summary>
    ''' Fits the placement from getbuyerPlacementPostion inside the image. Negative origins are
    ''' moved to zero and the size shrinks by the overhang. An axis that still overflows falls back
    ''' to the full image. For example, with width 1000, X=-50 W=400 becomes X=0 W=350, and X=800
    ''' W=300 becomes X=0 W=1000.
    ''' </summary>
    Private Function formatRec(width As Integer, height As Integer) As Rectangle
        Dim currentRec As Rectangle = getbuyerPlacementPostion(width, height)
        If currentRec.X < 0 Then
            currentRec.Width = currentRec.Width + currentRec.X
            currentRec.X = 0
        End If
        If currentRec.Y < 0 Then
            currentRec.Height = currentRec.Height + currentRec.Y
            currentRec.Y = 0
        End If

        If orignalCustomImg.Width < currentRec.X + currentRec.Width Then
            currentRec.X = 0
            currentRec.Width = orignalCustomImg.Width
        End If
        If orignalCustomImg.Height < currentRec.Y + currentRec.Height Then
            currentRec.Y = 0
            currentRec.Height = orignalCustomImg.Height
        End If


        Return currentRec
    End Function

    Private Sub buyerCropBtn_click(sender As Object, e As EventArgs) Handles buyerCropBtn.Click

        Dim rec As Rectangle = formatRec(orignalCustomImg.Width, orignalCustomImg.Height)
        ' A placement whose fields sum to zero counts as none, so no crop happens.
        If rec.X + rec.Y + rec.Height + rec.Width = 0 Then
            Exit Sub
        End If

        ' The manual offsets are added after fitting, then width and height are cut to the space
        ' left. For example, with width 1000, X=900 and W=300 becomes W=100.
        rec.X = rec.X + adjustX
        rec.Y = rec.Y + adjustY

        Dim newX As Integer
        Dim newY As Integer

        newX = orignalCustomImg.Width - rec.X
        newY = orignalCustomImg.Height - rec.Y

        If newX < rec.Width Then
            rec.Width = newX
        End If
        If newY < rec.Height Then
            rec.Height = newY
        End If

        ' Cloning from a copy keeps the original pixel format and leaves the source bitmap
        ' untouched.
        Dim rawBmp As Bitmap = New Bitmap(orignalCustomImg)
        Dim newClonedBmp As Bitmap = rawBmp.Clone(rec, orignalCustomImg.PixelFormat)

        customOrignalImgPe.Image = addBoarderToImage(newClonedBmp, False)
        orignalCustomImg = newClonedBmp
        caculateImgSize(False)

    End Sub

    Private Sub showExpditerBtn_Click(sender As Object, e As EventArgs) Handles showExpditerBtn.Click
        ' The expedite flag is 1 only for this search call and is reset right after.
        expedite = 1
        search()
        expedite = 0
    End Sub

    Private Sub ezcadBtn_Click(sender As Object, e As EventArgs) Handles ezcadBtn.Click


        Dim selectedRow As Integer
        Dim selectIndex = GridView12.GetSelectedRows()
        If selectIndex.Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            selectedRow = selectIndex(0)
        End If
        Dim orderItemId As String = GridView12.GetRowCellValue(selectedRow, "orderItemId")

        ' The sku comes from the fulfil row whose lineItemId matches. The first customization row
        ' with a non-null combinedTxt is sent to outputEzCad. Rows without that column or value
        ' are skipped, and the loop ends after the first send, whether or not it succeeds.
        Dim itemsRow As DataRow() = fulfillListDt.Select("lineItemId='" & orderItemId & "'")
        If itemsRow.Count > 0 Then
            Dim customInfoRows As DataRow() = customInfoDt.Select("orderItemId='" & orderItemId & "'")
            If customInfoRows.Count > 0 Then
                For Each r In customInfoRows  'there can be multi ones, but if all same, any one can be used
                    If Not r.Table.Columns.Contains("combinedTxt") Then

                    ElseIf Not IsDBNull(r("combinedTxt")) Then
                        Dim combinedTxt As String = r("combinedTxt").ToString
                        Dim sku As String = itemsRow(0)("sku")
                        Dim laser As laserMarking = New laserMarking
                        If laser.outputEzCad(sku, combinedTxt) = False Then
                            MsgBox(laser.getErrMsg, MsgBoxStyle.Critical)
                        End If
                        Exit Sub
                    Else

                    End If
                Next
            Else

            End If
        End If


    End Sub


    Private Sub OutputExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OutputExcelToolStripMenuItem.Click
        ' RawDataMode exports plain cell values. The sheet name carries the current item id.
        Dim XlsxExportOptions As XlsxExportOptionsEx = New XlsxExportOptionsEx()
        XlsxExportOptions.RawDataMode = True
        XlsxExportOptions.SheetName = "0rder Detail " & currentOrderItemId
        XlsxExportOptions.AllowFixedColumnHeaderPanel = DefaultBoolean.False
        XlsxExportOptions.AllowLookupValues = DefaultBoolean.False
        XlsxExportOptions.AllowSortingAndFiltering = DefaultBoolean.False

        Try
            ' Writes report.xlsx in the working directory and opens it with its associated
            ' program. Any failure is shown as a message.
            GridControl3.ExportToXlsx("report.xlsx", XlsxExportOptions)
            Process.Start("report.xlsx")
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

End Class
