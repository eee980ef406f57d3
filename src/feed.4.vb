' Collects a Walmart listing from this form, checks it field by field, and sends it to the server.
' It sends three JSON strings: a basic-info dictionary, a variations table and a specifics table.
' They travel as one request through Request.RequestData and Web.sendPost, and the form is reset
' when the server reports success. The other handlers support that flow: they enlarge gallery
' pictures, read the description from the embedded browser, look up sku info, fetch a UPC, and add
' or remove secondary pictures. Form-level state such as actionType, mainImageUrl,
' swatchVariantAttribute, varentMatchDt, variationListDt, propertyDt and pictureGroup is shared
' between these handlers and cleared by resetForm. Option Compare Text makes every = and <> string
' comparison in the file ignore case, so "revise" matches "Revise".
Option Compare Text

Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports HtmlAgilityPack
Imports DevExpress.XtraRichEdit.Fields.Expression

Partial Public Class feed
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every check stops the whole submission at the first failure with a message box and Exit Sub,
    ''' so nothing is posted unless all checks pass.
    ''' </summary>
    Private Sub submitWalmartBtn_Click(sender As Object, e As EventArgs) Handles submitWalmartBtn.Click
        Dim basicHm, specificsHm, variationsHm As String
        basicHm = ""
        specificsHm = ""
        variationsHm = ""

        Dim basicInfoDic = New Dictionary(Of String, String)
        Dim productName = titleTxt.Text.Trim()
        basicInfoDic.Add("productName", productName)
        Dim brand = brandTxt.Text.Trim()
        basicInfoDic.Add("brand", brand)
        Dim electronicsIndicator = electriItemCb.Text.Trim()
        basicInfoDic.Add("electronicsIndicator", electronicsIndicator)
        Dim batteryTechnologyType = batteryCb.Text.Trim()
        basicInfoDic.Add("batteryTechnologyType", batteryTechnologyType)
        Dim chemicalAerosolPesticide = chemicalCb.Text.Trim()
        basicInfoDic.Add("chemicalAerosolPesticide", chemicalAerosolPesticide)
        Dim shipsInOriginalPackaging = originalBoxCb.Text.Trim()
        basicInfoDic.Add("shipsInOriginalPackaging", shipsInOriginalPackaging)
        Dim MustShipAlone = shipAloneCb.Text.Trim()
        basicInfoDic.Add("MustShipAlone", MustShipAlone)

        Dim categoryId As String = categroiesLue.EditValue
        basicInfoDic.Add("categoryId", categoryId)
        ' The trimmed text is converted to Integer and then stored back as text, so "07" is sent
        ' as "7", and text that is not a number makes the conversion throw.
        Dim fulfillmentLagTime As Integer = fulfillmentLagTimeTxt.Text.Trim()
        basicInfoDic.Add("fulfillmentLagTime", fulfillmentLagTime)

        'variable
        Dim variationsDt As DataTable = New DataTable()

        ' Must run before the columns below are added so that, on Revise, listingId becomes the
        ' first column of the variations table; any other actionType stops here.
        Select Case actionType
            Case "Add"
                basicInfoDic.Add("type", "Add")

            Case "Revise"
                variationsDt.Columns.Add("listingId")
                basicInfoDic.Add("type", "Revise")

            Case Else
                MsgBox("Only Add or Revise is allowed!", MsgBoxStyle.Critical)
                Exit Sub
        End Select


        ' Description is the only basic-info field checked for emptiness; features and msrp are
        ' sent as typed, untrimmed.
        Dim shortDescription = descriptionTxt.Text.Trim()
        If shortDescription = "" Then
            MsgBox("Please type in Description!", MsgBoxStyle.Critical)
            descriptionTxt.Focus()
            Exit Sub
        Else
            basicInfoDic.Add("shortDescription", shortDescription)
        End If


        Dim features = featuresTxt.Text
        basicInfoDic.Add("features", features)

        Dim msrp = msrpPriceTxt.Text
        basicInfoDic.Add("msrp", msrp)

        variationsDt.Columns.Add("sku")
        variationsDt.Columns.Add("productIdType")
        variationsDt.Columns.Add("productId")
        variationsDt.Columns.Add("price")
        variationsDt.Columns.Add("ShippingWeight")
        variationsDt.Columns.Add("mainImageUrl")
        variationsDt.Columns.Add("productSecondaryImageURL")
        ' In the variant path the table's schema is completed before any NewRow call, because a
        ' row only has the columns that existed when it was created.
        If itemTypeSwitch.IsOn = True Then
            basicInfoDic.Add("isVariantProduct", True)
            variationsDt.Columns.Add("variantAttributeNames")
            variationsDt.Columns.Add("variantGroupId")
            variationsDt.Columns.Add("isPrimaryVariant")
            variationsDt.Columns.Add("swatchVariantAttribute")
            variationsDt.Columns.Add("swatchImageUrl")

            Dim variantList As New List(Of String)

            ' Each walmartName in varentMatchDt becomes both a column and an entry in variantList,
            ' so a duplicate name makes Columns.Add throw.
            For Each varentMatchRow As DataRow In varentMatchDt.Rows
                variantList.Add(varentMatchRow("walmartName"))
                variationsDt.Columns.Add(varentMatchRow("walmartName"))
            Next

            ' One output row is built per variationListDt row; an exit partway through discards
            ' the rows already built.
            For Each variationListRow As DataRow In variationListDt.Rows
                Dim variation = variationsDt.NewRow()

                If variationListRow("isPrimaryVariant") = 1 Then
                    variation("isPrimaryVariant") = "1"
                Else
                    variation("isPrimaryVariant") = "0"
                End If

                ' The group id and swatchVariantAttribute come from the form, not the row, so they
                ' are checked once per row, and an empty value stops on the first row.
                Dim variantGroupId As String = variantGroupIdTxt.Text.Trim()
                If variantGroupId = "" Then
                    MsgBox("Variant Group Id is requried!", MsgBoxStyle.Critical)
                    variantGroupIdTxt.Focus()
                    Exit Sub
                Else
                    variation("variantGroupId") = variantGroupId

                End If

                If swatchVariantAttribute = "" Then
                    MsgBox("Swatch Variant Attributes are required!", MsgBoxStyle.Critical)
                    Exit Sub
                Else
                    variation("swatchVariantAttribute") = swatchVariantAttribute
                End If

                ' Values are copied before they are checked; this is harmless because a failed
                ' check abandons the table.
                variation("sku") = variationListRow("sku")
                If variationListRow("sku") = "" Then
                    MsgBox("Variant Sku is  required!", MsgBoxStyle.Critical)
                    Exit Sub
                Else
                End If

                variation("productIdType") = variationListRow("productIdType")
                If variationListRow("productIdType") = "" Then
                    MsgBox(variationListRow("sku") & " Variant product Id Type is  required!(UPC/EAN/ITIN)", MsgBoxStyle.Critical)
                    Exit Sub
                Else
                End If

                variation("productId") = variationListRow("productId")
                If variationListRow("productId") = "" Then
                    MsgBox(variationListRow("sku") & " Variant product Id is  required!", MsgBoxStyle.Critical)
                    Exit Sub
                Else
                End If

                variation("ShippingWeight") = variationListRow("ShippingWeight")
                ' Both an empty weight and "0" are rejected with the same message.
                If variationListRow("ShippingWeight") = "" Then
                    MsgBox(variationListRow("sku") & " Variant Shipping Weight   is  required!", MsgBoxStyle.Critical)
                    Exit Sub
                Else

                End If
                If variationListRow("ShippingWeight") = "0" Then
                    MsgBox(variationListRow("sku") & " Variant Shipping Weight   is  required!", MsgBoxStyle.Critical)
                    Exit Sub
                Else

                End If

                variation("price") = variationListRow("price")
                If variationListRow("price") = "" Then
                    MsgBox(variationListRow("sku") & " Variant price is  required!", MsgBoxStyle.Critical)
                    Exit Sub
                End If

                variation("mainImageUrl") = variationListRow("mainImageUrl")
                If variationListRow("mainImageUrl") = "" Then
                    MsgBox(variationListRow("sku") & "Variant Main Image Url is  required!", MsgBoxStyle.Critical)
                    Exit Sub
                End If

                ' Unlike the other fields, the swatch image URL is checked before it is copied.
                If variationListRow("swatchImageUrl") = "" Then
                    MsgBox(variationListRow("sku") & " swatch Image Url  is  required!", MsgBoxStyle.Critical)
                    Exit Sub
                Else
                    variation("swatchImageUrl") = variationListRow("swatchImageUrl")
                End If

                ' Secondary image URLs are optional for variants and copied as they are.
                variation("productSecondaryImageURL") = variationListRow("productSecondaryImageURL")

                ' Attribute names are joined in varentMatchDt order, so names Color and Size give
                ' "Color,Size" on every row.
                variation("variantAttributeNames") = String.Join(",", variantList)

                ' On Revise every row needs a listingId, so variationListDt must have that column,
                ' or the submission stops.
                If actionType = "Revise" Then

                    If Not variationListDt.Columns.Contains("listingId") Then
                        MsgBox("Can not find listing Id,Please make sure the submition type is conrrect!", MsgBoxStyle.Critical)
                        Exit Sub
                    End If

                    variation("listingId") = variationListRow("listingId")

                End If

                ' Each variant attribute value is copied into the column of the same walmartName,
                ' and an empty value for any attribute stops the submission.
                For Each varentMatchRow As DataRow In varentMatchDt.Rows

                    variation(varentMatchRow("walmartName")) = variationListRow(varentMatchRow("walmartName"))

                    If variationListRow(varentMatchRow("walmartName")) = "" Then
                        MsgBox("Variant" & varentMatchRow("walmartName") & " value is  required!", MsgBoxStyle.Critical)
                        Exit Sub
                    End If

                Next

                variationsDt.Rows.Add(variation)

            Next



        Else
            ' The single-item path builds exactly one row from the text boxes. Its listing id goes
            ' into basic info under the key "listingid", not into the row.
            basicInfoDic.Add("isVariantProduct", False)
            If listingIdTxt.Text = "" And actionType = "Revise" Then
                MsgBox("Can not find listing Id,Please make sure the submition type is conrrect!", MsgBoxStyle.Critical)
                Exit Sub
            Else
                basicInfoDic.Add("listingid", listingIdTxt.Text)
            End If


            Dim variation = variationsDt.NewRow()

            ' The sku is not checked for emptiness here, unlike the variant path.
            Dim sku = skuTxt.Text.Trim()
            variation("sku") = sku

            Dim productIdType = codeTypeCb.Text.Trim()
            variation("productIdType") = productIdType
            If productIdType = "" Then
                MsgBox("Please select product type!", MsgBoxStyle.Critical)
                Exit Sub
            Else

            End If

            Dim productId = codeTxt.Text.Trim()
            variation("productId") = productId
            If productId = "" Then
                MsgBox("Please type in product id!", MsgBoxStyle.Critical)
                Exit Sub
            Else

            End If

            ' Only the exact text "0" is rejected here.
            Dim ShippingWeight = ShippingWeightTxt.Text.Trim()
            If ShippingWeight = "0" Then
                ShippingWeightTxt.Focus()
                MsgBox("  Shipping Weight  is  required!", MsgBoxStyle.Critical)
                Exit Sub
            Else
                variation("ShippingWeight") = ShippingWeight

            End If


            Dim price = priceTxt.Text.Trim()
            variation("price") = price


            ' mainImageUrl is a form field that resetForm clears, so a main image must be chosen
            ' again for each listing.
            If mainImageUrl = "" Then
                MsgBox("Please select the main image!", MsgBoxStyle.Critical)
                Exit Sub
            Else
                variation("mainImageUrl") = mainImageUrl
            End If

            ' Each picture's Description holds its uploaded path (see addPhotoBtn_Click). The
            ' paths are joined with a trailing comma that Trim(",") removes: items a and b give
            ' "a,b," and then "a,b", and no items give "".
            Dim picurls As String = ""
            For Each item As DevExpress.XtraBars.Ribbon.GalleryItem In pictureGroup.Items
                picurls = picurls & item.Description & ","
            Next
            variation("productSecondaryImageURL") = picurls.Trim(",")

            variationsDt.Rows.Add(variation)

        End If

        ' Json.NET writes the DataTable as an array of objects keyed by column name; all columns
        ' here are untyped, so all values are strings.
        variationsHm = JsonConvert.SerializeObject(variationsDt, Newtonsoft.Json.Formatting.Indented)

        Dim specificsDt As DataTable = New DataTable()
        specificsDt.Columns.Add("name")
        specificsDt.Columns.Add("value")
        'specifics  
        For Each rowPro As DataRow In propertyDt.Rows

            ' Only properties with a non-empty value are sent, each as a name/value pair.
            If rowPro("value") <> "" Then
                Dim speciRow = specificsDt.NewRow
                speciRow("name") = rowPro("name")
                speciRow("value") = rowPro("value")
                specificsDt.Rows.Add(speciRow)

            End If

        Next
        specificsHm = JsonConvert.SerializeObject(specificsDt, Newtonsoft.Json.Formatting.Indented)
        basicHm = JsonConvert.SerializeObject(basicInfoDic, Newtonsoft.Json.Formatting.Indented)
        ' The three JSON documents are nested as string values, and "walmartListing" is also the
        ' key under which the response reports the result.
        Dim valueDic = New Dictionary(Of String, String)
        valueDic.Add("action", "walmartListing")
        valueDic.Add("basicInfo", basicHm)
        valueDic.Add("variations", variationsHm)
        valueDic.Add("specifics", specificsHm)
        Dim rq As New Request
        Dim requestStr = rq.RequestData(valueDic)

        Dim web As New Web
        Dim resStr = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", requestStr)
        Dim jres = New Object

        ' Success needs both the outer status and data.walmartListing.status. On success the form
        ' is reset and the cursor moves to ebayItemIdTxt for the next item. An outer status that
        ' is not True shows nothing.
        jres = CType(JsonConvert.DeserializeObject(resStr), JObject)
        If jres("status") = True Then
            If jres("data").item("walmartListing")("status") = True Then
                MsgBox(jres("data").item("walmartListing")("data").ToString, MsgBoxStyle.Information)
                resetForm()
                ebayItemIdTxt.Text = ""
                ebayItemIdTxt.Focus()

            Else
                MsgBox(jres("data").item("walmartListing")("msg").ToString, MsgBoxStyle.Critical)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Right-clicking a picture in either gallery shows it zoomed in a modal 800 by 800 window,
    ''' which imgbox_Click closes.
    ''' </summary>
    Private Sub viewGc_Gallery_ItemRightClick(sender As Object, e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles viewGc.ItemRightClick, itemPicturesGallery.ItemRightClick
        Dim img As Image = e.Item.Image
        imgform.Size = New Size(800, 800)
        AddHandler imgbox.MouseDown, AddressOf imgbox_Click
        imgform.StartPosition = FormStartPosition.CenterScreen
        imgform.MaximizeBox = False
        imgform.MinimizeBox = False
        imgbox.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        imgbox.Dock = DockStyle.Fill
        imgform.Controls.Add(imgbox)
        imgbox.Image = img
        imgform.ShowDialog()

    End Sub

    ''' <summary>A left click on the enlarged picture closes it.</summary>
    Private Sub imgbox_Click(sender As Object, e As DevExpress.Utils.DXMouseEventArgs)
        If e.Button = MouseButtons.Left Then imgform.Close()
    End Sub

    ''' <summary>Empties the form for the next listing, which is added as a new one.</summary>
    Private Sub resetForm()
        ' Only input boxes are blanked here; combo boxes such as codeTypeCb and the category
        ' lookup keep their values.
        For Each box As Control In {titleTxt, skuTxt, codeTxt, priceTxt, ShippingWeightTxt, msrpPriceTxt, descriptionTxt, featuresTxt, listingIdTxt, variantGroupIdTxt}
            box.Text = ""
        Next
        upcCreationDateTimeTxt.Text = ""
        newPb.Visible = False
        mainImg.Image = Nothing
        mainImageUrl = ""
        imgResolutionLabel.Text = ""
        pictureGroup.Items.Clear()
        variantImGroup.Items.Clear()
        swatchVariantAttribute = ""
        varentMatchDt.Rows.Clear()
        variactionDt.Rows.Clear()
        variantProduct(False)
        itemTypeSwitch.IsOn = False
        ' Property rows are kept and only their values are blanked, so the same names are ready
        ' for the next listing and the submit loop skips them until filled.
        If propertyDt IsNot Nothing Then
            For Each rowPro As DataRow In propertyDt.Rows
                rowPro("value") = ""
            Next
        End If
        ' actionType and the button caption are set together so the next submit takes the Add
        ' branch.
        actionType = "Add"
        submitWalmartBtn.Text = "Add"
        modeTxt.Text = "Mode:"
        modeTxt.Visible = True
    End Sub

    Private Sub getTxtBtn_Click(sender As Object, e As EventArgs) Handles getTxtBtn.Click
        ' Calls the getContent script function in the page shown by WebBrowser1 and uses its
        ' return value as the description.
        descriptionTxt.Text = WebBrowser1.Document.InvokeScript("getContent")

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' formatSku is applied to the box first, and the trimmed result is the lookup key; skuPnl
        ' is shown only when getSkuInfo returns True.
        ConstStr.formatSku(skuTxt)
        Dim sku As String = skuTxt.Text.Trim()
        If SkuInfo1.getSkuInfo(sku) Then
            skuPnl.Show()
        End If
    End Sub

    ''' <summary>
    ''' Asks the server for a UPC for the current sku under the fixed store id "10".
    ''' </summary>
    Private Sub assignBtn_Click(sender As Object, e As EventArgs) Handles assignBtn.Click
        ConstStr.formatSku(skuTxt)

        Dim sku As String = skuTxt.Text.Trim()
        Dim storeId As String = "10"

        Dim postDic = New Dictionary(Of String, String)
        postDic.Add("action", "getUpc")
        postDic.Add("sku", sku)
        postDic.Add("storeId", storeId)
        Dim rq As New Request
        Dim requestStr = rq.RequestData(postDic)

        Dim web As New Web
        Dim resStr = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", requestStr)
        Dim jres = New Object

        jres = CType(JsonConvert.DeserializeObject(resStr), JObject)
        If jres("status") = True Then
            If jres("data").item("getUpc")("status") = True Then

                ' A type of "new" means the UPC was created by this call, so the new marker and
                ' "Just Now" are shown; otherwise the stored creation date is shown. The UPC fills
                ' codeTxt in both cases.
                If jres("data").item("getUpc")("data").item("type") = "new" Then
                    newPb.Visible = True
                    upcCreationDateTimeTxt.Text = "Just Now"
                Else
                    upcCreationDateTimeTxt.Text = jres("data").item("getUpc")("data").item("date").ToString()
                    newPb.Visible = False
                End If

                codeTxt.Text = jres("data").item("getUpc")("data").item("upc")
            Else
                ' A failed getUpc shows the server's msg; an outer status that is not True shows
                ' nothing.
                MsgBox(jres("data").item("getUpc")("msg"), MsgBoxStyle.Critical)

            End If

        End If

    End Sub

    Private Sub deleteBtn_Click(sender As Object, e As EventArgs) Handles deleteBtn.Click
        ' Only the first checked picture is removed, even when several are checked.
        If pictureGroup.GetCheckedItems.Count = 0 Then
            MsgBox("Please select one image!", MsgBoxStyle.Critical)
        Else
            pictureGroup.Items.Remove(pictureGroup.GetCheckedItems()(0))
        End If


    End Sub
    ''' <summary>
    ''' Each chosen file is loaded and passed to uploadImg with its file name. Only when that
    ''' returns True is a gallery item added, with NewfilePath, read right after the call, as its
    ''' Description. submitWalmartBtn_Click later sends that Description as a secondary image URL.
    ''' </summary>
    Private Sub addPhotoBtn_Click(sender As Object, e As EventArgs) Handles addPhotoBtn.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim choosedFiles = OpenFileDialog1.FileNames
            For Each fileDLg In choosedFiles
                Dim newImg As Image = Image.FromFile(fileDLg)
                If uploadImg(newImg, IO.Path.GetFileName(fileDLg)) Then
                    pictureGroup.Items.Add(New DevExpress.XtraBars.Ribbon.GalleryItem(newImg, "", NewfilePath))

                End If
            Next
            ' Attaches pictureGroup to viewGc's gallery so the added pictures are shown there.
            viewGc.Gallery.Groups.Add(pictureGroup)
        End If

    End Sub
End Class
