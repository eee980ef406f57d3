' Loads the purchase-order items and entry items for two batch ids through one getBatchProductList
' request and shows each list, with images, in its own grid. The compare step then spreads each
' entry row's quantity over the purchase-order rows that share its sku. The match step removes
' entry rows whose quantity is used up and purchase-order rows that are fully received. The
' buttons enforce the order load, compare, match, because both later steps work on the two tables
' the load step fills.
Option Compare Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class entryMatch
    Dim poDt As New DataTable
    Dim entryDt As New DataTable
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim pofullName = poBtachIdTxt.Text.Trim
        Dim entrynum = entryBatchIdTxt.Text.Trim

        Dim dic As New Dictionary(Of String, String)()
        dic.Add("action", "getBatchProductList")
        dic.Add("pObatchId", pofullName)
        dic.Add("entryBatchId", entrynum)
        Dim obj As Object
        Dim getres As New callaliaRequest.Getresponse
        Dim tt As New callaliaRequest
        getres = tt.sendRequest(dic, "getBatchProductList")

        obj = New Object

        obj = CType(JsonConvert.DeserializeObject(getres.data), JObject)
        ' On a false status the message is shown and the method returns before the entry list is
        ' read, so compare stays disabled.
        If obj.item("status") = True Then
            Dim listStr = obj.Item("data").item("poItemList").ToString
            poDt = JsonConvert.DeserializeObject(Of DataTable)(listStr)
            If poDt.Rows.Count > 0 Then
                ' The image byte columns and receivedQty are not in the returned data, so they are
                ' added here before the grid binds and the image loaders fill them.
                poDt.Columns.Add("poImge", Type.GetType("System.Byte[]"))
                poDt.Columns.Add("skuImge", Type.GetType("System.Byte[]"))
                poDt.Columns.Add("receivedQty")
                poDgv.DataSource = poDt
                loadUrlImgToDt(poDt, "productImgUrl", "poImge")
                loadImgToDataTable(poDt, "imgPath", "skuImge", Me)
            End If
        Else
            MsgBox(obj.item("msg"), MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim enstr = obj.Item("data").Item("entryItemList").ToString

        entryDt = JsonConvert.DeserializeObject(Of DataTable)(enstr)
        If entryDt.Rows.Count > 0 Then
            entryDgv.DataSource = entryDt
            entryDt.Columns.Add("image", Type.GetType("System.Byte[]"))
            loadImgToDataTable(entryDt, "imgPath", "image", Me)
        End If
        compareBtn.Enabled = True
    End Sub


    Private Sub compareBtn_Click(sender As Object, e As EventArgs) Handles compareBtn.Click
        For Each row In entryDt.Rows
            Dim sku As String = row("sku")
            ' Each matching purchase-order row takes the smaller of the remaining entry quantity
            ' and its orderQty, and the entry row keeps what is left. For example, rQuantity 10
            ' against two rows with orderQty 6 gives receivedQty 6 and then 4, leaving 0.
            For Each prow As DataRow In poDt.Select("sku='" & sku & "'")
                If Val(row("rQuantity")) >= Val(prow("orderQty")) Then
                    prow("receivedQty") = prow("orderQty")
                    row("rQuantity") = Val(row("rQuantity")) - Val(prow("orderQty"))
                Else
                    prow("receivedQty") = row("rQuantity")
                    row("rQuantity") = 0
                End If
            Next
        Next
        ' Compare disables itself because a second run would apply the already reduced rQuantity
        ' values again.
        compareBtn.Enabled = False
        matchBtN.Enabled = True
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles matchBtN.Click
        Dim delrows() As DataRow = entryDt.Select("rQuantity='0' or rQuantity=0")
        For Each dr In delrows
            entryDt.Rows.Remove(dr)
        Next

        ' Only fully received rows are removed, so partially received and unmatched purchase-order
        ' rows stay in the grid.
        Dim ipdelrows() As DataRow = poDt.Select("receivedQty=orderQty")
        For Each dr In ipdelrows
            poDt.Rows.Remove(dr)
        Next
    End Sub

    Private Sub entryMatch_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub
End Class
