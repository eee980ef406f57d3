' Lets the user collect product images from the clipboard or from a copied link, upload each one
' to the server API, and assign them to product variant rows. Uploaded images go into the gallery
' group pictureGroup, and each item's Description holds its server URL, which later steps copy
' into the rows of variationListDt as comma-separated lists. variantImGroup.Caption holds the id
' of the variant whose images are shown, and later handlers use it to find that row again.
' uploadImg returns its URL through the shared NewfilePath field, so callers must read that field
' right after a successful call. Option Compare Text makes every plain string comparison below
' case-insensitive.
Option Compare Text
Imports System.Data.SqlClient
Imports System.IO
Imports System.Data.OleDb
Imports System.ComponentModel

Imports Spire.Pdf
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Lanhu.Core
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Partial Public Class feed
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the image under ConstStr.ImgpathRoot, then sends it as the "file" field of a multipart
    ''' post to the API. The post also carries the fields that Request.RequestData builds for the
    ''' uploadWalmartPicture action. On success it returns True and NewfilePath holds ServerUrl plus
    ''' the returned relative path. On any failure it shows a message and returns False.
    ''' </summary>
    Private Function uploadImg(img As Image, fileName As String) As Boolean
        Dim path As String = ConstStr.ImgpathRoot & fileName
        Directory.CreateDirectory(ConstStr.ImgpathRoot)
        img.Save(path)
        ' NewfilePath is cleared first, so a failed upload cannot leave a URL from an earlier call
        ' for the caller to pick up.
        NewfilePath = ""
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "uploadWalmartPicture")
        Dim apiRequest As New Request
        Dim requestHeader As New Dictionary(Of String, String)
        Dim attPath As String
        Dim responeData As New Dictionary(Of String, String)

        responeData = apiRequest.RequestData(data)
        Dim responeTxt As String
        responeTxt = NetHelper.UploadFileByHttpWebRequest(My.Settings.ServerUrl & "CallaLia/api.php", path, "file", "walmart", responeData)
        Dim dresult As Object = New Object
        dresult = CType(JsonConvert.DeserializeObject(responeTxt), JObject)
        ' The outer status covers the API call itself, and the nested
        ' data.uploadWalmartPicture.status covers the action, so both must be true. For example,
        ' {"status":true,"data":{"uploadWalmartPicture":{"status":true,"data":"img/a.jpg"}}} gives
        ' NewfilePath = ServerUrl & "img/a.jpg".
        If dresult.Item("status") = False Then
            MsgBox(dresult.Item("errMsg").ToString, 16)
            Return False
        Else
            If dresult.Item("data").item("uploadWalmartPicture").Item("status") = True Then
                attPath = My.Settings.ServerUrl & dresult.Item("data").item("uploadWalmartPicture").Item("data").ToString
                NewfilePath = attPath
                Return True
            Else
                MsgBox(dresult.Item("data").item("uploadWalmartPicture").item("msg").ToString, 16)
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' Reads a link from the clipboard, checks that it parses as a Uri and ends in a supported
    ''' image extension, then downloads the image, uploads it and adds it to the picture gallery.
    ''' </summary>
    Private Sub addLinkImgBtn_Click(sender As Object, e As EventArgs) Handles addLinkImgBtn.Click
        Dim uriPath As String
        Dim linkUri As Uri
        Dim fileExt As String
        Dim img As Image
        uriPath = My.Computer.Clipboard.GetText
        Try
            linkUri = New Uri(uriPath)
        Catch ex As Exception
            MsgBox("Incorrect Link address:" & uriPath, 16)
            Exit Sub
        End Try

        fileExt = IO.Path.GetExtension(uriPath)
        ' Because of Option Compare Text, extensions such as ".JPG" or ".Png" also pass this
        ' check.
        If fileExt <> ".jpg" And fileExt <> ".jpeg" And fileExt <> ".png" Then
            MsgBox("Incorrect Image link!" & uriPath, 16)
            Exit Sub
        End If
        img = ConstStr.GetImageFromURL(uriPath)
        If uploadImg(img, IO.Path.GetFileName(uriPath)) Then
            ' The caption is left empty and the uploaded URL goes in Description, which
            ' assginToVariant later reads as the image address.
            pictureGroup.Items.Add(New GalleryItem(img, "", NewfilePath))
            viewGc.Gallery.Groups.Add(pictureGroup)
        End If
    End Sub

    Private Sub imgUploadBtn_Click(sender As Object, e As EventArgs) Handles imgUploadBtn.Click
        Dim img As Image
        img = My.Computer.Clipboard.GetImage
        If img Is Nothing Then
            MsgBox("No image found in clipboard!", 16)
            Exit Sub
        End If
        ' A clipboard image has no name, so the fixed local name "a.jpg" is used for every
        ' clipboard upload.
        If uploadImg(img, "a.jpg") Then
            pictureGroup.Items.Add(New GalleryItem(img, "", NewfilePath))
            viewGc.Gallery.Groups.Add(pictureGroup)
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the features text so each non-blank line ends with "|", except the last. Splitting
    ''' on CR leaves the LF at the start of the next piece. For example, "a" CR LF CR LF "b" splits
    ''' into "a", LF and LF "b". The lone LF trims to empty and is dropped, which gives "a|" CR LF
    ''' "b|" CR. Trimming the last CR and the end "|" then leaves "a|" CR LF "b".
    ''' </summary>
    Private Sub breakBtn_Click(sender As Object, e As EventArgs) Handles breakBtn.Click
        Dim txtContent As String
        txtContent = featuresTxt.Text.Trim

        Dim tContent() As String
        tContent = txtContent.Split(Chr(13))

        Dim str As String

        For Each i In tContent
            If i.Trim <> "" Then
                str = str & i & "|" & Chr(13)
            End If
        Next
        str = str.Trim(Chr(13))
        str = str.Trim("|")
        featuresTxt.Text = str
    End Sub

    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        Dim content As Object
        ' Passes the product's description to the page's setContent script function, so the
        ' browser document must already be loaded.
        content = productInfo.item("description").ToString
        WebBrowser1.Document.InvokeScript("setContent", New Object() {content})
    End Sub

    ''' <summary>
    ''' Removes blank lines from the description in the same way as the features button, but adds no
    ''' separator.
    ''' </summary>
    Private Sub trimEnterBtn_Click(sender As Object, e As EventArgs) Handles trimEnterBtn.Click
        Dim txtContent As String
        txtContent = descriptionTxt.Text.Trim

        Dim tContent() As String
        tContent = txtContent.Split(Chr(13))

        Dim str As String

        For Each i In tContent
            If i.Trim <> "" Then
                str = str & i & Chr(13)
            End If
        Next
        str = str.Trim(Chr(13))

        descriptionTxt.Text = str
    End Sub

    ''' <summary>
    ''' Works out which gallery group lies under the drop point and returns early when the drop is
    ''' outside a group or on the group the drag started from. e.X and e.Y are screen coordinates,
    ''' so they are converted to client coordinates before hit testing.
    ''' </summary>
    Private Sub viewGc_DragDrop(sender As Object, e As DragEventArgs) Handles viewGc.DragDrop
        Dim groupCaption As String = ""
        If e.Data.GetDataPresent(DataFormats.FileDrop) OrElse e.Data.GetDataPresent(DataFormats.Text) OrElse e.Data.GetDataPresent("DevExpress.XtraBars.Ribbon.GalleryItem") Then
            Dim gallery As GalleryControl = CType(sender, GalleryControl)
            Dim hitInfo As RibbonHitInfo = gallery.CalcHitInfo(viewGc.PointToClient(New Point(e.X, e.Y)))
            If hitInfo.InGalleryGroup Then
                groupCaption = hitInfo.GalleryItemGroup.Caption
                If dragItemHitInfo IsNot Nothing AndAlso groupCaption = dragItemHitInfo.GalleryItemGroup.Caption Then Return
            Else
                Return
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the item under the pointer so that DragDrop can compare the source group. It is
    ''' reset to Nothing when the press is not on an item.
    ''' </summary>
    Private Sub viewGc_MouseDown(sender As Object, e As MouseEventArgs) Handles viewGc.MouseDown
        Dim gallery As GalleryControl = CType(sender, GalleryControl)
        Dim hitInfo As RibbonHitInfo = gallery.CalcHitInfo(e.Location)
        If hitInfo.InGalleryItem Then
            dragItemHitInfo = hitInfo
        Else
            dragItemHitInfo = Nothing
        End If
    End Sub

    Private Sub MarkThisAsPrimaryVariantToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MarkThisAsPrimaryVariantToolStripMenuItem.Click
        ' Every row of variationListDt is reset to 0 before the first selected row is set to "1",
        ' so at most one variant is marked primary.
        If GridView2.GetSelectedRows.Count > 0 Then
            For Each row As DataRow In variationListDt.Rows
                row("isPrimaryVariant") = 0
            Next

            GridView2.SetRowCellValue(GridView2.GetSelectedRows(0), "isPrimaryVariant", "1")
        End If

    End Sub

    Private Sub DeleteLINEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteLINEToolStripMenuItem.Click
        If GridView2.GetSelectedRows.Count > 0 Then
            GridView2.DeleteRow(GridView2.GetSelectedRows(0))
        End If
    End Sub

    ''' <summary>
    ''' Merges the URLs (Description) of every checked pictureGroup item into the row's
    ''' comma-separated productSecondaryImageURL, skipping URLs already listed, and stores the new
    ''' count in pictureCount. For example, "u1,u2" with u2 and u3 checked becomes "u1,u2,u3" with a
    ''' count of 3. List.Contains compares exactly, not under Option Compare Text.
    ''' </summary>
    Private Function assginToVariant(autoload As Boolean, rowhandle As Integer)
        Dim returnvalue As Object
        Dim ImgStr As String = GridView2.GetRowCellValue(rowhandle, "productSecondaryImageURL").ToString
        Dim imgList As List(Of String) = ImgStr.Split(",").ToList

        Dim checkItemList As List(Of GalleryItem) = pictureGroup.GetCheckedItems
        For Each checkedItem In checkItemList
            If Not imgList.Contains(checkedItem.Description.ToString) Then
                imgList.Add(checkedItem.Description.ToString)
            End If
        Next

        Dim result = String.Join(",", imgList)
        GridView2.SetRowCellValue(rowhandle, "pictureCount", imgList.Count)
        ' Commas at either end, such as the one left when the cell started empty, are trimmed
        ' before the list is stored.
        GridView2.SetRowCellValue(rowhandle, "productSecondaryImageURL", result.Trim(","))
        variationGc.RefreshDataSource()

        ' autoload redraws the variant gallery for this row, with the row id as the caption.
        ' assignToAllBtn passes False so the gallery is not redrawn for each row.
        If autoload Then
            loadImages(GridView2.GetRowCellValue(rowhandle, "id").ToString, result.Trim(","))
        End If
        Return returnvalue
    End Function

    ''' <summary>
    ''' Returns True only when both bitmaps exist, have the same size and match at every pixel. It
    ''' stops at the first pixel that differs. Each pixel costs a GetPixel call on both images, so a
    ''' 1000x1000 pair needs up to 1,000,000 comparisons.
    ''' </summary>
    Public Function CompareImages(img1 As System.Drawing.Bitmap, img2 As System.Drawing.Bitmap) As Boolean
        If (img1 Is Nothing Or img2 Is Nothing) Then
            Return False
        End If

        'Make sure images are the same size first
        If (img1.Height <> img2.Height Or img1.Width <> img2.Width) Then
            Return False
        End If

        For X = 0 To img1.Width - 1
            ' The loop uses img2.Height, which equals img1.Height once the size check has passed.
            For Y = 0 To img2.Height - 1
                If (img1.GetPixel(X, Y) <> img2.GetPixel(X, Y)) Then
                    Return False
                End If
            Next
        Next

        Return True
    End Function

    Private Sub AsssignImagesToThisVariantToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AsssignImagesToThisVariantToolStripMenuItem.Click
        ' Uses the first selected grid row and reloads its images into the variant gallery.
        assginToVariant(True, GridView2.GetSelectedRows(0))

    End Sub

    ''' <summary>
    ''' Rebuilds the variant gallery for one variant. The caption stores the variant id that the
    ''' remove and double-click handlers pass to variationListDt.Select. For each URL it reuses a
    ''' pictureGroup item whose Caption matches, compared case-insensitively, and otherwise
    ''' downloads the image.
    ''' </summary>
    Private Function loadImages(caption As String, imgUrls As String)
        Dim returnvalue As Object
        variantGc.Gallery.Groups.Clear()
        variantImGroup.Items.Clear()
        variantImGroup.Caption = caption
        ' An empty list still clears the gallery and sets the caption, so the gallery shows the
        ' variant with no images.
        If imgUrls = "" Then
            Return returnvalue
        End If
        Dim imgList() As String = imgUrls.Split(",")

        For Each img In imgList
            If img <> "" Then
                Dim alreadyadd As Boolean = False
                For Each i2 As GalleryItem In pictureGroup.Items
                    If i2.Caption = img Then
                        variantImGroup.Items.Add(i2)
                        alreadyadd = True
                        Exit For
                    End If
                Next
                If Not alreadyadd Then
                    Dim bg As Image = ConstStr.GetImageFromURL(img)
                    variantImGroup.Items.Add(New GalleryItem(bg, "", img))
                End If
            End If
        Next

        variantGc.Gallery.Groups.Add(variantImGroup)
        Return returnvalue
    End Function

    ''' <summary>
    ''' On a double-click over a row cell, shows that row's secondary images. MousePosition is in
    ''' screen coordinates and is converted before hit testing. A DBNull URL column leaves the
    ''' gallery as it is.
    ''' </summary>
    Private Sub GridView2_DoubleClick(sender As Object, e As EventArgs) Handles GridView2.DoubleClick
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim pt As Point = View.GridControl.PointToClient(MousePosition)
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = View.CalcHitInfo(pt)
        If info.InRow OrElse info.InRowCell Then
            Dim CurrentColumn As DevExpress.XtraGrid.Columns.GridColumn = info.Column
            If CurrentColumn IsNot Nothing Then
                If IsDBNull(View.GetRowCellValue(info.RowHandle, "productSecondaryImageURL")) Then
                    Exit Sub
                End If
                Dim imgUrlStr As String = View.GetRowCellValue(info.RowHandle, "productSecondaryImageURL")
                loadImages(View.GetRowCellValue(info.RowHandle, "id"), imgUrlStr)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Removes the first checked image from the variant named by the gallery caption. It rebuilds
    ''' the URL list without any copy of that URL and updates pictureCount. For example, "u1,u2,u1"
    ''' without u1 becomes "u2" with a count of 1. Nothing changes unless exactly one row has that
    ''' id.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If variantImGroup.GetCheckedItems.Count = 0 Then
            MsgBox("Please select one image!", 16)
            Exit Sub
        End If
        Dim imgItem = variantImGroup.GetCheckedItems()(0)
        Dim row As DataRow() = variationListDt.Select("id='" & variantImGroup.Caption & "'")
        If row.Count = 1 Then
            Dim l As New List(Of String)
            Dim imgList() As String = row(0)("productSecondaryImageURL").ToString.Split(",")
            For Each m In imgList
                If m <> imgItem.Description Then
                    l.Add(m)
                End If
            Next
            row(0)("productSecondaryImageURL") = String.Join(",", l.ToArray)
            variantImGroup.Items.Remove(imgItem)
            row(0)("pictureCount") = l.Count
        End If

    End Sub

    ''' <summary>
    ''' Shared by both galleries. It shows the double-clicked image as the main image, passes it to
    ''' imageResolution and keeps its URL in mainImageUrl.
    ''' </summary>
    Private Sub viewGc_Gallery_ItemDoubleClick(sender As Object, e As GalleryItemClickEventArgs) Handles viewGc.ItemDoubleClick, itemPicturesGallery.ItemDoubleClick

        mainImg.Image = e.Item.Image
        imageResolution(mainImg.Image)
        mainImageUrl = e.Item.Description

    End Sub

    Private Sub viewGc_Gallery_CustomDrawItemText(sender As Object, e As GalleryItemCustomDrawEventArgs) Handles viewGc.CustomDrawItemText, itemPicturesGallery.CustomDrawItemText
        ' Keeps the item captioned "Main Image" visible whenever its text is drawn.
        If e.Item.Caption = "Main Image" Then
            e.Item.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Makes the double-clicked image both the main and the swatch image of the current variant. It
    ''' stores a thumbnail in "picture" and the full image bytes in "swatchPicture".
    ''' </summary>
    Private Sub variantGc_Gallery_ItemDoubleClick(sender As Object, e As GalleryItemClickEventArgs) Handles variantGc.ItemDoubleClick

        Dim row As DataRow() = variationListDt.Select("id='" & variantImGroup.Caption & "'")
        If row.Count = 1 Then
            row(0)("mainImageUrl") = e.Item.Description
            row(0)("swatchImageUrl") = e.Item.Description

            Dim bSize As Size
            bSize = New Size
            bSize.Width = 100
            ' The thumbnail is 100 pixels wide and keeps the aspect ratio. For example, 800x600
            ' gives 600/800*100 = 75, so the thumbnail is 100x75.
            bSize.Height = CInt(e.Item.Image.Height / e.Item.Image.Width * 100)
            row(0)("picture") = ConstStr.ImageToByte(ConstStr.resizeImage(e.Item.Image, bSize))
            row(0)("swatchPicture") = ConstStr.ImageToByte(e.Item.Image)
        End If
        variationGc.RefreshDataSource()

    End Sub

    Private Sub assignToSbtn_Click(sender As Object, e As EventArgs) Handles assignToSbtn.Click
        ' Works like the menu command but does nothing when no row is selected.
        If GridView2.GetSelectedRows.Count > 0 Then
            assginToVariant(True, GridView2.GetSelectedRows(0))
        End If

    End Sub

    ''' <summary>
    ''' Requests a UPC for each variant one at a time with the getUpc action and store id "10", and
    ''' writes it to productId. Select("sku=''") only matches empty strings, not DBNull. A row whose
    ''' action fails shows its sku and the message, and the loop goes on. A row whose outer status
    ''' is false is skipped without a message.
    ''' </summary>
    Private Sub assignUpcBtn_Click(sender As Object, e As EventArgs) Handles assignUpcBtn.Click
        Dim rows = variationListDt.Select("sku=''")
        If rows.Count > 0 Then
            MsgBox("Please check Product Sku!", 16)
            Exit Sub
        Else
            Dim storeId = "10"
            Dim postData As Dictionary(Of String, String)
            Dim responeData As Dictionary(Of String, String)
            For Each row As DataRow In variationListDt.Rows
                postData = New Dictionary(Of String, String)()
                postData.Add("action", "getUpc")
                postData.Add("sku", row("sku"))
                postData.Add("storeId", storeId)
                Dim apiRequest As New Request()
                responeData = apiRequest.RequestData(postData)
                Dim apiWeb = New Web()
                Dim JsonTxt As String = apiWeb.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", responeData)

                Dim dresult As Object = New Object
                dresult = CType(JsonConvert.DeserializeObject(JsonTxt), JObject)
                If dresult.Item("status") = True Then
                    If dresult.Item("data").item("getUpc").Item("status") = True Then
                        row("productId") = dresult.Item("data").item("getUpc").Item("data").item("upc")
                    Else
                        MsgBox(row("sku") & dresult.Item("data").item("getUpc").Item("msg"), 16)
                    End If
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Sends every variant's trimmed sku as one comma-joined list to the getVariantGroupId action
    ''' and puts the returned id into variantGroupIdTxt. It stops before any request at the first
    ''' empty sku. The integer 10 is converted to the string "10" for the string dictionary.
    ''' </summary>
    Private Sub giBtn_Click(sender As Object, e As EventArgs) Handles giBtn.Click
        Dim skuList As New List(Of String)
        For Each row As DataRow In variationListDt.Rows
            If row("sku") = "" Then
                MsgBox("Missing Variant Sku!", 16)
                Exit Sub
            Else
                skuList.Add(row("sku").ToString.Trim)
            End If
        Next
        Dim postData As Dictionary(Of String, String)
        Dim requestHeader As Dictionary(Of String, String)

        postData = New Dictionary(Of String, String)()

        postData.Add("action", "getVariantGroupId")
        postData.Add("skus", String.Join(",", skuList))
        postData.Add("storeId", 10)
        Dim apiRequest As New Request()
        requestHeader = apiRequest.RequestData(postData)

        Dim apiWeb = New Web()
        Dim JsonTxt As String = apiWeb.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", requestHeader)

        Dim dresult As Object = New Object
        dresult = CType(JsonConvert.DeserializeObject(JsonTxt), JObject)

        If dresult.Item("status") = True Then
            If dresult.Item("data").item("getVariantGroupId").Item("status") = True Then
                variantGroupIdTxt.Text = dresult.Item("data").item("getVariantGroupId").Item("data").ToString
            Else
                MsgBox(dresult.Item("data").item("getVariantGroupId").Item("msg"), 16)
            End If
        End If
    End Sub

    Private Sub swatchBtn_Click(sender As Object, e As EventArgs) Handles swatchBtn.Click
        ' Acts only when exactly one variant image is checked and exactly one row is selected. It
        ' stores the URL and the full image bytes as that row's swatch.
        If variantImGroup.GetCheckedItems.Count = 1 Then
            If GridView2.GetSelectedRows.Count = 1 Then
                GridView2.SetRowCellValue(GridView2.GetSelectedRows(0), "swatchImageUrl", variantImGroup.GetCheckedItems()(0).Description)
                GridView2.SetRowCellValue(GridView2.GetSelectedRows(0), "swatchPicture", ConstStr.ImageToByte(variantImGroup.GetCheckedItems()(0).Image))
            End If
        End If
    End Sub

    Private Sub VariationPnl_Paint(sender As Object, e As PaintEventArgs) Handles VariationPnl.Paint

    End Sub

    ''' <summary>
    ''' Applies the checked gallery images to every row, using row handles 0 through Count-1,
    ''' without redrawing the variant gallery.
    ''' </summary>
    Private Sub assignToAllBtn_Click(sender As Object, e As EventArgs) Handles assignToAllBtn.Click
        For i = 0 To variationListDt.Rows.Count - 1
            assginToVariant(False, i)
        Next
    End Sub
End Class
