' Shows one order's shipping details and goods, then either creates a pre-printed label or sends a
' changeToElectricLabel request for it. getOrder fetches the order through callaliaRequest and
' passes its data to showOrderDetail, which fills the text boxes, the rate lookup and
' OrderGoodsDt. The reason picked in typeCe decides the pre-print type code and, for reason 0,
' adds per-row availableQty and note columns that both buttons send. OrderGoodsDt, mainOrderId,
' carrierCode and availabelServiceList are shared across these handlers. intDt must run before the
' first order is shown, because showOrderDetail writes into columns that only intDt creates.
Option Compare Text

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports Kaliko.ImageLibrary
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class prePrintLabel
    ''' <summary>
    ''' One table is reused for every order. intDt creates its columns once, getOrder clears its
    ''' rows, and typeCe adds or removes the two reason-0 columns.
    ''' </summary>
    Dim OrderGoodsDt As New DataTable
    Dim searchOrderId As String
    Dim carrierCode As String
    ''' <summary>
    ''' Holds the rates returned with the order and is the lookup's data source. It is Nothing until
    ''' an order is shown, which is why the lookup's change handler checks it first.
    ''' </summary>
    Dim availabelServiceList As DataTable
    ''' <summary>
    ''' Set from the order data and sent by both printBtn and mppBtn as the order identifier.
    ''' </summary>
    Dim mainOrderId As String
    Dim pnl As DevExpress.XtraBars.Docking.DockPanel

    ''' <summary>
    ''' The availableQty and note columns exist only while reason 0 is selected. They are removed
    ''' before the Select so that choosing reason 0 again does not add a column that already exists.
    ''' </summary>
    Private Sub typeCe_SelectedIndexChanged(sender As Object, e As EventArgs) Handles typeCe.SelectedIndexChanged
        msgCb.Visible = False
        msgBoxTxt.Visible = False
        msgCb.Checked = False
        ' Only availableQty is checked because note is always added and removed along with it.
        If OrderGoodsDt.Columns.Contains("availableQty") Then
            OrderGoodsDt.Columns.Remove("availableQty")
            OrderGoodsDt.Columns.Remove("note")
            goodsGv.Columns("availableQty").Visible = False
            goodsGv.Columns("note").Visible = False
        End If
        Select Case typeCe.SelectedIndex
            Case 0
                OrderGoodsDt.Columns.Add("availableQty")
                OrderGoodsDt.Columns.Add("note")
                msgCb.Visible = True
                msgBoxTxt.Visible = True
                msgCb.Checked = True
                goodsGv.Columns("availableQty").Visible = True
                goodsGv.Columns("note").Visible = True
                ' Seeds each row's available quantity with its still-unsent quantity. For example,
                ' shipQuantity 5 and sentQuantity 2 give expectQty 3, so availableQty starts at 3.
                For Each r As DataRow In OrderGoodsDt.Rows
                    r("availableQty") = r("expectQty")
                Next
            Case 1
            Case 2
        End Select
    End Sub


    ''' <summary>
    ''' Clears the previous order's outputs and rows, then asks the server for the order. If the
    ''' transport status is false, nothing is shown and no message appears.
    ''' </summary>
    Public Function getOrder(ByVal orderId As String, ByVal panel As DevExpress.XtraBars.Docking.DockPanel)
        pnl = panel
        TrackingNumberTxt.Text = ""
        cstTxt.Text = ""
        costTxt.Text = ""
        msgBoxTxt.Text = ""
        OrderGoodsDt.Rows.Clear()
        Dim callalia As New callaliaRequest
        Dim res As New callaliaRequest.Getresponse
        res = callalia.orderProcess(orderId)
        If res.status Then
            Dim json As New Object
            json = CType(JsonConvert.DeserializeObject(res.data), JObject)
            Dim dataJson As New Object
            dataJson = json.item("data")
            ' This is the server's own result flag inside the payload, separate from the
            ' transport-level res.status checked above.
            If json.item("status") = False Then
                MsgBox(json.item("msg").ToString, MsgBoxStyle.Critical)
                Exit Function
            Else
                showOrderDetail(dataJson)
            End If
        End If
    End Function
    ''' <summary>
    ''' obj is the order's data object, read late-bound by key. A missing key would fail when
    ''' .ToString is called on Nothing.
    ''' </summary>
    Public Function showOrderDetail(ByVal obj As Object)
        Dim json As New Object
        json = obj
        mainOrderId = json.item("mainOrderId").ToString
        osTxt.Text = json.item("orderStatusName").ToString
        ' Only orderStatusId "1" offers printBtn. Every other status offers mppBtn and marks the
        ' label as already created.
        If json.item("orderStatusId").ToString <> "1" Then
            printBtn.Visible = False
            mppBtn.Visible = True
            TrackingNumberTxt.Text = "Label Created！"
            costTxt.Text = ""

        Else
            printBtn.Visible = True
            mppBtn.Visible = False
        End If

        ozTxt.Text = json.item("shipping").item("weight").ToString
        LenthTxt.Text = json.item("shipping").item("length").ToString
        heightTxt.Text = json.item("shipping").item("height").ToString
        widthTxt.Text = json.item("shipping").item("width").ToString
        costTxt.Text = json.item("shipping").item("cost").ToString
        ' Setting EditValue to the priority channel raises shipSeviceList_EditValueChanged. When
        ' rates are present, that handler replaces the shipping cost just written to costTxt with
        ' the matching row's ourRate.
        availabelServiceList = JsonConvert.DeserializeObject(Of DataTable)(json.item("rates").ToString)
        shipSeviceList.Properties.DataSource = availabelServiceList
        If Not IsNothing(availabelServiceList) Then
            carrierCode = json.item("shipping").item("priorityChanel").ToString
            shipSeviceList.EditValue = carrierCode
        End If

        Dim curOrderGoodsDt As New DataTable
        ' Copies each server row into the fixed schema built by intDt. The table is not cleared
        ' here, so repeated calls without getOrder would append rows.
        curOrderGoodsDt = JsonConvert.DeserializeObject(Of DataTable)(json.item("orderGoods").ToString)
        For Each r As DataRow In curOrderGoodsDt.Rows
            Dim rr As DataRow = OrderGoodsDt.NewRow
            rr("id") = r("id")
            rr("sku") = r("cleanSku")
            rr("upc") = r("upc")
            rr("enName") = r("enName")

            ' 直接在前端将colorEN 和 size 进行拼接
            If r("size") <> "" Then
                rr("colorEN") = r("colorEN") & "[" & r("size") & "]"
            Else
                rr("colorEN") = r("colorEN")
            End If

            rr("skuNote") = r("skuNote")
            rr("model") = r("model")
            rr("isCustom") = r("isCustom")
            rr("ispack") = r("ispack")
            ' Val treats non-numeric text as 0. With shipQuantity "5" and sentQuantity "2",
            ' expectQty is 3 and hasSent reads "2/5".
            rr("expectQty") = Val(r("shipQuantity").ToString) - Val(r("sentQuantity").ToString)
            rr("sentQuantity") = r("sentQuantity").ToString
            rr("shipQuantity") = r("shipQuantity").ToString
            rr("hasSent") = r("sentQuantity").ToString & "/" & r("shipQuantity").ToString
            rr("inventory") = r("inventory")
            rr("imgPath") = r("imgPath")
            rr("weight") = r("weight")
            rr("locationId") = r("locationId")
            rr("personalization") = r("personalization")
            rr("fromOrderId") = r("fromOrderId")
            OrderGoodsDt.Rows.Add(rr)
        Next
        orderGoodsDgv.DataSource = OrderGoodsDt
        loadImgToDataTable(OrderGoodsDt, "imgPath", "image", parentMdi)
    End Function
    ''' <summary>
    ''' The column-count guard makes repeated calls harmless, so the schema and lookup setup happen
    ''' only on the first call.
    ''' </summary>
    Public Sub intDt()
        If OrderGoodsDt.Columns.Count = 0 Then
            OrderGoodsDt.Columns.Add("id")
            ' Only the image column is given a type, a byte array. Every other column defaults to
            ' String, so numeric values are stored as text.
            OrderGoodsDt.Columns.Add("image", System.Type.GetType("System.Byte[]"))
            OrderGoodsDt.Columns.Add("sku")
            OrderGoodsDt.Columns.Add("upc")
            OrderGoodsDt.Columns.Add("enName")
            OrderGoodsDt.Columns.Add("skuNote")
            OrderGoodsDt.Columns.Add("inventory")
            OrderGoodsDt.Columns.Add("size")
            OrderGoodsDt.Columns.Add("isCustom")
            OrderGoodsDt.Columns.Add("model")
            OrderGoodsDt.Columns.Add("colorEN")
            OrderGoodsDt.Columns.Add("imgPath")
            OrderGoodsDt.Columns.Add("shipQuantity")
            OrderGoodsDt.Columns.Add("locationId")
            OrderGoodsDt.Columns.Add("hasSent")
            OrderGoodsDt.Columns.Add("sentQuantity")
            OrderGoodsDt.Columns.Add("expectQty")
            OrderGoodsDt.Columns.Add("weight")
            OrderGoodsDt.Columns.Add("ProductId")
            OrderGoodsDt.Columns.Add("ispack")
            OrderGoodsDt.Columns.Add("personalization")
            OrderGoodsDt.Columns.Add("fromOrderId")
            ' The lookup's value is carrierId, which is what printBtn sends. Its popup minimum
            ' width is 45% of this form's width.
            shipSeviceList.Properties.ValueMember = "carrierId"
            shipSeviceList.Properties.DisplayMember = "ParcelTypeName"
            shipSeviceList.ShowPopup()
            shipSeviceList.Properties.PopupFormMinSize = New Size(Me.Width * 0.45, 400)
        End If
    End Sub
    Private Sub prePrintLabel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub shipSeviceList_EditValueChanged(sender As Object, e As EventArgs) Handles shipSeviceList.EditValueChanged
        If Not availabelServiceList Is Nothing Then
            If availabelServiceList.Rows.Count > 0 Then
                Try
                    ' With late binding, this indexes the selected row by column name. If no row
                    ' matches the edit value, indexing fails, the catch shows "No rate", and
                    ' carrierCode keeps its previous value.
                    Dim cost As String = shipSeviceList.GetSelectedDataRow("ourRate")
                    costTxt.Text = cost
                Catch ex As Exception
                    costTxt.Text = "No rate"
                    Exit Sub
                End Try
                carrierCode = shipSeviceList.GetSelectedDataRow("carrierId")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reason index 0, 1 and 2 maps to type codes "6", "7" and "5". The handler then passes the
    ''' pack-list choice, package measurements, the carrier-rule flag and the carrier to labelJob
    ''' before createLabel runs.
    ''' </summary>
    Private Sub printBtn_Click(sender As Object, e As EventArgs) Handles printBtn.Click
        Dim lb As New labelJob
        lb.setOrderId(mainOrderId)
        Select Case typeCe.SelectedIndex
            Case -1
                MsgBox("Please select the reason of preprint!", MsgBoxStyle.Critical)
                typeCe.Focus()
                Exit Sub
            Case 0
                lb.setPrePrintType("6")
                Dim jsonDt As New DataTable
                jsonDt.Columns.Add("id")
                jsonDt.Columns.Add("availableQty")
                jsonDt.Columns.Add("note")
                ' Produces a JSON array such as [{"id":"12","availableQty":"3","note":""}], with
                ' one element per goods row.
                For Each r As Object In OrderGoodsDt.Rows
                    Dim newR As DataRow = jsonDt.NewRow
                    newR("id") = r("id")
                    newR("availableQty") = r("availableQty")
                    newR("note") = r("note")
                    jsonDt.Rows.Add(newR)
                Next
                Dim jsonStr As String = JsonConvert.SerializeObject(jsonDt)
                lb.setPrePrintOrderGoods(jsonStr)
            Case 1
                lb.setPrePrintType("7")
            Case 2
                lb.setPrePrintType("5")
        End Select

        '判断是否打packList
        Dim packListStyle As Boolean = packListCheck.Checked
        lb.setPackListStyle(packListStyle)


        'set 包裹信息
        Dim packgeInfo As New Dictionary(Of String, Double)
        ' Each text box value is converted to Double on assignment, so empty or non-numeric text
        ' raises an exception that nothing here catches.
        packgeInfo("length") = LenthTxt.Text
        packgeInfo("height") = heightTxt.Text
        packgeInfo("width") = widthTxt.Text
        packgeInfo("weight") = convertToOz()
        If signCe.Checked = True Then
            ' Signature is sent as -1 when checked and as 0 when not.
            packgeInfo("signature") = -1
        Else
            packgeInfo("signature") = 0
        End If
        Dim setPackgeFlag As Boolean = lb.setPackgeInfo(packgeInfo)
        If setPackgeFlag = False Then
            MsgBox(lb.getErrMsg(), MsgBoxStyle.Critical)
            Exit Sub
        End If
        '判断是否作为新的carrier规则add to carrier rule
        Dim addNewCarrierRule As String
        If carrierSelect.Checked = True Then
            addNewCarrierRule = "1"
        Else
            addNewCarrierRule = "0"
        End If
        lb.setCarrierSelect(addNewCarrierRule)
        'set Carrier
        Dim carrier As New Dictionary(Of String, String)
        ' The carrier is read straight from the lookup's EditValue, not from the carrierCode
        ' field.
        carrier("carrierId") = shipSeviceList.EditValue
        lb.setCarrierInfo(carrier)
        Dim createFlag As Boolean = lb.createLabel
        If createFlag = False Then
            MsgBox(lb.getErrMsg(), MsgBoxStyle.Critical)
            Exit Sub
        Else
            Dim labelStr As String = lb.getLabelInfo()
            Dim labelJson As New Object
            labelJson = CType(JsonConvert.DeserializeObject(labelStr), JObject)
            ' Expects the response to contain label.trackingNumber as an array, of which the first
            ' entry is shown, plus label.rate. A non-zero newCarrierRule triggers an information
            ' message with its text.
            TrackingNumberTxt.Text = labelJson.item("label").item("trackingNumber").item(0)
            cstTxt.Text = " $" & labelJson.item("label").item("rate")
            If labelJson.item("newCarrierRule") <> 0 Then
                MsgBox(labelJson.item("newCarrierRuleMsg"), MsgBoxStyle.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Combines pounds and ounces into total ounces. For example, lbTxt "2" and ozTxt "3.5" give
    ''' 2*16+3.5 = 35.5. An empty ounce box returns 0 even when pounds are filled.
    ''' </summary>
    Private Function convertToOz() As Double
        If ozTxt.Text = "" Then
            Return 0
        Else
            Dim byOzW As Double = ozTxt.Text.Trim
            Dim byPoundW As Integer
            If lbTxt.Text = "" Then
                byPoundW = 0
            Else
                ' Pounds are stored in an Integer, so fractional text is rounded half-to-even;
                ' "2.5" becomes 2.
                byPoundW = lbTxt.Text
            End If
            Dim countW As Double = byPoundW * 16 + byOzW
            Return countW
        End If

    End Function

    ''' <summary>
    ''' Used for orders whose status is not "1". It builds a request with the same reason-to-type
    ''' mapping as printBtn. The integer type codes are stored as strings because the dictionary
    ''' holds String values.
    ''' </summary>
    Private Sub mppBtn_Click(sender As Object, e As EventArgs) Handles mppBtn.Click
        Dim orderData As New Dictionary(Of String, String)
        orderData.Add("action", "changeToElectricLabel")
        orderData.Add("orderId", mainOrderId)
        Select Case typeCe.SelectedIndex
            Case -1
                MsgBox("Please select the reason of preprint!", MsgBoxStyle.Critical)
                typeCe.Focus()
                Exit Sub
            Case 0
                orderData.Add("prePrintType", 6)
                Dim jsonDt As New DataTable
                jsonDt.Columns.Add("id")
                jsonDt.Columns.Add("availableQty")
                jsonDt.Columns.Add("note")
                For Each r As Object In OrderGoodsDt.Rows
                    Dim newR As DataRow = jsonDt.NewRow
                    newR("id") = r("id")
                    newR("availableQty") = r("availableQty")
                    newR("note") = r("note")
                    jsonDt.Rows.Add(newR)
                Next
                Dim jsonStr As String = JsonConvert.SerializeObject(jsonDt)
                orderData.Add("prePrintGoods", jsonStr)
            Case 1
                orderData.Add("prePrintType", 7)
            Case 2
                orderData.Add("prePrintType", 5)
        End Select
        Dim res As New callaliaRequest.Getresponse
        Dim callalia As New callaliaRequest
        res = callalia.sendRequest(orderData, "changeToElectricLabel")
        ' res.status reflects the transport outcome, reported with res.msg. The payload's status
        ' is the server's verdict.
        If res.status = True Then
            Dim json As New Object
            json = CType(JsonConvert.DeserializeObject(res.data), JObject)
            If json.item("status") = False Then
                MsgBox(json.Item("msg").ToString, MsgBoxStyle.Critical)
            Else
                If json.item("status") = True Then
                    ' Only reason 0 shows the discard warning. A successful request for reason 1
                    ' or 2 shows nothing.
                    Select Case typeCe.SelectedIndex
                        Case 0
                            warningTxt.Text = "Please discard Shipping label!"
                            warningPnl.Show()
                    End Select

                Else
                    MsgBox(json.Item("msg").ToString, MsgBoxStyle.Critical)
                End If
            End If
        Else
            MsgBox(res.msg, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub warningImg_Click(sender As Object, e As EventArgs) Handles warningImg.Click
        ' The form is hidden, not closed, so its tables and fields survive until the next getOrder
        ' call resets them.
        Me.Hide()
    End Sub

    Private Sub PanelControl1_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl1.Paint

    End Sub

    Private Sub oIdTxt_TextChanged(sender As Object, e As EventArgs) Handles oIdTxt.TextChanged

    End Sub
End Class
