' Loads all goods of a related order into the product grid: the typed order id is checked, sent to
' orderProcess, and the returned JSON is parsed; a false status shows the server message and
' stops, otherwise data.orderGoods becomes a DataTable whose rows each go to addProduct. Text
' comparison makes string equality case-insensitive.
Option Compare Text

Imports eBay.Service.Core.Soap
Imports System.Data
Imports Newtonsoft.Json.Linq
Imports CallaLia.callaliaRequest
Imports Newtonsoft.Json
Imports CallaLia.SecondDisplay

Partial Public Class createOrder
    Inherits DevExpress.XtraEditors.XtraForm



    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles addALLProductsBtn.Click

        Dim orderId = relatedOrderIdTxt.Text.Trim()
        ' Blank and "0" both count as no order, so nothing is requested.
        If (orderId = "" Or orderId = "0") Then
            MsgBox("order Id is incorrect 订单号不正确！!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim mini As New callaliaRequest()
        Dim rep As New callaliaRequest.Getresponse
        rep = mini.orderProcess(orderId)
        If rep.status = True Then
            Dim res As New Object
            res = CType(JsonConvert.DeserializeObject(rep.data), JObject)
            ' On a false server status, its msg is shown in red on the group box title and in a
            ' dialog.
            If res.item("status") = False Then
                GroupBox1.Text = res.item("msg").ToString()
                GroupBox1.ForeColor = Color.Red
                MsgBox(res.item("msg").ToString(), MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If
        Dim json As New Object
        json = CType(JsonConvert.DeserializeObject(rep.data), JObject)
        ' The grid is cleared before the goods list is checked, so an empty list still leaves it
        ' empty.
        ProductList.Rows.Clear()
        Dim packageList As String = json.item("data").item("orderGoods").ToString()
        If (packageList = "") Then
            MsgBox("can not find order goods info!Please contact administrator!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim table As New DataTable
        table = JsonConvert.DeserializeObject(Of DataTable)(packageList)
        For Each row As DataRow In table.Rows
            ' Columns are read by the JSON property names sku, orderQuantity and lineItemId.
            addProduct(CStr(row("sku")), CInt(row("orderQuantity")), CStr(row("lineItemId")))

        Next

    End Sub


    Structure cardPaymentInfo
        Dim orderId As String
        Dim paymentRef As String
        Dim chargeId As String
        Dim brand As String
        Dim last4 As String
        Dim paidAmount As String
    End Structure

End Class
