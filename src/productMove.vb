' Copies local products and US stock to a remote API over HTTP. The first button groups the 商品
' rows by 中文简称 and posts each group once, as one product with one variant row per barcode. The
' second button aligns remote warehouse quantities with local US stock. Both handlers rely on the
' columns that productMove_Load adds to the two form-level tables, so Load must run before either
' click. Option Compare Text makes the string comparisons in Select Case and the = tests
' case-insensitive.
Option Compare Text
Public Class productMove
    Dim exsitDt As New DataTable
    Dim Product_AddProductColorDt As New DataTable
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Each row gets three correlated sums: 美国库存 and 北京库存 by 位置, and 运输途中 from unsigned 发货信息
        ' rows bound for 仓库. A barcode with no matching rows gets NULL, not zero.
        Dim select_sql = "select 时间 as 登记时间,rtrim(条码) as 条码,rtrim(商品名称) as 商品名称,rtrim(中文简称) as 中文简称,rtrim(颜色) as 颜色,rtrim(品牌) as 品牌,rtrim(商品类别) as 商品类别,原价,rtrim(折扣) as 折扣,进价,rtrim(重量) as 重量,BC申报单价,rtrim(供货商) as 供货商,rtrim(备注) as 备注,(select sum(数量) from 库存表 where 编码=t1.条码 and 位置='US') as 美国库存,(select sum(数量) from 库存表 where 编码=t1.条码 and 位置='CN') as 北京库存,(select sum(数量) from 发货信息 where 条码=t1.条码 and 目标='仓库' and 主记录=0 and 已签收=0) as 运输途中 from 商品 as t1 where  1=1 order by 品牌,中文简称,重量"
        ' exsitDt holds the 中文简称 values already sent during this click; clearing it lets a second
        ' click send every group again.
        exsitDt.Rows.Clear()
        Dim dt = sqlServer.ixrezo_select(select_sql)
        For Each dr As DataRow In dt.Rows
            Dim name As String = dr("中文简称").ToString
            ' Only the first row of each 中文简称 group passes this test. Later rows with the same
            ' name were already included through the grouped Select below.
            If exsitDt.Select("name='" & name.Replace("'", "''") & "'").Count = 0 Then
                Dim brand = dr("品牌").ToString
                Dim dic As New Dictionary(Of String, String)
                dic.Add("action", "add_brand")
                dic.Add("brandName", brand)
                ' An add_brand request is sent for every new name group, even when the brand
                ' repeats. The response JSON's "data" field is used as the brand id.
                Dim rres As New callaliaRequest.Getresponse
                Dim r As New callaliaRequest
                rres = r.sendRequest(dic, "add_brand")
                Dim jo = New Object()
                jo = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(rres.data), Newtonsoft.Json.Linq.JObject)
                Dim brandId = jo.Item("data").ToString
                Dim category = dr("商品类别").ToString
                Dim categoryId As String
                ' The category comes from the group's first row. Several categories share an id,
                ' and unlisted ones fall to Case Else.
                Select Case category
                    Case "喂哺"
                        categoryId = "15"
                    Case "玩具"
                        categoryId = "16"
                    Case "婴儿推车"
                        categoryId = "11"
                    Case "食品"
                        categoryId = "18"
                    Case "洗护"
                        categoryId = "19"
                    Case "营养品"
                        categoryId = "20"
                    Case "药品"
                        categoryId = "20"
                    Case "安全座椅"
                        categoryId = "22"
                    Case "日常"
                        categoryId = "14"
                    Case "服饰"
                        categoryId = "24"
                    Case "其他"
                        categoryId = "14"
                    Case "配件"
                        categoryId = "14"
                    Case "早教"
                        categoryId = "14"
                    Case Else
                        categoryId = "14"
                End Select
                Dim SupplierId = ""
                Dim cnName = dr("中文简称").ToString
                Dim enName = dr("商品名称").ToString
                Dim Freight = "-1"
                Dim Rate = "0"

                Product_AddProductColorDt.Rows.Clear()
                ' Every row with this name becomes one variant row. For example, three barcodes
                ' sharing one 中文简称 produce a single add_product request carrying three rows.
                Dim drr() As DataRow = dt.Select("中文简称='" & name.Replace("'", "''") & "'")
                For Each adr As DataRow In drr
                    Dim rrr = Product_AddProductColorDt.NewRow
                    rrr("upc") = adr("条码")
                    rrr("case_barcode") = ""
                    rrr("colorCN") = adr("颜色")
                    rrr("colorEN") = "-"
                    rrr("size") = ""
                    rrr("wsprice") = adr("进价") '批发价
                    rrr("retailprice") = adr("原价") '零售价
                    ' A NULL weight becomes 0, and a numeric one is multiplied by 16, so "2.5"
                    ' gives 40. Any other text leaves weight empty.
                    If IsDBNull(adr("重量")) Then
                        rrr("weight") = 0  '重量
                    Else
                        If IsNumeric(adr("重量")) Then
                            rrr("weight") = adr("重量") * 16 '重量
                        End If
                    End If
                    rrr("note") = adr("备注")  '备注
                    Product_AddProductColorDt.Rows.Add(rrr)
                Next

                Dim resdata = AddItemsToGoods("add_product", categoryId, brandId, SupplierId, cnName, enName, Freight, Rate, Product_AddProductColorDt)
                ' Adding the name after the request marks the whole group as done for the rest of
                ' the loop.
                exsitDt.Rows.Add(name)
            End If
        Next
        ' The grid shows the full query result, including rows that were sent as part of an
        ' earlier group.
        GridControl1.DataSource = dt
    End Sub

    ''' <summary>
    ''' Builds the add_product fields, attaches the variant rows as indented JSON under "data", runs
    ''' them through Request.RequestData and posts them to the ServerUrl setting plus the API path.
    ''' It returns the raw response text.
    ''' </summary>
    Private Function AddItemsToGoods(action As String, CategoryId As String, BrandId As String, SupplierId As String, CnName As String, EnName As String, Freight As Integer, Rate As String, dt As DataTable) As String
        Dim dict As New Dictionary(Of String, String)
        dict.Add("action", action)
        dict.Add("cnName", CnName)
        dict.Add("enName", EnName)
        dict.Add("categoryId", CategoryId)
        dict.Add("brandId", BrandId)
        dict.Add("supplierId", SupplierId)
        dict.Add("freight", Freight)
        dict.Add("rate", Rate)

        Dim tempdt As New DataTable
        ' Working on a copy means removing image and adding RowId leaves the shared column layout
        ' intact for the next group.
        tempdt = dt.Copy
        tempdt.Columns.Remove(tempdt.Columns("image"))
        tempdt.Columns.Add("RowId", GetType(Integer))
        Dim rowid As Integer = 0
        ' RowId numbers the variant rows 0, 1, 2 … in table order.
        For Each dr In tempdt.Rows
            dr("RowId") = rowid
            rowid += 1
        Next
        Dim jsonstring As String = Newtonsoft.Json.JsonConvert.SerializeObject(tempdt, Newtonsoft.Json.Formatting.Indented)
        dict.Add("data", jsonstring)
        Dim ar As New Request
        Dim dq As New Dictionary(Of String, String)
        dq = ar.RequestData(dict)
        Dim webPoster As New Web
        Dim dres As String = webPoster.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", dq)
        Return dres
    End Function

    Private Sub productMove_Load(sender As Object, e As EventArgs) Handles Me.Load
        Product_AddProductColorDt.Columns.Add("itemId")
        Product_AddProductColorDt.Columns.Add("sku")
        Product_AddProductColorDt.Columns.Add("upc")
        Product_AddProductColorDt.Columns.Add("imgPath")
        Product_AddProductColorDt.Columns.Add("model")
        Product_AddProductColorDt.Columns.Add("case_barcode")
        Product_AddProductColorDt.Columns.Add("colorCN")
        Product_AddProductColorDt.Columns.Add("colorEN")
        Product_AddProductColorDt.Columns.Add("size")
        Product_AddProductColorDt.Columns.Add("wsprice")
        Product_AddProductColorDt.Columns.Add("retailprice")
        Product_AddProductColorDt.Columns.Add("weight")
        Product_AddProductColorDt.Columns.Add("note")
        ' AddItemsToGoods removes this column by name, so it has to exist when that function runs.
        Product_AddProductColorDt.Columns.Add("image", Type.GetType("System.Byte[]"))

        exsitDt.Columns.Add("name")
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim batchId As String = batchIdTxt.Text.Trim
        ' The batch id must be non-empty and numeric before any stock is read or sent.
        If batchId = "" Then
            MsgBox("错误批次号")
        ElseIf Not IsNumeric(batchId) Then
            MsgBox("错误批次号")
        Else
            ' Only US rows with a positive 数量 are compared, so a barcode that is zero locally is
            ' never pushed down remotely.
            Dim sel_sql = "select * from 库存表 where 位置='US' and 数量>0"
            Dim dt = sqlServer.ixrezo_select(sel_sql)
            Dim upcs As String
            ' Joins every 编码 into one comma-separated list, so a single get_Inventory call covers
            ' all the barcodes.
            For Each dr As DataRow In dt.Rows
                If upcs = "" Then
                    upcs = dr("编码").trim
                Else
                    upcs = upcs & "," & dr("编码").trim
                End If
            Next
            Dim dic As New Dictionary(Of String, String)
            dic.Add("action", "get_Inventory")
            dic.Add("upcs", upcs)
            dic.Add("warehouseId", 1000)
            Dim rres As New callaliaRequest.Getresponse
            Dim r As New callaliaRequest
            rres = r.sendRequest(dic, "get_Inventory")
            Dim jo = New Object()
            jo = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(rres.data), Newtonsoft.Json.Linq.JObject)
            Dim resdt As New DataTable
            resdt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(jo.Item("data").ToString)

            ' Each local row is handled on its own, so a barcode that appears in several rows is
            ' compared several times against the first remote match.
            For Each dr As DataRow In dt.Rows
                Dim upc As String = dr("编码").ToString.Trim
                Dim qua As Integer = dr("数量")
                Dim exdr() As DataRow = resdt.Select("upc='" & upc.Replace("'", "''") & "'")
                Dim addqua As Integer
                ' The amount sent is local minus remote. Local 10 and remote 7 sends 3, local 5
                ' and remote 8 sends −3, and a barcode missing remotely sends its full local
                ' quantity.
                If exdr.Count > 0 Then
                    addqua = qua - exdr(0)("quantity").ToString
                Else
                    addqua = qua
                End If


                ' Equal quantities are skipped, so no addToInventory request goes out for a
                ' barcode that already matches.
                If addqua <> 0 Then
                    Dim dic2 As New Dictionary(Of String, String)
                    dic2.Add("action", "addToInventory")
                    dic2.Add("batchId", batchId)
                    dic2.Add("upc", upc)
                    dic2.Add("quantity", addqua)
                    Dim rres2 As New callaliaRequest.Getresponse
                    Dim r2 As New callaliaRequest
                    rres2 = r2.sendRequest(dic2, "addToInventory")
                    Dim jo2 = New Object()
                    jo2 = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(rres2.data), Newtonsoft.Json.Linq.JObject)
                End If
            Next
        End If
    End Sub


    Private Sub ddd()
    End Sub
End Class
