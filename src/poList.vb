' Searches purchase orders on the server by po id, sku and received status, and shows the result
' in a grid. A double-click opens the focused order in a purchaseOrder detail form. searchPo runs
' from the search button or from Enter in either text box, and each successful call replaces the
' grid's table.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Lists purchase orders by po id, by a sku they contain and by status (All, Received, Not Received). A
''' double-click opens the purchase order.
''' </summary>
Public Class poList
    Private poDt As DataTable

    Private Sub poList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Selects the first status entry, All, when nothing is selected, so a search with no
        ' choice made asks for every order.
        If poStatusList.SelectedIndex < 0 Then poStatusList.SelectedIndex = 0
    End Sub

    Public Sub searchPo()
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "getPoList")
        data.Add("poId", poIdTxt.Text.Trim)
        data.Add("sku", skuTxt.Text.Trim)
        ' Index 1 asks for received orders (isReceived 1), index 2 for the others (0); All sends nothing.
        Select Case poStatusList.SelectedIndex
            Case 1
                data.Add("isReceived", "1")
            Case 2
                data.Add("isReceived", "0")
            Case Else
                data.Add("isReceived", "")
        End Select
        Dim res As callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(data, "getPoList")
        ' There are two failure levels: res.status false for the request itself, then the JSON
        ' status false for a server refusal. Each shows its msg and leaves the previous grid
        ' unchanged.
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim jo As JObject = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If jo("status").ToObject(Of Boolean)() = False Then
            MsgBox(jo("msg").ToString, MsgBoxStyle.Critical)
            Return
        End If
        poDt = JsonConvert.DeserializeObject(Of DataTable)(jo("data").ToString)
        poGc.DataSource = poDt
    End Sub

    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        searchPo()
    End Sub

    Private Sub skuTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles skuTxt.KeyDown, poIdTxt.KeyDown
        If e.KeyCode = Keys.Enter Then searchPo()
    End Sub

    Private Sub poGv_DoubleClick(sender As Object, e As EventArgs) Handles poGv.DoubleClick
        If poGv.FocusedRowHandle < 0 Then Return
        Dim poId As String = poGv.GetRowCellValue(poGv.FocusedRowHandle, "poId").ToString
        Dim f As New purchaseOrder
        f.Formmodel = "detail"
        f.Text = "purchase order" & " " & "Detail"
        f.Owner = Me.Owner
        f.MdiParent = Me.MdiParent
        f.FormBorderStyle = FormBorderStyle.None
        ' The detail form takes this form's owner and MDI parent and is shown before getPo loads
        ' the order by its poId.
        f.Show()
        f.getPo("getPoDetailByPoId", "poId", poId)
    End Sub
End Class
