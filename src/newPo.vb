' Builds a purchase order on a form: products are looked up by SKU on the server and collected in
' an in-memory table bound to the grid, and the header plus lines are then posted to create the
' order. Opening the form adds the table's columns and loads the supplier and address pick lists.
' Adding a SKU, from the button or Enter in either text box, either adds a row or raises the
' quantity of a matching row. Subtotals are kept current both after adds and after grid edits.
' Option Compare Text makes every string "=" test here case-insensitive.
Option Compare Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class newPo
    ''' <summary>
    ''' Backs the grid for the whole form. Only "picture" is typed (byte array); every other column
    ''' holds strings, so arithmetic on them relies on late-bound conversion.
    ''' </summary>
    Dim poProductsDt As New System.Data.DataTable

    Private Sub newPo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub newPo_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ' Columns are added in Shown rather than Load, so they must exist before any add or submit
        ' path touches the table.
        poProductsDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
        poProductsDt.Columns.Add("relatedSku")
        poProductsDt.Columns.Add("productName")
        poProductsDt.Columns.Add("price")
        poProductsDt.Columns.Add("quantity")
        poProductsDt.Columns.Add("subTotal")
        poProductsDt.Columns.Add("productID")
        poProductsDt.Columns.Add("skuID")
        poProductsDt.Columns.Add("productImgUrl")
        poProductsDt.Columns.Add("skuInfos")
        GridControl1.DataSource = poProductsDt

        Dim request2 As New callaliaRequest
        request2.getSupplierList(SupplierLookUpList)
        request2.getPoReceiverAdrressList(addressLookUpList)


    End Sub

    Private Sub addBtn_Click(sender As Object, e As EventArgs) Handles addBtn.Click

        addSku()


    End Sub
    ''' <summary>
    ''' Looks up the formatted SKU through the server API and merges the reply into the table. A
    ''' non-numeric quantity text fails the implicit Integer conversion and throws.
    ''' </summary>
    Private Sub addSku()
        Dim sku As String = ConstStr.formatSku(skuTxt)
        Dim qty As Integer = qtyTxt.Text.Trim
        Dim dic = New Dictionary(Of String, String)
        dic.Add("action", "getProductBySkuOrUpc")
        dic.Add("val", sku)

        Dim req As New Request()
        Dim data = req.RequestData(dic)
        Dim poster As New Web()
        Dim result = poster.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", data)
        Dim item As Object = New Object

        item = CType(JsonConvert.DeserializeObject(result), JObject)

        ' If the outer status is false, nothing is shown and focus is not moved back to the SKU
        ' box.
        If item.Item("status") = True Then

            If item.Item("data").item("getProductBySkuOrUpc").Item("status") = True Then '返回数据载入文件

                Dim item2 As Object = New Object
                ' The product payload is serialized back to text and re-parsed so its fields can
                ' be read as a JObject.
                item2 = CType(JsonConvert.DeserializeObject(item.Item("data").item("getProductBySkuOrUpc").Item("data").ToString), JObject)

                Dim relatedSku As String = item2.item("sku").ToString
                Dim checkRow() As System.Data.DataRow

                ' The match uses the typed SKU, not the server's SKU. A hit adds to the stored
                ' quantity, so an existing 3 plus an entered 2 gives 5.
                checkRow = poProductsDt.Select("relatedSku='" & sku & "'")
                If checkRow.Count > 0 Then
                    checkRow(0)("quantity") = CInt(checkRow(0)("quantity").ToString) + qty
                Else
                    Dim newRowD As DataRow

                    newRowD = poProductsDt.NewRow
                    newRowD("relatedSku") = relatedSku
                    newRowD("productName") = item2.item("enName").ToString
                    ' Joins colour, size and model with commas, giving for example "Red,M,X1".
                    newRowD("skuInfos") = item2.item("colorEn").ToString & "," & item2.item("size").ToString & "," & item2.item("model").ToString
                    newRowD("quantity") = qty
                    newRowD("productImgUrl") = My.Settings.ServerUrl & "CallaLia/image/group/" & item2.item("imgPath").ToString


                    newRowD("picture") = ConstStr.GetImgFromFileName(item2.item("imgPath").ToString)

                    poProductsDt.Rows.Add(newRowD)

                End If
                ' Price is not set here, so new rows keep a DBNull price and a blank subtotal
                ' until a price is typed into the grid.
                sumSubTotal()
                GridControl1.DataSource = poProductsDt
                ' Resets the quantity box so the next scan defaults to one unit.
                qtyTxt.Text = 1
            Else
                MsgBox(item.Item("data").item("getProductBySkuOrUpc").Item("msg"), MsgBoxStyle.Critical)
            End If
            skuTxt.Focus()
            skuTxt.SelectAll()
        End If
    End Sub

    Private Sub skuTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles skuTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            addSku()
        End If
    End Sub

    ''' <summary>
    ''' Checks run in this order, each stopping on the first failure: supplier, address, payment
    ''' type, at least one product row, then the required fields of each row.
    ''' </summary>
    Private Sub newPoBtn_Click(sender As Object, e As EventArgs) Handles newPoBtn.Click
        Dim supplierId As String
        Dim addressId As String
        Dim paymentType As String = paymentTypeList.Text
        If Not IsNothing(SupplierLookUpList.EditValue) Then
            supplierId = SupplierLookUpList.EditValue.ToString
        Else
            MsgBox("supplier Id is required!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Not IsNothing(addressLookUpList.EditValue) Then
            addressId = addressLookUpList.EditValue.ToString
        Else
            MsgBox("address Id is required!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If paymentType = "" Then
            MsgBox("paymentType is required!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim poInfo As New JObject
        poInfo("vendorId") = supplierId
        poInfo("addressId") = addressId
        poInfo("paymentType") = paymentType
        poInfo("refNum") = RefNoTxt.Text.Trim
        poInfo("orderRemark") = orderNoteTxt.Text.Trim

        Dim poInfoJson = JsonConvert.SerializeObject(poInfo, Formatting.Indented)
        If poProductsDt.Rows.Count = 0 Then
            MsgBox("Please add products to this PO", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim postData As New DataTable
        ' Works on a copy so the image bytes can be dropped from the posted JSON while the grid
        ' keeps its pictures.
        postData = poProductsDt.Copy()
        postData.Columns.Remove("picture")
        For i As Integer = 0 To poProductsDt.Rows.Count - 1
            ' The index passed in is zero-based, so a missing price on the first row is reported
            ' as "0 row".
            If Not requiredFieldcheck("relatedSku", poProductsDt.Rows(i)("relatedSku").ToString, i) Then Exit Sub
            If Not requiredFieldcheck("productName", poProductsDt.Rows(i)("productName").ToString, i) Then Exit Sub
            If Not requiredFieldcheck("price", poProductsDt.Rows(i)("price").ToString, i) Then Exit Sub
            If Not requiredFieldcheck("quantity", poProductsDt.Rows(i)("quantity").ToString, i) Then Exit Sub
        Next

        ' Newtonsoft writes the DataTable as a JSON array with one object per row, keyed by column
        ' name.
        Dim poProductsJson As String = JsonConvert.SerializeObject(postData, Formatting.Indented)

        Dim dic = New Dictionary(Of String, String)
        dic.Add("action", "manuallycreatePo")
        dic.Add("poInfo", poInfoJson)
        dic.Add("poGoods", poProductsJson)



        Dim req As New Request()
        Dim data = req.RequestData(dic)
        Dim poster As New Web()
        Dim result = poster.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", data)
        Dim item As Object = New Object
        item = CType(JsonConvert.DeserializeObject(result), JObject)

        ' On success, opens the new order in the purchase-order form inside the same MDI parent,
        ' loads it by the returned id, and closes this form.
        If item.Item("data").item("manuallycreatePo").item("status") = True Then
            Dim poId As String = item.Item("data").item("manuallycreatePo").item("poId").ToString

            Dim purchaseOrder As New purchaseOrder

            purchaseOrder.Owner = Me
            purchaseOrder.MdiParent = Me.MdiParent
            purchaseOrder.FormBorderStyle = FormBorderStyle.None

            purchaseOrder.Show()
            purchaseOrder.getPo("getPoDetailByPoId", "poId", poId)
            Me.Close()
        Else
            MsgBox(item.Item("data").Item("manuallycreatePo").item("msg").ToString, MsgBoxStyle.Critical)
        End If






    End Sub
    ''' <summary>
    ''' A DBNull cell reaches this method as an empty string, so an unpriced row fails the check.
    ''' </summary>
    Private Function requiredFieldcheck(ByVal field As String, ByVal value As String, ByVal rowId As Integer) As Boolean
        If value = "" Then
            MsgBox(rowId & " row, " & field & " is required!", MsgBoxStyle.Critical)
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' Recomputes only the edited row. For example, quantity 3 and price 2.5 give 7.5. Writing
        ' subTotal raises this event again, but that column matches neither name, so the work
        ' stops there.
        If e.Column.FieldName = "quantity" Or e.Column.FieldName = "price" Then
            If Not IsDBNull(GridView1.GetRowCellValue(e.RowHandle, "price")) Then
                Dim subTotal As Double
                subTotal = CDbl((GridView1.GetRowCellValue(e.RowHandle, "quantity")).ToString) * CDbl(GridView1.GetRowCellValue(e.RowHandle, "price").ToString)
                GridView1.SetRowCellValue(e.RowHandle, "subTotal", subTotal)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Recomputes every priced row after a SKU is added and skips rows with no price yet.
    ''' </summary>
    Private Sub sumSubTotal()

        For Each myRows As Object In poProductsDt.Rows
            If Not IsDBNull(myRows("price")) Then
                myRows("subTotal") = myRows("quantity") * (myRows("price"))
            End If

        Next


    End Sub

    Private Sub RemoveRowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveRowToolStripMenuItem.Click
        If GridView1.GetSelectedRows.Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' Removes only the focused row, even when several rows are selected.
            GridView1.DeleteRow(GridView1.FocusedRowHandle)
        End If
    End Sub

    Private Sub qtyTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles qtyTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            addSku()
        End If
    End Sub
End Class
