' Lets a user link rows of an external product, fetched per product id through callaliaRequest, to
' internal SKUs found by search, and posts each link back to the same service. loadAliProduct
' fills aliProductDt, and searchsku fills SearchItemDt. Each starts a thread that only calls
' BeginInvoke, so the image downloads run on the UI thread. Clicking a row in either grid copies
' its fields into the detail boxes. matchBtn reads those boxes and sends the link. Its caption,
' "insert" or "update", is set by aRelatedSku_EditValueChanged. With Option Compare Text, every =
' and <> string test here ignores case, so "SKU" matches "sku".
Option Compare Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class skuRelation
    ''' <summary>
    ''' Read only by showPartial_Toggled, which reloads only when this is non-empty. loadAliProduct
    ''' takes its own parameter and never sets this field, so the caller must set it.
    ''' </summary>
    Public productId As String
    ''' <summary>
    ''' Replaced on each successful load. matchBtn_Click later finds rows in it by specId and skuID.
    ''' </summary>
    Dim aliProductDt As New DataTable
    Private Sub skuRelation_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
    ''' <summary>
    ''' Has no columns until Shown runs, so a search before Shown would copy nothing.
    ''' </summary>
    Dim SearchItemDt As New DataTable

    Private Sub skuRelation_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' Its column names decide which fields searchsku copies from getItems. "picture" stays
        ' empty until loadImgToDataTable fills it from "imgPath".
        SearchItemDt.Columns.Add("picture", Type.GetType("System.Byte[]"))

        SearchItemDt.Columns.Add("Sku")
        SearchItemDt.Columns.Add("ProductEnName")
        SearchItemDt.Columns.Add("ColorEnName")
        SearchItemDt.Columns.Add("imgPath")
        SearchItemDt.Columns.Add("weight")
        SearchItemDt.Columns.Add("size")
        SearchItemDt.Columns.Add("model")


        searchGc.DataSource = SearchItemDt
        ' Restores the saved search type. searchByCb_SelectedIndexChanged writes any later change
        ' back.
        searchByCb.SelectedIndex = My.Settings.searchType
    End Sub
    ''' <summary>
    ''' Sends the partial flag with the product id. On success it rebinds the grid to the new table
    ''' and starts the image load. On failure it shows the server message and closes the form. It
    ''' returns no value.
    ''' </summary>
    Public Function loadAliProduct(productId As String)
        ProgressPanel1.Visible = True
        ' Lets the progress panel paint before the blocking request.
        Application.DoEvents()
        Dim [partial] = 0
        If showPartial.IsOn = True Then
            [partial] = 1
        End If
        Dim PostDitc As New Dictionary(Of String, String)
        PostDitc.Add("action", "getRelationProductInfo")
        PostDitc.Add("productId", productId)
        ' The integer 0 or 1 is converted to "0" or "1" for the string dictionary.
        PostDitc.Add("partial", [partial])
        Dim resp As New callaliaRequest.Getresponse
        resp = Nothing
        Dim callaliaR As New callaliaRequest
        resp = callaliaR.sendRequest(PostDitc, "getRelationProductInfo")
        Dim jsr = New Object()
        jsr = CType(JsonConvert.DeserializeObject(resp.data), JObject)
        If jsr.item("status") = True Then
            aliProductDt = New DataTable
            aliProductDt = JsonConvert.DeserializeObject(Of DataTable)(jsr.Item("data").ToString)
            aliProductDgv.DataSource = aliProductDt
            ' The response has no image columns. "picture" is filled from productImgUrl, and
            ' "skupic" is filled by loadImgToDataTable from imgPath.
            aliProductDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
            aliProductDt.Columns.Add("skupic", Type.GetType("System.Byte[]"))

            ' The worker thread only queues loadImges with BeginInvoke, so it returns at once and
            ' the UI thread does the downloads.
            Dim itemsImgthread As New Threading.ThreadStart(AddressOf loadImdg)
            Dim IthreadM As New Threading.Thread(itemsImgthread)
            IthreadM.Start()
        Else
            MsgBox(jsr.item("msg").ToString, MsgBoxStyle.Critical)
            Me.Close()

        End If
        ProgressPanel1.Visible = False
    End Function
    Delegate Sub loadImgsub()
    Private Sub loadImdg()
        Me.BeginInvoke(New loadImgsub(AddressOf loadImges))
    End Sub
    Private Sub loadImges()
        ' For each row with a non-null, non-empty productImgUrl, the fetched image is re-encoded
        ' as JPEG bytes and stored in "picture".
        For Each dr As DataRow In aliProductDt.Rows
            If Not IsDBNull(dr("productImgUrl")) Then
                If dr("productImgUrl") <> "" Then
                    Dim imgdf As Image = GetImgFromUrl(dr("productImgUrl"))
                    Dim itemsBytearray As Byte()
                    Using mStream As New IO.MemoryStream
                        imgdf.Save(mStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                        itemsBytearray = mStream.ToArray
                        imgdf.Dispose()
                    End Using
                    dr("picture") = itemsBytearray
                End If
            End If
            loadImgToDataTable(aliProductDt, "imgPath", "skupic", Me)

        Next
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' For the sku type, formatSku rewrites the text box, and the keyword is read back from it
        ' without Trim.
        Dim keyword As String = Me.keywordTxt.Text.Trim()
        Dim searchType As String = searchByCb.Text
        If searchType = "sku" Then
            formatSku(keywordTxt)
            keyword = keywordTxt.Text
        End If
        If keyword = "" Then
            MsgBox("key word is empty", MsgBoxStyle.Critical)
            Return
        End If
        If searchType = "" Then
            MsgBox("Search type  is empty", MsgBoxStyle.Critical)
            Return
        End If
        searchsku(searchType, keyword)
    End Sub

    ''' <summary>
    ''' Clears earlier results, then fills SearchItemDt from getItems. Only columns that
    ''' IfcontainColumn reports in itemDt are copied. Any other column stays DBNull.
    ''' </summary>
    Private Function searchsku(type As String, keyword As String)
        SearchItemDt.Rows.Clear()
        Dim ebayR As New callaliaRequest
        Dim itemDt As New DataTable
        itemDt = ebayR.getItems(type, keyword)
        For Each ebayDr As DataRow In itemDt.Rows
            Dim itemsdr As DataRow = SearchItemDt.NewRow()
            For Each ie As DataColumn In SearchItemDt.Columns
                Dim currname As String = ie.ColumnName
                If IfcontainColumn(currname, itemDt) Then
                    itemsdr(ie.ColumnName) = ebayDr(currname)
                End If
            Next
            SearchItemDt.Rows.Add(itemsdr)
        Next
        ' Same BeginInvoke pattern as loadAliProduct, here filling "picture" from "imgPath".
        Dim ItemsImgthread As New Threading.ThreadStart(AddressOf loadImg)
        Dim imgThread As New Threading.Thread(ItemsImgthread)
        imgThread.Start()
    End Function
    Private Sub loadImg()
        Me.BeginInvoke(New loadImgsub(AddressOf loadlocalimgsku))
    End Sub
    Private Sub loadlocalimgsku()
        loadImgToDataTable(SearchItemDt, "imgPath", "picture", Me)
    End Sub

    Private Sub GridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick
        ' Takes the first selected row handle, so a row must be selected.
        Dim rowId As Integer = GridView1.GetSelectedRows()(0)
        If Not IsDBNull(GridView1.GetRowCellValue(rowId, "picture")) Then
            aPic.Image = ByteToImage(GridView1.GetRowCellValue(rowId, "picture"))
        End If

        ' DBNull.ToString gives "", so empty cells clear the boxes. Setting aRelatedSku below
        ' raises its EditValueChanged, which loads or clears the internal SKU side.
        aProductNameTxt.Text = GridView1.GetRowCellValue(rowId, "productName").ToString
        aColorTxt.Text = GridView1.GetRowCellValue(rowId, "skuInfos").ToString
        aSpecIdTxt.Text = GridView1.GetRowCellValue(rowId, "specId").ToString
        aSkuIdTxt.Text = GridView1.GetRowCellValue(rowId, "skuID").ToString
        aRelatedSku.Text = GridView1.GetRowCellValue(rowId, "itemSku").ToString
        aProdcutIdTxt.Text = GridView1.GetRowCellValue(rowId, "productID").ToString
    End Sub

    Private Sub GridView5_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GridView5.RowClick
        Dim rowId As Integer = GridView5.GetSelectedRows()(0)
        If Not IsDBNull(GridView5.GetRowCellValue(rowId, "picture")) Then
            iPic.Image = ByteToImage(GridView5.GetRowCellValue(rowId, "picture"))
        End If

        iProductName.Text = GridView5.GetRowCellValue(rowId, "ProductEnName").ToString
        ' Color, size and model are joined with vbCr, the same layout aRelatedSku_EditValueChanged
        ' uses.
        iColorTxt.Text = GridView5.GetRowCellValue(rowId, "ColorEnName").ToString & vbCr & GridView5.GetRowCellValue(rowId, "size").ToString & vbCr & GridView5.GetRowCellValue(rowId, "model").ToString
        iSku.Text = GridView5.GetRowCellValue(rowId, "Sku").ToString
    End Sub


    ''' <summary>
    ''' Only productId and the internal SKU are required. specId and skuID may be empty. The caption
    ''' "insert" or "update" is sent as "type". The server message is shown whether or not status is
    ''' true.
    ''' </summary>
    Private Sub matchBtn_Click(sender As Object, e As EventArgs) Handles matchBtn.Click
        Dim specId As String = aSpecIdTxt.Text.Trim
        Dim skuID As String = aSkuIdTxt.Text.Trim
        Dim inSku As String = iSku.Text.Trim
        Dim productId As String = aProdcutIdTxt.Text
        If productId = "" Then
            MsgBox("productId Id is empty! 产品id不可为空！", MsgBoxStyle.Critical)
            Return '产品id不可为空！
        End If
        If inSku = "" Then
            MsgBox("Inner sku is empty!", MsgBoxStyle.Critical)
            Return
        End If
        Dim PostDitc As New Dictionary(Of String, String)
        PostDitc.Add("action", "addSkuRelation")
        PostDitc.Add("sku", inSku)
        PostDitc.Add("specId", specId)
        PostDitc.Add("type", matchBtn.Text)
        PostDitc.Add("skuID", skuID)
        PostDitc.Add("productId", productId)
        Dim resp As New callaliaRequest.Getresponse
        resp = Nothing
        Dim callaliaR As New callaliaRequest
        resp = callaliaR.sendRequest(PostDitc, "addSkuRelation")
        Dim jsr = New Object()
        jsr = CType(JsonConvert.DeserializeObject(resp.data), JObject)
        If jsr.item("status") = True Then
            ' Single quotes are doubled for the Select filter syntax. For example, specId a'b
            ' becomes specId='a''b'.
            Dim rdate = aliProductDt.Select("specId='" & specId.Replace("'", "''") & "' and skuID='" & skuID.Replace("'", "''") & "'")
            ' The local row is updated only on exactly one match. The grid then shows the new link
            ' without a reload.
            If rdate.Count = 1 Then
                If IsNothing(iPic.Image) = False Then
                    Dim imgdf As Image = iPic.Image
                    Dim itemsBytearray As Byte()
                    Using mStream As New IO.MemoryStream
                        ' The displayed internal image is re-encoded as JPEG so that "skupic"
                        ' matches the byte format used elsewhere in the form.
                        imgdf.Save(mStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                        itemsBytearray = mStream.ToArray
                    End Using
                    rdate(0)("skupic") = itemsBytearray
                End If

                rdate(0)("itemSku") = iSku.Text.Trim
                rdate(0)("itemName") = iProductName.Text.Trim
                rdate(0)("itemColor") = iColorTxt.Text.Trim
                ' Uses the local clock, not a time returned by the server.
                rdate(0)("creationTime") = Now
            End If
        End If
        MsgBox(jsr.item("msg").ToString, MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' A non-empty related SKU switches matchBtn to "update" before the lookup. If status is false,
    ''' the internal fields keep their old values while the caption still says "update".
    ''' </summary>
    Private Sub aRelatedSku_EditValueChanged(sender As Object, e As EventArgs) Handles aRelatedSku.EditValueChanged
        If aRelatedSku.Text <> "" Then
            matchBtn.Text = "update"
            Dim PostDitc As New Dictionary(Of String, String)
            PostDitc.Add("action", "getSkuInfo")
            PostDitc.Add("sku", aRelatedSku.Text)
            Dim resp As New callaliaRequest.Getresponse
            resp = Nothing
            Dim callaliaR As New callaliaRequest
            resp = callaliaR.sendRequest(PostDitc, "getSkuInfo")
            Dim jsr = New Object()
            jsr = CType(JsonConvert.DeserializeObject(resp.data), JObject)
            If jsr.item("status") = True Then
                iProductName.Text = jsr.item("data").item("enName").ToString
                iSku.Text = jsr.item("data").item("sku").ToString
                iColorTxt.Text = jsr.item("data").item("colorEN").ToString & vbCr & jsr.item("data").item("size").ToString & vbCr & jsr.item("data").item("model").ToString
                Dim imgPath = jsr.item("data").item("imgPath").ToString
                If imgPath <> "" Then
                    ' For example, imgPath "a/b.jpg" gives ServerUrl followed by
                    ' "shop/image/group/a/b.jpg".
                    Dim imgUrl = My.Settings.ServerUrl & "shop/image/group/" & imgPath
                    iPic.Image = GetImgFromUrl(imgUrl)
                End If

            End If
        Else
            ' Clearing the related SKU empties the internal side and sets matchBtn back to
            ' "insert".
            iProductName.Text = ""
            iSku.Text = ""
            iColorTxt.Text = ""
            iPic.Image = Nothing
            matchBtn.Text = "insert"
        End If

    End Sub

    Private Sub searchByCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles searchByCb.SelectedIndexChanged
        My.Settings.searchType = searchByCb.SelectedIndex
    End Sub

    Private Sub showPartial_Toggled(sender As Object, e As EventArgs) Handles showPartial.Toggled
        ' Reloads with the toggled partial flag, which loadAliProduct reads from showPartial.
        If productId <> "" Then
            loadAliProduct(productId)
        End If
    End Sub
End Class
