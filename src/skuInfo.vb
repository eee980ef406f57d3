' Looks up one product on the server by SKU or UPC, fills the text boxes and the location,
' related-SKU and sold-store grids, and can edit, print and chart that product. A lookup starts
' from the SKU box (Enter or refresh) or from a double-click on a related-SKU row, and sets
' currentSku only when the server answers with success. Every save handler sends a single-field
' dictionary to product.reviseProduct keyed by currentSku, so saves act on the last loaded SKU,
' not on whatever is typed in skuTxt. The sales buttons fill the shared chart table that the Load
' handler attaches to the chart. Option Compare Text makes the string comparisons here
' case-insensitive.
Option Compare Text

Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class skuInfo
    ''' <summary>
    ''' Set to "" at the start of each lookup and then only from the server's sku field. After a
    ''' failed lookup it stays "", and the save and purchase-order actions then use an empty SKU.
    ''' </summary>
    Dim currentSku As String = ""
    ''' <summary>
    ''' These tables start empty so Rows.Clear works before the first lookup. Each successful lookup
    ''' replaces them with newly deserialized tables.
    ''' </summary>
    Dim skuDt As DataTable = New DataTable
    Dim locationDt As DataTable = New DataTable
    Dim soldStoreDt As DataTable = New DataTable
    Public Delegate Sub loadImgsub()
    ''' <summary>
    ''' The goods_id of the last successful lookup. getSkuInfo does not reset it, and getSalesReport
    ''' sends it only when allSkuCheckbox is checked.
    ''' </summary>
    Dim itemId As String
    ''' <summary>
    ''' formatSku normalises the text box, and a blank result skips the lookup. Focus goes back to
    ''' skuTxt so the next scan lands there.
    ''' </summary>
    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        Dim sku As String = ConstStr.formatSku(skuTxt)
        If sku <> "" Then
            getSkuInfo(sku)
        End If

        skuTxt.Focus()
    End Sub
    ''' <summary>
    ''' There is no As clause, so True or False comes back as Object. The callers in this file
    ''' ignore it. Either failure level, the outer envelope or the per-action result, shows the
    ''' server message and returns False before any field is filled.
    ''' </summary>
    Public Function getSkuInfo(sku As String)
        skuDt.Rows.Clear()
        soldStoreDt.Rows.Clear()
        locationDt.Rows.Clear()
        ChartControl1.DataSource = Nothing
        table.Rows.Clear()
        summaryTxt.Text = ""
        ' Lets the cleared controls repaint before the blocking sendPost call below.
        Application.DoEvents()
        currentSku = ""
        Dim par As New Dictionary(Of String, String)
        par.Add("action", "getProductBySkuOrUpc")
        par.Add("val", sku)
        par.Add("statistics", "1")
        par.Add("soldStoreInfo", "1")
        ' The action and flag parameters pass through Request.RequestData, and its dictionary is
        ' what gets posted.
        Dim ency As Request = New Request()
        Dim req As Dictionary(Of String, String) = ency.RequestData(par)
        Dim webObj As Web = New Web()
        Dim m As String = webObj.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)
        Dim res As Object = New Object
        ' res is typed Object, so the Item lookups and the comparisons with True below are
        ' resolved at run time against the JObject.
        res = CType(JsonConvert.DeserializeObject(m), JObject)
        If res.Item("status") = True Then
            ' The action's own status sits under data.getProductBySkuOrUpc, separate from the
            ' envelope status checked above.
            If res.Item("data").item("getProductBySkuOrUpc").Item("status") = False Then
                MsgBox(res.Item("data").item("getProductBySkuOrUpc").Item("msg").ToString, MsgBoxStyle.Critical)
                Return False
            End If
            Dim resj As Object = New Object
            ' The nested product object is turned back into text and parsed again, so the field
            ' reads below work on a standalone JObject.
            resj = CType(JsonConvert.DeserializeObject(res.Item("data").item("getProductBySkuOrUpc").Item("data").ToString), JObject)
            itemId = resj.item("goods_id").ToString
            TitleTxt.Text = resj.item("enName").ToString
            skuTxt.Text = resj.item("sku").ToString
            ' Both the text box and currentSku take the server's sku. A scanned UPC is therefore
            ' replaced in skuTxt by the matching SKU.
            currentSku = resj.item("sku").ToString
            colorTxt.Text = resj.item("colorEn").ToString
            sizeTxt.Text = resj.item("size").ToString
            modelTxt.Text = resj.item("model").ToString
            upcTxt.Text = resj.item("upc").ToString
            createDateTxt.Text = resj.item("createTime").ToString
            updatetimeTxt.Text = resj.item("updatetime").ToString
            locationTxt.Text = resj.item("location").ToString
            widthTxt.Text = resj.item("width").ToString
            heightTxt.Text = resj.item("height").ToString
            lengthTxt.Text = resj.item("length").ToString
            weightTxt.Text = resj.item("weight").ToString
            retailPriceTxt.Text = resj.item("retail_price").ToString
            onsalePriceTxt.Text = resj.item("onsale_price").ToString
            sumWeekTxt.Text = resj.item("SumWeek").ToString
            sumMonthTxt.Text = resj.item("SumMonth").ToString
            sumQuaterTxt.Text = resj.item("SumQuater").ToString
            totalOnTheWayTxt.Text = resj.item("totalOnTheWay").ToString
            lastUpdateTxt.Text = "List by:" + resj.item("createdby").ToString + " Time:" + resj.item("createTime").ToString + "  update Time:" + resj.item("updatetime").ToString
            Dim imgP As String = resj.item("imgPath").ToString
            PictureEdit1.Image = ConstStr.pictureEditLoadSkuImg(imgP)

            onOrderQtyTxt.Text = resj.item("onOrder").ToString
            inventoryQtyTxt.Text = resj.item("quantity").ToString
            occupiedTxt.Text = resj.item("occupied").ToString
            '  location grid
            If IsNothing(resj.item("locationList")) Then
                locationGc.DataSource = Nothing
            Else
                Dim locationStr As String = resj.item("locationList").ToString
                locationDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(locationStr)
                locationGc.DataSource = locationDt
            End If
            Dim skuStr As String = resj.item("relatedSku").ToString
            skuDt = JsonConvert.DeserializeObject(Of DataTable)(skuStr)
            ' Adds an empty byte-array column. loadImg fills it from each row's imgPath so the
            ' related-SKU grid can show pictures.
            skuDt.Columns.Add("image", Type.GetType("System.Byte[]"))
            skuGc.DataSource = skuDt
            ' Runs only after all the text boxes are filled, because printRetailPice reads the
            ' SKU, title, colour, size and prices from them.
            If scanPrintCb.Checked() Then
                printRetailPice()
            End If

            ' Image loading is handed the parent form, so it is skipped until this control has a
            ' window handle.
            If Me.IsHandleCreated Then
                loadImg()
            End If
            ' soldstore  grid

            Dim soldStoreStr As String = resj.item("soldStoreInfo").ToString
            soldStoreDt = JsonConvert.DeserializeObject(Of DataTable)(soldStoreStr)
            soldStoreGc.DataSource = soldStoreDt
            Return True
        Else
            MsgBox(res.Item("msg"), MsgBoxStyle.Critical)
            Return False
        End If
    End Function
    ''' <summary>
    ''' Passes skuDt with its source column (imgPath) and target column (image) to the shared
    ''' helper. It must run after getSkuInfo has added the image column.
    ''' </summary>
    Private Sub loadImg()

        ConstStr.loadImgToDataTable(skuDt, "imgPath", "image", Me.ParentForm)
    End Sub

    ''' <summary>
    ''' Opens the focused row's itemWebUrl in a new Chrome window. Double quotes are stripped so the
    ''' URL stays one quoted argument; for example, a"b becomes "ab".
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemButtonEdit1.Click
        Dim url As String = GridView2.GetFocusedRowCellValue("itemWebUrl")
        If url <> "" Then
            Process.Start("chrome.exe", "--new-window """ + url.Replace("""", "") + """")
        End If

    End Sub

    ''' <summary>
    ''' CalcHitInfo at the mouse position makes sure only a double-click on a row or cell starts a
    ''' lookup. Clicks on headers or empty space are ignored.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Dim args As DevExpress.Utils.DXMouseEventArgs = TryCast(e, DevExpress.Utils.DXMouseEventArgs)
        Dim vi As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = vi.CalcHitInfo(args.Location)
        If hi.InRow OrElse hi.InRowCell Then
            Dim sku As String = vi.GetRowCellValue(hi.RowHandle, "sku").ToString
            If sku <> "" Then
                getSkuInfo(sku)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pattern shared by the single-field save buttons: trim the box, skip if it is blank, then
    ''' revise just that field for currentSku.
    ''' </summary>
    Private Sub saveTitleBtn_Click(sender As Object, e As EventArgs) Handles saveTitleBtn.Click
        Dim titleStr As String = TitleTxt.Text.Trim
        If titleStr <> "" Then
            Dim par As New Dictionary(Of String, String)
            par.Add("enName", titleStr)
            Dim p As New product()

            p.reviseProduct(par, currentSku)
        End If
    End Sub

    Private Sub saveColorBtn_Click(sender As Object, e As EventArgs) Handles saveColorBtn.Click
        Dim colorStr As String = colorTxt.Text.Trim
        If colorStr <> "" Then
            Dim par As New Dictionary(Of String, String)
            par.Add("colorEN", colorStr)
            Dim p As New product()
            p.reviseProduct(par, currentSku)
        End If
    End Sub

    Private Sub saveSizeBtn_Click(sender As Object, e As EventArgs) Handles saveSizeBtn.Click
        Dim sizeStr As String = sizeTxt.Text.Trim
        If sizeStr <> "" Then
            Dim par As New Dictionary(Of String, String)
            par.Add("size", sizeStr)
            Dim p As New product()
            p.reviseProduct(par, currentSku)
        End If

    End Sub

    Private Sub saveModelBtn_Click(sender As Object, e As EventArgs) Handles saveModelBtn.Click
        Dim modelStr As String = modelTxt.Text.Trim
        If modelStr <> "" Then
            Dim par As New Dictionary(Of String, String)
            par.Add("model", modelStr)
            Dim p As New product()
            p.reviseProduct(par, currentSku)
        End If
    End Sub

    Private Sub saveWeightBtn_Click(sender As Object, e As EventArgs) Handles saveWeightBtn.Click
        Dim weightStr As String = weightTxt.Text.Trim
        If weightStr <> "" Then
            Dim par As New Dictionary(Of String, String)
            par.Add("weight", weightStr)
            Dim p As New product()
            p.reviseProduct(par, currentSku)
        End If
    End Sub

    Private Sub saveDimensionBtn_Click(sender As Object, e As EventArgs) Handles saveDimensionBtn.Click
        saveDimension(False)
    End Sub
    ''' <summary>
    ''' Has no return value; it only validates and sends. Length, height and width are each
    ''' required, and the first blank one gets focus. They are joined in that order, so 10, 5 and 3
    ''' are sent as "10,5,3".
    ''' </summary>
    Private Function saveDimension(forAll As Boolean)
        Dim lengthStr As String = lengthTxt.Text.Trim
        If lengthStr = "" Then
            MsgBox("length is required!", MsgBoxStyle.Critical)
            lengthTxt.Focus()
            Exit Function
        End If
        Dim heightStr As String = heightTxt.Text.Trim
        If heightStr = "" Then
            MsgBox("height is required!", MsgBoxStyle.Critical)
            heightTxt.Focus()
            Exit Function
        End If
        Dim widthstr As String = widthTxt.Text.Trim
        If widthstr = "" Then
            MsgBox("width is required!", MsgBoxStyle.Critical)
            widthTxt.Focus()
            Exit Function
        End If
        Dim dimension As String = lengthStr + "," + heightStr + "," + widthstr

        Dim par As New Dictionary(Of String, String)
        par.Add("dimension", dimension)
        If forAll Then
            ' The Integer 1 is converted implicitly to the string "1" for the dictionary. Only
            ' this flag separates the all-variants save from the single-SKU save.
            par.Add("applyToAll", 1)
        End If
        Dim p As New product()
        p.reviseProduct(par, currentSku)
    End Function
    ''' <summary>
    ''' Runs for each painted cell. The row whose sku equals currentSku (case-insensitive under
    ''' Option Compare Text) is coloured orange and becomes the focused row, which keeps the loaded
    ''' SKU highlighted in the related list.
    ''' </summary>
    Private Sub GridView1_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        If Not IsDBNull(View.GetRowCellValue((e.RowHandle), "sku")) Then
            If View.GetRowCellValue((e.RowHandle), "sku") = currentSku Then
                e.Appearance.BackColor = Color.Orange
                GridView1.FocusedRowHandle = e.RowHandle
            End If
        Else
            ' Rows with a DBNull sku get no highlight colour.
            e.Appearance.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Needs a configured label printer name. copiesTxt goes through CInt, so non-numeric text
    ''' raises an exception before anything is printed. The quantity is always blank and the sender
    ''' field is a fixed literal.
    ''' </summary>
    Private Sub printSBtn_Click(sender As Object, e As EventArgs) Handles printSBtn.Click
        Dim p As String = My.Settings.LabelPrinterName
        If p = "" Then
            MsgBox("Printer setting is missing! ", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim upc As String = upcTxt.Text.Trim
        Dim sku As String = skuTxt.Text.Trim()
        Dim size As String = sizeTxt.Text.Trim()
        Dim title As String = TitleTxt.Text.Trim()
        Dim quantity As String = ""
        Dim color As String = colorTxt.Text.Trim()
        Dim sender_ As String = "xxxx"
        Dim copies As Integer = CInt(copiesTxt.Text.Trim)
        ConstStr.print_product_label(upc, sku, size, title, quantity, color, sender_, copies)
    End Sub

    Private Sub skuSaveBtn_Click(sender As Object, e As EventArgs) Handles skuSaveBtn.Click
        Dim upcStr As String = upcTxt.Text.Trim
        If upcStr <> "" Then
            Dim par As New Dictionary(Of String, String)
            par.Add("upc", upcStr)
            Dim p As New product()
            p.reviseProduct(par, currentSku)
        End If
    End Sub

    ''' <summary>
    ''' Builds a box sticker from the current text boxes, the picture shown in PictureEdit1 and the
    ''' current time as the note. On failure it shows the sticker's own error message.
    ''' </summary>
    Private Sub printLBtn_Click(sender As Object, e As EventArgs) Handles printLBtn.Click
        Dim p As String = My.Settings.shippingLablePrinter
        If p = "" Then
            MsgBox("printer is required! Please set the label printer.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim upc As String = upcTxt.Text.Trim
        Dim sku As String = skuTxt.Text.Trim()
        Dim size As String = sizeTxt.Text.Trim()
        Dim title As String = TitleTxt.Text.Trim()
        Dim quantity As String = ""
        Dim color As String = colorTxt.Text.Trim()
        Dim sender_ As String = "xxxx"
        Dim copies As Integer = CInt(copiesTxt.Text.Trim)
        Dim location As String = locationTxt.Text.Trim
        Dim s As New sticker
        s.setBoxItemName(title)
        s.setBoxColor(color)
        s.setBoxSize(size)
        s.setBoxNote(Now)
        s.setItemPic(PictureEdit1.Image)
        s.setBoxSku(sku)
        s.setLocation(location)
        s.setPrintCopies(copies)
        If s.printBoxSticker Then

        Else
            MsgBox(s.getErrMsg(), MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Hides the weigh button when no scale is available. It defines the chart table's date and qty
    ''' columns before any sales report can fill them.
    ''' </summary>
    Private Sub skuInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not ConstStr.scaleAvailable Then
            weighBtn.Visible = False
        Else
            weighBtn.Visible = True
        End If
        table.Columns.Add("date", GetType(String))
        table.Columns.Add("qty", GetType(Integer))

        ChartControl1.Series.Add(Serie1)
        ChartControl1.DataSource = table

    End Sub
    ''' <summary>
    ''' Class-level fields are initialised at construction, so they already exist when the Load
    ''' handler above uses them, even though they are declared after it.
    ''' </summary>
    Dim table As DataTable = New DataTable
    Private Serie1 As Series = New Series("dataSeries", ViewType.Line)
    Private Sub weighBtn_Click(sender As Object, e As EventArgs) Handles weighBtn.Click

        ' getScaleWeight signals failure with -1, and the weight box is left unchanged in that
        ' case.
        Dim w As Double = ConstStr.getScaleWeight
        If w = -1 Then
            MsgBox("can not get the weight through scale.", MsgBoxStyle.Critical)
            Exit Sub
        Else
            weightTxt.Text = w
        End If
    End Sub

    Private Sub wBtn_Click(sender As Object, e As EventArgs) Handles wBtn.Click
        getSalesReport(7)
    End Sub
    ''' <summary>
    ''' Sends the day count (7, 30, 90, 180, 365, or 0 from SimpleButton1) to the skuSalesStatics
    ''' action. The rows that come back fill the chart table and a one-line summary. Note that the
    ''' SKU is read from the text box, not from currentSku.
    ''' </summary>
    Private Function getSalesReport(timeRange As Integer)
        table.Rows.Clear()
        Dim sku As String = skuTxt.Text.Trim
        Dim par As New Dictionary(Of String, String)
        par.Add("action", "skuSalesStatics")
        par.Add("sku", sku)
        par.Add("days", timeRange)

        ' With the checkbox on, the goods id from the last lookup is also sent, widening the
        ' statistics beyond the single SKU.
        If allSkuCheckbox.Checked Then
            par.Add("itemId", itemId)
        End If
        Dim r As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        r = req.sendRequest(par, "skuSalesStatics")
        If r.status = False Then
            MsgBox(r.msg, MsgBoxStyle.Critical)
            Exit Function
        Else

            Dim res As Object = New Object
            res = CType(JsonConvert.DeserializeObject(r.data), JObject)
            If res.item("status") = True Then
                Dim t As DataTable = New DataTable
                t = JsonConvert.DeserializeObject(Of DataTable)(res.Item("data").ToString)
                Dim total As Integer = t.Compute("sum(qty)", "")
                ' Counts the days whose qty is zero, which become the "no sale" figure in the
                ' summary.
                Dim days0 As Integer = t.Compute("count(dtime)", "qty=0")
                ' The / operator gives a Double, which is rounded on assignment to Integer. For
                ' example, 17 pcs over 7 rows gives 2.43, which becomes 2.
                Dim avg As Integer = total / t.Rows.Count
                summaryTxt.Text = timeRange & " Days Total sold:" & total & " pcs ," & days0 & " days no sale record,Avg: " & avg & " pcs sold per day!"

                For Each row As DataRow In t.Rows
                    Dim rowt As DataRow = table.NewRow
                    rowt("date") = row("dtime")
                    rowt("qty") = row("qty")
                    table.Rows.Add(rowt)
                Next
            Else
            End If
            ' Qualitative arguments make each date string its own category on the x axis. The
            ' series is bound by column name to the date and qty columns filled above.
            Serie1.ArgumentScaleType = ScaleType.Qualitative
            Serie1.ArgumentDataMember = "date"
            Serie1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.True
            Serie1.ValueScaleType = ScaleType.Numerical
            Serie1.ValueDataMembers.AddRange(New String() {"qty"})

            Dim diagram As XYDiagram = CType(ChartControl1.Diagram, XYDiagram)
            diagram.AxisY.Visibility = DevExpress.Utils.DefaultBoolean.False
            ChartControl1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
            ChartControl1.DataSource = table

        End If

    End Function

    Private Sub mBtn_Click(sender As Object, e As EventArgs) Handles mBtn.Click
        getSalesReport(30)
    End Sub

    Private Sub XtraTabPage2_Paint(sender As Object, e As PaintEventArgs) Handles XtraTabPage2.Paint

    End Sub

    Private Sub qBtn_Click(sender As Object, e As EventArgs) Handles qBtn.Click
        getSalesReport(90)
    End Sub

    Private Sub hBtn_Click(sender As Object, e As EventArgs) Handles hBtn.Click
        getSalesReport(180)
    End Sub

    Private Sub yBtn_Click(sender As Object, e As EventArgs) Handles yBtn.Click
        getSalesReport(365)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        getSalesReport(0)
    End Sub

    ''' <summary>
    ''' Opens a purchase-order list as an MDI child. DoEvents lets it finish showing before its
    ''' status list, SKU box and search are set for currentSku.
    ''' </summary>
    Private Sub purchaseOrderBtn_Click(sender As Object, e As EventArgs) Handles purchaseOrderBtn.Click
        Dim p As New poList
        p.Text = currentSku + "Purchase order List"
        p.MdiParent = ConstStr.parentMdi
        p.FormBorderStyle = FormBorderStyle.None
        p.Show()
        Application.DoEvents()
        p.poStatusList.SelectedIndex = 2
        p.skuTxt.Text = currentSku

        p.searchPo()
        p.BringToFront()
    End Sub

    ''' <summary>
    ''' Enter in the SKU box does the same lookup as the refresh button.
    ''' </summary>
    Private Sub skuTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles skuTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim sku As String = ConstStr.formatSku(skuTxt)
            If sku <> "" Then
                getSkuInfo(sku)
            End If
            skuTxt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Assigning the text to a Double converts it implicitly, so non-numeric text raises an
    ''' exception. Only positive prices are sent, and CStr re-formats them; for example, "12.50" is
    ''' sent as "12.5".
    ''' </summary>
    Private Sub saveRetailPriceBtn_Click(sender As Object, e As EventArgs) Handles saveRetailPriceBtn.Click
        Dim rtpStr As Double = retailPriceTxt.Text.Trim
        If rtpStr > 0 Then
            Dim par As New Dictionary(Of String, String)
            par.Add("retail_price", CStr(rtpStr))
            Dim p As New product()
            p.reviseProduct(par, currentSku)
        End If

    End Sub

    Private Sub saveSalePrice_Click(sender As Object, e As EventArgs) Handles saveSalePrice.Click
        Dim rtpStr As Double = onsalePriceTxt.Text.Trim
        If rtpStr > 0 Then
            Dim par As New Dictionary(Of String, String)
            par.Add("onsale_price", CStr(rtpStr))
            Dim p As New product()
            p.reviseProduct(par, currentSku)
        End If
    End Sub

    ''' <summary>
    ''' Same as the single retail-price save, but with applyToAll so the server applies the price to
    ''' all the variants.
    ''' </summary>
    Private Sub retailPriceAllBtn_Click(sender As Object, e As EventArgs) Handles retailPriceAllBtn.Click
        Dim rtpStr As Double = retailPriceTxt.Text.Trim
        If rtpStr > 0 Then
            Dim par As New Dictionary(Of String, String)
            par.Add("retail_price", CStr(rtpStr))
            par.Add("applyToAll", 1)
            Dim p As New product()
            p.reviseProduct(par, currentSku)
        End If
    End Sub

    Private Sub salePriceAllBtn_Click(sender As Object, e As EventArgs) Handles salePriceAllBtn.Click
        Dim rtpStr As Double = onsalePriceTxt.Text.Trim
        If rtpStr > 0 Then
            Dim par As New Dictionary(Of String, String)
            par.Add("onsale_price", CStr(rtpStr))
            par.Add("applyToAll", 1)
            Dim p As New product()
            p.reviseProduct(par, currentSku)
        End If
    End Sub

    Private Sub weightForAllBtn_Click(sender As Object, e As EventArgs) Handles weightForAllBtn.Click
        Dim weightStr As String = weightTxt.Text.Trim
        If weightStr <> "" Then
            Dim par As New Dictionary(Of String, String)
            par.Add("weight", weightStr)
            par.Add("applyToAll", 1)

            Dim p As New product()
            p.reviseProduct(par, currentSku)
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        saveDimension(True)
    End Sub

    ''' <summary>
    ''' After printing, focus returns to skuTxt with its text selected, so the next scan replaces
    ''' it.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        printRetailPice()
        skuTxt.Focus()
        skuTxt.SelectAll()
    End Sub
    ''' <summary>
    ''' Needs the label printer name setting. Copies and both prices are converted with CInt and
    ''' CDbl, so blank or non-numeric boxes raise an exception before the label call.
    ''' </summary>
    Private Sub printRetailPice()
        Dim pn As String = My.Settings.LabelPrinterName
        If pn = "" Then
            MsgBox("Printer setting is missing! ", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim sku As String = skuTxt.Text.Trim
        Dim title As String = TitleTxt.Text.Trim
        Dim color As String = colorTxt.Text.Trim
        Dim size As String = sizeTxt.Text.Trim
        Dim copies As Integer = CInt(copiesTxt.Text.Trim())
        Dim retailPrice As Double = CDbl(retailPriceTxt.Text.Trim())
        Dim salePrice As Double = CDbl(onsalePriceTxt.Text.Trim())
        ConstStr.print_retail_label(sku, size, color, title, retailPrice, salePrice, copies)
    End Sub

    Private Sub skuTxt_EditValueChanged(sender As Object, e As EventArgs) Handles skuTxt.EditValueChanged

    End Sub
End Class
