' Event handlers for a form that prepares marketplace listings with variations. One variation
' attribute can be chosen as the swatch attribute, and it is stored in swatchVariantAttribute.
' Other handlers need that value to copy checked gallery images onto every variation row that
' shares the selected row's swatch value. Variation rows with no main image can also take their
' main and swatch images from their secondary image list. The listing count refresh enables
' publishing, and a successful publish disables it again. Option Compare Text makes = and <> on
' strings in this file case-insensitive.
Option Compare Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars.Ribbon
Partial Public Class feed
    Inherits System.Windows.Forms.Form

    Private Sub setSwatchAttriBtn_Click(sender As Object, e As EventArgs) Handles setSwatchAttriBtn.Click
        ' The swatch attribute can be set only once; once it is non-empty, further clicks just
        ' report the current name.
        If swatchVariantAttribute = "" Then
            Dim rowView = TryCast(variationList.SelectedItem, DataRowView)
            Dim selectedVar = rowView("name").ToString()
            ' The attribute is accepted only when exactly one walmartName row matches. Single
            ' quotes are doubled so the name stays a valid DataTable filter literal.
            If varentMatchDt.Select("walmartName='" & selectedVar.Replace("'", "''") & "'").Count = 1 Then
                swatchVariantAttribute = selectedVar
                ' Every column header is recoloured, so only the chosen swatch column appears
                ' green.
                For Each c As GridColumn In GridView2.Columns
                    If c.FieldName = swatchVariantAttribute Then
                        c.AppearanceHeader.ForeColor = Color.Green
                    Else
                        c.AppearanceHeader.ForeColor = Color.Black
                    End If
                Next
            End If
        Else
            MsgBox("Swatch Variant Attribute does exist! Name :" & swatchVariantAttribute)
        End If
    End Sub

    Private Sub itemTypeSwitch_Toggled(sender As Object, e As EventArgs) Handles itemTypeSwitch.Toggled
        ' Turning the switch on shows the variation page and hides the listing id box. The
        ' VisibleChanged handler below then hides its label too.
        If itemTypeSwitch.IsOn = True Then
            VariationPnl.PageVisible = True
            listingIdTxt.Visible = False
        Else
            listingIdTxt.Visible = True
            VariationPnl.PageVisible = False
        End If
    End Sub

    Private Sub refreshFeedCtBtn_Click(sender As Object, e As EventArgs) Handles refreshFeedCtBtn.Click
        Dim params As New Dictionary(Of String, String)
        params.Add("action", "getWalmartListingCount")
        ' The dictionary holds strings, so the number 10 is sent as "10".
        params.Add("storeId", 10)
        Dim request As New Request
        Dim param = request.RequestData(params)
        Dim web As New Web
        Dim res As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", param)
        Dim jsonV As New Object
        jsonV = CType(JsonConvert.DeserializeObject(res), JObject)
        ' The reply has a top-level status plus a per-action status under data, keyed by the
        ' action name.
        If jsonV("status") = True Then
            If jsonV("data").item("getWalmartListingCount")("status") = True Then
                walFeedCtTxt.Text = jsonV("data").item("getWalmartListingCount")("data").ToString
            Else
                walFeedCtTxt.Text = 0
            End If
            ' Publishing is enabled whenever the outer status is true, even if the count itself
            ' failed and showed 0.
            publishBtn.Enabled = True
        End If
    End Sub

    Private Sub publishBtn_Click(sender As Object, e As EventArgs) Handles publishBtn.Click

        Dim params As New Dictionary(Of String, String)
        params.Add("action", "publishWalmartListing")
        params.Add("storeId", 10)
        Dim request As New Request
        Dim param = request.RequestData(params)
        Dim web As New Web
        Dim res As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", param)
        Dim jsonV As New Object
        jsonV = CType(JsonConvert.DeserializeObject(res), JObject)
        If jsonV("status") = True Then
            If jsonV("data").item("publishWalmartListing")("status") = True Then
                MsgBox("Pulished :" & jsonV("data").item("publishWalmartListing")("data").item("count").ToString & " Listings!" & vbCr & jsonV("data").item("publishWalmartListing")("data").item("feedId").ToString, MsgBoxStyle.Information)
                ' After a successful publish the button stays disabled until the count is
                ' refreshed again.
                publishBtn.Enabled = False
            Else
                MsgBox(jsonV("data").item("publishWalmartListing")("msg").ToString, MsgBoxStyle.Critical)
            End If
        End If

    End Sub

    Private Sub listingIdTxt_VisibleChanged(sender As Object, e As EventArgs) Handles listingIdTxt.VisibleChanged
        listingLabel.Visible = listingIdTxt.Visible
    End Sub

    Private Sub modeTxt_Click(sender As Object, e As EventArgs) Handles modeTxt.Click
        ' This switch only goes from Revise to Add. Hiding modeTxt means it cannot be clicked
        ' back.
        If actionType = "Revise" And modeTxt.Text = "Revise" Then
            actionType = "Add"
            submitWalmartBtn.Text = "Add"
            modeTxt.Visible = False
        End If
    End Sub

    Private Sub assignAttrBtn_Click(sender As Object, e As EventArgs) Handles assignAttrBtn.Click
        If swatchVariantAttribute = "" Then
            MsgBox("Please set up a swatch Atrribute  ", MsgBoxStyle.Critical)
        Else
            ' Only the first selected row is used. Its value in the swatch column selects every
            ' variation row sharing that value.
            Dim selectIndex As Integer = GridView2.GetSelectedRows(0)
            Dim swatchAttri As String = GridView2.GetRowCellValue(selectIndex, swatchVariantAttribute).ToString
            Dim rowLst = variationListDt.Select(swatchVariantAttribute & "= '" & swatchAttri.Replace("'", "''") & "'")
            For Each row As DataRow In rowLst
                ' An empty field splits into one empty element. For example, "" plus checked items
                ' a and b joins to ",a,b", is trimmed to "a,b", and pictureCount becomes 3.
                Dim imgList() As String = row("productSecondaryImageURL").ToString.Split(",")
                Dim imgList2 = imgList.ToList
                Dim pictureGroupCheckedItems As List(Of DevExpress.XtraBars.Ribbon.GalleryItem) = pictureGroup.GetCheckedItems
                For Each ck As DevExpress.XtraBars.Ribbon.GalleryItem In pictureGroupCheckedItems
                    If imgList2.Contains(ck.Description.ToString) = False Then
                        imgList2.Add(ck.Description.ToString)
                    End If
                Next

                Dim newImgAddress = String.Join(",", imgList2)

                row("pictureCount") = imgList2.Count
                row("productSecondaryImageURL") = newImgAddress.Trim(",")
            Next
            variationGc.RefreshDataSource()
        End If
    End Sub

    Private Sub autoImageBtn_Click(sender As Object, e As EventArgs) Handles autoImageBtn.Click
        ' Only rows with a non-empty secondary image list and an empty mainImageUrl are changed.
        ' Their first secondary image becomes both the main and the swatch image.
        For Each rw As DataRow In variationListDt.Rows
            If Information.IsDBNull(rw("productSecondaryImageURL")) = False Then
                If rw("productSecondaryImageURL") <> "" Then
                    Dim imgList() As String = rw("productSecondaryImageURL").Split(",")
                    Dim imgList2 = imgList.ToArray.ToList
                    If rw("mainImageUrl") = "" Then
                        If imgList2.Count > 0 Then
                            rw("mainImageUrl") = imgList2(0)
                            rw("swatchImageUrl") = imgList2(0)
                            Dim imgMain As Image = GetImgFromUrl(rw("mainImageUrl"))
                            Dim sizeMain As New Size
                            sizeMain.Width = 100
                            ' The thumbnail is 100 pixels wide and keeps its aspect ratio. For
                            ' example, an 800x1200 image gives a height of 1200 / 800 * 100 = 150.
                            sizeMain.Height = imgMain.Height / imgMain.Width * 100
                            rw("picture") = ImageToByte(resizeImage(imgMain, sizeMain))
                            ' The swatch picture is stored at full size, without resizing.
                            rw("swatchPicture") = ImageToByte(GetImgFromUrl(rw("swatchImageUrl")))
                        End If
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub GridView2_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView2.CustomDrawCell

        ' Custom drawing applies only to the id column.
        If e.Column.FieldName = "id" Then

            ' Rows whose isPrimaryVariant is null get no icon.
            If Information.IsDBNull(GridView2.GetRowCellValue(e.RowHandle, "isPrimaryVariant")) Then
                Exit Sub
            End If

            Dim riskImageList As New ImageList
            If GridView2.GetRowCellValue(e.RowHandle, "isPrimaryVariant") = 1 Then
                riskImageList.Images.Add(My.Resources.checkbox_16x16)
            End If

            If riskImageList.Images.Count > 0 Then
                Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo = TryCast(e.Cell, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo)
                Dim textEditInfo As DevExpress.XtraEditors.ViewInfo.TextEditViewInfo = TryCast(info.ViewInfo, DevExpress.XtraEditors.ViewInfo.TextEditViewInfo)
                If textEditInfo IsNot Nothing Then

                    textEditInfo.ContextImage = CombineIcons(riskImageList, 15)
                    ' The view info is recalculated so the newly assigned context image is laid
                    ' out in the cell.
                    textEditInfo.CalcViewInfo()

                End If
            End If


        End If

    End Sub

    Private Sub copyBtn_Click(sender As Object, e As EventArgs) Handles copyBtn.Click
        ' The same des text is shown in the box and copied to the clipboard.
        descriptionTxt.Text = des
        My.Computer.Clipboard.SetText(des)
    End Sub

    Private Sub variantGc_Gallery_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles variantGc.ItemClick
        If Not Information.IsDBNull(e.Item.Image) Then

            LabelControl4.Text = "size:" & e.Item.Image.Width & "x" & e.Item.Image.Height & "Pixel"
            ' The label turns red if either dimension is under 1000 pixels. For example, 1200x900
            ' is red, and only images of at least 1000 in both dimensions are green.
            If e.Item.Image.Width < 1000 Or e.Item.Image.Height < 1000 Then
                LabelControl4.ForeColor = Color.Red
            Else
                LabelControl4.ForeColor = Color.Green
            End If

        End If
    End Sub

End Class
