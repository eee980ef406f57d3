Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' The order's returns, eBay cases (inquiries) and payment disputes. setOrderId loads them; a double-click
''' opens the one chosen in its own screen, as a borderless MDI child beside the screen that holds this control.
''' </summary>
Public Class cases
    Private orderId As String = ""
    Private orderInfo As JObject
    Private parentForm As Form
    Private casesDt As DataTable

    ''' <summary>True when the order has no return, case or dispute, so the holder can hide this control.</summary>
    Public setHide As Boolean = True

    Public Sub setData(ByVal order As Object, ByVal form As Form)
        orderInfo = TryCast(order, JObject)
        parentForm = form
    End Sub

    Public Sub setOrderId(ByVal id As String)
        orderId = id
        casesDt = New DataTable
        casesDt.Columns.Add("type")
        casesDt.Columns.Add("id")
        casesDt.Columns.Add("sn")
        casesDt.Columns.Add("status")
        casesDt.Columns.Add("creationDate")
        casesGc.DataSource = casesDt
        setHide = True
        If orderId = "" Or orderId = "0" Then Return

        Dim res As callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(New Dictionary(Of String, String) From {{"action", "getOrderCases"}, {"orderId", orderId}}, "getOrderCases")
        If res.status = False Then Return
        Dim jo As JObject = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If jo Is Nothing OrElse jo("status").ToObject(Of Boolean)() = False Then Return
        addRows("return", jo("data")("returns"))
        addRows("case", jo("data")("cases"))
        addRows("payment dispute", jo("data")("disputes"))
        setHide = casesDt.Rows.Count = 0
    End Sub

    Private Sub addRows(ByVal type As String, ByVal items As JToken)
        If items Is Nothing Then Return
        For Each item As JToken In items
            Dim dr As DataRow = casesDt.NewRow()
            dr("type") = type
            dr("id") = item("id").ToString
            dr("sn") = item("sn").ToString
            dr("status") = item("status").ToString
            dr("creationDate") = item("creationDate").ToString
            casesDt.Rows.Add(dr)
        Next
    End Sub

    Private Sub casesGv_DoubleClick(sender As Object, e As EventArgs) Handles casesGv.DoubleClick
        If casesGv.FocusedRowHandle < 0 Then Return
        Dim dr As DataRow = casesGv.GetDataRow(casesGv.FocusedRowHandle)
        If dr Is Nothing Then Return
        Dim id As String = dr("id").ToString
        ' The screens open beside the one that holds this control, under the same MDI parent.
        Dim owner As Form = If(parentForm, Me.FindForm())
        Dim mdi As Form = If(owner Is Nothing, Nothing, If(owner.IsMdiContainer, owner, owner.MdiParent))
        Select Case dr("type").ToString
            Case "return"
                Dim child As New returnManage
                child.Owner = owner
                child.MdiParent = mdi
                child.FormBorderStyle = FormBorderStyle.None
                child.Show()
                Application.DoEvents()
                ' serachList is private to returnManage, so the search runs through its button.
                child.rIdTxt.Text = id
                child.searchBtn.PerformClick()
            Case "case"
                Dim child As New ebayCase
                child.Owner = owner
                child.MdiParent = mdi
                child.FormBorderStyle = FormBorderStyle.None
                child.Show()
                Application.DoEvents()
                child.rIdTxt.Text = id
                child.search()
            Case "payment dispute"
                Dim child As New paymentDispute
                child.Owner = owner
                child.MdiParent = mdi
                child.FormBorderStyle = FormBorderStyle.None
                child.resetFilter()
                child.disputeIdTxt.Text = id
                child.searchList()
                child.Show()
        End Select
    End Sub
End Class
