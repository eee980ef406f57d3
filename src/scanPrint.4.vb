' Fills the scanPrint form from one late-bound server response. The response must have a true
' "status" before anything is shown. In list mode (singleOrder False), the "data" node also
' carries the paged order list, page counters and today's totals, and the order itself is nested
' under "firstOrderInfo". In single mode, "data" is the order itself. The order's address, notes,
' rates, goods, feedback, shipments, logs and case panel are then loaded in turn. Goods are
' appended to the form-level OrderGoodsDt, and images load on a new thread only after the grids
' are bound. Option Compare Text makes every string "=" and "<>" here case-insensitive.
Option Compare Text

Imports DevExpress.XtraEditors
Imports System.Net.Http
Imports Newtonsoft
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports System.Management
Imports System.Threading
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports Kaliko.ImageLibrary
Imports System.ComponentModel
Imports HtmlAgilityPack
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Web.WebView2.Core
Imports System.Web
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Utils
Imports DevExpress.Data.Filtering
Imports CallaLia.Helpers.Models
Imports CallaLia.UI.Models
Imports CallaLia.Helpers

Partial Public Class scanPrint
    Inherits DevExpress.XtraEditors.XtraForm


    '################------------------ load order info -----------------##########################
    '##############################################################################################
    Private Function loadOrderInfo(ByVal ob As Object, ByVal singleOrder As Boolean)
        ' ob is read through late binding, so each item lookup and comparison is resolved at run
        ' time. A false status goes straight to the error branch at the bottom.
        If ob.item("status") = True Then
            ' The success sound plays only when the form's beep flag is on. Any playback exception
            ' is swallowed so that sound problems never stop the order from loading.
            If beep = True Then
                Try
                    My.Computer.Audio.Play(My.Resources.oksound, AudioPlayMode.Background)
                Catch ex As Exception
                End Try
            End If
            Dim orderString As String
            Dim od As Object
            If singleOrder = False Then
                ' The empty table created here is replaced at once by the table deserialized from
                ' the "orderList" JSON array.
                orderIdListDt = New DataTable()
                orderIdListDt = JsonConvert.DeserializeObject(Of DataTable)(ob.item("data").item("orderList").ToString)
                od = ob.item("data").item("firstOrderInfo")

                ' Adds a Boolean "checkbox" column that defaults to False, so every listed order
                ' starts with an unchecked selection cell in the orderIdList grid bound near the
                ' end.
                Dim orderIdListDtNewCol As New DataColumn
                With orderIdListDtNewCol
                    .DataType = System.Type.GetType("System.Boolean")
                    .ColumnName = "checkbox"
                    .DefaultValue = False
                End With
                orderIdListDt.Columns.Add(orderIdListDtNewCol)


                GroupControl4.Text = "Today: Printed " & ob.item("data").item("today") & " labels！Total:" & ob.item("data").item("total")

                ' The page counters come from the "page" node; for example, page 2 of 5 shows
                ' "2/5" in PageStr.
                PageId = ob.item("data").item("page").item("page")
                PageCount = ob.item("data").item("page").item("pageCount")
                PageStr.Text = CStr(PageId) & "/" & CStr(PageCount)
                TxtPageSize.Text = ob.item("data").item("page").item("pageSize")
            Else
                od = ob.item("data")
            End If

            ' Only a verifiedPackage value of 1 enables the icon and attaches a tooltip holding
            ' the package note. Any other value disables the icon and leaves any earlier SuperTip
            ' in place.
            If od.item("verifiedPackage") = 1 Then
                verifiedImg.Enabled = True
                Dim toolTip1 As New DevExpress.Utils.SuperToolTip
                Dim toolTipTitleItem1 As New DevExpress.Utils.SuperToolTipSetupArgs

                toolTipTitleItem1.Title.Text = "Package demension note:"
                toolTipTitleItem1.Contents.Text = od.item("verifiedPackageNote")
                toolTipTitleItem1.ShowFooterSeparator = True
                toolTip1.Setup(toolTipTitleItem1)


                verifiedImg.SuperTip = toolTip1
            Else
                verifiedImg.Enabled = False
            End If


            orderString = od.item("orderString")
            MainOrderId = od.item("mainOrderId")
            orderIdTxt.Text = orderString
            orderIdsTxt.Text = od.item("orderSnString")

            ' The address lines are joined with carriage returns (Chr(13)), and the last line is
            ' built as "city,state postal".
            addrTxt.Text = od.item("buyerAddress").item("addressLine1") & Chr(13) & od.item("buyerAddress").item("addressLine2") & Chr(13) & od.item("buyerAddress").item("city") & "," & od.item("buyerAddress").item("stateOrProvince") & " " & od.item("buyerAddress").item("postalCode")


            buyerNameTxt.Text = od.item("buyerAddress").item("fullName")
            userNameTxt.Text = od.item("userName")
            buyerPhoneTxt.Text = od.item("buyerAddress").item("phoneNumber")
            countryCodeTxt.Text = od.item("buyerAddress").item("countryCode")
            shippingFeeTxt.Text = od.item("deliveryCost").ToString

            lastMessageTxt.Text = od.item("platformMsg").item("lastMsg").item("body").ToString
            ' The date is followed by the server's timeDiff text in parentheses, giving text of
            ' the form "date( diff )".
            lastMessageDate.Text = od.item("platformMsg").item("lastMsg").item("msgDate").ToString & "( " & od.item("platformMsg").item("lastMsg").item("timeDiff").ToString & " )"
            ' A quoteStatus of -1 shows the quote message in dark red. Any other status only turns
            ' the text white and keeps whatever text the box already had.
            If od.Item("shipping").item("quoteStatus") = -1 Then
                serviceDetailTxt.Text = od.Item("shipping").item("quoteMsg")
                serviceDetailTxt.ForeColor = Color.DarkRed
            Else
                serviceDetailTxt.ForeColor = Color.White
            End If


            ' A database-null shippingServiceCode shows a green "N/A". Otherwise the code is
            ' shown, but the green colour is not reset.
            If IsDBNull(od.item("shippingServiceCode")) Then
                buyerRequestTxt.Text = "N/A"
                buyerRequestTxt.ForeColor = Color.Green
            Else
                buyerRequestTxt.Text = od.item("shippingServiceCode").ToString
            End If

            ' orderString holds comma-separated order ids, and each one becomes a noteOrderIdList
            ' item. For example, "A1,A2" adds two items.
            Dim parts As String() = orderString.Split(New Char() {","c})
            For Each part As String In parts
                noteOrderIdList.Items.Add(part)
            Next
            ' Val turns addressType into a number: 1 shows the home icon, 0 the office icon, and
            ' anything else the error icon. Val of empty or non-numeric text is 0, so such values
            ' show the office icon.
            If Val(od.item("addressType").ToString) = 1 Then
                ResidentialImg.Image = My.Resources.home_32x32
            ElseIf Val(od.item("addressType").ToString) = 0 Then
                ResidentialImg.Image = My.Resources.office_32x32
            Else
                ResidentialImg.Image = My.Resources.error_32x32
            End If

            ' The comparison ignores case because of Option Compare Text, so "us" also counts as
            ' domestic.
            If od.item("countryCode") <> "US" Then
                InternationalTxt.Text = "INTERNATIONAL ORDER 国际订单！"
            Else
                InternationalTxt.Text = ""
            End If


            creationDate.Text = od.item("creationDate")

            RgenericStatusName.Text = od.item("orderStatusName")

            ' Status "1" enables both print buttons. Statuses "2" and "6" disable them, each with
            ' its own colours. Any other id leaves the colours and button states from the previous
            ' order unchanged.
            Select Case od.item("orderStatusId").ToString()
                Case "1"
                    RgenericStatusName.BackColor = Color.DarkSeaGreen
                    RgenericStatusName.ForeColor = Color.White
                    PrintLabelBtn.Enabled = True
                    prePrtinBtn.Enabled = True

                Case "2"
                    RgenericStatusName.BackColor = Color.PaleVioletRed
                    RgenericStatusName.ForeColor = Color.White


                    PrintLabelBtn.Enabled = False
                    prePrtinBtn.Enabled = False
                Case "6"
                    RgenericStatusName.BackColor = Color.OrangeRed
                    RgenericStatusName.ForeColor = Color.Yellow
                    PrintLabelBtn.Enabled = False
                    prePrtinBtn.Enabled = False
                Case Else

            End Select

            ' priorityChanel becomes the preselected rate. When it is null, -1 is used instead.
            Dim shippingServiceCode As Integer
            If Not IsDBNull(od.item("shipping").item("priorityChanel")) Then
                shippingServiceCode = od.item("shipping").item("priorityChanel")
            Else
                shippingServiceCode = -1
            End If

            ' orgnalPkg keeps the dimensions exactly as received, and the same values are copied
            ' into the editable weight, length, width and height boxes.
            orgnalPkg.weight = od.Item("shipping").item("weight")
            orgnalPkg.length = od.Item("shipping").item("length")
            orgnalPkg.width = od.Item("shipping").item("width")
            orgnalPkg.height = od.Item("shipping").item("height")

            ozTxt.Text = orgnalPkg.weight
            LenthTxt.Text = orgnalPkg.length
            widthTxt.Text = orgnalPkg.width
            heightTxt.Text = orgnalPkg.height
            loaded = True
            ShippingCostlabel.Text = od.Item("shipping").item("cost").ToString
            StoreName = od.item("storeName") & "(" & od.item("soldStoreId") & ")"
            storeTxt.Text = StoreName
            buyerNoteTxt.Text = od.item("orderNotes").item("buyerNote")

            Dim sellerNoteString As String = ""

            sellerNoteString = od.item("orderNotes").item("sellerNotes").ToString()
            sellerNoteDt = JsonConvert.DeserializeObject(Of DataTable)(sellerNoteString)
            sellerOrderNoteDgv.DataSource = sellerNoteDt
            ' sellerNoteCount is also used as a row index, so it must equal the number of rows in
            ' sellerNoteDt. A count of 3 reads row 2, the last note. With more than one note, the
            ' text is prefixed by that note's order id.
            Dim sellerNoteCount As Integer = od.item("orderNotes").item("sellerNoteCount").ToString()
            If sellerNoteCount > 0 Then
                Dim orderIdStr As String
                If sellerNoteCount > 1 Then
                    orderIdStr = "oId:" & sellerNoteDt.Rows(sellerNoteCount - 1)("orderId").ToString() & "     "
                Else
                    orderIdStr = ""
                End If

                Dim content As String = sellerNoteDt.Rows(sellerNoteCount - 1)("note").ToString()
                Dim operatorName As String = sellerNoteDt.Rows(sellerNoteCount - 1)("operator").ToString()
                Dim creationDate As String = sellerNoteDt.Rows(sellerNoteCount - 1)("creationDate").ToString()

                selllerNoteTxt.Text = orderIdStr & content & "----" & operatorName & "(" & creationDate & ")"
            End If

            ' If the rates JSON deserializes to Nothing, the selector falls back to 0. Otherwise
            ' the priority channel is selected, and the change handler is called directly with
            ' Nothing arguments so that its logic runs for that choice.
            availabelServiceList = JsonConvert.DeserializeObject(Of DataTable)(od.item("rates").ToString())
            shipSeviceList.Properties.DataSource = availabelServiceList


            If IsNothing(availabelServiceList) = False Then
                shipSeviceList.EditValue = shippingServiceCode
                shipSeviceList_EditValueChanged(Nothing, Nothing)
            Else
                shipSeviceList.EditValue = 0

            End If


            Dim ordergoods As New DataTable
            ordergoods = JsonConvert.DeserializeObject(Of DataTable)(od.item("orderGoods").ToString)

            ' Each server goods row is copied into a new OrderGoodsDt row, and the server's
            ' cleanSku field is stored under "sku".
            For Each rw As DataRow In ordergoods.Rows
                Dim newr As DataRow
                newr = OrderGoodsDt.NewRow
                newr.Item("id") = rw.Item("id")
                newr.Item("sku") = rw.Item("cleanSku")

                newr.Item("upc") = rw.Item("upc")
                newr.Item("enName") = rw.Item("enName")
                ' A non-empty size is appended to the colour in brackets; for example, "Red" with
                ' size "M" becomes "Red[M]".
                If rw.Item("size") <> "" Then
                    newr.Item("colorEN") = rw.Item("colorEN") & "[" & rw.Item("size") & "]"
                Else
                    newr.Item("colorEN") = rw.Item("colorEN")
                End If
                newr.Item("skuNote") = rw.Item("skuNote")

                newr.Item("model") = rw.Item("model")
                newr.Item("isCustom") = rw.Item("isCustom")
                newr.Item("ispack") = rw.Item("ispack")
                ' Expected quantity is the ship quantity minus the sent quantity. For example,
                ' ship 5 and sent 2 give expectQty 3 and hasSent "2/5".
                newr.Item("expectQty") = Val(rw.Item("shipQuantity").ToString) - Val(rw.Item("sentQuantity").ToString)
                newr.Item("sentQuantity") = rw.Item("sentQuantity").ToString
                newr.Item("shipQuantity") = rw.Item("shipQuantity").ToString

                newr.Item("hasSent") = rw.Item("sentQuantity").ToString & "/" & rw.Item("shipQuantity").ToString
                newr.Item("inventory") = rw.Item("inventory")

                newr.Item("imgPath") = rw.Item("imgPath")
                newr.Item("weight") = rw.Item("weight")
                newr.Item("locationId") = rw.Item("locationId")
                newr.Item("personalization") = rw.Item("personalization")
                newr.Item("fromOrderId") = rw.Item("fromOrderId")
                OrderGoodsDt.Rows.Add(newr)

            Next


            Dim feedbackCount As Integer
            Dim negativeCount As Integer

            feedbackCount = od.item("FeedbackCount").ToString
            negativeCount = od.item("negativeFeedback").ToString

            ' The feedback button appears only when the count is positive. With any negative
            ' feedback it shows the negative icon and text such as "1/4Negative", where 1 is the
            ' negative count and 4 the total.
            If feedbackCount > 0 Then
                feedbackBtn.Visible = True
                feedbackDt = JsonConvert.DeserializeObject(Of DataTable)(od.item("feedbacks").ToString)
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
            shipments = JsonConvert.DeserializeObject(Of DataTable)(od.item("shipments").ToString)

            OrderShipment1.setDataSource(shipments)


            orderLogsDt = JsonConvert.DeserializeObject(Of DataTable)(od.item("orderLogs").ToString)
            orderLogPg.Text = orderLogsDt.Rows.Count & " Log(s)"
            orderLogGrid.DataSource = orderLogsDt

            ' DoEvents lets pending UI messages run before the cases panel receives the order.
            My.Application.DoEvents()
            Cases1.setData(od, Me)
            Cases1.setOrderId(MainOrderId)

            ' When the cases panel reports it should hide, the second table row collapses to
            ' height 0 and the first row grows to 200.
            If Cases1.setHide Then
                TableLayoutPanel1.RowStyles(0).Height = 200
                TableLayoutPanel1.RowStyles(1).Height = 0
            Else
                TableLayoutPanel1.RowStyles(0).Height = 100
                TableLayoutPanel1.RowStyles(1).Height = 100
            End If

            ' With at least one shipment, the shipment tab is enabled, selected and shown in red.
            ' Otherwise it is disabled and greyed, and the log tab is selected instead.
            If OrderShipment1.GetShipmentCount() > 0 Then
                Me.shipmentTc.SelectedTabPage = shipmentPg
                Me.shipmentPg.PageEnabled = True
                Me.shipmentPg.ForeColor = Color.Red
            Else
                shipmentPg.ForeColor = Color.Gray
                Me.shipmentPg.PageEnabled = False
                Me.shipmentTc.SelectedTabPage = orderLogPg
            End If


            ' The sum covers expectQty on every row now in OrderGoodsDt, and the total is spoken
            ' aloud.
            Dim totalNum As Integer = OrderGoodsDt.Compute("Sum(expectQty)", "")

            Dim speaker As New speak
            speaker.Speak(totalNum)

            ' In single mode, orderIdListDt is not rebuilt, so this binds whatever the list held
            ' before.
            orderIdList.DataSource = orderIdListDt

            orderGoodsDgv.DataSource = OrderGoodsDt
            skuTxt.SelectAll()
            ' Images load on a separate thread so the form stays responsive, and the thread starts
            ' only after the goods grid is bound.
            Dim t As New Thread(AddressOf loadImg)
            t.Start()
        Else
            ' On failure, the server message is shown, the SKU box is reselected for another scan,
            ' and the error sound plays, with any playback exception ignored.
            errLabel1.Text = ob.item("msg")
            skuTxt.SelectAll()
            skuTxt.Focus()
            Try
                My.Computer.Audio.Play(My.Resources.oosound, AudioPlayMode.Background)
            Catch ex As Exception
            End Try

        End If


    End Function

End Class
