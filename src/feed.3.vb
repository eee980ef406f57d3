' Loads a product record into the form and, for a variant product, pairs each eBay variant name
' with a Walmart variant attribute before recording that name's values. variantNameProcess fills a
' picture gallery and either the single-item fields or a fresh variant grid. It then builds
' varentMatchDt from the deserialized name/value list and matches names automatically against
' variationDt. checkVariantMatches is the gate: while any row lacks a Walmart name, it lists the
' unmatched eBay names and keeps the matching panel open. The user pairs names through
' SimpleButton2 and retries with the save button; once every name is paired, each value goes to
' addVariantValue.
Option Compare Text

Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class feed
    Inherits System.Windows.Forms.Form

    Private Sub variantNameProcess()
        ' Cleared first so that repeated loads do not add to the previous product's match rows.
        varentMatchDt.Rows.Clear()

        If productInfo.item("variantItem") = True Then
            itemPicturesGallery.Gallery.Groups.Clear()
            Dim picturesArr As New JArray()

            ' The pictures entry is a JSON array of paths relative to ServerUrl; each image is
            ' downloaded in turn, and the gallery item keeps the full URL as its value.
            picturesArr = JsonConvert.DeserializeObject(productInfo.item("pictures").ToString())
            For Each picItem As String In picturesArr
                Dim img As Image = GetImageFromURL(My.Settings.ServerUrl & picItem)
                pictureGroup.Items.Add(New GalleryItem(img, "", My.Settings.ServerUrl & picItem))
            Next

            itemPicturesGallery.Gallery.Groups.Add(pictureGroup)
            VariationPnl.PageText = "Variants"
            itemTypeSwitch.IsOn = True
            VariationPnl.PageVisible = True

            ' Resets variationListDt before matching, so the grid starts with only the fixed
            ' variant columns.
            variantProduct(True)

            variantNameList = JsonConvert.DeserializeObject(Of List(Of variantNameList))(productInfo.item("variantNameValueList").ToString())
            For Each curvariant As variantNameList In variantNameList
                Dim newListRow As DataRow = varentMatchDt.NewRow
                newListRow.Item("ebayName") = curvariant.name
                varentMatchDt.Rows.Add(newListRow)
            Next


            For Each varentMatchDr As DataRow In varentMatchDt.Rows
                ' An eBay name matches a Walmart attribute by either its name or its title, and
                ' the first hit wins; single quotes are doubled for the filter, so "Men's Size"
                ' becomes 'Men''s Size'.
                Dim matchVariantDr As DataRow() = variationDt.Select("name='" & varentMatchDr.Item("ebayName").ToString().Replace("'", "''") & "' or title ='" & varentMatchDr.Item("ebayName").ToString().Replace("'", "''") & "'")
                If matchVariantDr.Count > 0 Then
                    varentMatchDr.Item("walmartName") = matchVariantDr(0).Item("name")
                Else
                    ' An empty string marks the row as unmatched, which is exactly what
                    ' checkVariantMatches filters on.
                    varentMatchDr.Item("walmartName") = ""
                End If
            Next

            If checkVariantMatches() Then
                variantNameMatchPnl.Hide()
            Else
                ' The list shows each attribute's title but its DataRowView carries the name,
                ' which is what SimpleButton2 stores.
                walmartVariantNameList.DataSource = variationDt
                walmartVariantNameList.DisplayMember = "title"
                walmartVariantNameList.ValueMember = "name"
                variantNameMatchPnl.Show()
            End If
        Else
            ' Single-item path: same picture loading, but into viewGc, with sku, price and weight
            ' copied straight into the text boxes.
            viewGc.Gallery.Groups.Clear()
            Dim picturesArr As New JArray()

            picturesArr = JsonConvert.DeserializeObject(productInfo.item("pictures").ToString())
            For Each picItem As String In picturesArr
                Dim img As Image = GetImageFromURL(My.Settings.ServerUrl & picItem)
                pictureGroup.Items.Add(New GalleryItem(img, "", My.Settings.ServerUrl & picItem))
            Next

            viewGc.Gallery.Groups.Add(pictureGroup)
            skuTxt.Text = productInfo.item("sku").ToString()
            priceTxt.Text = productInfo.item("price").ToString()
            ShippingWeightTxt.Text = productInfo.item("weight").ToString()

            VariationPnl.PageText = "SingleItem"
            VariationPnl.PageVisible = False
            itemTypeSwitch.IsOn = False
            variantProduct(False)
        End If
    End Sub

    Private Function checkVariantMatches() As Boolean
        ebayVariantNameList.Items.Clear()
        ' Rows still holding the empty marker are the ones the user must pair by hand.
        Dim unMatchVariantDr As DataRow() = varentMatchDt.Select("walmartName=''")
        If unMatchVariantDr.Count > 0 Then
            For Each varentMatchDr As DataRow In unMatchVariantDr
                ebayVariantNameList.Items.Add(varentMatchDr.Item("ebayName"))
            Next
            MsgBox("ebay variant  name  does match walmart variant name!", vbCritical)
            Return False
        Else
            For Each variantItem As variantNameList In variantNameList
                ' Takes the first row for this eBay name; it always exists here because
                ' varentMatchDt was built from this same list and has no unmatched rows.
                Dim walmartVariantName As String = varentMatchDt.Select("ebayName='" & Replace(variantItem.name, "'", "''") & "'")(0).Item("walmartName")
                Dim walmartVariantValue() As String = variantItem.value
                For Each variantValueItem As String In walmartVariantValue
                    ' Safe to repeat on each save attempt, since addVariantValue ignores values
                    ' already recorded.
                    addVariantValue(walmartVariantName, variantValueItem)
                Next
            Next
            Return True
        End If
    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim walmartDrv As DataRowView = TryCast(walmartVariantNameList.SelectedItem, DataRowView)
        ' Nothing selected, or a selected item that is not a DataRowView, is treated as no choice.
        Dim walmartVariantName As String = If(walmartDrv Is Nothing, "", walmartDrv.Item("name").ToString)
        If walmartVariantName = "" Then
            MsgBox("Please select a Walmart Variant Name to match ebay existing variant Name!", vbCritical)
            Exit Sub
        End If

        Dim matchVarientDr As DataRow() = varentMatchDt.Select("ebayName='" & Replace(ebayVariantNameList.Text, "'", "''") & "'")
        ' The pairing is stored only when exactly one row has this eBay name; otherwise nothing
        ' changes and no message is shown.
        If matchVarientDr.Count = 1 Then
            Label4.Text = ebayVariantNameList.Text & "=》" & walmartVariantName & " MATCHED！"
            matchVarientDr(0).Item("walmartName") = walmartVariantName
        End If
    End Sub

    Private Sub variationMatchSaveBtn_Click(sender As Object, e As EventArgs) Handles variationMatchSaveBtn.Click
        ' The panel stays open until a check finds every eBay name paired.
        If checkVariantMatches() Then
            variantNameMatchPnl.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Starts the variant grid afresh: for a variant product it holds one row per variant with these columns (the
    ''' attribute columns are added by the caller or by addAttributesCols); a single item has no variant rows.
    ''' </summary>
    Private Sub variantProduct(isVariant As Boolean)
        ' A new table is made on every call, so earlier variant rows and added attribute columns
        ' are dropped and the grid is rebound.
        variationListDt = New DataTable
        If isVariant Then
            For Each col In {"id", "sku", "productIdType", "productId", "price", "ShippingWeight", "mainImageUrl", "productSecondaryImageURL", "pictureCount", "swatchImageUrl", "isPrimaryVariant"}
                variationListDt.Columns.Add(col)
            Next
            ' Byte-array columns hold image data; formatAttributesCols gives them a picture
            ' editor.
            variationListDt.Columns.Add("picture", GetType(Byte()))
            variationListDt.Columns.Add("swatchPicture", GetType(Byte()))
        End If
        variationGc.DataSource = variationListDt
    End Sub

    ''' <summary>Gives the variant grid a column for each Walmart variant attribute paired in varentMatchDt.</summary>
    Private Sub addAttributesCols()
        For Each matchRow As DataRow In varentMatchDt.Rows
            Dim attrName As String = matchRow("walmartName").ToString
            ' Unmatched rows (empty name) and attributes that already have a column are skipped,
            ' so calling this twice adds nothing.
            If attrName <> "" AndAlso Not variationListDt.Columns.Contains(attrName) Then variationListDt.Columns.Add(attrName)
        Next
    End Sub

    ''' <summary>Shows the variant grid's picture columns as pictures.</summary>
    Private Sub formatAttributesCols()
        ' One zoomed picture editor is shared by both picture columns.
        Dim pictureEdit As New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
        pictureEdit.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView2.Columns
            If col.FieldName = "picture" Or col.FieldName = "swatchPicture" Then col.ColumnEdit = pictureEdit
        Next
    End Sub

    ''' <summary>Adds a value under a Walmart variant attribute (once) and counts it on the attribute's row.</summary>
    Private Sub addVariantValue(name As String, value As String)
        Dim nameFilter As String = "name='" & name.Replace("'", "''") & "'"
        ' Adding ("Color", "Red") twice leaves one value row, and the Color count rises only once.
        If variactionDt.Select(nameFilter & " and value='" & value.Replace("'", "''") & "'").Count > 0 Then Exit Sub
        variactionDt.Rows.Add(name, value)
        For Each variationRow As DataRow In variationDt.Select(nameFilter)
            variationRow("count") += 1
        Next
    End Sub

    ''' <summary>Lists the values of the selected Walmart variant attribute.</summary>
    Private Sub variationList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles variationList.SelectedIndexChanged
        variList.Items.Clear()
        Dim rowView = TryCast(variationList.SelectedItem, DataRowView)
        If rowView Is Nothing Then Exit Sub
        ' Reads the value rows that addVariantValue recorded under the selected attribute's name.
        For Each valueRow As DataRow In variactionDt.Select("name='" & rowView("name").ToString.Replace("'", "''") & "'")
            variList.Items.Add(valueRow("value"))
        Next
    End Sub
End Class
