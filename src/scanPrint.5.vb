' Scans orders and prints their shipping labels. When the form is first shown it builds the
' in-memory tables for order goods, print rows, bulk orders and the print report, and restores its
' options and grid column widths from user settings. Weight typed as pounds and ounces is
' normalized into whole pounds plus leftover ounces, and the chosen shipping service drives the
' estimated price, detail text and a colored mail-type tag. Printing runs on a worker thread that
' builds a labelJob from the dimensions, weight, order id, note and carrier, then creates and
' prints the label. The shared lockPrint flag stops a second print and stops the form closing
' while a print is running. Option Compare Text makes string comparisons in this file
' case-insensitive.
Option Compare Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Docking
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Threading

Partial Public Class scanPrint
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Moves whole pounds out of the ounce box and stores the total in weight. An empty ounce box
    ''' leaves both boxes and weight unchanged. Underscore characters are trimmed from both ends of
    ''' the ounce text before it is converted to a number.
    ''' </summary>
    Private Sub convertLb()
        Dim ozCount As Double
        Dim convertNum As Integer
        If ozTxt.Text = "" Then
            ozCount = 0
        Else
            ozCount = ozTxt.Text.Trim("_"c)
            If lbTxt.Text = "" Then
                convertNum = 0
            Else
                convertNum = CDbl(lbTxt.Text)
            End If
            ' Worked example: with 2 lb and 20 oz, the pound box becomes Truncate(2 + 20/16) = 3
            ' and the ounce box becomes 20 Mod 16 = 4.
            lbTxt.Text = Math.Truncate(convertNum + ozCount / 16)
            ozTxt.Text = (ozCount Mod 16).ToString
            ' The total is recomputed in ounces from the normalized boxes, so the example gives
            ' 3*16 + 4 = 52.
            weight = (CDbl(lbTxt.Text) * 16) + CDbl(ozTxt.Text.Trim("_"c))
        End If
    End Sub

    ''' <summary>
    ''' Sets beep before loading the order. Focus then returns to the SKU box with its text
    ''' selected, so the next scan replaces that text.
    ''' </summary>
    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        beep = True
        getOrderInfo()
        skuTxt.Focus()
        skuTxt.SelectAll()
    End Sub

    Private Sub loadImg()
        Call ConstStr.loadImgToDataTable(OrderGoodsDt, "imgPath", "image", Me)
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts. F8 loads the order the same way the search button does, but leaves beep
    ''' unchanged. F9 and F12 use PerformClick, so the buttons' own click handlers, including the
    ''' checkChange gate on printing, still run. Escape hides every dock panel and clears
    ''' bulkPanelIsShow. The function never assigns a return value, so it returns False.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean

        If keyData = Keys.F7 Then
            skuTxt.SelectAll()
            skuTxt.Focus()
        End If

        If keyData = Keys.F8 Then
            getOrderInfo()
            skuTxt.Focus()
            skuTxt.SelectAll()
        End If

        If keyData = Keys.F9 Then
            PrintLabelBtn.PerformClick()
        End If

        If keyData = Keys.F12 Then
            rverifyBtn.PerformClick()
        End If

        If keyData = Keys.Escape Then
            Dim myPanel As DockPanel
            For Each myPanel In DockManager1.Panels
                myPanel.Hide()
            Next
            bulkPanelIsShow = False
        End If
    End Function

    ''' <summary>
    ''' print sets lockPrint when it starts and clears it when it finishes or bails out, so the form
    ''' cannot close in between.
    ''' </summary>
    Private Sub scanPrint_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If lockPrint = True Then
            e.Cancel = True
            MsgBox("Label is printing ,can not close the form!", MsgBoxStyle.Information)
        End If
    End Sub


    Private Sub scanPrint_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        s.setVoice(3, 100)
        ' A saved value of -1 leaves the sort selector at its designer default.
        If My.Settings.scanSortby > -1 Then
            sortByway.SelectedIndex = My.Settings.scanSortby
        End If


        aotoPrintCk.Checked = My.Settings.auotoPrint
        shipSeviceList.Properties.ValueMember = "carrierId"
        shipSeviceList.Properties.DisplayMember = "ParcelTypeName"
        ' Raises forceOpenCarrierList before opening the service popup, the same order
        ' GetCarrierList uses.
        forceOpenCarrierList = True
        shipSeviceList.ShowPopup()
        shipSeviceList.Properties.PopupFormMinSize = New System.Drawing.Size(Me.Width * 0.45, 400)
        goodArray.Columns.Add("id")

        ' A Boolean column whose default is True, so every goods row added later starts out
        ' selected.
        Dim selectColumn As DataColumn = New DataColumn
        With selectColumn
            .DataType = Type.GetType("System.Boolean")
            .ColumnName = "select"
            .DefaultValue = True
        End With

        OrderGoodsDt.Columns.Add(selectColumn)
        OrderGoodsDt.Columns.Add("id")
        OrderGoodsDt.Columns.Add("image", Type.GetType("System.Byte[]"))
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
        ' Columns added by name alone are String columns. expectQty, printQty and qty are typed so
        ' they compare and sum as numbers.
        OrderGoodsDt.Columns.Add("expectQty", Type.GetType("System.Int32"))
        OrderGoodsDt.Columns.Add("weight")
        OrderGoodsDt.Columns.Add("ProductId")
        OrderGoodsDt.Columns.Add("ispack")
        OrderGoodsDt.Columns.Add("personalization")
        OrderGoodsDt.Columns.Add("fromOrderId")

        PrintDt.Columns.Add("printTitle")
        PrintDt.Columns.Add("printColors")
        PrintDt.Columns.Add("printSku")
        PrintDt.Columns.Add("printQty", Type.GetType("System.Decimal"))

        bulkOrderDt.Columns.Add("orderId")
        bulkOrderDt.Columns.Add("serviceId")
        bulkOrderDt.Columns.Add("serviceName")
        bulkOrderDt.Columns.Add("estRate")
        bulkOrderDt.Columns.Add("itmQty")
        bulkOrderDt.Columns.Add("totalQty")
        bulkOrderDt.Columns.Add("weight")
        bulkOrderDt.Columns.Add("width")
        bulkOrderDt.Columns.Add("height")
        bulkOrderDt.Columns.Add("deliveryCost")

        bulkOrderDt.Columns.Add("length")
        bulkOrderDt.Columns.Add("printStatus")
        bulkOrderDt.Columns.Add("orderStatus")
        bulkOrderDt.Columns.Add("statusId")
        bulkOrderDt.Columns.Add("trackingNumber")
        bulkOrderDt.Columns.Add("reason")
        bulkOrderDt.Columns.Add("buyerNote")
        bulkOrderDt.Columns.Add("sellerNote")
        bulkOrderDt.Columns.Add("lastMsg")
        bulkOrderDt.Columns.Add("printNote")
        bulkOrderDt.Columns.Add("printed")
        bulkOrderDt.Columns.Add("combindedOIds")
        bulkOrderDt.Columns.Add("shippingService")
        bulkOrderDt.Columns.Add("cityStateCountry")

        bulkOrderDt.Columns.Add("verifiedPackage")

        printReport.Columns.Add("sku")
        printReport.Columns.Add("title")
        printReport.Columns.Add("color")
        printReport.Columns.Add("qty", Type.GetType("System.Decimal"))
        printReport.Columns.Add("image", Type.GetType("System.Byte[]"))
        printReport.Columns.Add("imgPath")
        ' Binds the bulk grid only after all bulkOrderDt columns exist.
        bulkPrintGc.DataSource = bulkOrderDt
        orderTotalQty.SelectedIndex = 0
        ' Restores saved column widths. Each name must match a column defined on GridView1.
        GridView1.Columns("checkbox").Width = My.Settings.scanFormCBWidth
        GridView1.Columns("orderId").Width = My.Settings.scanFormoIdWidth
        GridView1.Columns("time").Width = My.Settings.scanFormTimeWidth
        GridView1.Columns("shipQuantity").Width = My.Settings.scanFormItemWidth
        GridView1.Columns("itemQty").Width = My.Settings.scanFormTotalWidth
        GridView1.Columns("skuQty").Width = My.Settings.scanFormSkuWidth
        GridView1.Columns("sellerId").Width = My.Settings.scanFormSellerIdWidth
        GridView1.Columns("shipCost").Width = My.Settings.scanFormPriceWidth
        skuTxt.Focus()

    End Sub

    ''' <summary>
    ''' Posts the getCarrierList action, built by Request.RequestData, to the server API. The reply
    ''' must be JSON with an outer status and a data.getCarrierList node holding status, data and
    ''' msg. On success the carrier rows become a DataTable bound to the given editor by id and
    ''' parcelTypeName, and its popup opens. An inner failure shows the inner msg, and an outer
    ''' failure shows msg followed by "Serious Error". The function never assigns a return value, so
    ''' callers get Nothing.
    ''' </summary>
    Public Function GetCarrierList(ByVal CarrierListTree As SearchLookUpEdit)
        Dim param As Dictionary(Of String, String) = New Dictionary(Of String, String)
        param.Add("action", "getCarrierList")
        Dim apiRequest As Request = New Request()
        Dim q As Dictionary(Of String, String) = apiRequest.RequestData(param)
        Dim webObj As Web = New Web()
        Dim html As String = webObj.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", q)
        Dim result As Object = New Object
        result = CType(JsonConvert.DeserializeObject(html), JObject)
        If result("status") = True Then
            If result("data").item("getCarrierList")("status") = True Then
                carrierList = JsonConvert.DeserializeObject(Of DataTable)((result("data").item("getCarrierList")("data")).ToString())
                Dim myWeight As DataColumn = New DataColumn
                With myWeight
                    .ColumnName = "MiWeight"
                    .DataType = Type.GetType("System.Int32")
                End With
                carrierList.Columns.Add(myWeight)
                ' Val reads the leading numeric part of the text, so "16" gives 16 and an empty
                ' value gives 0. The typed Int32 copies let the weights compare as numbers rather
                ' than as strings.
                For Each dr As DataRow In carrierList.Rows
                    dr("MiWeight") = Val(dr("minWeight"))
                Next
                Dim maWeightColumn As DataColumn = New DataColumn
                With maWeightColumn
                    .ColumnName = "MaWeight"
                    .DataType = Type.GetType("System.Int32")
                End With
                carrierList.Columns.Add(maWeightColumn)
                For Each dr As DataRow In carrierList.Rows
                    dr("MaWeight") = Val(dr("maxWeight"))
                Next
                CarrierListTree.Properties.DataSource = carrierList
                CarrierListTree.Properties.ValueMember = "id"
                CarrierListTree.Properties.DisplayMember = "parcelTypeName"
                forceOpenCarrierList = True
                CarrierListTree.ShowPopup()
            Else
                MsgBox(result("data").item("getCarrierList")("msg").ToString())
            End If
        Else
            MsgBox(result.item("msg") & "Serious Error", vbCritical)
        End If

    End Function

    ''' <summary>
    ''' Refreshes the service panel for a row index of the popup view. For a data row it shows the
    ''' rate and detail when availabelServiceList has rows, then sets the mail-type tag. Any other
    ''' index resets the layout and shows a red N/A.
    ''' </summary>
    Private Function TypeDisplay(ByVal index As Integer)
        Dim i As Integer = index
        If shipSeviceList.Properties.View.IsDataRow(i) Then
            Dim strName As String

            If availabelServiceList.Rows.Count > 0 Then
                Dim estRate As String = shipSeviceList.GetSelectedDataRow()("ourRate")


                ' An empty ourRate shows unKnown instead of a dollar amount.
                If estRate = "" Then
                    estPriceTxt.Text = "unKnown"
                Else
                    estPriceTxt.Text = "$" + estRate
                End If

                If IsNumeric(estRate) Then
                    ' A US rate above 6.88 shows the flat-rate reminder and narrows the detail box
                    ' from 480 to 289. For example, "7.10" to US shows the reminder, while "5.00",
                    ' or any rate to another country, restores width 480. A non-numeric rate
                    ' leaves the layout as it was.
                    If CDbl(estRate) > 6.88 And countryCodeTxt.Text = "US" Then
                        flatRateRemindTxt.Visible = True
                        serviceDetailTxt.Width = 289
                    Else
                        serviceDetailTxt.Width = 480
                        flatRateRemindTxt.Visible = False
                    End If
                End If

                serviceDetailTxt.Text = shipSeviceList.GetSelectedDataRow()("detail")

            End If

            strName = shipSeviceList.GetSelectedDataRow()("ParcelTypeName").ToString()

            ' Tags are checked in order and the first match wins; InStr with Text compare ignores
            ' case.
            If InStr(strName, "EXP", CompareMethod.Text) > 0 Then
                mailType.Text = "EXP"
                mailType.ForeColor = System.Drawing.Color.Red
            ElseIf InStr(strName, "MAX", CompareMethod.Text) > 0 Then
                mailType.Text = "MAX"
                mailType.ForeColor = System.Drawing.Color.YellowGreen
            ElseIf InStr(strName, "GND", CompareMethod.Text) > 0 Then
                mailType.Text = "GND"
                mailType.ForeColor = System.Drawing.Color.Green

            ElseIf InStr(strName, "USPS", CompareMethod.Text) > 0 Then
                mailType.Text = "USPS"
                mailType.ForeColor = System.Drawing.Color.DarkCyan
            ElseIf InStr(strName, "UPS", CompareMethod.Text) > 0 Then
                mailType.Text = "UPS"
                mailType.ForeColor = System.Drawing.Color.DarkCyan
            ElseIf InStr(strName, "Fedex", CompareMethod.Text) > 0 Then
                mailType.Text = "FED"
                mailType.ForeColor = System.Drawing.Color.DarkCyan
            Else
                mailType.Text = ""
                mailType.ForeColor = System.Drawing.Color.Black

            End If
        Else
            serviceDetailTxt.Width = 480
            flatRateRemindTxt.Visible = False
            mailType.Text = "N/A"
            mailType.ForeColor = System.Drawing.Color.Red

        End If

    End Function

    Private Sub ozTxt_LostFocus(sender As Object, e As EventArgs) Handles ozTxt.LostFocus
        convertLb()
    End Sub

    ''' <summary>
    ''' When checkChange returns False, printing is refused and the package must be quoted again.
    ''' </summary>
    Private Sub PrintLabelBtn_Click(sender As Object, e As EventArgs) Handles PrintLabelBtn.Click
        If Not checkChange() Then
            MsgBox("Please re-quote this package!", MsgBoxStyle.Critical)
            Return
        End If
        printOrder()
    End Sub


    ''' <summary>
    ''' Resets the entry controls and goods tables for the next order. With singleOrder True,
    ''' orderIdListDt keeps its rows. The detail width and flat-rate reminder return to the same
    ''' defaults TypeDisplay uses for a non-data row.
    ''' </summary>
    Private Sub clearData(singleOrder As Boolean)
        If Not singleOrder Then
            orderIdListDt.Rows.Clear()
        End If
        shipSeviceList.Properties.DataSource = availabelServiceList
        serviceDetailTxt.Text = ""
        estPriceTxt.Text = ""
        errLabel1.Text = ""

        LenthTxt.Text = 0
        widthTxt.Text = 0
        printNoteTxt.Text = ""
        heightTxt.Text = 0
        costTxt.Text = ""
        buyerRequestTxt.Text = ""
        selectAllCb.Checked = False
        goodArray.Rows.Clear()
        OrderGoodsDt.Rows.Clear()
        PrintDt.Rows.Clear()
        selllerNoteTxt.Text = ""
        buyerNoteTxt.Text = ""

        orderIdsTxt.Text = ""
        OrderLoading.Visible = False
        PrintLabelBtn.Enabled = True
        RgenericStatusName.ForeColor = System.Drawing.Color.Black

        ShippingCostlabel.Text = ""
        trackingnumberLabel.Text = ""
        TrackingNumberTxt.Text = ""
        noteOrderIdList.Items.Clear()
        lbTxt.Text = 0
        ozTxt.Text = 0
        signCe.Checked = False
        selectSummary.Text = ""
        serviceDetailTxt.Width = 480
        flatRateRemindTxt.Visible = False
    End Sub

    Public Sub printOrder()

        ' Runs print on a new thread so the form stays responsive while the label is created.
        ' Overlapping runs are rejected by the lockPrint check inside print.
        Dim printThread = New Thread(AddressOf print)
        printThread.Start()
    End Sub

    ''' <summary>
    ''' Target of the setPanel delegate, reached through BeginInvoke. It shows or hides the progress
    ''' panel and returns nothing.
    ''' </summary>
    Private Function setPnlVisible(ByVal b As Boolean)
        ProgressPanel2.Visible = b
    End Function

    ''' <summary>
    ''' Steps run in a fixed order: take the lock, show progress, disable the button, validate the
    ''' carrier, set package info, set the order id, set note and carrier options, create the label,
    ''' then print. Each failure shows a message, re-enables the button, hides the panel, clears
    ''' lockPrint and exits.
    ''' </summary>
    Private Sub print()
        Dim carrierId As String
        ' A second call while a print is running returns at once with a message and leaves the
        ' running print's state untouched.
        If lockPrint Then
            MsgBox("Label is Printing,please wait... ", MsgBoxStyle.Information)
            Exit Sub
        End If
        lockPrint = True
        Me.BeginInvoke(New setPanel(AddressOf setPnlVisible), True)

        Me.BeginInvoke(New setBtnEnableDelegate(AddressOf setBtnEnable), PrintLabelBtn, False)
        carrierId = shipSeviceList.EditValue

        ' EditValue must be a numeric carrier id. With no service selected the check fails here
        ' and the run stops.
        If Not IsNumeric(carrierId) Then
            MsgBox("Please select a carrier !", MsgBoxStyle.Critical)
            shipSeviceList.Focus()
            Me.BeginInvoke(New setBtnEnableDelegate(AddressOf setBtnEnable), PrintLabelBtn, True)
            lockPrint = False
            Me.BeginInvoke(New setPanel(AddressOf setPnlVisible), False)
            Exit Sub
        End If
        Dim printNote As String = printNoteTxt.Text.Trim()
        Dim lengthStr As String
        Dim heightStr As String
        Dim widthStr As String
        ' Blank dimension boxes become "0", which converts to 0 when stored as Double in
        ' packageInfo.
        If LenthTxt.Text.Trim() = "" Then
            lengthStr = 0
        Else
            lengthStr = LenthTxt.Text
        End If
        If heightTxt.Text.Trim() = "" Then
            heightStr = 0
        Else
            heightStr = heightTxt.Text
        End If
        If widthTxt.Text.Trim() = "" Then
            widthStr = 0
        Else
            widthStr = widthTxt.Text
        End If


        Dim label As New labelJob
        Dim packlist As Boolean = packListCheck.Checked
        label.setPackListStyle(packlist)
        Dim packageInfo As New Dictionary(Of String, Double)

        packageInfo("length") = lengthStr
        packageInfo("height") = heightStr
        packageInfo("width") = widthStr
        ' Weight comes from convertToOz. The signature checkbox is stored as a Double, and VB
        ' converts True to -1 and False to 0.
        packageInfo("weight") = convertToOz()
        packageInfo("signature") = signCe.Checked
        ' When setPackgeInfo rejects the values, its error text is shown and nothing is sent.
        If Not label.setPackgeInfo(packageInfo) Then
            MsgBox(label.getErrMsg(), MsgBoxStyle.Critical)

            Me.BeginInvoke(New setBtnEnableDelegate(AddressOf setBtnEnable), PrintLabelBtn, True)
            lockPrint = False
            Me.BeginInvoke(New setPanel(AddressOf setPnlVisible), False)
            Exit Sub
        End If

        If Not label.setOrderId(MainOrderId) Then
            MsgBox(label.getErrMsg(), MsgBoxStyle.Critical)

            Me.BeginInvoke(New setBtnEnableDelegate(AddressOf setBtnEnable), PrintLabelBtn, True)
            lockPrint = False
            Me.BeginInvoke(New setPanel(AddressOf setPnlVisible), False)
            Exit Sub
        End If

        label.setPrintNote(printNote)


        Dim carrierSelectBackend As String

        ' The carrierSelect checkbox is passed as the string "1" or "0".
        If carrierSelect.Checked Then
            carrierSelectBackend = "1"
        Else
            carrierSelectBackend = "0"
        End If

        label.setCarrierSelect(carrierSelectBackend)

        Dim carrierInfo As New Dictionary(Of String, String)
        carrierInfo("carrierId") = carrierId
        label.setCarrierInfo(carrierInfo)
        If Not label.createLabel() Then
            MsgBox(label.getErrMsg(), MsgBoxStyle.Critical)
            Me.BeginInvoke(New setBtnEnableDelegate(AddressOf setBtnEnable), PrintLabelBtn, True)
            Me.BeginInvoke(New setPanel(AddressOf setPnlVisible), False)
            lockPrint = False
            Exit Sub
        End If

        ' The label info is JSON. The code reads label.trackingNumber as an array and uses its
        ' first element, then label.rate and newCarrierRule.
        Dim result As String = label.getLabelInfo
        Dim data As Object = New Object

        data = CType(JsonConvert.DeserializeObject(result), JObject)

        ' On success the tracking number, cost and a red Paid & Shipped status are shown. The
        ' print button is re-enabled only in the failure branch, so after a successful print it
        ' stays disabled.
        If label.printLabel(False) Then

            TrackingNumberTxt.Text = data.item("label").item("trackingNumber").item(0)
            costTxt.Text = " $" & data.item("label").item("rate")
            RgenericStatusName.Text = "Paid & Shipped"
            RgenericStatusName.ForeColor = System.Drawing.Color.Red
            ' A nonzero newCarrierRule shows newCarrierRuleMsg to the user.
            If data.item("newCarrierRule") <> 0 Then
                MsgBox(data.item("newCarrierRuleMsg"), MsgBoxStyle.Information)
            End If
        Else
            MsgBox(label.getErrMsg(), MsgBoxStyle.Critical)
            Me.BeginInvoke(New setBtnEnableDelegate(AddressOf setBtnEnable), PrintLabelBtn, True)
        End If

        ' Runs after both success and print failure: it clears the carrier-select option, returns
        ' focus to the SKU box, hides the progress panel and releases lockPrint.
        carrierSelect.Checked = False
        skuTxt.Focus()
        skuTxt.SelectAll()

        Me.BeginInvoke(New setPanel(AddressOf setPnlVisible), False)
        lockPrint = False

    End Sub


End Class
