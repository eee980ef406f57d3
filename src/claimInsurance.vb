' Lets support staff search shipment insurance claims and inspect one claim in a detail panel;
' string comparisons in this file ignore case. search posts the filter fields as a
' getShipmentClaimList request and binds the returned rows to the claim grid. getClaimDetail posts
' a getShipmentClaimDetail request and fills the detail fields, the option radio group, the
' activity log grid and the order viewer. It also stores the claim and order ids in fields, so the
' refresh button can reload the same claim. Each request can fail in two ways: the transport
' reply's status, or the status inside the JSON it returns.
Option Compare Text

Public Class claimInsurance
    Dim clistDt As DataTable = New DataTable
    Dim optionListDt As DataTable = New DataTable
    Dim logsDt As DataTable = New DataTable
    Dim currentDisputeId As String
    Dim currentOrderId As String

    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        search()

    End Sub
    ''' <summary>
    ''' Sends every filter as a string. The status filter is the combo's position, so the first
    ''' entry is sent as "0".
    ''' </summary>
    Private Sub search()
        clistDt.Rows.Clear()
        Dim orderId As String = oIdTxt.Text.Trim
        Dim claimId As String = claimIdTxt.Text.Trim
        Dim carrierId As String = claimIdTxt.Text.Trim
        Dim shipmentId As String = shipmentIdTxt.Text.Trim
        Dim trackingNum As String = trackNumTxt.Text.Trim

        Dim data = New Dictionary(Of String, String)
        data.Add("action", "getShipmentClaimList")
        data.Add("orderId", orderId)
        data.Add("claimId", claimId)
        data.Add("shipmentId", shipmentId)
        data.Add("trackingNumber", trackingNum)
        data.Add("statusId", StatusCb.SelectedIndex.ToString)
        data.Add("carrierName", carrierNameTxt.Text.ToString)
        Dim mr = New callaliaRequest.Getresponse
        mr = Nothing
        Dim ru = New callaliaRequest
        mr = ru.sendRequest(data, "getShipmentClaimList")
        Dim dr As Object
        ' A transport failure stops the method before any JSON is parsed, so the grid is left
        ' cleared.
        If mr.status = False Then
            MsgBox(mr.msg, MsgBoxStyle.Critical)
            Exit Sub
        End If
        dr = New Object
        dr = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(mr.data), Newtonsoft.Json.Linq.JObject)
        If dr.item("status") = False Then

            MsgBox(dr.Item("msg").ToString, MsgBoxStyle.Critical)
        ElseIf dr.item("status") = True Then
            Dim clistStr As String = dr.Item("data").ToString
            ' Deserializing replaces clistDt with a new table, so the Rows.Clear at the top only
            ' empties the table that was bound before.
            clistDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(clistStr)
            ' When exactly one claim matches, its detail is loaded at once, using that row's id
            ' column.
            If clistDt.Rows.Count = 1 Then
                getClaimDetail(clistDt.Rows(0)("id"))
            End If
            claimListGc.DataSource = clistDt
        Else
            MsgBox(dr.Item("msg").ToString, MsgBoxStyle.Critical)

        End If
    End Sub
    ''' <summary>
    ''' Clears the previous options first, so a failed request leaves the radio group empty rather
    ''' than showing the last claim's options. The function returns no value.
    ''' </summary>
    Function getClaimDetail(cId As String)
        optionListDt.Rows.Clear()
        optionList.Properties.Items.Clear()
        Dim data = New Dictionary(Of String, String)
        data.Add("action", "getShipmentClaimDetail")
        data.Add("claimId", cId)
        Dim mr = New callaliaRequest.Getresponse
        mr = Nothing
        Dim ru = New callaliaRequest
        mr = ru.sendRequest(data, "getShipmentClaimDetail")
        Dim dr As Object
        If mr.status = False Then
            MsgBox(mr.msg, MsgBoxStyle.Critical)
            Exit Function
        End If
        dr = New Object
        dr = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(mr.data), Newtonsoft.Json.Linq.JObject)
        If dr.item("status") = False Then

            MsgBox(dr.Item("msg").ToString, MsgBoxStyle.Critical)
        ElseIf dr.item("status") = True Then
            Dim dataStr As Object = New Object
            dataStr = dr.item("data").item("info")
            rTrackNumTxt.Text = dataStr.item("trackingNumber").ToString
            ' The claim id from the reply is kept as the current claim and echoed into
            ' rClaimIdTxt, which the refresh button reads back.
            currentDisputeId = dataStr.item("id").ToString
            rClaimIdTxt.Text = currentDisputeId
            rTypeTxt.Text = dataStr.item("type").ToString
            statusTxt.Text = dataStr.item("status").ToString
            currentOrderId = dataStr.item("orderId").ToString
            rOrderIdTxt.Text = currentOrderId
            createTimeTxt.Text = dataStr.item("createTime").ToString
            rCarrierTxt.Text = dataStr.item("carrierName").ToString
            TextEdit2.Text = dataStr.item("serviceName").ToString
            rCreateByTxt.Text = dataStr.item("actor").ToString
            optionListDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(dr.item("data").item("options").ToString)
            ' Each option row becomes a radio item whose value is the row's id and whose caption
            ' is its name.
            For Each workrow As DataRow In optionListDt.Rows
                optionList.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(workrow("id"), workrow("name")))

            Next
            ' Submitting is offered only when the claim has at least one option to choose.
            If optionList.Properties.Items.Count > 0 Then
                submitBtn.Visible = True
            Else
                submitBtn.Visible = False
            End If

            logsDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(dr.item("data").item("logs").ToString)
            activityGc.DataSource = logsDt

            ' Passes the order id from this reply, so the order viewer always matches the claim
            ' just loaded.
            OrderViewer1.loadOrder(currentOrderId, Me)
        Else
            MsgBox(dr.Item("msg").ToString, MsgBoxStyle.Critical)
        End If

    End Function

    Private Sub claimInsurance_Load(sender As Object, e As EventArgs) Handles Me.Load
        StatusCb.SelectedIndex = 0


        ' The detail panel stays hidden until a grid row is double-clicked.
        detailPn.Hide()
    End Sub

    Private Sub resetFilter()
        StatusCb.SelectedIndex = 0
        carrierNameTxt.Text = ""
        claimIdTxt.Text = ""
        shipmentIdTxt.Text = ""
        oIdTxt.Text = ""
        trackNumTxt.Text = ""
    End Sub
    Private Sub resetBtn_Click(sender As Object, e As EventArgs) Handles resetBtn.Click
        resetFilter()
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Dim ee As DevExpress.Utils.DXMouseEventArgs = TryCast(e, DevExpress.Utils.DXMouseEventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        ' Hit-testing the mouse position ignores double-clicks on headers or empty grid space;
        ' only a row or a cell opens the detail.
        info = view.CalcHitInfo(ee.Location)
        If info.InRow OrElse info.InRowCell Then

            Dim claim_id As String
            ' Reads the id column of the clicked row, which is the same key that search uses for a
            ' single match.
            claim_id = GridView1.GetRowCellValue(info.RowHandle, "id").ToString
            getClaimDetail(claim_id)
            detailPn.Show()
            detailPn.BringToFront()
        End If

    End Sub

    Private Sub localRefreshBtn_Click(sender As Object, e As EventArgs) Handles localRefreshBtn.Click
        ' Reloads whichever claim is shown, using the id that getClaimDetail last wrote into the
        ' text box.
        getClaimDetail(rClaimIdTxt.Text.Trim)
    End Sub
End Class
