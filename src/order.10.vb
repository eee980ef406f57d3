' Handlers and helpers for an order-detail form: exporting order lines, managing SKU match factors
' and custom SKU lookups, removing image backgrounds through two HTTP services, printing a
' two-sided card, choosing carriers and opening design files. Both background-removal paths go
' through loadExist, which treats a file named currentFileName inside a per-service folder as a
' cache and writes the result back into orignalCustomImg and customOrignalImgPe. Card printing
' reads that same orignalCustomImg, so a removed background carries into the printed card. The two
' SKU match-factor handlers must run in order, because the first stores the line item id in
' skumatchLineItemIdTxt for the second. Option Compare Text makes every = and <> string comparison
' in this file case-insensitive.
Option Compare Text

Imports System.IO
Imports System.Net.Http
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports HtmlAgilityPack
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Net.Http.Headers

Imports ZXing
Imports ZXing.QrCode
Imports ZXing.Common
Imports ZXing.QrCode.Internal

Partial Public Class order
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OutputToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OutputToolStripMenuItem.Click
        ' Writes orignalList to report.xlsx in the process's current directory, overwriting the
        ' previous export each time, then opens the file. RawDataMode exports values rather than
        ' the grid's on-screen formatting.
        Dim optionsXlsx As New XlsxExportOptionsEx()
        optionsXlsx.RawDataMode = True
        optionsXlsx.SheetName = "0rder Detail " + currentOrderItemId
        optionsXlsx.AllowFixedColumnHeaderPanel = DevExpress.Utils.DefaultBoolean.[True]
        optionsXlsx.AllowLookupValues = DevExpress.Utils.DefaultBoolean.[True]
        optionsXlsx.AllowSortingAndFiltering = DevExpress.Utils.DefaultBoolean.[True]
        Try
            ' Any failure in the export or in starting the viewer is reported in a message box, so
            ' the form stays open.
            orignalList.ExportToXlsx("report.xlsx", optionsXlsx)
            System.Diagnostics.Process.Start("report.xlsx")
        Catch err As Exception
            MsgBox(err.Message, vbCritical)
        End Try

    End Sub

    Private Sub AddSkuMatchFactorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddSkuMatchFactorToolStripMenuItem.Click
        ' Only the first selected row of GridView3 is used, and nothing is sent when no row is
        ' selected.
        If (GridView3.GetSelectedRows().Count() = 0) Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The combo and the stored line item id are cleared before the request, so values from an
        ' earlier item can't remain if this request fails.
        skuFactorCb.Items.Clear()
        skumatchLineItemIdTxt.Text = ""
        Dim selectRowHandle As Integer = GridView3.GetSelectedRows(0)
        Dim lineItemId As String = GridView3.GetRowCellValue(selectRowHandle, "lineItemId").ToString()


        Dim strDic = New Dictionary(Of String, String)
        strDic.Add("action", "getSkuMatchFactors")
        strDic.Add("lineItemId", lineItemId)

        Dim result1 As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim requestInstance = New callaliaRequest
        result1 = requestInstance.sendRequest(strDic, "getSkuMatchFactors")
        Dim respnsejosn As New Object
        respnsejosn = New Object
        ' The response body must be a JSON object; other JSON would fail the DirectCast. On
        ' success, "data" is a comma-separated string, so "a,b,c" yields three combo entries.
        respnsejosn = DirectCast(Newtonsoft.Json.JsonConvert.DeserializeObject(result1.data), JObject)
        If respnsejosn.item("status") = True Then
            Dim factorsAry As String()
            factorsAry = Split(respnsejosn.item("data"), ",")
            For Each factor As String In factorsAry
                skuFactorCb.Items.Add(factor)
            Next
            ' SimpleButton14_Click reads the line item id back from this text box, which ties the
            ' chosen factor to this row.
            skumatchLineItemIdTxt.Text = lineItemId
            skumatchFactorPnl.Show()
        Else
            skumatchFactorPnl.Hide()
            ' The failure text is read from "msg" here, while the save handler reads "errMsg".
            MsgBox(respnsejosn.item("msg"), MsgBoxStyle.Critical)
        End If

    End Sub


    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        ' The line item id comes from the earlier factor lookup, not from the current grid
        ' selection.
        Dim lineItemId As String = skumatchLineItemIdTxt.Text
        Dim factorName As String = skuFactorCb.Text
        ' Because of Option Compare Text, this blocks only a truly empty combo text; whitespace
        ' passes through.
        If (factorName = "") Then
            MsgBox("Please select a factor name ", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim strDic = New Dictionary(Of String, String)
        strDic.Add("action", "NewSkuMatchFactor")
        strDic.Add("lineItemId", lineItemId)
        strDic.Add("factorName", factorName)


        Dim result1 As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim requestInstance = New callaliaRequest
        result1 = requestInstance.sendRequest(strDic, "NewSkuMatchFactor")
        Dim respnsejosn As New Object
        respnsejosn = New Object
        respnsejosn = DirectCast(Newtonsoft.Json.JsonConvert.DeserializeObject(result1.data), JObject)
        If respnsejosn.item("status") = True Then
            ' On success the state is reset and the panel hidden, so a new lookup is needed before
            ' the next save.
            skuFactorCb.Items.Clear()
            skumatchLineItemIdTxt.Text = ""
            MsgBox(respnsejosn.item("msg"), MsgBoxStyle.Information)
            skumatchFactorPnl.Hide()
        Else
            MsgBox(respnsejosn.item("errMsg"), MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub customSkuInfoBtn_Click(sender As Object, e As EventArgs) Handles customSkuInfoBtn.Click
        ' A blank or whitespace-only SKU does nothing; otherwise the SKU panel is shown, loaded
        ' and sized to the panel's height.
        Dim customSku As String = customProductSkuTxt.Text.Trim()
        If customSku <> "" Then
            skuInfoPanel.Show()
            SkuInfo2.skuTxt.Text = customSku
            SkuInfo2.getSkuInfo(customSku)
            SkuInfo2.Height = skuInfoPanel.Height
        End If
    End Sub

    Private Sub customizationPage_Paint(sender As Object, e As PaintEventArgs) Handles customizationPage.Paint

    End Sub


    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub singleWidthTxt_EditValueChanged(sender As Object, e As EventArgs) Handles singleWidthTxt.EditValueChanged

    End Sub
    ''' <summary>
    ''' Uses Path + currentFileName as a cache entry, so Path must end with a separator. It returns
    ''' True whenever the file already existed: it loads that file into the picture editor and
    ''' orignalCustomImg, or deletes it if it can't be read. Otherwise it saves the current
    ''' orignalCustomImg there and returns False, which tells the caller to request a new image.
    ''' </summary>
    Private Function loadExist(Path As String) As Boolean
        ' Creating the folder first lets SaveBMP write into a folder that doesn't exist yet.
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        Dim imgFullName As String = Path + currentFileName

        If File.Exists(imgFullName) Then
            Dim f As New FileStream(imgFullName, FileMode.Open, FileAccess.Read)

            Try
                Dim overFlow As Bitmap = Image.FromStream(f)

                f.Dispose()
                f.Close()
                customOrignalImgPe.Image = addBoarderToImage(overFlow, False)
                orignalCustomImg = overFlow
            Catch ex As Exception
                f.Dispose()
                f.Close()
                ' A file that can't be decoded is removed, so the next call falls through to the
                ' save-and-request path.
                File.Delete(imgFullName)

            End Try

            Return True
        Else
            ' The saved copy is later overwritten with FileMode.Create when the service returns
            ' its result.
            SaveBMP(orignalCustomImg, imgFullName)
            Return False
        End If

    End Function

    ''' <summary>
    ''' Runs on the caller's thread and blocks on .Result, so the form waits for the service's reply
    ''' when this is started from SimpleButton17.
    ''' </summary>
    Private Sub AIBGRemoval()
        Dim newImgFullName As String = folderPathRemoveBg + currentFileName
        ' A cached result makes this exit before any HTTP request is sent.
        If loadExist(folderPathRemoveBg) Then
            Exit Sub
        End If

        Dim orignalCustomByte As Byte() = ImageToByte(orignalCustomImg)
        Using client As New HttpClient()
            Using content As New MultipartFormDataContent()
                ' 设置API密钥
                content.Headers.Add("X-Api-Key", "YOUR_REMOVE_BG_API_KEY")

                ' 添加图像文件和大小参数
                content.Add(New ByteArrayContent(orignalCustomByte), "image_file", "file.jpg")
                ' The request is multipart form data: the image bytes as image_file plus a size
                ' field.
                content.Add(New StringContent("auto"), "size")

                ' 发送POST请求
                Dim response As HttpResponseMessage = client.PostAsync("https://api.remove.bg/v1.0/removebg", content).Result

                ' 处理响应
                If response.IsSuccessStatusCode Then
                    ' 保存返回的图像文件
                    Dim stream As New FileStream(newImgFullName, FileMode.Create, FileAccess.Write, FileShare.None)

                    ' The copy into the file is started without being awaited, and the stream is
                    ' closed only in its continuation.
                    response.Content.CopyToAsync(stream).ContinueWith(Sub(copyTask)
                                                                          stream.Close()

                                                                      End Sub)

                    ' The file is reopened after a fixed 600 ms pause. The writer above opened it
                    ' with FileShare.None, so if the copy still holds it the open throws and the
                    ' user is asked to load again.
                    Threading.Thread.Sleep(600)
                    Dim f
                    Dim removedImg As Image
                    Try
                        f = New FileStream(newImgFullName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)

                        removedImg = Image.FromStream(f)
                        f.Close()
                    Catch ex As Exception
                        MsgBox("Please load the file again")
                        Exit Sub
                    End Try

                    ' The shown image gets a border from addBoarderToImage, while orignalCustomImg
                    ' keeps the unbordered result for later uses such as the card.
                    customOrignalImgPe.Image = addBoarderToImage(removedImg, False)
                    orignalCustomImg = removedImg
                Else
                    ' A non-success status shows the response body as text and leaves the current
                    ' image unchanged.
                    MsgBox("Error: " & response.Content.ReadAsStringAsync().Result, MsgBoxStyle.Critical)
                End If
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Runs on a worker thread started by pickWishBtn_Click. Progress-panel and button changes are
    ''' therefore marshalled through Invoke, and the button is re-enabled on each exit path that the
    ''' code handles: cache hit, image-load failure and normal completion.
    ''' </summary>
    Private Sub AiPickWishRemovebackground()
        Dim progressUpdate As pickWishLoadVisible =
              New pickWishLoadVisible(AddressOf loadingVisible)
        ' Invoke runs loadingVisible on the form's thread with the panel and True, showing the
        ' progress indicator before the request.
        Invoke(progressUpdate, pickWishLoading, True)
        Dim newImgFullName As String = folderPickWish + currentFileName
        ' A cached file ends the work at once, undoing the busy state set above.
        If loadExist(folderPickWish) Then
            pickWishBtn.Invoke(Sub()
                                   ctrEnable(pickWishBtn, True)
                               End Sub)
            Invoke(progressUpdate, pickWishLoading, False)
            Exit Sub
        End If
        Dim orignalCustomByte As Byte() = ImageToByte(orignalCustomImg)
        Using client As New HttpClient()
            ' Allows up to two minutes for the reply before HttpClient gives up.
            client.Timeout = TimeSpan.FromMinutes(2)
            Using content As New MultipartFormDataContent()
                ' 设置API密钥

                content.Headers.Add("X-API-KEY", "YOUR_PICWISH_API_KEY")

                ' 添加图像文件和大小参数
                content.Add(New ByteArrayContent(orignalCustomByte), "image_file", currentFileName)
                ' The sync and return_type fields are sent as form strings; the integers are
                ' converted to text implicitly.
                content.Add(New StringContent(1), "sync")
                content.Add(New StringContent(3), "return_type")
                ' 发送POST请求
                Dim response As HttpResponseMessage = client.PostAsync("https://techsz.aoscdn.com/api/tasks/visual/segmentation", content).Result

                ' 处理响应
                If response.IsSuccessStatusCode Then

                    ' 保存返回的图像文件
                    Dim stream As New FileStream(newImgFullName, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)

                    ' The writer uses FileShare.ReadWrite, so the read below can open the file
                    ' even while this copy is still running.
                    response.Content.CopyToAsync(stream).ContinueWith(Sub(copyTask)
                                                                          stream.Close()

                                                                      End Sub)

                    ' Same fixed 600 ms wait as in AIBGRemoval before the returned image is
                    ' decoded.
                    Threading.Thread.Sleep(600)
                    Dim f As Object, removedImg As Image
                    Try
                        f = New FileStream(newImgFullName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                        removedImg = Image.FromStream(f)
                        f.Close()
                    Catch ex As Exception
                        MsgBox("Load returned image failded.Please try again!载入返回图片失败，请重新尝试 ", MsgBoxStyle.Critical)
                        pickWishBtn.Invoke(Sub()
                                               ctrEnable(pickWishBtn, True)
                                           End Sub)
                        ' The load-failure path restores the button and hides the progress panel
                        ' before leaving, just as normal completion does.
                        Invoke(progressUpdate, pickWishLoading, False)
                        Exit Sub

                    End Try


                    customOrignalImgPe.Image = addBoarderToImage(removedImg, False)
                    orignalCustomImg = removedImg
                Else
                    MsgBox("Error: " & response.Content.ReadAsStringAsync().Result, MsgBoxStyle.Critical)
                End If
            End Using
        End Using
        ' Reached after both success and a non-success status, so the busy state is always cleared
        ' here.
        Invoke(progressUpdate, pickWishLoading, False)
        pickWishBtn.Invoke(Sub()
                               ctrEnable(pickWishBtn, True)
                           End Sub)
    End Sub

    Private Sub pickWishBtn_Click(sender As Object, e As EventArgs) Handles pickWishBtn.Click
        ' Disabling the button first keeps a second click from starting another worker thread
        ' until the worker re-enables it.
        pickWishBtn.Enabled = False
        Dim th As Threading.Thread = New Threading.Thread(AddressOf AiPickWishRemovebackground)

        th.Start()
    End Sub

    Private Sub SimpleButton17_Click(sender As Object, e As EventArgs) Handles SimpleButton17.Click
        AIBGRemoval()
    End Sub

    Private Sub orderDetailPanel_Resize(sender As Object, e As EventArgs) Handles orderDetailPanel.Resize
        ' The width is saved only while intialOrderdetail is True, so resizes made while it is
        ' False are not stored.
        If intialOrderdetail = True Then
            My.Settings.orderdeitalWidth = orderDetailPanel.Width
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the seller note into SellerNoteTxt1 on every edit, so the two fields show the same
    ''' text.
    ''' </summary>
    Private Sub SellerOrderNoteTxt_EditValueChanged(sender As Object, e As EventArgs) Handles SellerOrderNoteTxt.EditValueChanged
        SellerNoteTxt1.Text = SellerOrderNoteTxt.Text
    End Sub


    ''' <summary>
    ''' Removes folderPath + currentFileName so the next background request isn't served from the
    ''' cache. It returns True only when a file existed and was deleted; a missing file returns
    ''' False without a message.
    ''' </summary>
    Private Function deleteOldFile(folderPath As String) As Boolean
        Dim imgFullName As String = folderPath + currentFileName

        If File.Exists(imgFullName) Then
            Try
                File.Delete(imgFullName)

            Catch ex As Exception

                MsgBox("Delete Failed. Reason: 删除失败！ 原因：" + ex.Message.ToString())
                Return False
            End Try
            MsgBox("Delete file successed 删除缓存文件成功！" + imgFullName)

            Return True
        Else
            Return False


        End If
    End Function

    Private Sub BGPDeleteBtn_Click(sender As Object, e As EventArgs) Handles BGPDeleteBtn.Click

        deleteOldFile(folderPickWish)
    End Sub

    Private Sub deleteImproveBtn_Click(sender As Object, e As EventArgs) Handles deleteImproveBtn.Click

        deleteOldFile(folderPickWishResolution)
    End Sub

    Private Sub openTemPsdBtn_Click(sender As Object, e As EventArgs) Handles openTemPsdBtn.Click
        Process.Start(designerTempFile)
    End Sub

    Private Sub SimpleButton13_Click_1(sender As Object, e As EventArgs) Handles SimpleButton13.Click

        ' Without an image nothing opens; otherwise orgImg is shown in a new, non-modal
        ' imageViewer window.
        If orgImg Is Nothing Then
            Exit Sub
        End If
        Dim ps As New imageViewer
        ps.PictureEdit1.Image = orgImg
        ps.Show()
    End Sub

    Private Sub GridView12_CustomRowFilter(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowFilterEventArgs) Handles GridView12.CustomRowFilter

    End Sub

    Private Sub bgRemovedBtn_Click(sender As Object, e As EventArgs) Handles bgRemovedBtn.Click
        ' An empty path hides the button so it can't be used again; otherwise the image is loaded
        ' in the background from ServerUrl followed by "CallaLia/" and the path.
        If bgRemovalPath = "" Then
            bgRemovedBtn.Visible = False
            Exit Sub
        End If
        ' If bgRemovalPath is "a.png", the URL is ServerUrl followed by "CallaLia/a.png";
        ' ServerUrl must end with "/" for this to form a valid path.
        Dim url As String = My.Settings.ServerUrl & "CallaLia/" + bgRemovalPath
        customOrignalImgPe.LoadAsync(url)
    End Sub

    Private Sub ResolutionBtn_Click(sender As Object, e As EventArgs) Handles ResolutionBtn.Click
        ' Same scheme as bgRemovedBtn_Click, using increaseResolutionPath.
        If increaseResolutionPath = "" Then
            ResolutionBtn.Visible = False
            Exit Sub
        End If
        Dim url As String = My.Settings.ServerUrl & "CallaLia/" + increaseResolutionPath
        customOrignalImgPe.LoadAsync(url)
    End Sub

    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click
        adobeExpressPnl.Show()
        WebView21.Source = New Uri("https://www.adobe.com/express/feature/image/remove-background", UriKind.Absolute)
    End Sub

    Private Sub temp2Cb_CheckedChanged(sender As Object, e As EventArgs) Handles temp2Cb.CheckedChanged
        ' Switches which template openTemPsdBtn_Click opens.
        If temp2Cb.Checked = True Then
            designerTempFile = "D:\dtf\tempFile1.psd"
        Else
            designerTempFile = "D:\dtf\tempFile.psd"

        End If
    End Sub

    Private Sub outputDesignEditBtn_Click(sender As Object, e As EventArgs) Handles outputDesignEditBtn.Click
        ' An empty path is ignored silently, while a missing file produces an error message.
        If finalDesignFilePath = "" Then
            Exit Sub
        End If
        If Not File.Exists(finalDesignFilePath) Then
            MsgBox(finalDesignFilePath + " file does not exist!文件不存在", MsgBoxStyle.Critical)
        Else
            Dim customP As New Process
            customP.StartInfo.FileName = My.Settings.photoshopPath
            ' The path is wrapped in double quotes, so a path with spaces still reaches the
            ' program as one argument.
            customP.StartInfo.Arguments = "-open """ + finalDesignFilePath + """"
            customP.Start()
        End If
    End Sub

    Private Sub retryPaymentBtn_Click(sender As Object, e As EventArgs) Handles retryPaymentBtn.Click
        ConstStr.retryOrderPayment(innerOidTxtEdit.Text)
    End Sub

    Private Sub PictureEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles PictureEdit1.EditValueChanged

    End Sub

    Private Sub CarrierListLookUp_Popup(sender As Object, e As EventArgs) Handles CarrierListLookUp.Popup
        ' The carrier dropdown is re-sorted by rate, lowest first, each time it opens.
        Me.CarrierListLookUp.Properties.View.Columns("rate").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

    End Sub

    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click
        ' The DataTable filter matches id as the text '182', while the lookup is set to the
        ' integer 182. If no such row exists, neither the label nor the lookup changes.
        Dim newList As DataRow() = carrierList.Select("id='182'")
        If newList.Count > 0 Then
            ShippingCostlabel.Text = "$" + newList(0)("rate").ToString()
            CarrierListLookUp.EditValue = 182

        End If
    End Sub

    Private Sub GridView7_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView7.RowCellStyle

        ' With Option Compare Text, "Amazon" and "AMAZON" also get the light blue background.
        If e.Column.FieldName = "provider" Then
            Dim provider = e.CellValue.ToString()
            If provider = "amazon" Then
                e.Appearance.BackColor = Color.LightBlue
                e.Appearance.Options.UseBackColor = True
            End If

        End If

    End Sub

    Private Sub GridView7_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView7.RowCellClick
        ' Shows the rate of the clicked row, whichever cell in that row was clicked.
        ShippingCostlabel.Text = "$" + GridView7.GetRowCellValue(e.RowHandle, "rate").ToString()
    End Sub

    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles amazonPnlBtn.Click
        ' Only storeId "11" or "12" loads panel data; any other value shows the panel without
        ' loading it.
        Select Case storeId
            Case "11"
                AmazonPnl1.loadAmazonPaenlData("11")
            Case "12"
                AmazonPnl1.loadAmazonPaenlData("12")
        End Select
        amazonPnl.Show()


    End Sub

    Private Sub SimpleButton20_Click_1(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        If (GridView12.GetSelectedRows().Count() = 0) Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Copies the orderItemId of the first selected GridView12 row to the clipboard.
        Dim selectRowHandle As Integer = GridView12.GetSelectedRows(0)
        Dim orderItemId As String = GridView12.GetRowCellValue(selectRowHandle, "orderItemId").ToString()
        My.Computer.Clipboard.SetText(orderItemId)
        MsgBox("Item Id copied !  itemId复制到剪贴板 ！", vbInformation)
    End Sub

    Private Sub GroupControl10_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl10.Paint

    End Sub

    ''' <summary>
    ''' Prints a card built from the current item's image. It needs a card printer setting and a
    ''' customInfoDt row of type ImageCustomization for currentOrderItemId, and does nothing when
    ''' that row is missing.
    ''' </summary>
    Private Sub cardBtn_Click(sender As Object, e As EventArgs) Handles cardBtn.Click
        If My.Settings.cardPrinter = "" Then
            MsgBox("Card Printer does not exist! 请设置卡片打印机！", MsgBoxStyle.Critical)

            Exit Sub
        End If
        Dim rows As DataRow()
        rows = customInfoDt.Select("orderItemId='" + currentOrderItemId + "' and type='ImageCustomization'")
        If (rows.Count = 0) Then
            Return
        End If

        ' The image is scaled to 300 by 300 before Base64 encoding, which bounds the size of the
        ' uploaded field.
        Dim transferImg As Image = resizeImage(orignalCustomImg, New Size(300, 300))


        Dim strDic As New Dictionary(Of String, String)
        strDic.Add("action", "createServiceDogCard")
        strDic.Add("id", ImageIdSelected)
        Dim imgs As String = Convert.ToBase64String(ImageToByte(transferImg))
        strDic.Add("dogImg", imgs)
        Dim result1 As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim requestInstance = New callaliaRequest
        result1 = requestInstance.sendRequest(strDic, "createServiceDogCard")
        Dim respnsejosn As New Object
        respnsejosn = New Object
        ' A transport-level failure in result1 is reported before any JSON is parsed.
        If Not result1.status Then
            MsgBox(result1.msg, vbCritical)
            Exit Sub
        End If
        respnsejosn = DirectCast(Newtonsoft.Json.JsonConvert.DeserializeObject(result1.data), JObject)
        If respnsejosn.item("status") = True Then
            Dim imgstring = respnsejosn.item("data").ToString()
            ' "data" is read as comma-separated URLs, with the first as the front image and the
            ' second as the back; a reply with fewer than two entries fails on singleImgs(1).
            Dim singleImgs As String() = imgstring.Split(",")

            Dim dogCard As New serviceDogCard
            dogCard.frontImg.Image = GetImageFromURL(singleImgs(0))


            dogCard.backImg.Image = GetImageFromURL(singleImgs(1))
            Using printTool = New DevExpress.XtraReports.UI.ReportPrintTool(dogCard)
                ' The copy count comes from customYcopyNumTxt, and CShort throws if that text
                ' isn't a whole number in Short range.
                printTool.PrinterSettings.Copies = CShort(customYcopyNumTxt.Text)
                printTool.PrinterSettings.PrinterName = My.Settings.cardPrinter
                ' When preview is checked, the dialog is shown zoomed to page width; otherwise the
                ' card goes straight to the printer.
                If cardPreViewCb.Checked Then
                    printTool.PreviewForm.Text = "order Id:" & oId & " Preview ." & "Item Id:" & ImageIdSelected
                    printTool.PrintControl.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ZoomToPageWidth)
                    printTool.ShowPreviewDialog()
                Else
                    dogCard.Print()
                End If

                If outCardPdfCb.Checked = True Then
                    ' The document is built before the PDF export, because export needs generated
                    ' pages.
                    printTool.Report.CreateDocument(False)
                    Dim dir = Application.StartupPath & "\temp\"
                    If Not Directory.Exists(dir) Then
                        Directory.CreateDirectory(dir)
                    End If
                    ' If oId is "A1" and ImageIdSelected is "7", the file is temp\A1_7.pdf under
                    ' the startup folder, and that full path is put on the clipboard.
                    printTool.PrintingSystem.ExportToPdf(dir & oId + "_" + ImageIdSelected + ".pdf")
                    My.Computer.Clipboard.SetText(dir & oId + "_" + ImageIdSelected + ".pdf")
                    MsgBox("Card PDF Path copied", vbInformation)

                End If


            End Using
        Else
            MsgBox(respnsejosn.item("msg").ToString(), MsgBoxStyle.Critical)

        End If

    End Sub

    Private Sub CusbottomPnl_Paint(sender As Object, e As PaintEventArgs) Handles CusbottomPnl.Paint

    End Sub


    Private Sub cardBtn_VisibleChanged(sender As Object, e As EventArgs) Handles cardBtn.VisibleChanged
        ' Keeps the preview and PDF checkboxes shown only while the card button is visible.
        cardPreViewCb.Visible = Me.cardBtn.Visible
        outCardPdfCb.Visible = Me.cardBtn.Visible
    End Sub

    Private Sub UploadTrackingNoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UploadTrackingNoToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Delegate taking a Bitmap; no use of it is shown here.
    ''' </summary>
    Public Delegate Sub Dg(img As Bitmap)

    ''' <summary>
    ''' Field-only holder with no behaviour: a bitmap together with integer size values, Double gap
    ''' values and integer per-axis maximum counts.
    ''' </summary>
    Public Class alignmentInfo
        Public img As Bitmap
        Public actualPrintHeight As Integer
        Public actualPrintWidth As Integer
        Public xGap As Double
        Public yGap As Double
        Public maxXqty As Integer
        Public maxYqty As Integer
    End Class

    ''' <summary>
    ''' Pairs a Point with a Rectangle; no logic is attached.
    ''' </summary>
    Public Structure buyerPlacement
        Public point As Point
        Public rectangle As Rectangle
    End Structure

    ''' <summary>
    ''' Signature of loadingVisible, used with Invoke so the worker thread can show or hide a
    ''' progress panel on the form's thread.
    ''' </summary>
    Public Delegate Sub pickWishLoadVisible(ctr As DevExpress.XtraWaitForm.ProgressPanel, visible As Boolean)

    ''' <summary>
    ''' Delegate taking a DataRow by reference plus image bytes.
    ''' </summary>
    Public Delegate Sub urlImg(ByRef r As DataRow, imageData As Byte())

    Public Delegate Sub wt(orderId As String)

End Class


''' <summary>
''' Field-only holder for a title string, barcode text and a logo image.
''' </summary>
Public Class IdHeader
    Public title As String
    Public barcode As String
    Public logo As Image

End Class
