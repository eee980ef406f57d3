' Reads an order id, tracking number and carrier name from the form, then on button click sends
' them as an uploadTrackingEbay request through callaliaRequest. The reply is checked at two
' levels: first the transport status, then a status field inside the returned JSON data. Each
' outcome is reported in a message box.
Option Compare Text
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class uploadeBayTrackingNumber
    Private Sub uploadeBayTrackingNumber_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim oId As String = oIdTxt.Text.Trim()
        Dim TrackingNumber As String = TrackingNumberTxt.Text.Trim
        Dim carrier As String = carrierList.Text
        If oId = "" Or TrackingNumber = "" Or carrier = "" Then
            MsgBox("orderId Tracking Number ,and carrier Name can not be empty!")
        Else

            Dim param As New Dictionary(Of String, String)

            param.Add("action", "uploadTrackingEbay")
            param.Add("orderId", oId)
            param.Add("carrierName", carrier)
            param.Add("trackingNumber", TrackingNumber)
            Dim res As callaliaRequest.Getresponse
            res = Nothing
            Dim req As New callaliaRequest
            res = req.sendRequest(param, "uploadTrackingEbay")
            If res.status Then

                Dim jsonData = New Object()
                ' res.data must parse to a JSON object; an array or other token type makes this
                ' cast fail.
                jsonData = CType(JsonConvert.DeserializeObject(res.data), JObject)
                If jsonData.item("status") = True Then
                    MsgBox("success!")
                Else
                    ' The server-side failure text comes from the JSON msg field.
                    MsgBox(CStr(jsonData.item("msg").ToString), vbCritical)
                End If


            Else
                MsgBox(res.msg, vbInformation)
            End If

        End If


    End Sub
End Class
