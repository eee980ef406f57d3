' Loads one order from a service response and fills an order viewer control with it: buyer
' address, notes, files, hold state, feedback, goods, shipments, logs and the latest platform
' message. loadOrder starts a loading-panel thread, asks callaliaRequest.orderProcess for the
' order and parses its JSON. It then pushes the parsed data into text boxes, lists, grids and
' child controls. At the end it starts a second thread that loads goods images into orderGoodsDt
' through loadlocalimg. Fields such as orderInfo, mainOrderId, orderGoodsDt, parrentForm and
' messageId are set by loadOrder and read later by msgBtn_Click and the image thread. Option
' Compare Text makes every string comparison here case-insensitive.
Option Compare Text
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices.ComTypes
Imports System.Threading
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors
Imports eBay.Service.Util
Imports Kaliko.ImageLibrary
Imports Newtonsoft
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Spire.Pdf
Imports Spire.Pdf.Conversion
Partial Public Class orderViewer
    Inherits XtraUserControl

    ''' <summary>
    ''' Callers get False from each error path, and the success path ends without a Return. showLoad
    ''' runs on its own thread so the loading panel is shown while the request runs on the calling
    ''' thread.
    ''' </summary>
    Public Function loadOrder(ByVal orderId As String, ByVal form As Form)
        Dim loadthread As New ThreadStart(AddressOf showLoad)
        Dim thread1 As Thread
        thread1 = New Thread(loadthread)
        thread1.Start()
        ' parrentForm is stored before validation because Cases1.setData and the image thread use
        ' it later.
        parrentForm = form
        ' An id of "0" counts as missing, the same as an empty id.
        If orderId = "" Or orderId = "0" Then
            errMsg = "order Id is missing!"
            Me.GroupBox1.Text = errMsg
            Me.GroupBox1.ForeColor = Color.Red
            setPanelStatus(False)
            Return False
        End If
        setPanelStatus(True)

        Dim callalia As New callaliaRequest
        Dim returnData As callaliaRequest.Getresponse
        returnData = New callaliaRequest.Getresponse
        ' status on the response is checked first, and the JSON body carries its own status and
        ' msg fields.
        returnData = callalia.orderProcess(orderId)
        If returnData.status = True Then
            Dim a = New Object
            a = CType(JsonConvert.DeserializeObject(returnData.data), JObject)
            If a.item("status") = False Then
                Me.GroupBox1.Text = a.item("msg").ToString
                Me.GroupBox1.ForeColor = Color.Red
                MsgBox(a.item("msg").ToString, MsgBoxStyle.Critical)
                setPanelStatus(False)
                loadPnl.Hide()
                Return False
            Else
                setPanelStatus(True)
            End If
        End If
        ' The body is parsed again here, and this second parse decides whether loading goes on.
        Dim b = New Object
        b = CType(JsonConvert.DeserializeObject(returnData.data), JObject)

        '檢查該訂單資料是否合格如無訂單編號或客戶資料等重要資料
        If b.item("status") = False Then
            Me.GroupBox1.Text = b.item("msg")
            Me.GroupBox1.ForeColor = Color.Red
            MsgBox(b.item("msg"), MsgBoxStyle.Critical)
            loadPnl.Hide()
            setPanelStatus(False)
            Return False
        Else
            setPanelStatus(True)
        End If
        ' orderInfo is the "data" object of the response, and every field read below comes from
        ' it.
        Me.orderInfo = b.item("data")


        ' The pReadyBtn button is shown only when missedInfo is "1".
        If orderInfo.item("missedInfo").ToString = "1" Then
            Me.pReadyBtn.Visible = True
        Else
            Me.pReadyBtn.Visible = False
        End If

        mainOrderId = orderInfo.item("mainOrderId").ToString
        SplitMainOrderIDTxt.Text = mainOrderId

        ' orderIdArray is a JSON string array of all order ids in this order group.
        orderIdList = Newtonsoft.Json.JsonConvert.DeserializeObject(Of String())(orderInfo.item("orderIdArray").ToString)

        noteOrderList.Items.Clear()
        demergeList.Items.Clear()
        splitBtn.Enabled = True
        ' noteOrderList gets every id and demergeList gets every id except the main one. For
        ' example, ["A1","A2"] with main id "A1" gives A1 and A2 in noteOrderList and only A2 in
        ' demergeList.
        For Each item In orderIdList
            noteOrderList.Items.Add(item)
            If item <> mainOrderId Then
                demergeList.Items.Add(item)
            End If
        Next
        ' A single order cannot be split, so that one id is checked and splitBtn is disabled.
        If noteOrderList.Items.Count = 1 Then
            splitBtn.Enabled = False
            noteOrderList.SetItemChecked(0, True)
        End If

        Me.GroupBox1.Text = "orderId:" & orderInfo.item("orderString").ToString & " Information!"
        Me.GroupBox1.ForeColor = Color.Green
        userNameTxt.Text = orderInfo.item("userName").ToString

        currentOrderIds = orderInfo.item("orderString").ToString
        orderIdTxt.Text = currentOrderIds

        Me.orderSnTxt.Text = orderInfo.item("orderSnString").ToString
        statusTxt.Text = orderInfo.item("orderStatusName").ToString
        nameTxt.Text = orderInfo.item("buyerAddress").item("fullName").ToString
        phoneTxt.Text = orderInfo.item("buyerAddress").item("phoneNumber").ToString
        ' The two address lines are joined with a carriage return.
        Me.addressTxt.Text = orderInfo.item("buyerAddress").item("addressLine1").ToString & vbCr & orderInfo.item("buyerAddress").item("addressLine2").ToString
        cityTxt.Text = orderInfo.item("buyerAddress").item("city").ToString
        Dim stateStr As String = orderInfo.item("buyerAddress").item("stateOrProvince").ToString
        Dim countryStr As String = orderInfo.item("buyerAddress").item("countryCode").ToString
        stateTxt.Text = stateStr
        countryTxt.Text = countryStr
        ' Because of Option Compare Text, a code of "us" also counts as US. Any other code gives a
        ' red header, such as "Address(International:CA)".
        If orderInfo.item("buyerAddress").item("countryCode").ToString <> "US" Then
            Me.orderAddressInfoPg.Text = "Address(International:" & countryStr & ")"
            Me.orderAddressInfoPg.Appearance.Header.ForeColor = Color.Red
        Else
            Me.orderAddressInfoPg.Text = "Address(State:" & stateStr & ")"
            Me.orderAddressInfoPg.Appearance.Header.ForeColor = Color.Black
        End If

        zipcodeTxt.Text = orderInfo.item("buyerAddress").item("postalCode").ToString
        emailTxt.Text = orderInfo.item("buyerAddress").item("email").ToString

        orignalAddrTxt.Text = orderInfo.Item("verification").item("oldAddress")
        platformTxt.Text = orderInfo.item("platform").ToString
        soldStoreNameTxt.Text = orderInfo.item("sellerAddress").item("userId").ToString
        creationDateTxt.Text = orderInfo.item("creationDate").ToString

        orderNoteTxt.Text = orderInfo.item("orderNotes").item("buyerNote").ToString ' buyerNote
        serllerNoteTxt.Text = orderInfo.item("orderNotes").item("sellerLastNote").ToString  'sell note
        Dim fileStr As String = orderInfo.item("orderFiles").ToString
        OrderFile1.displayFiles(mainOrderId, fileStr)
        Me.XtraTabPage3.Text = OrderFile1.getOrderFilesCount & " Files"

        ' The string "1" is compared with the number 1 through VB's implicit conversion.
        If orderInfo.item("onHold").ToString = 1 Then
            holdTxt.Visible = True
            holdTxt.Text = "HOLD-" & orderInfo.item("holdReason").ToString & "   Note:" & orderInfo.item("holdNote").ToString & "    HoldBy:" & orderInfo.item("holdBy").ToString & "   Time:" & orderInfo.item("holdTime").ToString
        Else
            holdTxt.Visible = False
            holdTxt.Text = ""
        End If
        ' The JSON strings are converted to Integer implicitly, so a non-numeric value throws
        ' here.
        Dim negativeCount As Integer = orderInfo.item("negativeFeedback").ToString
        Dim feedbackCount As Integer = orderInfo.item("FeedbackCount").ToString
        ' The review button is enabled only when there are negatives. For example, 2 negatives out
        ' of 10 gives the text "2/10Negative".
        If negativeCount > 0 Then
            reviewBtn.Image = My.Resources.negative
            reviewBtn.Text = negativeCount & "/" & feedbackCount & "Negative"
            Me.reviewBtn.Enabled = True
        Else
            Me.reviewBtn.Enabled = False
            reviewBtn.Image = My.Resources.positive
            reviewBtn.Text = feedbackCount & " FeedBack(s)"
        End If
        feedbackDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(orderInfo.item("feedbacks").ToString)

        '取得orderGood資料轉為table
        Dim goodsStr As String = orderInfo.item("orderGoods").ToString
        Me.orderGoodsDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(goodsStr)
        ' picture is a byte-array column that loadlocalimg fills later, after the table is bound
        ' to shippingProductGc.
        orderGoodsDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
        orderGoodsDt.Columns.Add("sentInShipQty")
        For Each row As DataRow In orderGoodsDt.Rows
            ' Each row becomes, for example, "2/3" for 2 sent and 3 to ship. colorEn is
            ' overwritten with color, size and model joined by spaces.
            row.Item("sentInShipQty") = row.Item("sentQuantity") & "/" & row.Item("shipQuantity")
            row.Item("colorEn") = row.Item("colorEn") & " " & row.Item("size") & " " & row.Item("model")
        Next
        Me.buyerOrdersDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(orderInfo.item("buyerOrders").ToString)
        Me.orderListTxt.Items.Clear()


        If Me.buyerOrdersDt.Rows.Count > 0 Then
            For Each row As DataRow In buyerOrdersDt.Rows
                orderListTxt.Items.Add(row.Item("orderId"))
            Next
        End If

        Cases1.setData(Me.orderInfo, parrentForm)
        Cases1.setOrderId(mainOrderId)
        Me.GroupBox2.Text = Me.buyerOrdersDt.Rows.Count & " orders"
        ' The main order is selected among the buyer's orders listed in orderListTxt.
        Me.orderListTxt.SelectedItem = mainOrderId

        ' The platform grid's table is parsed again from the same JSON, so it keeps the unmodified
        ' colorEn and has no sentInShipQty column.
        Me.platformGoodsDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(goodsStr)

        Me.platformGoodsDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
        platformGoodsGc.DataSource = Me.platformGoodsDt

        Me.shippingProductGc.DataSource = Me.orderGoodsDt

        ' tab for shipping
        Me.shipmentsDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(orderInfo.item("shipments").ToString)
        OrderShipment1.setDataSource(Me.shipmentsDt)

        ' The shipment tab is disabled when there are no shipments.
        If shipmentsDt.Rows.Count = 0 Then
            Me.shipmentPg.Text = "No Shipment"
            Me.shipmentPg.PageEnabled = False
        Else
            Me.shipmentPg.Text = shipmentsDt.Rows.Count & "  Shipment(s)"
            Me.shipmentPg.PageEnabled = True
        End If
        '開始tab log
        'sell order Note
        sellerNotesDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(orderInfo.item("orderNotes").item("sellerNotes").ToString)
        sellerOrderNoteDgv.DataSource = Me.sellerNotesDt
        If sellerNotesDt.Rows.Count = 0 Then
            Me.sellerNoteListBtn.Enabled = False
        Else
            Me.sellerNoteListBtn.Enabled = True
        End If
        'set log
        orderLogsDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(orderInfo.item("orderLogs").ToString)
        orderLogPg.Text = orderLogsDt.Rows.Count & " Log(s)"
        orderLogGrid.DataSource = Me.orderLogsDt


        '結束tab log
        My.Application.DoEvents()
        orderNoteTxt.Text = orderInfo.item("orderNotes").item("buyerNote").ToString ' buyerNote
        serllerNoteTxt.Text = orderInfo.item("orderNotes").item("sellerLastNote").ToString  'sell note

        'msg
        MsgCount = CInt(orderInfo.item("platformMsg").item("msgCount").ToString)
        If MsgCount > 0 Then
            Me.msgBtn.Text = "(" & MsgCount & ")"
            Me.msgBtn.ForeColor = Color.Red
            lastMsgTxt.Enabled = True
        Else
            Me.msgBtn.ForeColor = Color.Black
            Me.msgBtn.Text = "(0)"
            lastMsgTxt.Enabled = False
        End If

        msgBtn.Text = "(" & MsgCount & ")"
        lastMsgTxt.Text = orderInfo.item("platformMsg").item("lastMsg").item("body").ToString
        Me.lastMsgTimeTxt.Text = orderInfo.item("platformMsg").item("lastMsg").item("msgDate").ToString & "      " & orderInfo.item("platformMsg").item("lastMsg").item("timeDiff").ToString
        ' The button text is set again here from the raw msgCount string, so this is the text that
        ' stays.
        Me.msgBtn.Text = "(" & orderInfo.item("platformMsg").item("msgCount").ToString & ")"
        ' messageId is kept for msgBtn_Click, which opens the chat on this message.
        Me.messageId = orderInfo.item("platformMsg").item("lastMsg").item("msgId").ToString
        ' The images load on a separate thread, so loadOrder returns before the picture column is
        ' filled.
        Dim loadimgThread As New ThreadStart(AddressOf loadlocalimg)
        Dim thread6 As Thread
        thread6 = New Thread(loadimgThread)
        thread6.Start()
        ' The page-changed handler is called directly with Nothing arguments so the selected tab
        ' is filled as if it had just been picked.
        XtraTabControl3_SelectedPageChanged(Nothing, Nothing)
        Me.loadPnl.Hide()
    End Function

    ''' <summary>
    ''' Opens a borderless 800x800 chat window as an MDI child of the host form's MDI parent, using
    ''' messageId and the user name set by loadOrder. It depends on ParentForm and its MdiParent
    ''' being present.
    ''' </summary>
    Private Sub msgBtn_Click(sender As Object, e As EventArgs) Handles msgBtn.Click
        Dim msgdetail As New messageDetail
        msgdetail.messageId = messageId
        msgdetail.Name = "Chat with " & userNameTxt.Text.Trim
        msgdetail.Owner = Me.ParentForm.MdiParent
        msgdetail.MdiParent = Me.ParentForm.MdiParent
        msgdetail.FormBorderStyle = FormBorderStyle.None
        msgdetail.Width = 800
        msgdetail.Height = 800
        msgdetail.Show()
    End Sub

    ''' <summary>
    ''' Runs on the thread started at the top of loadOrder. Any exception from showing the panel is
    ''' ignored.
    ''' </summary>
    Private Sub showLoad()
        Try
            Me.loadPnl.Show()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Runs on the thread started at the end of loadOrder. It hands orderGoodsDt, the imgPath and
    ''' picture column names and parrentForm to ConstStr.loadImgToDataTable.
    ''' </summary>
    Private Sub loadlocalimg()
        ConstStr.loadImgToDataTable(orderGoodsDt, "imgPath", "picture", parrentForm)

    End Sub
End Class
