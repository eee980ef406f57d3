Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Checks a printed shipping label: the scanned tracking number must belong to a label that is not voided.
''' Index routes scanner codes longer than 8 characters here when this is the active window (Name
''' "labelVerify"); a number typed in trackNumTxt is checked with Enter or the verify button.
''' </summary>
Public Class labelVerify
    Private verifyDt As New DataTable

    Private Sub labelVerify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each c In {"trackingNumber", "orderId", "carrierName", "verifyTime", "msg"}
            verifyDt.Columns.Add(c)
        Next
        verifyGc.DataSource = verifyDt
    End Sub

    Public Function verifyLabel(ByVal trackNo As String) As Boolean
        trackNo = trackNo.Trim()
        If trackNo = "" Then Return False
        Dim res As callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(New Dictionary(Of String, String) From {{"action", "verifyLabel"}, {"trackingNumber", trackNo}}, "verifyLabel")
        Dim dr As DataRow = verifyDt.NewRow()
        dr("trackingNumber") = trackNo
        Dim ok As Boolean = False
        If res.status = False Then
            dr("msg") = res.msg
        Else
            Dim jo As JObject = CType(JsonConvert.DeserializeObject(res.data), JObject)
            dr("msg") = jo("msg").ToString
            If jo("status").ToObject(Of Boolean)() = True Then
                ok = True
                dr("orderId") = jo("data")("orderId").ToString
                dr("carrierName") = jo("data")("carrierName").ToString
                dr("verifyTime") = jo("data")("verifyTime").ToString
            End If
        End If
        verifyDt.Rows.InsertAt(dr, 0)
        resultLb.Text = trackNo & "  " & dr("msg").ToString
        resultLb.ForeColor = If(ok, Color.Green, Color.Red)
        trackNumTxt.SelectAll()
        Return ok
    End Function

    Private Sub trackNumTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles trackNumTxt.KeyDown
        If e.KeyCode = Keys.Enter Then verifyLabel(trackNumTxt.Text)
    End Sub

    Private Sub verifyBtn_Click(sender As Object, e As EventArgs) Handles verifyBtn.Click
        verifyLabel(trackNumTxt.Text)
    End Sub
End Class
