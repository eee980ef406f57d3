' Manages a product grid form: deleting products through a remote request, printing box stickers,
' showing SKU details, sending retail price edits and colouring stock cells against sales totals.
' Most actions read values from the focused row of GridView1, so the user's current focus decides
' which product is affected. The chosen row height is saved to settings and applied to both the
' row height and the picture column width. Option Compare Text makes string comparisons here
' case-insensitive, including the field name and empty-SKU checks.
Option Compare Text

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class ProductList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Asks for confirmation, sends a deleteProduct request with the focused ProductId, and removes
    ''' matching rows from productDt only when the JSON status is true; otherwise it shows the
    ''' server's msg text.
    ''' </summary>
    Private Sub DeletefromDv_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles DeletefromDv.ItemClick
        RadialMenu1.HidePopup()

        If GridView1.GetSelectedRows().Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a cell", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim selectedProductId As String = GridView1.GetFocusedRowCellValue("ProductId").ToString
        If XtraMessageBox.Show(Me, "please confirm you want to delete the product id: " & vbCrLf & selectedProductId & vbCrLf & "Name:" & GridView1.GetFocusedRowCellValue("ProductEnName").ToString, "Delete This Product!", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
            Dim para As New Dictionary(Of String, String)
            para.Add("action", "deleteProduct")
            para.Add("goodsId", selectedProductId)
            Dim response As New callaliaRequest.Getresponse
            Dim callaliaR As New callaliaRequest
            response = callaliaR.sendRequest(para, "deleteProduct")
            Dim jsonParsed = New Object
            jsonParsed = CType(JsonConvert.DeserializeObject(response.data), JObject)
            If jsonParsed.Item("status") = True Then
                ' The id is placed into the filter without quotes, so an id of 123 becomes the
                ' expression "productId=123".
                Dim dr() As DataRow = productDt.Select("productId=" & selectedProductId)
                If dr.Count > 0 Then
                    For Each row As DataRow In dr
                        productDt.Rows.Remove(row)
                    Next
                End If
                MsgBox("succuess!")
            Else
                MsgBox(jsonParsed.Item("msg").ToString, MsgBoxStyle.Critical)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Colours the stock cell in column "1000" by comparing stock with sales totals, with the
    ''' weekly check first. For example, with SumWeek 5 and SumMonth 20, stock 3 gives OrangeRed,
    ''' stock 10 gives GreenYellow and stock 25 keeps the default colour.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        If e.Column.FieldName = "1000" Then
            ' Only a null stock value skips colouring; SumWeek and SumMonth are passed to CInt
            ' without a null check.
            If IsDBNull(GridView1.GetRowCellValue(e.RowHandle, "1000")) Then
                Exit Sub
            End If
            Dim sumWeek As Integer
            sumWeek = CInt(GridView1.GetRowCellValue(e.RowHandle, "SumWeek"))
            Dim sumMonth As Integer
            sumMonth = CInt(GridView1.GetRowCellValue(e.RowHandle, "SumMonth"))
            Dim stockQty As Integer
            stockQty = CInt(GridView1.GetRowCellValue(e.RowHandle, "1000"))

            If sumWeek > stockQty Then
                e.Appearance.BackColor = Color.OrangeRed
            ElseIf sumMonth >= stockQty Then
                e.Appearance.BackColor = Color.GreenYellow
            End If


        End If

    End Sub
    ''' <summary>
    ''' rowHeight.Text is converted to a number and used for both the row height and the Picture
    ''' column width, so the picture column is as wide as each row is tall.
    ''' </summary>
    Private Sub setRowHeight()
        GridView1.RowHeight = rowHeight.Text
        GridView1.Columns("Picture").Width = rowHeight.Text
    End Sub
    Private Sub rowHeight_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rowHeight.SelectedIndexChanged

        ' The index is stored so the same height can be selected again in later sessions.
        My.Settings.productRowHeightSelectIndex = rowHeight.SelectedIndex
        setRowHeight()
    End Sub
    Private Sub GridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView1.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim para As New Dictionary(Of String, String)
        para.Add("action", "geteBayStoreInventory")
        Dim pr As New callaliaRequest
        Dim responseDt = pr.GetProductInfo(para)


    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        RadialMenu1.HidePopup()
        If GridView1.GetSelectedRows().Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a cell", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' InputBox returns an empty string on cancel, so the sticker is still printed, just with
        ' an empty note.
        Dim note As String = InputBox("Please type in note on the sticker", "sticker note")


        Dim stc = New sticker
        stc.setBoxItemName(GridView1.GetFocusedRowCellValue("ProductEnName").ToString)
        stc.setBoxColor(GridView1.GetFocusedRowCellValue("ColorEnName").ToString)
        stc.setBoxSize(GridView1.GetFocusedRowCellValue("size").ToString)
        stc.setBoxNote(note)
        stc.setItemPic(ConstStr.ByteToImage(GridView1.GetFocusedRowCellValue("Picture")))
        stc.setBoxSku(GridView1.GetFocusedRowCellValue("sku").ToString)
        ' A false result means printing failed, and the reason is read back through getErrMsg.
        If stc.printBoxSticker() Then

        Else
            MsgBox(stc.getErrMsg, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick

        Dim sku As String = GridView1.GetFocusedRowCellValue("sku").ToString
        ' An empty SKU does nothing; otherwise the panel is shown and the details are loaded for
        ' that SKU.
        If sku = "" Then

        Else
            skuInfoPanel.Show()
            SkuInfo1.skuTxt.Text = sku
            SkuInfo1.getSkuInfo(sku)

            ' The control's height is set to match the panel after the panel has been shown.
            SkuInfo1.Height = skuInfoPanel.Height

        End If
    End Sub

    Private Sub BarButtonItem8_ItemDoubleClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemDoubleClick

    End Sub

    ''' <summary>
    ''' A retail_price edit is sent only after confirmation, by SKU, through reviseProduct.
    ''' Declining does not revert the grid cell, so the edited value stays on screen.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column.FieldName = "retail_price" Then
            Dim value As Double = e.Value
            If MsgBox("Please Confirm Change Your Retail Price to :" & value, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim sku As String = GridView1.GetRowCellValue(e.RowHandle, "sku")
                Dim para As New Dictionary(Of String, String)
                para.Add("retail_price", value)
                Dim pr As New product
                pr.reviseProduct(para, sku)
            End If
        End If
    End Sub
End Class
