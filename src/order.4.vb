' Loads one order from a remote request into the order detail panel and fills the form's labels,
' grids, icons and status colours from the returned JSON. loadOrder first resets the custom-print
' controls. It then calls request.orderProcess(oId) and keeps the "data" object in orderInfoOb,
' which every later read uses. It copies the order goods into orderItemsListDt and fulfillListDt,
' and fills customInfoDt, sellerNoteDt and shippingLog for the grids. Finally it starts background
' threads for the product images. Option Compare Text makes every string comparison in the file
' case-insensitive, including the status-name match and the main-order-id check.
Option Compare Text

Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports Spire.Pdf
Imports System.Threading
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports System.Drawing.Imaging
Imports DevExpress.Spreadsheet
Imports zxing
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Imports DevExpress.XtraBars.Navigation
Imports System.Linq.Expressions
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class order
    Inherits DevExpress.XtraEditors.XtraForm
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Load Order Info"

    ''' <summary>
    ''' Reads the order id from oId and writes its results into form controls and shared fields such
    ''' as orderInfoOb, ActiveOrderStatus, ActiveOrderId, mainOrderId, storeId and orgPkg; returns
    ''' early on an empty id, a failed request, a server-side error status or empty order goods.
    ''' </summary>
    Sub loadOrder()
        Try
            ' Stops an image-loading thread still running from the previously loaded order; any
            ' exception is swallowed, including the NullReferenceException raised when urlThread
            ' has never been assigned.
            If urlThread.IsAlive = True Then urlThread.Abort()
        Catch ex As Exception

        End Try
        ' These resets run before the oId check, so even with no order selected the custom preview
        ' images are cleared, the copy count goes back to 1 and printing is re-enabled.
        finalImage = Nothing
        customOrignalImgPe.Image = Nothing
        customPreImg.Image = Nothing
        Label75.Text = ""
        CustomTextInfoTxt1.Text = ""
        customitemNameTxt.Text = ""
        customItemQtyTxt.Text = ""
        retryPaymentBtn.Visible = False
        customYcopyNumTxt.Text = 1
        cutomBottomSepratorCk.Checked = False
        printBtn.Enabled = True

        ' An empty id stops here, after the resets but before the detail panel is shown.
        If oId = "" Then Exit Sub
        orderDetailPanel.Width = My.Settings.orderdeitalWidth
        orderDetailPanel.Show()
        OrderLoading.Show()
        orderDetailPanel.BringToFront()
        OrderLoading.Text = "Loading order ..........."
        ' Lets the "Loading order" text paint before the request blocks the UI thread.
        Application.DoEvents()
        clearRightPanel()

        ResidentialImg.Image = Nothing
        Dim request As New callaliaRequest
        Dim response As New callaliaRequest.Getresponse
        ' response.status reports whether the request itself succeeded; the JSON body carries its
        ' own status flag, which is checked separately below.
        response = request.orderProcess(oId)
        If response.status Then
            Dim j = New Object
            Dim orderInfo As String
            ' The body is an object with status, msg and data; orderInfoOb takes the data part
            ' before the status flag is examined.
            j = CType(JsonConvert.DeserializeObject(response.data), JObject)
            orderInfoOb = j.Item("data")
            ' A server-side failure shows the server's message and hides both the panel and the
            ' loading label.
            If j.Item("status") = False Then
                MsgBox(j.Item("msg").ToString, MsgBoxStyle.Critical)
                orderDetailPanel.Hide()
                OrderLoading.Visible = False
                Exit Sub
            End If
            ' Relies on implicit conversion of the string count to Integer.
            Dim sellerNoteCount As Integer = orderInfoOb.Item("orderNotes").Item("sellerNoteCount").ToString
            GroupControl11.Text = sellerNoteCount & " Order Note"
            Dim sellerNoteStr As String = orderInfoOb.Item("orderNotes").Item("sellerNotes").ToString
            sellerNoteDt = JsonConvert.DeserializeObject(Of DataTable)(sellerNoteStr)
            Dim customInfoStr As String = orderInfoOb.Item("extraCusInfo").ToString
            customInfoDt = JsonConvert.DeserializeObject(Of DataTable)(customInfoStr)
            Dim carrierRes As String = orderInfoOb.Item("rates").ToString
            Dim rateDt As DataTable = JsonConvert.DeserializeObject(Of DataTable)(carrierRes)
            ' Copies each returned rate into the first carrierList row whose id matches carrierId,
            ' so the carrier lookup can show current prices; rates for carriers missing from
            ' carrierList are ignored.
            For Each row As DataRow In rateDt.Rows
                Dim rowList() = carrierList.Select("id='" & row("carrierId").ToString & "'")
                If rowList.Count > 0 Then rowList(0)("rate") = row("ourRate")

            Next
            ' Added empty here and filled after the line items are built, from the matching item's
            ' quantity.
            customInfoDt.Columns.Add("orderQuantity")

            ' The latest note is read from row index sellerNoteCount - 1, so the count is expected
            ' to equal the number of rows in the notes table; for example, a count of 3 reads row
            ' 2.
            If sellerNoteCount > 0 Then
                sellerOrderNoteDgv.DataSource = sellerNoteDt
                GroupControl11.ForeColor = Color.Red
                Dim orderStr As String
                If sellerNoteCount < 1 Then
                    orderStr = ""
                Else
                    orderStr = "oId:" & sellerNoteDt.Rows(sellerNoteCount - 1)("orderId").ToString.Trim & "     "
                End If
                Dim noteStr As String = sellerNoteDt.Rows(sellerNoteCount - 1)("note").ToString
                Dim operateName As String = sellerNoteDt.Rows(sellerNoteCount - 1)("operator").ToString
                Dim notedate As String = sellerNoteDt.Rows(sellerNoteCount - 1)("creationDate").ToString
                SellerOrderNoteTxt.Text = orderStr & vbCrLf & noteStr
                Label55.Text = operateName & "(" & notedate & ")"
            Else
                GroupControl11.ForeColor = Color.Black
            End If

            Dim relationOrderDt As New DataTable
            relationOrderDt = JsonConvert.DeserializeObject(Of DataTable)(orderInfoOb.Item("relationOrderInfo").ToString)
            ThisStoreName = orderInfoOb.Item("storeName").ToString
            storeId = orderInfoOb.Item("soldStoreId").ToString
            orderDetaiGroupbox.Text = "Sold by:" & ThisStoreName & "(" & storeId & ")"
            mainOrderId = orderInfoOb.Item("mainOrderId").ToString
            SplitMainOrderIDTxt.Text = mainOrderId
            ' addressType 1 shows the home icon and 0 the office icon; Val turns non-numeric or
            ' empty text into 0, so such values also show the office icon; any other number shows
            ' the error icon.
            If Val(orderInfoOb.Item("buyerAddress").Item("addressType").ToString) = 1 Then
                ResidentialImg.Image = My.Resources.home_32x32
            ElseIf Val(orderInfoOb.Item("buyerAddress").item("addressType").ToString) = 0 Then
                ResidentialImg.Image = My.Resources.office_32x32
            Else
                ResidentialImg.Image = My.Resources.error_32x32
            End If

            ' Status 2 disables the expedite icon; every other status enables both expedite and
            ' hold.
            ActiveOrderStatus = orderInfoOb.Item("orderStatusId").ToString
            If ActiveOrderStatus = 2 Then
                expediteIcon.Enabled = False
            Else
                expediteIcon.Enabled = True
                holdOrderBtn.Enabled = True
            End If
            ' orderString is a comma-separated list of merged order ids, for example "A1,A2"; rows
            ' in orderDt for these ids whose genericStatusId differs from the loaded status are
            ' flagged hide = 1, and rows with a null status are left alone.
            ActiveOrderId = orderInfoOb.Item("orderString").ToString
            Dim orderArray As String() = Split(ActiveOrderId, ",")
            If orderDt.Rows.Count > 0 Then
                For Each order As String In orderArray
                    Dim rowlist() = orderDt.Select("orderId='" & order & "'")
                    If rowlist.Count > 0 Then
                        If Not IsDBNull(rowlist(0)("genericStatusId")) Then
                            If Not Val(rowlist(0)("genericStatusId")) = ActiveOrderStatus Then
                                rowlist(0).Item("hide") = 1
                            End If
                        End If
                    End If
                Next
            End If

            innerOidTxtEdit.Text = ActiveOrderId
            orderDetailPage.Caption = " Order Information(" & ActiveOrderId & ")"
            Dim list As String() = ActiveOrderId.Split(",")
            ' Splitting is offered only when more than one order id is merged into this order.
            If list.Count > 1 Then
                splitOrderBtn.Enabled = True
            Else
                splitOrderBtn.Enabled = False
            End If
            ' Every merged id goes into the revise, note and return lists; the demerge list
            ' excludes the main order id, compared case-insensitively.
            For Each orderNo As String In list
                reviseOrderIdList.Items.Add(orderNo)
                noteOrderIdList.Items.Add(orderNo)
                returnOrderIdList.Items.Add(orderNo)
                If orderNo <> mainOrderId Then demergeList.Items.Add(orderNo)
            Next
            rorderId.Text = orderInfoOb.Item("orderSnString").ToString
            ' Status "3" highlights the buyer note in pink.
            If orderInfoOb.Item("orderStatusId").ToString = "3" Then
                OrderNotME.BackColor = Color.LightPink
            Else
                OrderNotME.BackColor = Color.Transparent
            End If
            ' The buyer note stores line breaks as the marker "&vbcrlf", which is turned back into
            ' CR LF for display.
            OrderNotME.Text = orderInfoOb.Item("orderNotes").Item("buyerNote").ToString.Replace("&vbcrlf", vbCrLf)
            Dim serviceCode As String = orderInfoOb.Item("shippingServiceCode").ToString
            serviceReuqestTxt.Text = serviceCode
            shipipngCostTxt.Text = orderInfoOb.Item("deliveryCost").ToString
            totalAmountTxt.Text = orderInfoOb.Item("totalAmount").ToString
            taxAmountTxt.Text = orderInfoOb.Item("tax").ToString
            ' Comparing the cost string with 8 converts it to a number; for example, "12.5" is
            ' above 8 and triggers the paid-shipping message.
            If IsNumeric(orderInfoOb.Item("deliveryCost")) Then
                If orderInfoOb.Item("deliveryCost").ToString > 8 Then
                    MsgBox("Shipping fee paid" & orderInfoOb.Item("deliveryCost").ToString, MsgBoxStyle.Information)
                End If
            End If
            requestLabel.Text = "Buyer Request:" & orderInfoOb.Item("shippingServiceCode").ToString
            ' A quoteStatus of -1 shows the quote message in dark red; any other value hides it.
            If orderInfoOb.Item("shipping").item("quoteStatus") = -1 Then
                serviceDetailTxt.Visible = True
                serviceDetailTxt.Text = orderInfoOb.Item("shipping").item("quoteMsg")
                serviceDetailTxt.ForeColor = Color.DarkRed
            Else
                serviceDetailTxt.Visible = False
            End If
            RpaymentDate.Text = orderInfoOb.Item("paymentDate").ToString
            ' The note and availableQty columns are hidden by default and shown again only for
            ' status "6".
            GridView4.Columns("note").Visible = False
            GridView4.Columns("availableQty").Visible = False
            ' Each status code sets its own label colours; status "4" only shows the retry-payment
            ' button and keeps whatever colours the label already has.
            Select Case orderInfoOb.Item("orderStatusId").ToString
                Case "1"
                    RgenericStatusName.BackColor = Color.Green
                    RgenericStatusName.ForeColor = Color.Black
                Case "2"
                    RgenericStatusName.BackColor = Color.Red
                    RgenericStatusName.ForeColor = Color.White
                Case "3"
                    RgenericStatusName.BackColor = Color.LightCyan
                    RgenericStatusName.ForeColor = Color.Red
                Case "4"
                    retryPaymentBtn.Visible = True
                Case "6"
                    RgenericStatusName.BackColor = Color.Yellow
                    RgenericStatusName.ForeColor = Color.Red
                    GridView4.Columns("note").Visible = True
                    GridView4.Columns("availableQty").Visible = True
                Case "7"
                    RgenericStatusName.BackColor = Color.OrangeRed
                    RgenericStatusName.ForeColor = Color.White
                Case "8"
                    RgenericStatusName.BackColor = Color.DarkOliveGreen
                    RgenericStatusName.ForeColor = Color.White
                Case Else
                    RgenericStatusName.BackColor = Color.Transparent
                    RgenericStatusName.ForeColor = Color.Black
            End Select

            ' cashConfirmed 0 hides the button, 1 shows it disabled and 2 shows it enabled; any
            ' other value leaves the button as it was.
            Select Case orderInfoOb.Item("cashConfirmed").ToString
                Case 0
                    cashReceivedBtn.Visible = False
                    cashReceivedBtn.Enabled = False
                Case 1
                    cashReceivedBtn.Visible = True
                    cashReceivedBtn.Enabled = False
                Case 2
                    cashReceivedBtn.Visible = True
                    cashReceivedBtn.Enabled = True


            End Select
            ' Builds suffix tags for the status name: expedite "1" adds " [Expedite]", and onHold
            ' "1" adds " [onHold]" and also fills the hold text with reason, note, user and time.
            Dim colorStr As New StringBuilder
            If orderInfoOb.Item("expedite").ToString = 1 Then
                colorStr.Append(" [Expedite]")
            End If
            If orderInfoOb.Item("onHold").ToString = 1 Then
                holdTxt.Visible = True
                holdTxt.Text = orderInfoOb.Item("holdReason").ToString & "   Note:" & orderInfoOb.Item("holdNote").ToString & "    HoldBy:" & orderInfoOb.Item("holdBy").ToString & "   Time:" & orderInfoOb.Item("holdTime").ToString
                colorStr.Append(" [onHold]")
            Else
                holdTxt.Visible = False
                holdTxt.Text = ""
            End If
            RgenericStatusName.Text = orderInfoOb.Item("orderStatusName").ToString & colorStr.ToString
            ' This override matches only when no tag was appended, because any suffix makes the
            ' text differ from the plain name.
            If RgenericStatusName.Text = "Pending & Awaiting shipment" Then

                RgenericStatusName.BackColor = Color.Yellow

            End If
            ' The addressChanged string is converted to Boolean; when true, the old address is
            ' shown and the new-address box shrinks to 61 to make room, otherwise it takes the
            ' full 118.
            If orderInfoOb.Item("verification").item("addressChanged").ToString Then
                oldAddr.Visible = True
                Label23.Visible = True
                oldAddr.Text = orderInfoOb.Item("verification").item("oldAddress").ToString
                NewAddrMe.Height = 61
            Else

                NewAddrMe.Height = 118
                oldAddr.Visible = False
                Label23.Visible = False
            End If
            countryCode = orderInfoOb.Item("buyerAddress").Item("countryCode").ToString
            ' Formats the address as line1, three spaces, line2, then city, state and postal code,
            ' then the country code in brackets, for example "1 Main St   Apt 2,Springfield,IL
            ' 62701    [US]".
            NewAddrMe.Text = orderInfoOb.Item("buyerAddress").Item("addressLine1").ToString & "   " & orderInfoOb.Item("buyerAddress").Item("addressLine2").ToString & "," & orderInfoOb.Item("buyerAddress").Item("city").ToString & "," & orderInfoOb.Item("buyerAddress").Item("stateOrProvince").ToString & " " & orderInfoOb.Item("buyerAddress").Item("postalCode").ToString & "    [" & orderInfoOb.Item("buyerAddress").Item("countryCode").ToString & "]"

            RcreationDate.Text = orderInfoOb.Item("creationDate").ToString
            Rusername.Text = orderInfoOb.Item("userName").ToString
            RnameTxt.Text = orderInfoOb.Item("buyerAddress").item("fullName").ToString
            phoneTxt.Text = orderInfoOb.Item("buyerAddress").item("phoneNumber").ToString
            emailTxt.Text = orderInfoOb.Item("buyerAddress").item("email").ToString
            RecordIdTxt.Text = orderInfoOb.Item("salesRecordReference").ToString

            ' A positive unread count loads the last message's id, body and date with its time
            ' difference; otherwise messageId is cleared and the group shows "No conversation".
            Dim unReadCount As String = orderInfoOb.Item("platformMsg").item("msgCount").ToString
            If Val(unReadCount) > 0 Then
                messageId = orderInfoOb.Item("platformMsg").Item("lastMsg").Item("msgId").ToString
                lastMessageTxt.Text = orderInfoOb.Item("platformMsg").item("lastMsg").Item("body").ToString
                MsgInfoLabel.Text = orderInfoOb.Item("platformMsg").item("lastMsg").Item("msgDate").ToString & "    [" & orderInfoOb.Item("platformMsg").item("lastMsg").Item("timeDiff").ToString & "]"
                GroupControl10.Text = unReadCount & "Msgs"
            Else
                messageId = ""
                GroupControl10.Text = "No conversation"
            End If

            ' Visibility of the message area depends only on whether the message text box is
            ' empty.
            If lastMessageTxt.Text = "" Then

                MsgInfoLabel.Visible = False
                lastMessageTxt.Visible = False
            Else
                MsgInfoLabel.Visible = True
                lastMessageTxt.Visible = True
            End If
            ' A verified package enables the icon and attaches a tooltip whose content is the
            ' verification note.
            If orderInfoOb.Item("verifiedPackage") = 1 Then
                verifiedImg.Enabled = True
                Dim superToolTip1 As New DevExpress.Utils.SuperToolTip

                ' Call setup on the SuperToolTip object and pass the parameters thatwere set.

                Dim args As New SuperToolTipSetupArgs()

                args.Title.Text = "Package demension note:"

                args.Contents.Text = orderInfoOb.Item("verification").item("note")
                args.ShowFooterSeparator = True
                superToolTip1.Setup(args)
                verifiedImg.SuperTip = superToolTip1
            Else

                verifiedImg.Enabled = False
            End If
            ' Each verification check (address, goods, inventory, shipping) shows the apply icon
            ' for status 0 and the error icon for any other value, with the reason text shown
            ' beside it.
            If orderInfoOb.Item("verification").item("addressStatus").ToString = 0 Then
                Me.AddressVeriImg.Image = My.Resources.apply_32x32
            Else
                Me.AddressVeriImg.Image = My.Resources.error_32x32
            End If
            LabelControl14.Text = orderInfoOb.Item("verification").item("addressReason").ToString


            If orderInfoOb.Item("verification").item("goodsStatus").ToString = 0 Then
                goodsVeriImg.Image = My.Resources.apply_32x32
            Else
                goodsVeriImg.Image = My.Resources.error_32x32
            End If
            Label22.Text = orderInfoOb.Item("verification").item("gvReason").ToString


            If orderInfoOb.Item("verification").item("inventoryStatus").ToString = 0 Then
                IventoryVerifyImg.Image = My.Resources.apply_32x32
            Else
                IventoryVerifyImg.Image = My.Resources.error_32x32
            End If
            ivmsg.Text = orderInfoOb.Item("verification").item("ivReason").ToString

            ' The orderFiles JSON string goes to the file control keyed by the main order id;
            ' Cases1 receives the whole orderInfoOb and a reference to this form.
            Dim fileStr As String = orderInfoOb.Item("orderFiles").ToString
            OrderFile1.displayFiles(mainOrderId, fileStr)


            Cases1.setOrderId(mainOrderId)
            Cases1.setData(orderInfoOb, Me)

            ' Only a shipping status of 0 loads the package: each dimension is converted with CDbl
            ' into its text box and then read back into orgPkg, which holds the dimensions as
            ' loaded; loadedOrderStatus is set only in this branch.
            If orderInfoOb.Item("verification").item("shippingStatus").ToString = 0 Then
                shippingVeriImg.Image = My.Resources.apply_32x32
                ozTxt.Text = orderInfoOb.Item("shipping").item("weight").ToString
                LenthTxt.Text = CDbl(orderInfoOb.Item("shipping").item("length").ToString)
                widthTxt.Text = CDbl(orderInfoOb.Item("shipping").item("width").ToString)
                heightTxt.Text = CDbl(orderInfoOb.Item("shipping").item("height").ToString)
                loadedOrderStatus = True
                orgPkg.height = CDbl(heightTxt.Text)
                orgPkg.width = CDbl(widthTxt.Text)
                orgPkg.length = CDbl(LenthTxt.Text)
                orgPkg.weight = CDbl(ozTxt.Text)
                ShippingCostlabel.Text = orderInfoOb.Item("shipping").item("cost").ToString & "$"
                Dim carrierChanelId As String = orderInfoOb.Item("shipping").item("priorityChanel").ToString

                Label75.Text = orderInfoOb.Item("shipping").item("priorityChanel").ToString
                cutomPrePrintCb.Text = "PrePrint for " & orderInfoOb.Item("shipping").item("cost").ToString & "$"

                ' Selects the priority channel in the carrier lookup and passes that channel's
                ' index in the lookup to TypeDisplay.
                CarrierListLookUp.EditValue = carrierChanelId
                Dim chanelIndex As Integer = CarrierListLookUp.Properties.GetIndexByKeyValue(carrierChanelId)
                TypeDisplay(chanelIndex)

            Else
                shippingVeriImg.Image = My.Resources.error_32x32
            End If
            shippingLabel.Text = orderInfoOb.Item("verification").item("svResaon").ToString
            Dim shipmentsStr As String = orderInfoOb.Item("shipments").ToString

            ' With no shipments the order log fills the area and the fulfillment grid is hidden;
            ' otherwise the order log docks left beside the fulfillment log.
            If shipmentsStr = "" Then
                orderLogGrid.Dock = DockStyle.Fill
                fulfillmentLogGC.Visible = False
            Else
                shippingLog = JsonConvert.DeserializeObject(Of DataTable)(shipmentsStr)
                orderLogGrid.Dock = DockStyle.Left
                fulfillmentLogGC.DataSource = shippingLog
                fulfillmentLogGC.Visible = True
            End If


            ' Log parsing is wrapped in Try so that malformed logs leave the grid untouched
            ' without stopping the rest of the load.
            Try
                Dim logStr As String = orderInfoOb.Item("orderLogs").ToString

                Dim LogDT As New DataTable
                LogDT = JsonConvert.DeserializeObject(Of DataTable)(logStr)
                orderLogGrid.DataSource = LogDT

            Catch ex As Exception

            End Try


            Dim orderItemsStr As String = orderInfoOb.Item("orderGoods").ToString
            ' An empty goods string shows an error and ends loading here, before the item tables
            ' and image threads.
            If orderItemsStr = "" Then
                MsgBox("can not find order goods info!Please contact administrator!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Dim orderItems As New DataTable
            orderItems = JsonConvert.DeserializeObject(Of DataTable)(orderItemsStr)

            ' Each goods row is copied into orderItemsListDt, with quantity taken from
            ' orderQuantity and fromOid from fromOrderId; indata False sets backcolor 1, True also
            ' adds a fulfillment row and sets backcolor 0, and a null indata sets neither.
            For Each itemRow As DataRow In orderItems.Rows
                Dim newRow As DataRow = orderItemsListDt.NewRow
                newRow("id") = itemRow("id")
                newRow("lineItemId") = itemRow("lineItemId")
                newRow("legacyItemId") = itemRow("legacyItemId")
                newRow("legacyVariationId") = itemRow("legacyVariationId")
                newRow("imageUrl") = itemRow("imageUrl")
                newRow("itemWebUrl") = itemRow("itemWebUrl")
                newRow("attrName") = itemRow("attrName")
                newRow("pack") = itemRow("pack")
                newRow("sku") = itemRow("sku")
                newRow("title") = itemRow("title")
                newRow("quantity") = itemRow("orderQuantity")
                newRow("title") = itemRow("title")
                newRow("lineItemCost") = itemRow("lineItemCost")
                newRow("lineDiscount") = itemRow("lineDiscount")
                newRow("tax") = itemRow("tax")
                newRow("fromOid") = itemRow("fromOrderId")
                newRow("total") = itemRow("total")
                newRow("note") = itemRow("note")
                If Not IsDBNull(itemRow("indata")) Then
                    If itemRow("indata") = False Then
                        newRow("backcolor") = 1
                    Else
                        Dim newFulfillItem As DataRow = fulfillListDt.NewRow
                        newFulfillItem("id") = itemRow("id")
                        newFulfillItem("sku") = itemRow("cleanSku")
                        newFulfillItem("enName") = itemRow("enName")
                        ' A non-empty size is appended in brackets to the colour, for example
                        ' "Red[XL]".
                        If itemRow("size") <> "" Then
                            newFulfillItem("colorEN") = itemRow("colorEN") & "[" & itemRow("size") & "]"
                        Else
                            newFulfillItem("colorEN") = itemRow("colorEN")
                        End If

                        newFulfillItem("skuNote") = itemRow("skuNote")
                        newFulfillItem("model") = itemRow("model")
                        newFulfillItem("isCustom") = itemRow("isCustom")
                        newFulfillItem("ispack") = itemRow("ispack")
                        ' Remaining quantity is ship minus sent, with Val giving 0 for empty text;
                        ' for example, ship 5 and sent 2 give expectQty 3 and hasSent "2/5".
                        newFulfillItem("expectQty") = Val(itemRow("shipQuantity").ToString) - Val(itemRow("sentQuantity").ToString)
                        newFulfillItem("sentQuantity") = itemRow("sentQuantity").ToString
                        newFulfillItem("shipQuantity") = itemRow("shipQuantity").ToString
                        newFulfillItem("hasSent") = itemRow("sentQuantity").ToString & "/" & itemRow("shipQuantity").ToString
                        newFulfillItem("inventory") = itemRow("inventory")
                        newFulfillItem("imgPath") = itemRow("imgPath")
                        newFulfillItem("weight") = itemRow("weight")
                        newFulfillItem("personalization") = itemRow("personalization")
                        newFulfillItem("fromOrderId") = itemRow("fromOrderId")
                        newFulfillItem("lineItemId") = itemRow("lineItemId")
                        newFulfillItem("note") = itemRow("note")
                        newFulfillItem("availableQty") = itemRow("availableQty")
                        fulfillListDt.Rows.Add(newFulfillItem)

                        newRow("backcolor") = 0
                    End If
                End If

                orderItemsListDt.Rows.Add(newRow)

            Next

            Dim feedbackCount As Integer = orderInfoOb.Item("FeedbackCount").ToString
            Dim negativeCount As Integer = orderInfoOb.Item("negativeFeedback").ToString
            ' With reviews present, any negative count switches to the negative icon and text such
            ' as "1/3Negative"; otherwise the text reads "3 Reviews".
            If feedbackCount > 0 Then
                feedbackBtn.Visible = True
                feedbackDt = JsonConvert.DeserializeObject(Of DataTable)(orderInfoOb.Item("feedbacks").ToString)

                If negativeCount > 0 Then
                    feedbackBtn.Image = My.Resources.negative
                    feedbackBtn.Text = negativeCount & "/" & feedbackCount & "Negative"
                Else
                    feedbackBtn.Image = My.Resources.positive
                    feedbackBtn.Text = feedbackCount & " Reviews"
                End If

            Else
                feedbackBtn.Visible = False
                feedbackBtn.Text = "No Reviews"
            End If

            ' Fills each customisation row's orderQuantity from the first order item whose
            ' lineItemId equals its orderItemId; rows with no match keep a null quantity.
            For Each customRow As DataRow In customInfoDt.Rows
                Dim numRowList() = orderItemsListDt.Select("lineItemId='" & customRow("orderItemId") & "'")
                If numRowList.Count > 0 Then
                    customRow("orderQuantity") = numRowList(0)("Quantity")

                End If

            Next
            customInfoGc.DataSource = customInfoDt
            ' The customization tab exists only when there are custom rows; the total counts each
            ' distinct orderItemId once, because several custom rows can share one item. For
            ' example, two rows for item X with quantity 2 and one row for Y with quantity 1 give
            ' "Items Count:2,Total Quantity:3".
            If customInfoDt.Rows.Count > 0 Then
                TabPane1.Pages.Add(customizationPage)
                Dim itemIdList As IEnumerable(Of String) = (From row In customInfoDt
                                                            Select row.Field(Of String)("orderItemId")).Distinct()
                Dim totalItems As Integer
                For Each itemId As String In itemIdList
                    Dim rows() As DataRow = customInfoDt.Select("orderItemId='" & itemId & "'")
                    totalItems = totalItems + CType(rows(0).Item("orderQuantity"), Integer)
                Next
                summaryTxt.Text = "Items Count:" & itemIdList.Count & ",Total Quantity:" & totalItems

                ' When the tab is visible, the first row's item becomes current and loadCustomInfo
                ' renders it.
                If customizationPage.Visible Then
                    currentOrderItemId = customInfoDt.Rows(0)("orderItemId")
                    loadCustomInfo()
                End If
            Else
                TabPane1.Pages.Remove(customizationPage)
            End If

            CarrierListLookUp.Focus()

            OrderLoading.Text = "Loading product Images ..........."
            Application.DoEvents()

            ' Images load on two background threads; urlThread is kept in a field so the next
            ' loadOrder can abort it, while the local-image thread is not tracked.
            urlThread = New Thread(Sub() loadThroughurl())
            urlThread.Start()

            Dim loadimgthread1 As Thread = New Thread(AddressOf loadlocalimg)
            loadimgthread1.Start()

        Else
            ' A failed request shows its message and leaves the loading label as it is.
            MsgBox(response.msg, MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The loading label is hidden only when loading reaches this point.
        OrderLoading.Visible = False
    End Sub

#End Region

End Class
