' Searches shipments on a remote API with filters taken from the form's controls and shows the
' results in GridControl1, with an added "select" check column. The user marks rows through that
' column, either by hand or with the context menu, then approves their rates or opens disputes for
' them. Rows the server reports as approved are removed from the table the grid is bound to. When
' the form is first shown it builds the order goods columns, sets default filter choices and loads
' the carrier list. The dtIndex field, set by two buttons, decides which table a dispute
' submission reads. The form also recharges a supplier's shipping account and shows its balance,
' and Option Compare Text makes its string comparisons case-insensitive.
Option Compare Text

Imports System.Data.OleDb
Imports System.ComponentModel
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

Public Class dispute
    ''' <summary>
    ''' Search result table. It is bound to GridControl1 and is replaced by a newly deserialized
    ''' table on each successful search.
    ''' </summary>
    Dim shipmentsListDt As New DataTable
    ''' <summary>
    ''' Table passed by approveRateBtn and by dispute mode 1 (dtIndex = 1).
    ''' </summary>
    Dim shipmentsDt As New DataTable
    Dim orderGoodsDt As New DataTable
    ''' <summary>
    ''' Chooses the table submitDisputeBtn_Click works on: 1 selects shipmentsDt, 2 selects
    ''' shipmentsListDt, and the starting value 0 makes the submit do nothing.
    ''' </summary>
    Dim dtIndex As Integer = 0

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Empties the bound grid before the request, so if the server reports a failure the grid
        ' stays empty.
        shipmentsListDt.Rows.Clear()
        Dim productId = productIdTxt.Text.Trim
        Dim provider = supplierNameTxt.Text.Trim
        Dim _starDate As String = startDe.EditValue
        Dim _endDate As String = endDe.EditValue
        Dim summaryGoods As String


        Dim parameter As New Dictionary(Of String, String)

        parameter.Add("action", "getSpeficShipments")
        ' Combo indexes and numbers are turned into strings implicitly, because every parameter
        ' value is a String.
        parameter.Add("voidStatus", voidStatusCb.SelectedIndex)

        If productId <> "" Then
            parameter.Add("productId", productId)
        End If

        Dim sku = ConstStr.formatSku(skuTxt)
        If sku <> "" Then
            parameter.Add("sku", sku)
            ' skuQty is sent only together with a non-empty sku. Val reads the text numerically,
            ' so "3" becomes 3.
            If skuQtyTxT.Text <> "" And IsNumeric(skuQtyTxT.Text) Then
                parameter.Add("skuQty", Val(skuQtyTxT.Text))
            End If
        End If
        parameter.Add("startDate", _starDate)
        parameter.Add("endDate", _endDate)
        parameter.Add("provider", provider)
        parameter.Add("disputeStatus", disputeStatus.SelectedIndex)
        parameter.Add("matchStatus", matchStatusCb.SelectedIndex) '2 is mismatch but approved,3 alll mismatch
        ' Val reads the leading number and gives 0 for text that is not numeric. The range is sent
        ' only when min × max > 0, so min 100 and max 500 is sent, but min 0 and max 500 drops the
        ' weight filter entirely.
        Dim minWeight As Long = Val(minWeightTxt.Text.ToString)
        Dim maxWeight As Long = Val(maxWeightTxt.Text.ToString)
        If (minWeight * maxWeight > 0) Then
            parameter.Add("packageMinWeight", minWeight)
            parameter.Add("packageMaxWeight", maxWeight)
        End If
        If scanStatus.Checked Then
            parameter.Add("notScanned", 1)
        End If

        If returnLabelCb.Checked Then
            parameter.Add("returnLabel", 1)
        End If
        ' Same rule for product weight: both bounds must give a positive product before either
        ' bound is sent.
        Dim proMinWeight As Long = Val(productMinWeightTxt.Text.ToString)
        Dim proMaxWeight As Long = Val(productMaxWeightTxt.Text.ToString)
        If (proMinWeight * proMaxWeight > 0) Then
            parameter.Add("productMinWeight", proMinWeight)
            parameter.Add("productMaxWeight", proMaxWeight)
        End If
        If skuCe.Checked Then
            parameter.Add("summaryGoods", 1)
        End If

        ' An empty lookup gives an empty string, which skips the filter. Otherwise the value is
        ' the carrier's id, because GetCarrierList sets ValueMember to "id".
        Dim carrierId As String = CarrierListLookUp.EditValue

        If carrierId <> "" Then
            parameter.Add("carrierId", Val(carrierId))
        End If


        Dim response As New callaliaRequest.Getresponse
        Dim api As New callaliaRequest

        response = api.sendRequest(parameter, "getSpeficShipments")

        Dim rspJobj As New Object

        ' rspJobj is declared as Object, so the later .item calls are late-bound against the
        ' parsed JObject.
        rspJobj = CType(JsonConvert.DeserializeObject(response.data), JObject)

        If rspJobj.item("status") = True Then
            Dim msg = rspJobj.Item("shipmentList").ToString
            ' The new table replaces the cleared one. The Boolean "select" column defaults to
            ' False, so every row starts unmarked, and approveRate and submitNewDispute read that
            ' column.
            shipmentsListDt = JsonConvert.DeserializeObject(Of DataTable)(msg)
            Dim cc As New DataColumn
            With cc
                .DataType = System.Type.GetType("System.Boolean")
                .ColumnName = "select"
                .DefaultValue = False
            End With
            shipmentsListDt.Columns.Add(cc)

            GridControl1.DataSource = shipmentsListDt
            ' An empty summaryGoods string hides the summary panel. Otherwise the SKU summary is
            ' bound to GridControl3.
            summaryGoods = rspJobj.Item("summaryGoods").ToString
            If summaryGoods <> "" Then
                Dim skuDt = JsonConvert.DeserializeObject(Of DataTable)(summaryGoods)
                ' The Byte[] "picture" column exists before binding, and loadImgToDataTable is
                ' then given imgPath as its source column and picture as its target column.
                skuDt.Columns.Add("picture", System.Type.GetType("System.Byte[]"))
                summaryPanel.Show()
                GridControl3.DataSource = skuDt


                ConstStr.loadImgToDataTable(skuDt, "imgPath", "picture", Me)
            Else
                summaryPanel.Hide()
            End If
            ' Moves the added check column to the first position in the grid.
            GridView1.Columns("select").VisibleIndex = 0
        End If


    End Sub

    Private Sub GridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick

        ' Only a click in the orderId cell opens the order detail. A click in any other column
        ' hides the detail panel.
        If e.Column.FieldName = "orderId" Then
            Dim orderId As String = GridView1.GetRowCellValue(e.RowHandle, "orderId")

            detailPanel.Show()

            detailPanel.BringToFront()
            loadDetail(orderId)
        Else
            detailPanel.Hide()
        End If
    End Sub

    Private Function loadDetail(ByVal orderId As String)

        OrderViewer1.loadOrder(orderId, Me)

    End Function

    ''' <summary>
    ''' Shown fires once per form, so these columns are added only once. Adding them a second time
    ''' would throw for duplicate column names.
    ''' </summary>
    Private Sub dispute_Shown(sender As Object, e As EventArgs) Handles Me.Shown


        orderGoodsDt.Columns.Add("id")
        orderGoodsDt.Columns.Add("picture", System.Type.GetType("System.Byte[]"))
        orderGoodsDt.Columns.Add("sku")
        orderGoodsDt.Columns.Add("enName")
        orderGoodsDt.Columns.Add("skuNote")
        orderGoodsDt.Columns.Add("color")
        orderGoodsDt.Columns.Add("inventory")
        orderGoodsDt.Columns.Add("isCustom")
        orderGoodsDt.Columns.Add("quantity")
        orderGoodsDt.Columns.Add("weight")
        orderGoodsDt.Columns.Add("ispack")
        orderGoodsDt.Columns.Add("personalization")
        orderGoodsDt.Columns.Add("fromOrderId")
        orderGoodsDt.Columns.Add("imgPath")


        voidStatusCb.SelectedIndex = 1
        ' Setting this index raises matchStatusCb_SelectedIndexChanged, which fills Label8 with
        ' the matching description.
        matchStatusCb.SelectedIndex = 1

        GetCarrierList(CarrierListLookUp)

        disputeStatus.SelectedIndex = 0
        detailPanel.BringToFront()
    End Sub

    ''' <summary>
    ''' Uses Request and Web directly instead of callaliaRequest. The result is nested as
    ''' data.getCarrierList, with its own status, data and msg, and the outer status is checked
    ''' first.
    ''' </summary>
    Public Function GetCarrierList(ByVal CarrierListTree As DevExpress.XtraEditors.SearchLookUpEdit)

        Dim parameter As New Dictionary(Of String, String)


        parameter.Add("action", "getCarrierList")


        Dim req As New Request
        Dim safe = req.RequestData(parameter)


        Dim msgg As New Web
        Dim rsp = msgg.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", safe)

        Dim rspJobj As New Object
        rspJobj = CType(JsonConvert.DeserializeObject(rsp), JObject)


        If rspJobj.Item("status") = True Then
            If rspJobj.Item("data").item("getCarrierList").Item("status") = True Then
                Dim dd = JsonConvert.DeserializeObject(Of DataTable)(rspJobj.Item("data").item("getCarrierList").Item("data").ToString)
                CarrierListTree.Properties.DataSource = dd
                CarrierListTree.Properties.ValueMember = "id"
                CarrierListTree.Properties.DisplayMember = "parcelTypeName"
            Else
                MsgBox(rspJobj.Item("data").item("getCarrierList").Item("msg").ToString, MsgBoxStyle.OkOnly)
            End If

        Else
            MsgBox(rspJobj.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If

    End Function

    Private Sub aprroveBtn_Click(sender As Object, e As EventArgs) Handles aprroveBtn.Click
        approveRate(shipmentsListDt)
    End Sub


    ''' <summary>
    ''' Copies the id of each marked row into a one-column table and sends it as JSON, for example
    ''' [{"id":"5"},{"id":"9"}] with indentation. Each per-shipment result whose status is true
    ''' removes that shipment from dt, and so from any grid bound to it. Failed shipments stay in
    ''' the table with no message.
    ''' </summary>
    Private Function approveRate(ByVal dt As DataTable)
        Dim aprroveDt As New DataTable
        aprroveDt.Columns.Add("id")

        For Each row As DataRow In dt.Rows
            If row.Item("select") = True Then
                Dim shipmentIdRow As DataRow = aprroveDt.NewRow
                shipmentIdRow("id") = row.Item("id")
                aprroveDt.Rows.Add(shipmentIdRow)
            End If
        Next
        Dim shipmentId As String

        ' With no marked rows, nothing is sent and the user is warned.
        If aprroveDt.Rows.Count > 0 Then

            If MsgBox("Please confirm you want to approve " + aprroveDt.Rows.Count.ToString + " shipments rate?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                shipmentId = JsonConvert.SerializeObject(aprroveDt, Formatting.Indented)

                Dim parameter As New Dictionary(Of String, String)

                parameter.Add("action", "approveRate")
                parameter.Add("shipmentIds", shipmentId)
                Dim response As New callaliaRequest.Getresponse
                Dim api As New callaliaRequest

                response = api.sendRequest(parameter, "approveRate")


                Dim rspJobj As New Object
                rspJobj = CType(JsonConvert.DeserializeObject(response.data), JObject)
                If rspJobj.item("status") = True Then
                    Dim msg As String = rspJobj.item("data").ToString
                    Dim rspData As DataTable = JsonConvert.DeserializeObject(Of DataTable)(msg)
                    For Each row As DataRow In rspData.Rows
                        Dim checkId As String = row.Item("shipmentId")
                        If row.Item("status") Then

                            Dim foundRows() As DataRow
                            ' The id is joined into the filter without quotes, for example
                            ' "id=42". Removing rows is safe here because the loop walks the
                            ' foundRows array, not dt.Rows.
                            foundRows = dt.Select("id=" & checkId)

                            For Each folderRow As DataRow In foundRows
                                dt.Rows.Remove(folderRow)
                            Next
                        Else

                        End If
                    Next
                Else
                    MsgBox(rspJobj.item("errMsg").ToString, MsgBoxStyle.Critical)
                End If

            End If

        Else
            MsgBox("Please select the shipment！", MsgBoxStyle.Critical)
        End If


    End Function

    Private Sub approveRateBtn_Click(sender As Object, e As EventArgs) Handles approveRateBtn.Click
        approveRate(shipmentsDt)

    End Sub

    ''' <summary>
    ''' There is no Return, so the function gives False, and MyBase.ProcessCmdKey is never called
    ''' for any key. Escape also hides the order detail panel.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            detailPanel.Hide()
        End If
    End Function

    ''' <summary>
    ''' Sets "select" to True for each row highlighted in GridView1. Negative handles belong to
    ''' group rows, not data rows, and are skipped.
    ''' </summary>
    Private Sub SelectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectToolStripMenuItem.Click
        Dim arr() As Integer
        Dim i As Integer
        If GridView1.GetSelectedRows.Count > 0 Then
            arr = GridView1.GetSelectedRows()
            For i = 0 To arr.Length - 1
                Dim RowIndex As Integer = arr(i)
                If RowIndex >= 0 Then
                    GridView1.SetRowCellValue(RowIndex, "select", True)
                Else
                    Continue For
                End If
            Next
        Else
            MsgBox("No rows selected!", MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub dispute_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Describes the matchStatus filter. The same index is sent as matchStatus when searching.
    ''' </summary>
    Private Sub matchStatusCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles matchStatusCb.SelectedIndexChanged
        Select Case matchStatusCb.SelectedIndex
            Case 0
                Label8.Text = ""
            Case 1
                Label8.Text = "mis-matched shipments (Not includes approved Mismatch)"
            Case 2
                Label8.Text = "ALL mis-matched shipments (includes approved Mismatch)"
        End Select
    End Sub

    ''' <summary>
    ''' Mode 1: a later submit disputes the marked rows of shipmentsDt.
    ''' </summary>
    Private Sub newDispute_Click(sender As Object, e As EventArgs) Handles newDispute.Click
        dtIndex = 1
        newDisputePanel.Show()
    End Sub

    ''' <summary>
    ''' Mode 2: a later submit disputes the marked rows of shipmentsListDt, the search result.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles submitDispute.Click
        dtIndex = 2

        newDisputePanel.Show()
    End Sub

    ''' <summary>
    ''' Collects marked ids in the same way as approveRate and sends them with the trimmed note. If
    ''' nothing is marked, it returns silently. If the server status is false, no message is shown,
    ''' and the table is never changed.
    ''' </summary>
    Private Function submitNewDispute(ByVal dt As DataTable)
        Dim disputeDt As New DataTable
        disputeDt.Columns.Add("id")

        For Each row As DataRow In dt.Rows
            If row.Item("select") = True Then
                Dim shipmentIdRow As DataRow = disputeDt.NewRow
                shipmentIdRow("id") = row.Item("id")
                disputeDt.Rows.Add(shipmentIdRow)
            End If
        Next
        Dim shipmentId As String


        If disputeDt.Rows.Count > 0 Then
            Dim disputeNote = RichTextBox2.Text.Trim

            If MsgBox("Please confirm you want to dispute " + disputeDt.Rows.Count.ToString + " shipments ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                shipmentId = JsonConvert.SerializeObject(disputeDt, Formatting.Indented)

                Dim parameter As New Dictionary(Of String, String)

                parameter.Add("action", "newShipmentDispute")
                parameter.Add("shipmentIds", shipmentId)
                parameter.Add("note", disputeNote)
                Dim response As New callaliaRequest.Getresponse
                Dim api As New callaliaRequest

                response = api.sendRequest(parameter, "newShipmentDispute")


                Dim rspJobj As New Object
                rspJobj = CType(JsonConvert.DeserializeObject(response.data), JObject)
                If rspJobj.item("status") = True Then
                    MsgBox(rspJobj.item("data").ToString)
                End If
            End If

        End If

    End Function


    Private Sub submitDisputeBtn_Click(sender As Object, e As EventArgs) Handles submitDisputeBtn.Click
        Select Case dtIndex
            Case 1
                submitNewDispute(shipmentsDt)
            Case 2
                submitNewDispute(shipmentsListDt)
        End Select


    End Sub

    ''' <summary>
    ''' Exports raw cell values to report.xlsx, a path relative to the working directory,
    ''' overwriting any earlier export, then opens the file with its associated program. The sheet
    ''' name ends with the current date and time.
    ''' </summary>
    Private Sub OutputExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OutputExcelToolStripMenuItem.Click
        Dim options As DevExpress.XtraPrinting.XlsxExportOptionsEx
        options = New DevExpress.XtraPrinting.XlsxExportOptionsEx()
        options.RawDataMode = True
        options.SheetName = "dispute" & Now
        options.AllowFixedColumnHeaderPanel = DevExpress.Utils.DefaultBoolean.False
        options.AllowLookupValues = DevExpress.Utils.DefaultBoolean.False
        options.AllowSortingAndFiltering = DevExpress.Utils.DefaultBoolean.False
        GridControl1.ExportToXlsx("report.xlsx", options)
        System.Diagnostics.Process.Start("report.xlsx")
    End Sub

    Private Sub skuCe_CheckedChanged(sender As Object, e As EventArgs) Handles skuCe.CheckedChanged

    End Sub

    ''' <summary>
    ''' Amount and warning balance are sent as typed, without checks. On success the new balance is
    ''' shown and every input except the supplier is cleared.
    ''' </summary>
    Private Sub rcSubmitBtn_Click(sender As Object, e As EventArgs) Handles rcSubmitBtn.Click
        Dim supplier = rcSupTxt.Text.Trim
        Dim amount = rcAmtTxt.Text
        Dim warningBalance = rcBleTxt.Text
        Dim note = TextEdit3.Text.Trim
        Dim parameter As New Dictionary(Of String, String)

        parameter.Add("action", "rechargeShippingAccount")
        parameter.Add("provider", supplier)
        parameter.Add("amount", amount)
        parameter.Add("warningBalance", warningBalance)
        parameter.Add("note", note)
        Dim response As New callaliaRequest.Getresponse
        Dim api As New callaliaRequest

        response = api.sendRequest(parameter, "rechargeShippingAccount")


        Dim rspJobj As New Object
        rspJobj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        If rspJobj.item("status") = True Then
            MsgBox("successed!New Balance:" + rspJobj.Item("data").item("balance").ToString, MsgBoxStyle.Information)
            rcAmtTxt.Text = ""
            rcBleTxt.Text = ""
            TextEdit3.Text = ""
        Else
            MsgBox(rspJobj.item("errMsg").ToString, MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Loads the chosen supplier's warning amount into rcBleTxt and its balance into cBalanceLb. A
    ''' failure here reads the "msg" key, while rcSubmitBtn_Click reads "errMsg".
    ''' </summary>
    Private Sub rcSupTxt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rcSupTxt.SelectedIndexChanged
        Dim supplier = rcSupTxt.Text.Trim
        Dim parameter As New Dictionary(Of String, String)

        parameter.Add("action", "getShippingAccount")
        parameter.Add("provider", supplier)
        Dim response As New callaliaRequest.Getresponse
        Dim api As New callaliaRequest

        response = api.sendRequest(parameter, "getShippingAccount")


        Dim rspJobj As New Object
        rspJobj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        If rspJobj.item("status") = True Then

            rcBleTxt.Text = rspJobj.Item("data").item("warningAmount").ToString
            cBalanceLb.Text = "current Balence:$" + rspJobj.Item("data").item("balance").ToString

        Else
            MsgBox(rspJobj.item("msg").ToString, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub rechargeBtn_Click(sender As Object, e As EventArgs) Handles rechargeBtn.Click
        rechargePnl.Show()
    End Sub
End Class
