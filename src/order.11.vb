' Part of the order form: searches and pages the order list, loads an order into the detail
' panels, and runs the actions on it for its package and label, address, items and custom design.
' search rebuilds orderDt from the server and opens the order at once when exactly one matches.
' Most actions post through postAndReload, which calls loadOrder again so the detail shows the
' server's state after the change. Shared form fields such as oId, mainOrderId, carrierList,
' orderItemsListDt and fulfillListDt carry state between these methods, and clearRightPanel
' empties what loadOrder fills. Option Compare Text makes every string = and <> comparison in the
' file, and Select Case on strings, ignore case.
Option Compare Text

Imports System.IO
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class order
    Inherits DevExpress.XtraEditors.XtraForm
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Like onHold and expedite: 1 only for the one search call of intBtn, which then lists the
    ''' orders shipped outside the US.
    ''' </summary>
    Public international As Integer = 0

#Region "Search order list"

    ''' <summary>
    ''' Lists the orders matching the search box's fields, page PageId of TxtPageSize rows. A search
    ''' that finds exactly one order opens it.
    ''' </summary>
    Public Sub search()
        ' Example: index 3 sends 4 and index 5 sends 6; index 4 ("All") or -1 falls to Case Else
        ' and sends an empty status.
        Dim statusId As String
        ' The list's entries are the generic order statuses 1 to 8 without 5; the fifth entry is
        ' "All", which sends no status.
        Select Case orderStatusCb.SelectedIndex
            Case 0, 1, 2, 3
                statusId = orderStatusCb.SelectedIndex + 1
            Case 5, 6, 7
                statusId = orderStatusCb.SelectedIndex + 1
            Case Else
                statusId = ""
        End Select
        ' A blank, non-numeric, zero or negative page size is reset to 50, and a PageId below 1
        ' becomes 1, before either is sent.
        If Not IsNumeric(TxtPageSize.Text) OrElse Val(TxtPageSize.Text) <= 0 Then TxtPageSize.Text = 50
        If PageId < 1 Then PageId = 1

        ' Every key is added even when its box is empty; an empty value is how an unused filter is
        ' sent.
        Dim keywords As New Dictionary(Of String, String)
        keywords.Add("action", "getOrders")
        keywords.Add("orderId", orderIdTxtEdit.Text.Trim)
        keywords.Add("salesRecordReference", salesRecordReferenceTxtEdit.Text.Trim)
        keywords.Add("orderSn", MarketorderIdTxtEdit.Text.Trim)
        keywords.Add("userName", usernameTxtEdit.Text.Trim)
        keywords.Add("fullName", fullNameTxtEdit.Text.Trim)
        keywords.Add("phoneNumber", phoneNumberTxtEdit.Text.Trim)
        keywords.Add("email", emailTextEdit.Text.Trim)
        keywords.Add("trackingNumber", trackingNumber.Text.Trim)
        keywords.Add("sku", skuTxtEdit.Text.Trim)
        keywords.Add("title", titleTxtEdit.Text.Trim)
        keywords.Add("addressLine1", addressLine1TxtEdit.Text.Trim)
        keywords.Add("stateOrProvince", stateTxtEdit.Text.Trim)
        keywords.Add("countryCode", countryTxtEdit.Text.Trim)
        keywords.Add("info", InfoTxt.Text.Trim)
        keywords.Add("storeId", If(StoresLookUp.EditValue Is Nothing, "", StoresLookUp.EditValue.ToString))
        keywords.Add("orderStatusId", statusId)
        keywords.Add("verifyFailed", If(vFailedCk.Checked, "1", ""))
        ' Only the value 1 turns these three filters on; any other value sends an empty string.
        keywords.Add("onHold", If(onHold = 1, "1", ""))
        keywords.Add("expedite", If(expedite = 1, "1", ""))
        keywords.Add("international", If(international = 1, "1", ""))
        ' The sort is sent as the list position, so -1 goes out when nothing is chosen;
        ' order_Shown sets it from the user's settings.
        keywords.Add("sortBy", sortBylist.SelectedIndex.ToString)
        keywords.Add("asc", If(atozCb.Checked, "1", "0"))
        keywords.Add("page", PageId.ToString)
        keywords.Add("page_size", TxtPageSize.Text.Trim)

        ' DoEvents lets the loading form paint before the request blocks the UI thread.
        mainFormLoading.Show()
        Application.DoEvents()
        Dim request As New callaliaRequest
        ' GetOrderList answers False when the post itself failed; it has shown the message then.
        Dim res As Object = request.GetOrderList(keywords)
        mainFormLoading.Hide()
        ' Any answer that is not a Getresponse ends the search and leaves the old list and page
        ' numbers on screen.
        If Not TypeOf res Is callaliaRequest.Getresponse Then Exit Sub
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Kept as Object so that the item(...) chains below are resolved at run time.
        Dim list As Object = CType(JsonConvert.DeserializeObject(res.data), JObject)
        ' The orders sit under data.orders, with total, pageCount and page beside them.
        orderDt = JsonConvert.DeserializeObject(Of DataTable)(list.item("data").item("orders").ToString)
        ' The hide column is added when the server leaves it out, so GridView1_CustomRowFilter can
        ' always read it.
        If Not orderDt.Columns.Contains("hide") Then orderDt.Columns.Add("hide")
        TotalRecordCount = Val(list.item("data").item("total").ToString)
        PageCount = Val(list.item("data").item("pageCount").ToString)
        ' PageId is taken back from the server's page, so the page shown is the one actually
        ' answered, not the one asked for.
        PageId = Val(list.item("data").item("page").ToString)
        OrderCount = orderDt.Rows.Count
        PageStr.Text = PageId & "/" & PageCount
        LableTotalRecords.Text = "Total: " & TotalRecordCount & " orders"
        orderListDg.DataSource = orderDt
        ' Exactly one match loads that order straight away; zero or several matches only fill the
        ' list.
        If OrderCount = 1 Then
            oId = orderDt.Rows(0)("id").ToString
            loadOrder()
        End If
    End Sub

    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        ' A new search starts at page 1, because the old page number may not exist under the new
        ' filters.
        PageId = 1
        search()
    End Sub

    Private Sub BtnFirst_Click(sender As Object, e As EventArgs) Handles BtnFirst.Click
        PageId = 1
        search()
    End Sub

    Private Sub BtnPre_Click(sender As Object, e As EventArgs) Handles BtnPre.Click
        ' On page 1 this searches page 1 again; BtnNext on the last page likewise repeats that
        ' page.
        If PageId > 1 Then PageId = PageId - 1
        search()
    End Sub

    Private Sub BtnNext_Click(sender As Object, e As EventArgs) Handles BtnNext.Click
        If PageId < PageCount Then PageId = PageId + 1
        search()
    End Sub

    Private Sub BtnLast_Click(sender As Object, e As EventArgs) Handles BtnLast.Click
        ' With PageCount 0, before any result, this asks for page 1 rather than page 0.
        PageId = Math.Max(1, PageCount)
        search()
    End Sub

    Private Sub orderIdTxtEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles orderIdTxtEdit.KeyDown
        If e.KeyCode = Keys.Enter Then
            PageId = 1
            search()
        End If
    End Sub

    Private Sub salesRecordReferenceTxtEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles salesRecordReferenceTxtEdit.KeyDown
        If e.KeyCode = Keys.Enter Then
            PageId = 1
            search()
        End If
    End Sub

    Private Sub orderStatusCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles orderStatusCb.SelectedIndexChanged
        PageId = 1
        search()
    End Sub

    Private Sub intBtn_Click(sender As Object, e As EventArgs) Handles intBtn.Click
        international = 1
        PageId = 1
        search()
        ' Put back at once, so the paging buttons used after it search without the international
        ' filter.
        international = 0
    End Sub

    ''' <summary>Rows of orders merged into the loaded one that are in another status (hide=1) are left out.</summary>
    Private Sub GridView1_CustomRowFilter(sender As Object, e As RowFilterEventArgs) Handles GridView1.CustomRowFilter
        ' The column and index are checked because the filter runs for each list row and a new
        ' search can replace orderDt.
        If orderDt.Columns.Contains("hide") AndAlso e.ListSourceRow < orderDt.Rows.Count Then
            If orderDt.Rows(e.ListSourceRow)("hide").ToString = "1" Then
                e.Visible = False
                ' Handled makes the grid use this Visible value; rows not marked with 1 keep the
                ' grid's own filtering.
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub GridView1_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles GridView1.RowCellClick
        ' Negative handles are group or header rows, which have no order id.
        If e.RowHandle < 0 Then Exit Sub
        Dim id As String = Convert.ToString(GridView1.GetRowCellValue(e.RowHandle, "id"))
        If id = "" Then Exit Sub
        oId = id
        loadOrder()
    End Sub

    ''' <summary>Orders on hold show yellow, expedited ones pink.</summary>
    Private Sub GridView1_RowStyle(sender As Object, e As RowStyleEventArgs) Handles GridView1.RowStyle
        If e.RowHandle < 0 Then Exit Sub
        ' On hold is tested first, so an order that is both on hold and expedited shows yellow.
        If Convert.ToString(GridView1.GetRowCellValue(e.RowHandle, "onHold")) = "1" Then
            e.Appearance.BackColor = Color.LightYellow
        ElseIf Convert.ToString(GridView1.GetRowCellValue(e.RowHandle, "expedite")) = "1" Then
            e.Appearance.BackColor = Color.MistyRose
        End If
    End Sub

    ''' <summary>A click on the list brings back the detail of the loaded order when Escape hid it.</summary>
    Private Sub orderListDg_Click(sender As Object, e As EventArgs) Handles orderListDg.Click
        If ActiveOrderId <> "" AndAlso Not orderDetailPanel.Visible Then orderDetailPanel.Show()
    End Sub

    Private Sub order_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If TxtPageSize.Text = "" Then TxtPageSize.Text = 50
        ' Sort and direction come from the user's settings; the search type index is used only
        ' when it lies inside the list.
        sortBylist.SelectedIndex = My.Settings.orderSortIndex
        atozCb.Checked = My.Settings.orderAsc
        If My.Settings.searchType >= 0 AndAlso My.Settings.searchType < searchByCb.Items.Count Then searchByCb.SelectedIndex = My.Settings.searchType
        ' popup 0 loads the carriers into the lookup without opening it.
        GetCarrierList(CarrierListLookUp, 0)
        ConstStr.getMsgTemplate()
        quickReplySl.Properties.DataSource = ConstStr.MsgTemplates
        quickReplySl.Properties.ValueMember = "id"
        quickReplySl.Properties.DisplayMember = "topic"
        ' Setting the status index right after this fires orderStatusCb_SelectedIndexChanged,
        ' which runs the first search.
        intialOrderdetail = True
        ' Choosing "All" lists the latest orders, unless a caller has already set a status.
        If orderStatusCb.SelectedIndex < 0 Then orderStatusCb.SelectedIndex = 4
    End Sub

#End Region

#Region "Members the order detail uses"

    ''' <summary>Empties what loadOrder fills, so one order's items, lists and notes never mix with the next one's.</summary>
    Sub clearRightPanel()
        ' With this False checkChange passes at once, so emptying the weight and size boxes below
        ' does not turn on the re-quote warning.
        loadedOrderStatus = False
        orderItemsListDt.Rows.Clear()
        fulfillListDt.Rows.Clear()
        reviseOrderIdList.Items.Clear()
        noteOrderIdList.Items.Clear()
        returnOrderIdList.Items.Clear()
        demergeList.Items.Clear()
        sellerOrderNoteDgv.DataSource = Nothing
        SellerOrderNoteTxt.Text = ""
        Label55.Text = ""
        lastMessageTxt.Text = ""
        MsgInfoLabel.Text = ""
        oldAddr.Text = ""
        NewAddrMe.Text = ""
        lbTxt.Text = ""
        ozTxt.Text = ""
        LenthTxt.Text = ""
        widthTxt.Text = ""
        heightTxt.Text = ""
        ShippingCostlabel.Text = ""
        shippingLabel.Text = ""
        serviceDetailTxt.Text = ""
        requoreWarningLabel.Visible = False
        fulfillmentLogGC.DataSource = Nothing
        orderLogGrid.DataSource = Nothing
        ' A fresh table has no void column, which PrintInvoiceToolStripMenuItem_Click treats as no
        ' label.
        shippingLog = New DataTable
        ' Empty, so loadCustomInfo does nothing until an item is chosen in GridView12.
        currentOrderItemId = ""
        orignalCustomImg = Nothing
        customImageLoaded = False
    End Sub

    ''' <summary>Shows the mail type of the carrier at the lookup's data source index; N/A when there is none.</summary>
    Private Function TypeDisplay(ByVal index As Integer)
        ' The return type is Object; the caller only uses the side effect on mailType.
        Dim dt As DataTable = TryCast(CarrierListLookUp.Properties.DataSource, DataTable)
        If dt Is Nothing OrElse index < 0 OrElse index >= dt.Rows.Count Then
            mailType.Text = "N/A"
            mailType.ForeColor = System.Drawing.Color.Red
            Return False
        End If
        ' The tests run in order and stop at the first match, and ignore case: "ups ground" shows
        ' GND, and a name holding both EXP and UPS shows EXP.
        Dim strName As String = dt.Rows(index)("parcelTypeName").ToString
        ' USPS is tested before UPS, as in scanPrint, because "USPS" contains "UPS".
        If InStr(strName, "EXP", CompareMethod.Text) > 0 Then
            mailType.Text = "EXP"
            mailType.ForeColor = System.Drawing.Color.Red
        ElseIf InStr(strName, "GND", CompareMethod.Text) > 0 OrElse InStr(strName, "Ground", CompareMethod.Text) > 0 Then
            mailType.Text = "GND"
            mailType.ForeColor = System.Drawing.Color.Green
        ElseIf InStr(strName, "USPS", CompareMethod.Text) > 0 Then
            mailType.Text = "USPS"
            mailType.ForeColor = System.Drawing.Color.DarkCyan
        ElseIf InStr(strName, "UPS", CompareMethod.Text) > 0 Then
            mailType.Text = "UPS"
            mailType.ForeColor = System.Drawing.Color.DarkCyan
        ElseIf InStr(strName, "Fedex", CompareMethod.Text) > 0 Then
            mailType.Text = "FED"
            mailType.ForeColor = System.Drawing.Color.DarkCyan
        Else
            ' A name matching none of the tests is shown whole, in black.
            mailType.Text = strName
            mailType.ForeColor = System.Drawing.Color.Black
        End If
        Return True
    End Function

    ''' <summary>
    ''' Loads the carriers into the lookup (value id, shown parcelTypeName). The order's own lookup
    ''' keeps them in carrierList with a rate column, which loadOrder fills with the order's rates.
    ''' popup 1 opens the list once it is loaded.
    ''' </summary>
    Public Function GetCarrierList(ByVal CarrierListTree As SearchLookUpEdit, ByVal popup As Integer)
        ' Posts straight to the server's api.php through Web.sendPost; the answer nests its own
        ' status and data under data.getCarrierList.
        Dim param As New Dictionary(Of String, String)
        param.Add("action", "getCarrierList")
        Dim apiRequest As New Request
        Dim webObj As New Web
        Dim html As String = webObj.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", apiRequest.RequestData(param))
        Dim result As Object = CType(JsonConvert.DeserializeObject(html), JObject)
        ' Both the outer and the inner status must be true; each failure shows its own message,
        ' and the function returns True either way.
        If result("status") = True Then
            If result("data").item("getCarrierList")("status") = True Then
                Dim dt As DataTable = JsonConvert.DeserializeObject(Of DataTable)(result("data").item("getCarrierList")("data").ToString())
                ' A Double rate column lets each carrier hold DBNull until rates are filled, which
                ' the EditValueChanged handler skips.
                If Not dt.Columns.Contains("rate") Then dt.Columns.Add("rate", GetType(Double))
                ' Only the order's own lookup replaces carrierList; any other lookup passed in
                ' just gets its own copy of the list.
                If CarrierListTree Is CarrierListLookUp Then carrierList = dt
                CarrierListTree.Properties.DataSource = dt
                CarrierListTree.Properties.ValueMember = "id"
                CarrierListTree.Properties.DisplayMember = "parcelTypeName"
                If popup = 1 Then
                    ' The flag tells the QueryPopUp handler that this popup follows a fresh load,
                    ' so it does not fetch the list again.
                    forceOpenCarrierList = True
                    CarrierListTree.ShowPopup()
                End If
            Else
                MsgBox(result("data").item("getCarrierList")("msg").ToString())
            End If
        Else
            MsgBox(result.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If
        Return True
    End Function

    Private Sub CarrierListLookUp_QueryPopUp(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles CarrierListLookUp.QueryPopUp
        ' A popup opened by GetCarrierList only clears the flag; one opened by hand reloads the
        ' carriers when carrierList is empty.
        If forceOpenCarrierList Then
            forceOpenCarrierList = False
        ElseIf carrierList.Rows.Count = 0 Then
            GetCarrierList(CarrierListLookUp, 0)
        End If
    End Sub

    Private Sub CarrierListLookUp_EditValueChanged(sender As Object, e As EventArgs) Handles CarrierListLookUp.EditValueChanged
        ' This index is into the lookup's data source, which for this lookup is carrierList, so
        ' the same index reads the rate below.
        Dim index As Integer = CarrierListLookUp.Properties.GetIndexByKeyValue(CarrierListLookUp.EditValue)
        TypeDisplay(index)
        If index >= 0 AndAlso index < carrierList.Rows.Count Then
            ' A carrier with no rate leaves the cost text shown before it in place.
            If Not IsDBNull(carrierList.Rows(index)("rate")) Then ShippingCostlabel.Text = "$" & carrierList.Rows(index)("rate").ToString
        End If
    End Sub

    ''' <summary>The platform pictures of the order's items, fetched from their imageUrl off the UI thread.</summary>
    Private Sub loadThroughurl()
        ' Select() returns an array of the rows, so the loop walks a fixed set of rows while it
        ' runs off the UI thread.
        For Each row As DataRow In orderItemsListDt.Select()
            Dim url As String = row("imageUrl").ToString.Trim
            If url = "" Then Continue For
            Dim bytes As Byte() = ConstStr.ImageToByte(ConstStr.GetImageFromURL(url))
            ' Pictures that fail to download or convert are skipped and the next row is tried.
            If bytes Is Nothing Then Continue For
            ' The form can close during a download; calling Invoke on a disposed form throws, so
            ' the loop stops instead.
            If IsDisposed Then Exit Sub
            ' The row is written on the UI thread through Invoke because the grid is bound to this
            ' table.
            Me.Invoke(New urlImg(AddressOf setItemPicture), row, bytes)
        Next
    End Sub

    Private Sub setItemPicture(ByRef r As DataRow, imageData As Byte())
        ' A row removed or deleted while its picture downloaded is left untouched.
        If r.RowState <> DataRowState.Detached AndAlso r.RowState <> DataRowState.Deleted Then r("picture") = imageData
    End Sub

    ''' <summary>The product pictures of the goods to pack, from each row's imgPath.</summary>
    Private Sub loadlocalimg()
        ConstStr.loadImgToDataTable(fulfillListDt, "imgPath", "picture", Me)
    End Sub

    ''' <summary>
    ''' Shows the customization of currentOrderItemId: the buyer's picture (loaded from the server),
    ''' the texts, the item, and the print style kept for its sku.
    ''' </summary>
    Private Sub loadCustomInfo()
        ' Nothing happens until an item is chosen and the customization table has its orderItemId
        ' column.
        If currentOrderItemId = "" OrElse Not customInfoDt.Columns.Contains("orderItemId") Then Exit Sub
        ' Quotes are doubled so that an id containing an apostrophe still forms a valid Select
        ' filter.
        Dim rows As DataRow() = customInfoDt.Select("orderItemId='" & currentOrderItemId.Replace("'", "''") & "'")
        If rows.Count = 0 Then Exit Sub
        ' Reset first, so the previous item's design, offsets and file message never stay on
        ' screen when the new item has no picture row.
        finalImage = Nothing
        orignalCustomImg = Nothing
        customImageLoaded = False
        adjustX = 0
        adjustY = 0
        customOrignalImgPe.Image = Nothing
        saveFileMsgTxt.Text = ""
        Dim texts As New System.Text.StringBuilder
        For Each r As DataRow In rows
            If r("type").ToString = "ImageCustomization" Then
                ImageIdSelected = Val(r("id").ToString)
                currentFileName = r("imageName").ToString
                ' The test ignores case: "Design.PNG" counts as a png.
                isCustomFilePng = currentFileName.EndsWith(".png", StringComparison.OrdinalIgnoreCase)
                loadedImgWidth = Val(r("originalImgWidth").ToString)
                loadedImgHeight = Val(r("originalImgHeight").ToString)
                designSavePathTxt.Text = r("folderPath").ToString
                deleteDesignBtn.Visible = r("designFinished").ToString = "1"
                templatepsd = If(customInfoDt.Columns.Contains("templatePsd"), r("templatePsd").ToString, "")
                bgRemovalPath = If(customInfoDt.Columns.Contains("bgRemovalPath"), r("bgRemovalPath").ToString, "")
                increaseResolutionPath = If(customInfoDt.Columns.Contains("resolutionPath"), r("resolutionPath").ToString, "")
                bgRemovedBtn.Visible = bgRemovalPath <> ""
                ResolutionBtn.Visible = increaseResolutionPath <> ""
                ' LoadAsync shows the picture without blocking; orignalCustomImg stays Nothing and
                ' customImageLoaded False until fileRevised sets them.
                If currentFileName <> "" Then customOrignalImgPe.LoadAsync(My.Settings.ServerUrl & "CallaLia/image/customizeImgs/" & currentFileName)
            Else
                ' Each row that is not an image becomes one line: type, typed value, tag and
                ' option.
                texts.AppendLine(r("type").ToString & ": " & r("inputValue").ToString & "  " & r("tag").ToString & " " & r("optionValue").ToString)
            End If
        Next
        CustomTextInfoTxt1.Text = texts.ToString
        ' The quantity is read from the first matching row only.
        customItemQtyTxt.Text = rows(0)("orderQuantity").ToString
        ' At least 1 copy across: "3" gives 3, while "0" or non-numeric text gives 1.
        customOriFitXQty = Math.Max(1, CInt(Val(rows(0)("orderQuantity").ToString)))
        customOriFitYQty = 1
        Dim items As DataRow() = orderItemsListDt.Select("lineItemId='" & currentOrderItemId.Replace("'", "''") & "'")
        If items.Count > 0 Then
            customitemNameTxt.Text = items(0)("title").ToString
            cusTitle.Text = items(0)("title").ToString
            cusColorTxt.Text = items(0)("attrName").ToString
        End If
        Dim goods As DataRow() = fulfillListDt.Select("lineItemId='" & currentOrderItemId.Replace("'", "''") & "'")
        ' The sku is taken from the goods row first, then the order item's own sku, else empty.
        currentCustomItemSku = If(goods.Count > 0, goods(0)("sku").ToString, If(items.Count > 0, items(0)("sku").ToString, ""))
        customProductSkuTxt.Text = currentCustomItemSku
        ' The print style the sku was saved with (customProductPrintStyle) comes with the row.
        If customInfoDt.Columns.Contains("maxWidth") Then
            ' Without the print style columns these boxes and switches are left unchanged.
            MaxWidthTxt.Text = rows(0)("maxWidth").ToString
            MaxHeightTxt.Text = rows(0)("maxHeight").ToString
            xGapTxt.Text = rows(0)("xGap").ToString
            yGapTxt.Text = rows(0)("yGap").ToString
            singleWidthTxt.Text = rows(0)("singleWidth").ToString
            singleHeightTxt.Text = rows(0)("singleHeight").ToString
            ' Only "1" turns a switch on; any other value, empty included, turns it off.
            forceXgapSwitch.Checked = rows(0)("isMinXgap").ToString = "1"
            forceYGapSwitch.Checked = rows(0)("isMinYgap").ToString = "1"
        End If
    End Sub

    Private Sub GridView12_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles GridView12.RowCellClick
        If e.RowHandle < 0 Then Exit Sub
        Dim itemId As String = GridView12.GetRowCellValue(e.RowHandle, "orderItemId").ToString
        ' A click on the item already shown does nothing, so a design being worked on is not reset
        ' by it.
        If itemId = currentOrderItemId Then Exit Sub
        currentOrderItemId = itemId
        loadCustomInfo()
    End Sub

    ''' <summary>
    ''' Takes back the design edited in Photoshop: the saved PSD (or the temp file it was opened
    ''' from) is flattened into the picture that is cut and printed.
    ''' </summary>
    Private Sub fileRevised()
        ' Runs only while editFile is set, and clears it, so a second notice of the same edit is
        ' ignored.
        If Not editFile Then Exit Sub
        ' Can be called off the UI thread; it runs itself again on the UI thread before touching
        ' any control.
        If InvokeRequired Then
            Invoke(New MethodInvoker(AddressOf fileRevised))
            Exit Sub
        End If
        editFile = False
        ' With a template PSD the edit is read from the fixed temPsd.psd; otherwise from
        ' designerTempFile.
        Dim psdPath As String = If(templatepsd <> "", "D:\dtf\temPsd.psd", designerTempFile)
        If Not File.Exists(psdPath) Then
            MsgBox("Can not find the edited file " & psdPath, MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim sl As New Aspose.PSD.ImageLoadOptions.PsdLoadOptions()
        ' The PSD is opened read-only; the file on disk is not changed.
        sl.ReadOnlyMode = True
        ' The bitmap from ToBitmap is kept after Using disposes the PSD image.
        Using psdImage As Aspose.PSD.FileFormats.Psd.PsdImage = CType(Aspose.PSD.Image.Load(psdPath, sl), Aspose.PSD.FileFormats.Psd.PsdImage)
            orignalCustomImg = psdImage.ToBitmap()
        End Using
        customImageLoaded = True
        ' finalImage is cleared so the next output is built from the new design, and
        ' caculateImgSize works out its size again.
        finalImage = Nothing
        customOrignalImgPe.Image = addBoarderToImage(orignalCustomImg, False)
        caculateImgSize(False)
    End Sub

    ''' <summary>Takes a picture file (the one chosen in SimpleButton16) as the design, without Photoshop.</summary>
    Private Sub fileRevisedOld()
        If Not editFile Then Exit Sub
        editFile = False
        If Not File.Exists(designerTempFile) Then Exit Sub
        ' A copy is kept so that the file is not locked while it is shown.
        Using fromFile As System.Drawing.Image = System.Drawing.Image.FromFile(designerTempFile)
            orignalCustomImg = New Bitmap(fromFile)
            ' new Bitmap does not carry the file's resolution over, so it is set from the file
            ' here.
            orignalCustomImg.SetResolution(fromFile.HorizontalResolution, fromFile.VerticalResolution)
        End Using
        customImageLoaded = True
        finalImage = Nothing
        customOrignalImgPe.Image = addBoarderToImage(orignalCustomImg, False)
        caculateImgSize(False)
    End Sub

    ''' <summary>The largest size of the picture's shape that fits into the target, e.g. 3000x2000 into 900x900 gives 900x600.</summary>
    Private Function MaxPrintableSize(target As Size, picture As Size) As Size
        ' An empty picture gives 0x0 instead of a division by zero.
        If picture.Width <= 0 OrElse picture.Height <= 0 Then Return New Size(0, 0)
        ' The smaller ratio wins: 1000x3000 into 900x900 gives Min(0.9, 0.3) = 0.3, so 300x900.
        Dim ratio As Double = Math.Min(target.Width / picture.Width, target.Height / picture.Height)
        ' Floor keeps both sides inside the target even when the ratio is not exact.
        Return New Size(CInt(Math.Floor(picture.Width * ratio)), CInt(Math.Floor(picture.Height * ratio)))
    End Function

    Private Sub customOrignalImgPe_DoubleClick(sender As Object, e As EventArgs) Handles customOrignalImgPe.DoubleClick
        If orignalCustomImg Is Nothing Then Exit Sub
        Dim ps As New imageViewer
        ' The viewer gets the design without the border the preview adds.
        ps.PictureEdit1.Image = orignalCustomImg
        ps.Show()
    End Sub

    Private Sub customPreImg_DoubleClick(sender As Object, e As EventArgs) Handles customPreImg.DoubleClick
        If customPreImg.Image Is Nothing Then Exit Sub
        Dim ps As New imageViewer
        ps.PictureEdit1.Image = customPreImg.Image
        ps.Show()
    End Sub

#End Region

#Region "Package and label"

    ''' <summary>Carries whole pounds over from the ounces: 2 lb 20 oz becomes 3 lb 4 oz (as scanPrint does).</summary>
    Private Sub convertLb()
        ' Example: pounds blank, ounces 35.5 gives pounds Truncate(0 + 2.21875) = 2 and ounces
        ' 35.5 Mod 16 = 3.5.
        If ozTxt.Text = "" OrElse Not IsNumeric(ozTxt.Text) Then Exit Sub
        Dim ozCount As Double = ozTxt.Text
        Dim pounds As Integer = If(IsNumeric(lbTxt.Text), CInt(Val(lbTxt.Text)), 0)
        lbTxt.Text = Math.Truncate(pounds + ozCount / 16)
        ozTxt.Text = (ozCount Mod 16).ToString
        ' weight keeps the whole in ounces: 3 lb 4 oz is 52.
        weight = CDbl(lbTxt.Text) * 16 + CDbl(ozTxt.Text)
    End Sub

    ''' <summary>The package weight in ounces (pounds * 16 + ounces).</summary>
    Private Function convertToOz() As Double
        ' Val gives 0 for a blank box, so empty fields weigh nothing.
        Return Val(lbTxt.Text) * 16 + Val(ozTxt.Text)
    End Function

    ''' <summary>
    ''' Once an order's package is loaded, a size or weight that differs from the one the rates were
    ''' quoted for stops printing until it is quoted again.
    ''' </summary>
    Private Function checkChange() As Boolean
        ' Before an order's package is loaded, or after clearRightPanel, every value passes.
        If Not loadedOrderStatus Then Return True
        ' Compares the total in ounces with orgPkg, the quoted package: 1 lb 0 oz against a quoted
        ' 16 oz passes.
        If convertToOz() <> orgPkg.weight OrElse Val(LenthTxt.Text) <> orgPkg.length OrElse Val(widthTxt.Text) <> orgPkg.width OrElse Val(heightTxt.Text) <> orgPkg.height Then
            requoreWarningLabel.Visible = True
            ' The print button follows the check: any difference turns it off, and going back to
            ' the quoted values turns it on again.
            printBtn.Enabled = False
            Return False
        End If
        requoreWarningLabel.Visible = False
        printBtn.Enabled = True
        Return True
    End Function

    Private Sub LenthTxt_EditValueChanged(sender As Object, e As EventArgs) Handles LenthTxt.EditValueChanged
        checkChange()
    End Sub

    Private Sub widthTxt_EditValueChanged(sender As Object, e As EventArgs) Handles widthTxt.EditValueChanged
        checkChange()
    End Sub

    Private Sub heightTxt_EditValueChanged(sender As Object, e As EventArgs) Handles heightTxt.EditValueChanged
        checkChange()
    End Sub

    Private Sub lbTxt_EditValueChanged(sender As Object, e As EventArgs) Handles lbTxt.EditValueChanged
        checkChange()
    End Sub

    Private Sub ozTxt_EditValueChanged(sender As Object, e As EventArgs) Handles ozTxt.EditValueChanged
        checkChange()
    End Sub

    Private Sub lbTxt_LostFocus(sender As Object, e As EventArgs) Handles lbTxt.LostFocus
        ' The carry runs when either box loses focus, not while typing, so "20" can be typed into
        ' ounces without the boxes jumping.
        convertLb()
    End Sub

    Private Sub ozTxt_LostFocus(sender As Object, e As EventArgs) Handles ozTxt.LostFocus
        convertLb()
    End Sub

    Private Sub cdBtn_Click(sender As Object, e As EventArgs) Handles cdBtn.Click
        ' pDimension, shared on ConstStr, is emptied and filled before it is saved; its own error
        ' message is shown when saving fails.
        ConstStr.pDimension.clearOldData()
        ConstStr.pDimension.setHeight(heightTxt.Text)
        ConstStr.pDimension.setWidth(widthTxt.Text)
        ConstStr.pDimension.setLength(LenthTxt.Text)
        ConstStr.pDimension.setWeight(convertToOz())
        If ConstStr.pDimension.setDemension() = False Then MsgBox(ConstStr.pDimension.getErrMsg(), MsgBoxStyle.Critical)
    End Sub

    Private Sub pdBtn_Click(sender As Object, e As EventArgs) Handles pdBtn.Click
        If ConstStr.pDimension.getDemension() = False Then
            MsgBox(ConstStr.pDimension.getErrMsg(), MsgBoxStyle.Critical)
            Return
        End If
        ' All the weight goes into ounces, so 40 oz shows 0 lb 40 oz until the ounce box loses
        ' focus.
        lbTxt.Text = 0
        ozTxt.Text = ConstStr.pDimension.getWeight()
        heightTxt.Text = ConstStr.pDimension.getHeight()
        widthTxt.Text = ConstStr.pDimension.getWidth()
        LenthTxt.Text = ConstStr.pDimension.getLength()
    End Sub

    ''' <summary>Quick buttons of the carriers used most, like SimpleButton19.</summary>
    Private Sub selectCarrier(id As String)
        ' The id is compared as quoted text; the three buttons below pass fixed ids.
        Dim rows As DataRow() = carrierList.Select("id='" & id & "'")
        If rows.Count = 0 Then
            MsgBox("Carrier " & id & " is not in the carrier list!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        CarrierListLookUp.EditValue = rows(0)("id")
        ' The rate is shown as it stands; a carrier with no rate shows "$" alone.
        ShippingCostlabel.Text = "$" & rows(0)("rate").ToString
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        selectCarrier("61")
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        selectCarrier("55")
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        selectCarrier("64")
    End Sub

    Private Sub saveServiceBtn_Click(sender As Object, e As EventArgs) Handles saveServiceBtn.Click
        Dim oneLabel As New labelJob
        ' Stores the chosen carrier as the order's priority shipping code through labelJob; the
        ' form itself does not change.
        If oneLabel.setPriorityShippingCode(mainOrderId, CStr(CarrierListLookUp.EditValue)) = False Then
            MsgBox(oneLabel.getErrMsg, MsgBoxStyle.Critical)
            Return
        End If
        MsgBox("success saved!", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Sizes as typed, weight in ounces, signature 1 or 0; blank boxes count as 0.
    ''' </summary>
    Private Function packageInfo() As Dictionary(Of String, Double)
        Dim info As New Dictionary(Of String, Double)
        info("length") = Val(LenthTxt.Text)
        info("height") = Val(heightTxt.Text)
        info("width") = Val(widthTxt.Text)
        info("weight") = convertToOz()
        info("signature") = If(signCK.Checked, 1, 0)
        Return info
    End Function

    Private Sub smartShippingBtn_Click(sender As Object, e As EventArgs) Handles smartShippingBtn.Click
        Dim ctrl As New labelJob
        ' With OrElse, setOrderId is not called once the package is refused; one error message
        ' serves both.
        If ctrl.setPackgeInfo(packageInfo()) = False OrElse ctrl.setOrderId(mainOrderId) = False Then
            MsgBox(ctrl.getErrMsg(), MsgBoxStyle.Critical)
            Return
        End If
        OrderLoading.Show()
        Application.DoEvents()
        ' Blocking call; DoEvents before it lets the loading form paint.
        Dim succ As Boolean = ctrl.smartShippingSelection()
        OrderLoading.Hide()
        If succ = False Then
            MsgBox(ctrl.getErrMsg(), MsgBoxStyle.Critical)
            Return
        End If
        ' The reload shows the carrier and rates that the selection chose.
        loadOrder()
    End Sub

    ''' <summary>Creates and prints the shipping label of the loaded order with the chosen carrier and package, as scanPrint does.</summary>
    Private Sub printBtn_Click(sender As Object, e As EventArgs) Handles printBtn.Click
        ' Carrier ids are numbers, so Nothing or text here means no carrier is chosen.
        If Not IsNumeric(CarrierListLookUp.EditValue) Then
            MsgBox("Please select a carrier !", MsgBoxStyle.Critical)
            CarrierListLookUp.Focus()
            Return
        End If
        ' A package changed since it was quoted stops the label here too, not only through the
        ' disabled button.
        If Not checkChange() Then
            MsgBox("Please re-quote this package!", MsgBoxStyle.Critical)
            Return
        End If
        Dim label As New labelJob
        label.setPackListStyle(packListCheck.Checked)
        If Not label.setPackgeInfo(packageInfo()) OrElse Not label.setOrderId(mainOrderId) Then
            MsgBox(label.getErrMsg(), MsgBoxStyle.Critical)
            Return
        End If
        label.setPrintNote(printNote.Text.Trim)
        label.setCarrierSelect("0")
        Dim carrierInfo As New Dictionary(Of String, String)
        carrierInfo("carrierId") = CarrierListLookUp.EditValue.ToString
        label.setCarrierInfo(carrierInfo)
        ' Turned off before the request so a second click cannot start a second label; each
        ' failure path turns it back on.
        printBtn.Enabled = False
        OrderLoading.Show()
        Application.DoEvents()
        If Not label.createLabel() Then
            OrderLoading.Hide()
            printBtn.Enabled = True
            MsgBox(label.getErrMsg(), MsgBoxStyle.Critical)
            Return
        End If
        ' pdfChecked is handed to printLabel unchanged.
        Dim printed As Boolean = label.printLabel(pdfChecked.Checked)
        OrderLoading.Hide()
        If Not printed Then
            printBtn.Enabled = True
            MsgBox(label.getErrMsg(), MsgBoxStyle.Critical)
            Return
        End If
        ' On success the button stays off: the order now has its label.
        loadOrder()
        ' Set after loadOrder, which can turn the button on again through checkChange.
        printBtn.Enabled = False
    End Sub

    Private Sub prePrintBtn_Click(sender As Object, e As EventArgs) Handles prePrintBtn.Click
        PrePrintLabel1.intDt()
        PrePrintLabel1.oIdTxt.Text = mainOrderId
        PrePrintLabel1.getOrder(mainOrderId.Trim, ppPanel)
        ppPanel.Show()
    End Sub

    ''' <summary>Prints the invoice picture that came with the order's live label.</summary>
    Private Sub PrintInvoiceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintInvoiceToolStripMenuItem.Click
        ' A table without the void column is the empty one clearRightPanel makes, so it counts as
        ' no label.
        If shippingLog.Rows.Count = 0 OrElse Not shippingLog.Columns.Contains("void") Then
            MsgBox("This order has no shipping label!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The label used is the first row that is neither voided nor a return label.
        Dim live As DataRow() = shippingLog.Select("void=0 and isReturnLabel=0")
        If live.Count = 0 Then
            MsgBox("This order has no shipping label!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim labelInfo As Object = ConstStr.rePrintLabel(live(0)("id").ToString, False)
        ' A Nothing answer ends the print here.
        If labelInfo Is Nothing Then Exit Sub
        Dim url As String = labelInfo.item("label").item("invoiceUrl").ToString
        If url = "" Then
            MsgBox("This label has no invoice!", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim report As New invoice
        report.img.Image = ConstStr.GetImageFromURL(url)
        ' Using disposes the print tool once Print has sent the report to the printer.
        Using printTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
            printTool.Print()
        End Using
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        TextEdit1.Text = mainOrderId
        trackNumTxt.Text = ""
        ' Both manual panels list carrierList, the same table the order's own lookup uses.
        SearchLookUpEdit1.Properties.DataSource = carrierList
        SearchLookUpEdit1.Properties.ValueMember = "id"
        SearchLookUpEdit1.Properties.DisplayMember = "parcelTypeName"
        manualUploadTrackingPanel.Show()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        manuallyoIdTxt.Text = mainOrderId
        MannullyTrackingNumberTxt.Text = ""
        mCarrierIdCb.Properties.DataSource = carrierList
        mCarrierIdCb.Properties.ValueMember = "id"
        mCarrierIdCb.Properties.DisplayMember = "parcelTypeName"
        setAsShippedPanel.Show()
    End Sub

    ''' <summary>Records a label bought elsewhere: its tracking number is kept with the order and sent to the platform.</summary>
    Private Sub manuallyConfirmBtn_Click(sender As Object, e As EventArgs) Handles manuallyConfirmBtn.Click
        ' The panel closes only on success, so the typed values stay for correcting after a
        ' failure.
        If sendTracking("uploadTrackingNumber", TextEdit1.Text.Trim, SearchLookUpEdit1.EditValue, trackNumTxt.Text.Trim) Then manualUploadTrackingPanel.Hide()
    End Sub

    ''' <summary>Marks the order shipped with a tracking number that was not printed here.</summary>
    Private Sub mannualSetAsShippedBtn_Click(sender As Object, e As EventArgs) Handles mannualSetAsShippedBtn.Click
        If sendTracking("setOrderShipped", manuallyoIdTxt.Text.Trim, mCarrierIdCb.EditValue, MannullyTrackingNumberTxt.Text.Trim) Then setAsShippedPanel.Hide()
    End Sub

    Private Function sendTracking(action As String, orderId As String, carrierId As Object, trackingNo As String) As Boolean
        ' All three values are required; the carrier is checked both for Nothing and for empty
        ' text.
        If orderId = "" OrElse trackingNo = "" OrElse carrierId Is Nothing OrElse carrierId.ToString = "" Then
            MsgBox("Order id, carrier and tracking number are required!", MsgBoxStyle.Critical)
            Return False
        End If
        Dim data As New Dictionary(Of String, String)
        data.Add("action", action)
        data.Add("orderId", orderId)
        data.Add("carrierId", carrierId.ToString)
        data.Add("trackingNumber", trackingNo)
        ' Both manual actions share the same post and reload path.
        Return postAndReload(data, action)
    End Function

    ''' <summary>Posts an action of the loaded order; on success reloads the order and shows the server's message.</summary>
    Private Function postAndReload(data As Dictionary(Of String, String), action As String) As Boolean
        Dim req As New callaliaRequest
        Dim res As callaliaRequest.Getresponse = req.sendRequest(data, action)
        ' A transport failure shows res.msg; a server refusal shows the server's msg; only success
        ' reloads the order.
        If Not res.status Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return False
        End If
        Dim result As Object = CType(JsonConvert.DeserializeObject(res.data), JObject)
        ' Late-bound comparison of the status token with True.
        If result.item("status") = True Then
            ' The order is reloaded before the message, so the dialog appears over the updated
            ' detail.
            loadOrder()
            MsgBox(result.item("msg").ToString, MsgBoxStyle.Information)
            Return True
        End If
        MsgBox(result.item("msg").ToString, MsgBoxStyle.Critical)
        Return False
    End Function

    Private Sub RemoveScanRecordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveScanRecordToolStripMenuItem.Click
        If GridView6.GetSelectedRows().Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' Only the first selected row is removed, even when several are selected.
        Dim i As Integer = GridView6.GetSelectedRows()(0)
        If MsgBox("Remove the out scan record of " & GridView6.GetRowCellValue(i, "shipmentTrackingNumber").ToString & "?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "removeScanRecord")
        data.Add("id", GridView6.GetRowCellValue(i, "id").ToString)
        postAndReload(data, "removeScanRecord")
    End Sub

#End Region

#Region "Buyer and address"

    Private Sub EditAddr_Click(sender As Object, e As EventArgs) Handles EditAddr.Click
        If ActiveOrderId = "" Then Exit Sub
        ' orderInfoOb is the loaded order's JSON; its buyerAddress fills the edit form.
        Dim addr As Object = orderInfoOb.item("buyerAddress")
        RaOrderId.Text = mainOrderId
        NameTxt.Text = addr.item("fullName").ToString
        Address1Txt.Text = addr.item("addressLine1").ToString
        address2Txt.Text = addr.item("addressLine2").ToString
        cityTxt.Text = addr.item("city").ToString
        stateTxt.Text = addr.item("stateOrProvince").ToString
        zipTxt.Text = addr.item("postalCode").ToString
        countryTxt.Text = addr.item("countryCode").ToString
        phonenumberTxt.Text = addr.item("phoneNumber").ToString
        ' Every related order is selected first, so by default the new address goes to all of
        ' them.
        For i As Integer = 0 To reviseOrderIdList.Items.Count - 1
            reviseOrderIdList.SetSelected(i, True)
        Next
        reviseAddrPanal.Show()
    End Sub

    ''' <summary>Gives every order chosen in reviseOrderIdList (all of them when none is chosen) the typed address.</summary>
    Private Sub ReviseAddrBtn_Click(sender As Object, e As EventArgs) Handles ReviseAddrBtn.Click
        ' Selected ids are joined with commas, e.g. "101,102"; with none chosen only RaOrderId's
        ' order is sent.
        Dim ids As String = String.Join(",", reviseOrderIdList.SelectedItems.Cast(Of Object).Select(Function(o) o.ToString))
        If ids = "" Then ids = RaOrderId.Text.Trim
        If Address1Txt.Text.Trim = "" OrElse cityTxt.Text.Trim = "" OrElse zipTxt.Text.Trim = "" Then
            MsgBox("Address line 1, city and zip are required!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "reviseOrderAddress")
        data.Add("orderIds", ids)
        data.Add("fullName", NameTxt.Text.Trim)
        data.Add("addressLine1", Address1Txt.Text.Trim)
        data.Add("addressLine2", address2Txt.Text.Trim)
        data.Add("city", cityTxt.Text.Trim)
        data.Add("stateOrProvince", stateTxt.Text.Trim)
        data.Add("postalCode", zipTxt.Text.Trim)
        data.Add("countryCode", countryTxt.Text.Trim)
        data.Add("phoneNumber", phonenumberTxt.Text.Trim)
        If postAndReload(data, "reviseOrderAddress") Then reviseAddrPanal.Hide()
    End Sub

    Private Sub manualConfirmAddrBtn_Click(sender As Object, e As EventArgs) Handles manualConfirmAddrBtn.Click
        If ActiveOrderId = "" Then Exit Sub
        ' Confirming needs a Yes; No ends without posting.
        If MsgBox("Please confirm the address of order " & mainOrderId & " is correct.", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "confirmAddress")
        data.Add("orderId", mainOrderId)
        postAndReload(data, "confirmAddress")
    End Sub

    Private Sub savePhoneBtn_Click(sender As Object, e As EventArgs) Handles savePhoneBtn.Click
        If ActiveOrderId = "" Then Exit Sub
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "reviseOrderPhone")
        data.Add("orderId", mainOrderId)
        data.Add("phoneNumber", phoneTxt.Text.Trim)
        postAndReload(data, "reviseOrderPhone")
    End Sub

    Private Sub showMapBTN_Click(sender As Object, e As EventArgs) Handles showMapBTN.Click
        If NewAddrMe.Text.Trim = "" Then Exit Sub
        map.Show()
        showAddressOnMap()
    End Sub

    Private Sub showMapBTN_EditValueChanged(sender As Object, e As EventArgs) Handles showMapBTN.EditValueChanged
        ' An open map follows the order that is loaded.
        If map.Visible Then showAddressOnMap()
    End Sub

    Private Sub showAddressOnMap()
        ' The address is escaped so spaces, commas and # stay inside the query value: "1 Main St,
        ' #3" is sent as "1%20Main%20St%2C%20%233".
        WebBrowser1.Navigate("https://www.google.com/maps/search/?api=1&query=" & Uri.EscapeDataString(NewAddrMe.Text.Trim))
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' An empty box is skipped, as SetText does not take an empty string.
        If RecordIdTxt.Text <> "" Then My.Computer.Clipboard.SetText(RecordIdTxt.Text.Trim)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If phoneTxt.Text <> "" Then My.Computer.Clipboard.SetText(phoneTxt.Text.Trim)
    End Sub

    ''' <summary>Puts the buyer of the loaded order on the store's blocked buyer list.</summary>
    Private Sub blockBuyer()
        If ActiveOrderId = "" Then Exit Sub
        ' The prompt names the buyer and the loaded order's store before the order is posted.
        If MsgBox("Block buyer " & Rusername.Text & " of store " & ThisStoreName & "?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "blockBuyer")
        data.Add("orderId", mainOrderId)
        postAndReload(data, "blockBuyer")
    End Sub

    Private Sub blockBtn_Click(sender As Object, e As EventArgs) Handles blockBtn.Click
        blockBuyer()
    End Sub

    Private Sub customBlockBtn_Click(sender As Object, e As EventArgs) Handles customBlockBtn.Click
        blockBuyer()
    End Sub

    Private Sub feedbackBtn_Click(sender As Object, e As EventArgs) Handles feedbackBtn.Click
        Dim viewFeedback As New feedbackviewer
        viewFeedback.feedbackDGV.DataSource = feedbackDt
        viewFeedback.ShowDialog()
    End Sub

    Private Sub orderDetailBtn_Click(sender As Object, e As EventArgs) Handles orderDetailBtn.Click
        If mainOrderId = "" Then Exit Sub
        ' OrderViewer1 gets the main order id and this form, then its panel is shown.
        OrderViewer1.loadOrder(mainOrderId, Me)
        orderViewer.Show()
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        ' Each panel opens only when its control accepts the order; refund is given ActiveOrderId,
        ' cancellation mainOrderId.
        If OrderCancellationRequest1.setOrderId(mainOrderId) = False Then Exit Sub
        cancelPnl.Show()
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        If IssueRefund1.setOrderId(ActiveOrderId) = False Then Exit Sub
        refundPnl.Show()
    End Sub

    Private Sub cashReceivedBtn_Click(sender As Object, e As EventArgs) Handles cashReceivedBtn.Click
        If MsgBox("Please confirm the cash of order " & mainOrderId & " is received.", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "confirmCashReceived")
        data.Add("orderId", mainOrderId)
        postAndReload(data, "confirmCashReceived")
    End Sub

    ''' <summary>Copies the order's payment link to the clipboard.</summary>
    Private Sub paymentLink_Click(sender As Object, e As EventArgs) Handles paymentLink.Click
        If mainOrderId = "" Then Exit Sub
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "getPaymentLink")
        data.Add("orderId", mainOrderId)
        Dim res As callaliaRequest.Getresponse = New callaliaRequest().sendRequest(data, "getPaymentLink")
        If Not res.status Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim result As Object = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If result.item("status") = True Then
            ' The server answers with a path, which is joined to ServerUrl to form the full link.
            Dim link As String = My.Settings.ServerUrl & result.item("data").ToString
            My.Computer.Clipboard.SetText(link)
            MsgBox("Payment link copied!" & vbCr & link, MsgBoxStyle.Information)
        Else
            MsgBox(result.item("msg").ToString, MsgBoxStyle.Critical)
        End If
    End Sub

#End Region

#Region "Items"

    ''' <summary>Searches the products by sku, upc or title (searchByCb) into the panel's list.</summary>
    Private Sub searchsku(type As String)
        Dim keyword As String = searchTxtEdit.Text.Trim
        If keyword = "" Then Exit Sub
        Dim field As String
        ' The match ignores case, so "UPC" searches by upc; any text other than upc or title
        ' searches by sku.
        Select Case type
            Case "upc"
                field = "upc"
            Case "title"
                field = "ProductEnName"
            Case Else
                field = "sku"
        End Select
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "searchProducts")
        data.Add(field, keyword)
        Dim res As callaliaRequest.Getresponse = New callaliaRequest().sendRequest(data, "searchProducts")
        If Not res.status Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim result As Object = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If result.item("status") = False Then
            MsgBox(result.item("msg").ToString, MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The results are cleared only after a successful answer, so a failed search keeps the old
        ' list.
        SearchItemDt.Rows.Clear()
        For Each p As JObject In CType(result.item("data"), JArray)
            Dim row As DataRow = SearchItemDt.NewRow
            row("Sku") = p("sku")?.ToString
            row("ProductEnName") = p("ProductEnName")?.ToString
            row("ColorEnName") = p("ColorEnName")?.ToString
            row("imgPath") = p("imgPath")?.ToString
            row("weight") = p("weight")?.ToString
            row("size") = p("size")?.ToString
            row("model") = p("model")?.ToString
            SearchItemDt.Rows.Add(row)
        Next
        ' Pictures are loaded from imgPath into the picture column once all rows exist.
        ConstStr.loadImgToDataTable(SearchItemDt, "imgPath", "picture", Me)
    End Sub

    Private Sub dds_Click(sender As Object, e As EventArgs) Handles dds.Click
        searchsku(searchByCb.Text.Trim)
    End Sub

    Private Sub GridView5_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView5.RowClick
        If e.RowHandle < 0 Then Exit Sub
        newskuTxtEdit.Text = GridView5.GetRowCellValue(e.RowHandle, "Sku").ToString
        newtitleTxtEdit.Text = GridView5.GetRowCellValue(e.RowHandle, "ProductEnName").ToString
        newcolorTxtEdit.Text = GridView5.GetRowCellValue(e.RowHandle, "ColorEnName").ToString
    End Sub

    Private Sub reviseItemBtn_Click(sender As Object, e As EventArgs) Handles reviseItemBtn.Click
        If GridView3.GetSelectedRows().Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim i As Integer = GridView3.GetSelectedRows()(0)
        ' reviseId holds the chosen line until the sku panel closes, which clears it.
        reviseId = GridView3.GetRowCellValue(i, "id").ToString
        oldOrderQty = Val(GridView3.GetRowCellValue(i, "Quantity").ToString)
        legacyItemIdTxt = GridView3.GetRowCellValue(i, "legacyItemId").ToString
        idTxtEdit.Text = reviseId
        storenameTxtEdit.Text = ThisStoreName
        oldskuTxtEdit.Text = GridView3.GetRowCellValue(i, "sku").ToString
        oldtitleTxtEdit.Text = GridView3.GetRowCellValue(i, "title").ToString
        oldcolorTxtEdit.Text = GridView3.GetRowCellValue(i, "attrName").ToString
        OldquantityTxtEdit.Text = oldOrderQty
        ' The new quantity starts at the old one, so changing only the sku keeps the quantity.
        newQtyTxt.Text = oldOrderQty
        newskuTxtEdit.Text = ""
        newtitleTxtEdit.Text = ""
        newcolorTxtEdit.Text = ""
        ' This text picks the mode: anything but "add New" makes ActionBtn_Click revise instead of
        ' add.
        ActionBtn.Text = "Revise"
        SkuPanel.Show()
    End Sub

    ''' <summary>Gives the order line chosen in reviseItemBtn the new sku and quantity.</summary>
    Private Sub reviseSku()
        Dim newSku As String = newskuTxtEdit.Text.Trim
        If reviseId = "" OrElse newSku = "" Then
            MsgBox("Please choose the item and the new sku!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "reviseOrderSku")
        data.Add("productId", reviseId)
        data.Add("sku", newSku)
        ' A non-numeric new quantity falls back to the old one.
        data.Add("quantity", If(IsNumeric(newQtyTxt.Text), newQtyTxt.Text.Trim, oldOrderQty.ToString))
        If postAndReload(data, "reviseOrderSku") Then SkuPanel.Hide()
    End Sub

    Private Sub ActionBtn_Click(sender As Object, e As EventArgs) Handles ActionBtn.Click
        ' The test ignores case; any text other than "add New" revises.
        If ActionBtn.Text <> "add New" Then
            reviseSku()
            Exit Sub
        End If
        Dim newSku As String = newskuTxtEdit.Text.Trim
        ' Adding needs a sku and a positive quantity; revising does not check the quantity this
        ' way.
        If newSku = "" OrElse Not IsNumeric(newQtyTxt.Text) OrElse Val(newQtyTxt.Text) <= 0 Then
            MsgBox("Please choose a sku and type in its quantity!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "addOrderSku")
        data.Add("orderId", mainOrderId)
        data.Add("sku", newSku)
        data.Add("quantity", newQtyTxt.Text.Trim)
        If postAndReload(data, "addOrderSku") Then SkuPanel.Hide()
    End Sub

    Private Sub SkuPanel_ClosingPanel(sender As Object, e As DevExpress.XtraBars.Docking.DockPanelCancelEventArgs) Handles SkuPanel.ClosingPanel
        ' Clearing reviseId means a later revise cannot reuse the line of a closed panel.
        reviseId = ""
        SearchItemDt.Rows.Clear()
        newskuTxtEdit.Text = ""
        newtitleTxtEdit.Text = ""
        newcolorTxtEdit.Text = ""
    End Sub

    Private Sub reverifyBtn_Click(sender As Object, e As EventArgs) Handles reverifyBtn.Click
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "reverifyGoods")
        data.Add("orderId", mainOrderId)
        postAndReload(data, "reverifyGoods")
    End Sub

    Private Function focusedGoodsSku() As String
        ' With no focused row the callers get "" and do nothing.
        If GridView4.FocusedRowHandle < 0 Then Return ""
        Return GridView4.GetFocusedRowCellValue("sku").ToString
    End Function

    Private Sub SkuInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SkuInfoToolStripMenuItem.Click
        Dim sku As String = focusedGoodsSku()
        If sku = "" Then Exit Sub
        skuInfoPanel.Show()
        SkuInfo1.BringToFront()
        SkuInfo1.skuTxt.Text = sku
        SkuInfo1.getSkuInfo(sku)
    End Sub

    Private Sub ScanPrintThisSkuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ScanPrintThisSkuToolStripMenuItem.Click
        Dim sku As String = focusedGoodsSku()
        If sku = "" Then Exit Sub
        Dim sp As New scanPrint
        ' The new window shares this form's owner and MDI parent and has no border.
        sp.Owner = Owner
        sp.MdiParent = MdiParent
        sp.FormBorderStyle = FormBorderStyle.None
        sp.Show()
        ' DoEvents lets the new window finish showing before its sku is set and searched.
        Application.DoEvents()
        sp.skuTxt.Text = sku
        sp.getOrderInfo()
    End Sub

    Private Sub WalListingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WalListingToolStripMenuItem.Click
        If GridView3.GetSelectedRows().Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim itemId As String = GridView3.GetRowCellValue(GridView3.GetSelectedRows()(0), "legacyItemId").ToString
        If itemId = "" Then Exit Sub
        ' Opens the item's Walmart page in a new Chrome window.
        Process.Start("chrome.exe", "--new-window https://www.walmart.com/ip/" & itemId)
    End Sub

    ''' <summary>Items that are not in the order's goods (backcolor 1) are greyed.</summary>
    Private Sub GridView3_RowStyle(sender As Object, e As RowStyleEventArgs) Handles GridView3.RowStyle
        If e.RowHandle < 0 Then Exit Sub
        If Convert.ToString(GridView3.GetRowCellValue(e.RowHandle, "backcolor")) = "1" Then e.Appearance.BackColor = Color.LightGray
    End Sub

    ''' <summary>The sku cell shows a palette for a custom item and the pack icon for a pack.</summary>
    Private Sub GridView4_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GridView4.CustomDrawCell
        If e.Column.FieldName <> "sku" OrElse e.RowHandle < 0 Then Exit Sub
        ' A new list is built for each drawn cell; the palette comes before the pack icon when a
        ' row has both.
        Dim icons As New ImageList
        If Convert.ToString(GridView4.GetRowCellValue(e.RowHandle, "isCustom")) = "1" Then icons.Images.Add(My.Resources.palette_16x16)
        If Convert.ToString(GridView4.GetRowCellValue(e.RowHandle, "ispack")) = "1" Then icons.Images.Add(My.Resources.checkbox_16x16)
        ' Cells with neither flag are drawn as usual.
        If icons.Images.Count = 0 Then Exit Sub
        Dim info As GridCellInfo = TryCast(e.Cell, GridCellInfo)
        If info Is Nothing Then Exit Sub
        Dim edit As TextEditViewInfo = TryCast(info.ViewInfo, TextEditViewInfo)
        If edit IsNot Nothing Then
            ' CalcViewInfo runs after the image is set so the cell's layout makes room for it.
            edit.ContextImage = ConstStr.CombineIcons(icons, 15)
            edit.CalcViewInfo()
        End If
    End Sub

    ''' <summary>More than one piece to pack shows red; a line with less in stock than to pack shows orange.</summary>
    Private Sub GridView4_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles GridView4.RowCellStyle
        If e.RowHandle < 0 Then Exit Sub
        ' expectQty 2 shows red and bold; 1 shows as usual.
        If e.Column.FieldName = "expectQty" AndAlso Val(e.CellValue?.ToString) > 1 Then
            e.Appearance.ForeColor = Color.Red
            e.Appearance.FontStyleDelta = FontStyle.Bold
        ElseIf e.Column.FieldName = "availableQty" AndAlso e.CellValue IsNot Nothing AndAlso Not IsDBNull(e.CellValue) Then
            ' availableQty 1 against expectQty 2 turns orange; an empty availableQty is not
            ' judged.
            If Val(e.CellValue.ToString) < Val(GridView4.GetRowCellValue(e.RowHandle, "expectQty").ToString) Then e.Appearance.BackColor = Color.Orange
        End If
    End Sub

#End Region

#Region "Panels"

    Private Sub orderDetailPanel_Click(sender As Object, e As EventArgs) Handles orderDetailPanel.Click
        ' A click brings the panel to the front of the others.
        orderDetailPanel.BringToFront()
    End Sub

    Private Sub skuInfoPanel_Click(sender As Object, e As EventArgs) Handles skuInfoPanel.Click
        skuInfoPanel.BringToFront()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' The return label's address is the order's until it is unlocked here.
        GroupControl14.Enabled = True
    End Sub

#End Region

End Class
