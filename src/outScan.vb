Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Scans packages out: each scanned tracking number is posted with the package weight, and the answer is
''' listed. Index routes scanner codes longer than 8 characters here when this is the active window (Name
''' "outScan"); a number typed in barcodeTxt is sent with Enter.
''' </summary>
Public Class outScan
    Private scanDt As New DataTable

    Private Sub outScan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each c In {"trackingNumber", "weight", "orderId", "carrierName", "scanTime", "msg"}
            scanDt.Columns.Add(c)
        Next
        scanGc.DataSource = scanDt
    End Sub

    Public Function uploadData(ByVal barcode As String, ByVal weight As String) As Boolean
        barcode = barcode.Trim()
        If barcode = "" Then Return False
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "outScan")
        data.Add("trackingNumber", barcode)
        data.Add("weight", weight)
        Dim res As callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(data, "outScan")
        Dim dr As DataRow = scanDt.NewRow()
        dr("trackingNumber") = barcode
        dr("weight") = weight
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
                dr("scanTime") = jo("data")("scanTime").ToString
            End If
        End If
        scanDt.Rows.InsertAt(dr, 0)
        resultLb.Text = barcode & "  " & dr("msg").ToString
        resultLb.ForeColor = If(ok, Color.Green, Color.Red)
        barcodeTxt.SelectAll()
        Return ok
    End Function

    Private Sub barcodeTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles barcodeTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            uploadData(barcodeTxt.Text, wtTxtedit.Text.Trim())
        End If
    End Sub
End Class
