' Drives a refund form for one order or for several orders combined into one, where the order ids
' are comma-separated. A caller passes the ids to setOrderId, which lists them and loads the first
' one through loadOrder. loadOrder asks the server for the goods, refund reasons and order totals,
' binds the goods to the grid, and fills the reason choices. Tab 0 refunds per item through the
' refundAmount column of goodsList, and tab 1 refunds one amount for the whole order.
' submitBtn_Click sends whichever mode is on screen, using the state that loadOrder left behind.
Option Compare Text

Imports Newtonsoft.Json

Public Class issueRefund
    ''' <summary>
    ''' Replaced with a new table on each successful load, and the grid is rebound to that new
    ''' table, so other handlers always read the order that is loaded.
    ''' </summary>
    Dim goodsList As New DataTable

    Private Sub issueRefund_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Returns the result of loading the first id, for example "A1,B2" lists two ids and loads
    ''' "A1". Other ids are loaded by double-clicking them in the list.
    ''' </summary>
    Public Function setOrderId(orderId As String)
        Me.orderIdList.Items.Clear()
        Dim arry() As String
        arry = Split(orderId, ",")
        For Each id In arry
            Me.orderIdList.Items.Add(id)
        Next

        If arry.Count > 1 Then
            MsgBox("This is combined order ! You can send refund through each order.Double click to chose order.", vbInformation)
        End If

        If loadOrder(Me.orderIdList.Items(0).ToString) Then
            Return True
        Else
            Return False
        End If

    End Function
    Private Function loadOrder(orderId As String) As Boolean
        ' Resets the form first, so a failed load leaves no data from a previous order on screen.
        ' Submitting is enabled again here after a success had disabled it.
        goodsList.Rows.Clear()
        Me.optionList.Properties.Items.Clear()
        Me.orderSnTxt.Text = ""
        Me.platformTxt.Text = ""
        Me.submitBtn.Enabled = True
        Dim reqdic As New Dictionary(Of String, String)
        reqdic.Add("action", "loadRefundDetail")
        reqdic.Add("orderId", orderId)
        Dim resp As New callaliaRequest.Getresponse
        resp = New callaliaRequest().sendRequest(reqdic, "loadRefundDetail")
        If resp.status = True Then
            Dim json As New Object
            ' The object is late-bound, so the status token is compared with True and False at run
            ' time.
            json = CType(JsonConvert.DeserializeObject(resp.data), Newtonsoft.Json.Linq.JObject)
            If json.item("status") = False Then
                MsgBox(json.Item("msg").ToString, MsgBoxStyle.Critical)
                Return False
            ElseIf json.item("status") = True Then
                Dim reason = json.item("data").Item("reason").ToString
                Me.orderIdTxt.Text = orderId
                Dim itemReason As DataTable = JsonConvert.DeserializeObject(Of System.Data.DataTable)(reason)
                Me.goodsList = JsonConvert.DeserializeObject(Of DataTable)(json.item("data").Item("orderGoods").ToString)
                ' Added on the client with a default of 0, so every row takes part in the sum
                ' before any amount is typed.
                Dim newColumn As New System.Data.DataColumn
                With newColumn
                    .DataType = System.Type.GetType("System.Double")
                    .ColumnName = "refundAmount"
                    .DefaultValue = 0
                End With
                Me.goodsList.Columns.Add(newColumn)
                ' Holds image bytes that loadImg fills; the server rows carry only imageUrl.
                Me.goodsList.Columns.Add("picture", System.Type.GetType("System.Byte[]"))
                Me.goodsGc.DataSource = Me.goodsList
                For Each row As DataRow In itemReason.Rows
                    ' The reason id is the item value and the note is the text shown.
                    Me.optionList.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(row("id"), row("note").ToString))
                Next
                Dim orderInfo As Newtonsoft.Json.Linq.JObject = json.item("data").Item("orderInfo")
                Me.orderSnTxt.Text = orderInfo("orderId").ToString
                Me.platformTxt.Text = orderInfo("sellerId").ToString
                Me.totalAmtTxt.Text = orderInfo("total").ToString
            Else
                MsgBox(json.Item("msg").ToString, MsgBoxStyle.Critical)
                Return False
            End If
            loadImg()
            refundTypeTxt.Text = "Item Level"

            Return True
        Else
            ' This path sets no return value, so the function returns the default False.
            MsgBox(resp.msg, MsgBoxStyle.OkOnly)
        End If
    End Function
    Private Function loadImg() As Object
        For Each row In Me.goodsList.Rows
            ' Rows with an empty imageUrl keep a null picture. Each other row downloads its image
            ' one at a time on the UI thread.
            If row("imageUrl") <> "" Then
                row("picture") = ConstStr.ImageToByte(ConstStr.GetImageFromURL(row("imageUrl")))
            End If
        Next
    End Function

    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column.FieldName = "refundAmount" Then
            ' An empty filter sums all rows, so the total follows every edit to an amount.
            Me.totalRefundAmtTxt.Text = goodsList.Compute("sum(refundAmount)", "")
        End If
    End Sub
    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        ' Switching tabs changes the refund mode, so the total is taken again from the active
        ' tab's source.
        Me.totalRefundAmtTxt.Text = ""
        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            Me.refundTypeTxt.Text = "Item Level"
            Me.totalRefundAmtTxt.Text = goodsList.Compute("sum(refundAmount)", "")
        Else
            Me.refundTypeTxt.Text = "Order Level"
            Me.totalRefundAmtTxt.Text = orderRefundTxt.Text

        End If
    End Sub

    Private Sub orderRefundTxt_EditValueChanged(sender As Object, e As EventArgs) Handles orderRefundTxt.EditValueChanged
        Me.totalRefundAmtTxt.Text = orderRefundTxt.Text
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Fills in a full refund: each item's total on tab 0, or the order total on tab 1.
        Select Case Me.XtraTabControl1.SelectedTabPageIndex
            Case 0
                For Each row As DataRow In goodsList.Rows
                    row("refundAmount") = row("total")
                Next
                Me.totalRefundAmtTxt.Text = goodsList.Compute("sum(refundAmount)", "")
            Case 1
                Me.orderRefundTxt.Text = Me.totalAmtTxt.Text
                Me.totalRefundAmtTxt.Text = Me.totalAmtTxt.Text
        End Select
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim percentage As Double
        ' The text is converted to a fraction, so 0.25 means 25% and anything above 1 is rejected.
        percentage = Me.percentageTxt.Text
        If percentage > 1 Then
            MsgBox("percentage must less than 100%", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If percentage < 0 Then
            MsgBox("percentage must greater than 0%", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Select Case Me.XtraTabControl1.SelectedTabPageIndex
            Case 0
                For Each row As DataRow In goodsList.Rows
                    ' For example, a total of 40 with a percentage of 0.25 gives 10.00, stored as
                    ' the formatted text converted back to Double.
                    row("refundAmount") = FormatNumber(row("total") * percentage, 2, TriState.True)
                Next
                Me.totalRefundAmtTxt.Text = goodsList.Compute("sum(refundAmount)", "")
            Case 1
                Me.orderRefundTxt.Text = FormatNumber(CDbl(Me.totalAmtTxt.Text) * percentage, 2, TriState.True)
                Me.totalRefundAmtTxt.Text = Me.orderRefundTxt.Text

        End Select
    End Sub


    Private Sub submitBtn_Click(sender As Object, e As EventArgs) Handles submitBtn.Click
        ' Disabled at once to block a second click. Each failure path enables it again, but a
        ' success leaves it disabled until the next loadOrder.
        Me.submitBtn.Enabled = False
        Dim orderId = Me.orderIdTxt.Text.Trim
        Dim comment = Me.sellerNoteTxt.Text.Trim
        Dim reason = Me.optionList.Text.Trim
        If reason = "" Then
            Me.submitBtn.Enabled = True
            MsgBox("Please select refund Reason!", MsgBoxStyle.Critical)
            Me.optionList.Focus()
            Exit Sub
        End If
        Dim reqdic As New Dictionary(Of String, String)
        reqdic.Add("action", "sendRefund")
        reqdic.Add("orderId", orderId)
        reqdic.Add("comment", comment)
        reqdic.Add("reasonId", reason)
        '判断是item level 还是order levle
        Select Case Me.XtraTabControl1.SelectedTabPageIndex
            Case 0
                Dim items As String
                ' Sends the whole goodsList, including every row's refundAmount and picture, and
                ' the server reads the per-item amounts from it.
                items = Newtonsoft.Json.JsonConvert.SerializeObject(goodsList, Formatting.Indented)
                reqdic.Add("itemsJson", items)
            Case 1
                ' Only the order-level total is sent; item amounts are ignored in this mode.
                reqdic.Add("refundAmount", Me.totalRefundAmtTxt.Text.Trim)

        End Select
        Dim resp As New callaliaRequest.Getresponse
        resp = New callaliaRequest().sendRequest(reqdic, "sendRefund")

        If resp.status = True Then
            Dim json As New Object
            json = CType(JsonConvert.DeserializeObject(resp.data), Newtonsoft.Json.Linq.JObject)
            If json.item("status") = False Then
                Me.submitBtn.Enabled = True
                MsgBox(json.Item("msg").ToString, MsgBoxStyle.Critical)
            End If
            If json.item("status") = True Then
                MsgBox(json.Item("msg"), MsgBoxStyle.Information)
            End If
        Else
            Me.submitBtn.Enabled = True
            MsgBox(resp.msg, MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub orderIdList_DoubleClick(sender As Object, e As EventArgs) Handles orderIdList.DoubleClick
        ' Reloads the form for the order id selected in the list, with the same reset as the first
        ' load.
        loadOrder(Me.orderIdList.Text)
    End Sub

    Private Sub orderIdList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles orderIdList.SelectedIndexChanged


    End Sub
End Class
