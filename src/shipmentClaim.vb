' Collects an order id, shipment id, claim type and note, posts them through callaliaRequest as a
' newShipmentClaim action, and shows the returned claim id or an error in a message box. Load and
' reset both select the first claim type, so the form starts from the same state either way.
Option Compare Text

Public Class shipmentClaim
    Private Sub shipmentClaim_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        typeCb.SelectedIndex = 0
    End Sub
    Public Sub reset()
        oIdTxt.Text = ""
        shipmentIdTxt.Text = ""
        typeCb.SelectedIndex = 0
        noteTxt.Clear()
    End Sub
    Private Sub submitBtn_Click(sender As Object, e As EventArgs) Handles submitBtn.Click
        Dim oID As String
        Dim sID As String
        Dim typeid As Integer
        Dim note As String

        oID = oIdTxt.Text.Trim()
        sID = shipmentIdTxt.Text.Trim()
        ' Type codes are one-based: the first combo entry, index 0, is sent as type 1.
        typeid = typeCb.SelectedIndex + 1
        note = noteTxt.Text.Trim()

        Dim postData As New Dictionary(Of String, String)
        postData.Add("action", "newShipmentClaim")
        postData.Add("orderId", oID)
        postData.Add("shipmentId", sID)
        postData.Add("type", typeid.ToString())
        postData.Add("note", note)

        Dim resp As callaliaRequest.Getresponse
        resp = New callaliaRequest.Getresponse
        Dim requstT = New callaliaRequest
        resp = requstT.sendRequest(postData, "newShipmentClaim")

        ' Transport failure is checked first, and resp.data is parsed only after that succeeds.
        If resp.status = False Then
            MsgBox(resp.msg, MsgBoxStyle.Critical)
            submitBtn.Enabled = True
            Exit Sub
        End If
        Dim j1 = New System.Object
        j1 = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(resp.data), Newtonsoft.Json.Linq.JObject)
        ' The server's own status field in the JSON reply signals a rejection, separate from
        ' transport success.
        If j1.item("status") = False Then
            MsgBox(j1.Item("msg").ToString(), MsgBoxStyle.Critical)
            submitBtn.Enabled = True
            Exit Sub
        End If
        ' Success expects the reply to contain data.claimId. The button is re-enabled on each of
        ' the three ways out.
        MsgBox("Claim Created ,claim id:" & j1.Item("data").item("claimId").ToString(), MsgBoxStyle.Information)
        submitBtn.Enabled = True


    End Sub


End Class
