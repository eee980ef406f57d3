' Backs a form for creating or revising a product listing on an online marketplace. Load prepares
' the picture gallery group, the embedded HTML editor page and two small name tables. The first
' Shown event fills the category lookup from the server. Picking a category fetches its fields,
' which become property rows and variation choices. loadListing pulls a saved listing into the
' form in Revise mode, and it sets the category before writing attribute values because the
' category handler rebuilds propertyDt. Every server call posts an action-keyed dictionary to the
' same API script under My.Settings.ServerUrl and reads a JSON envelope with status and data keys.
Option Compare Text

Imports DevExpress.XtraBars.Ribbon

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraRichEdit.API.Native
Imports Microsoft.Web.WebView2.Core
Imports System.Security.Policy
Imports ZXing
Imports DevExpress.XtraGrid.Columns


Partial Public Class feed
    Inherits System.Windows.Forms.Form

    Private Sub Label2_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Runs once per form instance, so the columns below are added only once. Running it a second
    ''' time on the same tables would throw on duplicate column names.
    ''' </summary>
    Private Sub feed_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pictureGroup = New GalleryItemGroup()
        pictureGroup.Caption = "pictures"

        ' The description editor is an HTML page shipped in the application folder and is loaded
        ' by path.
        WebBrowser1.Url = New Uri(Application.StartupPath + "\kindeditor\editor.htm")

        ' Name/value pairs plus a mapping table that pairs each marketplace variant attribute with
        ' a name from the other channel.
        variactionDt.Columns.Add("name")
        variactionDt.Columns.Add("value")
        varentMatchDt.Columns.Add("ebayName")
        varentMatchDt.Columns.Add("walmartName")
    End Sub

    ''' <summary>
    ''' Fetches one listing by id and switches the form to Revise mode. It fills either the variant
    ''' grid or the single-item fields, then the category, attributes and description. If either
    ''' status flag is false, nothing on the form changes and no message is shown.
    ''' </summary>
    Public Function loadListing(ByVal listingId As Integer)

        Dim data As New Dictionary(Of String, String)


        data.Add("action", "getListingById")
        data.Add("listingId", listingId)

        Dim rs As New Request
        Dim postStr As Dictionary(Of String, String) = rs.RequestData(data)


        Dim webApi As New Web

        Dim res As String = webApi.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", postStr)

        Dim resData = New Object

        resData = CType(JsonConvert.DeserializeObject(res), JObject)
        ' The outer status covers the request as a whole. The inner status belongs to the
        ' getListingById action itself.
        If resData("status") = True Then
            If resData("data").item("getListingById").Item("status") = True Then
                submitWalmartBtn.Text = "Revise"
                actionType = "Revise"
                modeTxt.Text = "Revise"
                Dim listItem As JObject = resData("data").item("getListingById").item("data")
                titleTxt.Text = listItem("productName").ToString()
                brandTxt.Text = listItem("brand").ToString()
                electriItemCb.Text = listItem("electronicsIndicator").ToString()

                batteryCb.Text = listItem("batteryTechnologyType").ToString()
                chemicalCb.Text = listItem("chemicalAerosolPesticide").ToString()
                originalBoxCb.Text = listItem("shipsInOriginalPackaging").ToString()
                shipAloneCb.Text = listItem("MustShipAlone").ToString()
                listingIdTxt.Visible = True
                listingIdTxt.Text = listItem("data")("listingId").ToString()

                ' productSecondaryImageURL arrives as a JSON array of URL strings encoded inside a
                ' string.
                Dim picList = JsonConvert.DeserializeObject(Of List(Of String))(listItem("data")("productSecondaryImageURL").ToString())

                If listItem("isVariant").ToString() = 1 Then

                    variantProduct(True)
                    listingIdTxt.Visible = False
                    itemTypeSwitch.IsOn = True
                    variantGroupIdTxt.Text = listItem("groupId").ToString()

                    ' variantAttributeNames is also a JSON string array. Each name becomes a grid
                    ' column and a mapping row.
                    Dim varientAttrs = JsonConvert.DeserializeObject(Of List(Of String))(listItem("variantAttributeNames").ToString())

                    '--add to grid id
                    For Each dc As String In varientAttrs
                        variationListDt.Columns.Add(dc)
                        Dim drMatch = varentMatchDt.NewRow()
                        ' Only the marketplace-side name is filled here, and the other name column
                        ' stays empty.
                        drMatch("walmartName") = dc
                        varentMatchDt.Rows.Add(drMatch)
                    Next

                    addAttributesCols()

                    variationListDt.Columns.Add("listingId")

                    ' The DataRow indexer throws for unknown columns. Every field written below
                    ' must therefore already exist, either from addAttributesCols, the attribute
                    ' loop above or the listingId column.
                    Dim drItem As DataRow = variationListDt.NewRow
                    drItem("listingId") = listItem("data")("listingId").ToString()
                    ' Only one variant row is loaded from this response, so its id is fixed at 1.
                    drItem("id") = 1
                    drItem("productIdType") = listItem("data")("productIdType").ToString()
                    drItem("productId") = listItem("data")("productId").ToString()
                    drItem("mainImageUrl") = listItem("data")("mainImageUrl").ToString()
                    ' The main image is downloaded and stored as bytes so the grid's picture
                    ' column can show it.
                    drItem("picture") = ImageToByte(GetImageFromURL(drItem("mainImageUrl")))
                    ' In the variant case the secondary URLs are kept as one comma-separated
                    ' string, for example "a.jpg,b.jpg". The single-item branch shows them in the
                    ' gallery instead.
                    drItem("productSecondaryImageURL") = String.Join(",", picList)
                    drItem("sku") = listItem("data")("sku").ToString()
                    drItem("price") = listItem("data")("price").ToString()
                    drItem("ShippingWeight") = listItem("data")("ShippingWeight").ToString()

                    For Each dc As String In varientAttrs

                        drItem(dc) = listItem("data")(dc).ToString()
                    Next


                    ' Reads the first entry of swatchImages, so the listing data must contain at
                    ' least one swatch entry.
                    drItem("swatchImageUrl") = listItem("data")("swatchImages")(0)("swatchImageUrl").ToString()
                    drItem("swatchPicture") = ImageToByte(GetImageFromURL(drItem("swatchImageUrl")))
                    swatchVariantAttribute = listItem("data")("swatchImages")(0)("swatchVariantAttribute").ToString()

                    ' Option Compare Text makes this test case-insensitive, so "yes" also yields
                    ' 1.
                    If listItem("data")("isPrimaryVariant").ToString = "Yes" Then
                        drItem("isPrimaryVariant") = 1
                    Else
                        drItem("isPrimaryVariant") = 0
                    End If


                    variationListDt.Rows.Add(drItem)


                    formatAttributesCols()

                    For Each dc As String In varientAttrs
                        For Each dcGrid As GridColumn In GridView2.Columns
                            If dcGrid.FieldName = dc Then
                                dcGrid.AppearanceHeader.ForeColor = Color.Red
                            Else
                                dcGrid.AppearanceHeader.ForeColor = Color.Black
                            End If
                        Next
                    Next


                Else

                    variantProduct(False)
                    ' The gallery groups are removed here, and pictureGroup is added back once its
                    ' items are filled below.
                    viewGc.Gallery.Groups.Clear()
                    codeTypeCb.Text = listItem("data")("productIdType").ToString()
                    codeTxt.Text = listItem("data")("productId").ToString()
                    mainImageUrl = listItem("data")("mainImageUrl").ToString()
                    mainImg.Image = GetImgFromUrl(mainImageUrl)
                    imageResolution(mainImg.Image)
                    skuTxt.Text = listItem("data")("sku").ToString()
                    priceTxt.Text = listItem("data")("price").ToString()
                    ShippingWeightTxt.Text = listItem("data")("ShippingWeight").ToString()

                    For Each pic In picList
                        Dim img As Image
                        img = GetImageFromURL(pic)


                        pictureGroup.Items.Add(New GalleryItem(img, "", pic))

                    Next

                    viewGc.Gallery.Groups.Add(pictureGroup)
                    itemTypeSwitch.IsOn = False
                End If

                ' Setting EditValue raises EditValueChanged. That handler replaces propertyDt with
                ' the new category's property rows, which the attribute loop below then fills.
                categroiesLue.EditValue = listItem("categoryId")

                Dim attributeList = JsonConvert.DeserializeObject(Of Dictionary(Of String, String))(listItem("data")("attributes").ToString())
                For Each r As KeyValuePair(Of String, String) In attributeList


                    ' A value is written only when exactly one property row has that title. Keys
                    ' with no match or several matches are skipped.
                    Dim dc1() As DataRow = propertyDt.Select("title='" + r.Key + "'")
                    If dc1.Count = 1 Then
                        dc1(0)("value") = r.Value
                    End If

                Next

                ''''------------------ Description 

                des = listItem("shortDescription").ToString().Replace("\n", "\n\r")

                descriptionTxt.Text = des


                ' A line break is added after each "|" separator, and the CR/LF characters at both
                ' ends are trimmed off. For example, "A|B" becomes "A|" then a new line, then "B".
                featuresTxt.Text = listItem("keyFeatures").ToString().Replace("|", "|" + vbCrLf).Trim(vbCrLf.ToCharArray())

                msrpPriceTxt.Text = listItem("msrp").ToString()


            End If
        End If

    End Function


    ''' <summary>
    ''' Expects a non-null image. Red flags either side under 1000 pixels, so 1200 x 800 shows red
    ''' and 1000 x 1000 shows green.
    ''' </summary>
    Private Function imageResolution(img As Image)
        Dim imgwidth = img.Width
        Dim imgHeight = img.Height

        If imgwidth < 1000 Or imgHeight < 1000 Then
            imgResolutionLabel.ForeColor = Color.Red
        Else
            imgResolutionLabel.ForeColor = Color.Green
        End If


        ' The label shows, for example, "1200Pixels x 800Pixels".
        imgResolutionLabel.Text = img.Width & "Pixels x " & img.Height & "Pixels"

    End Function

    ''' <summary>
    ''' Loads the category list once the form is visible. Unlike loadListing, a failed status is
    ''' reported in a message box.
    ''' </summary>
    Private Sub feed_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Dim treeNodes As New DataTable

        Dim data As New Dictionary(Of String, String)


        data.Add("action", "getWalmartCategories")


        Dim rs As New Request
        Dim postStr As Dictionary(Of String, String) = rs.RequestData(data)


        Dim webApi As New Web


        Dim res As String = webApi.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", postStr)

        Dim resData = New Object

        resData = CType(JsonConvert.DeserializeObject(res), JObject)
        If resData("status") = True Then
            If resData("data").item("getWalmartCategories").Item("status") = True Then

                ' The category array is turned into a DataTable whose id column is the lookup
                ' value and whose subCategoryName column is the shown text.
                treeNodes = JsonConvert.DeserializeObject(Of DataTable)(resData("data").item("getWalmartCategories").Item("data").ToString())


                categroiesLue.Properties.DataSource = treeNodes
                categroiesLue.Properties.ValueMember = "id"
                categroiesLue.Properties.DisplayMember = "subCategoryName"

            Else
                MsgBox(resData("data").item("getWalmartCategories").Item("msg").ToString())
            End If
        Else
            MsgBox(resData.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub categroiesLue_EditValueChanged(sender As Object, e As EventArgs) Handles categroiesLue.EditValueChanged
        '-- Loading categroy proptities 
        Dim catId As String = categroiesLue.EditValue

        ' A cleared lookup gives Nothing, and in VB Nothing = "" is True. A cleared or empty
        ' selection therefore makes no request.
        If catId = "" Then Exit Sub

        Dim data1 As New Dictionary(Of String, String)


        data1.Add("action", "getWalmartCategoryPropties")
        data1.Add("categoryId", catId)

        Dim rs1 As New Request
        Dim postStr1 As Dictionary(Of String, String) = rs1.RequestData(data1)

        Dim web1 As New Web

        Dim res1 As String = web1.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", postStr1)

        Dim resData1 = New Object

        resData1 = CType(JsonConvert.DeserializeObject(res1), JObject)
        If resData1("status") = True Then
            ' Only the outer status is checked. The action's data is read straight from the
            ' response.
            walmartCategoryProptiesDt = JsonConvert.DeserializeObject(Of DataTable)(resData1("data").item("getWalmartCategoryPropties").Item("data").ToString())


            '-- Rander Proprties list

            Dim dra() As DataRow = walmartCategoryProptiesDt.Select("type='property'")


            ' Clone copies only the schema. Each property row is then copied in by value through
            ' ItemArray, which keeps propertyDt separate from the full field table.
            propertyDt = walmartCategoryProptiesDt.Clone()
            For Each dr As DataRow In dra
                propertyDt.Rows.Add(dr.ItemArray)
            Next

            propertyGc.DataSource = propertyDt


            Dim draVaration() As DataRow = walmartCategoryProptiesDt.Select("type='variation'")

            variationList.Items.Clear()


            ' Variation rows get one extra column, count. Their ItemArray is one value short, so
            ' Rows.Add leaves count at its default of 0.
            variationDt = walmartCategoryProptiesDt.Clone()

            Dim dcNew As New DataColumn
            dcNew.ColumnName = "count"
            dcNew.DataType = Type.GetType("System.Int32")
            dcNew.DefaultValue = 0

            variationDt.Columns.Add(dcNew)
            For Each dr As DataRow In draVaration
                variationDt.Rows.Add(dr.ItemArray)
            Next


            ' The list shows each variation's title and uses its name as the value.
            variationList.DataSource = variationDt
            variationList.DisplayMember = "title"
            variationList.ValueMember = "name"

        End If

    End Sub

End Class
