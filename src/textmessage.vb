' Sends a reply SMS through the server from a form that holds the sending number, recipient,
' related order id and text. resetForm clears all four boxes. sendBtn_Click checks the text and
' recipient, posts the sendSMS action, and on success clears only the message text, so the numbers
' stay for the next message.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Replies to a text message (SMS): sent from senderText (the shop's number that received the message) to
''' receiverTxt, and kept with the order in smsOrderIdTxt. Posts sendSMS as the order screen does.
''' </summary>
Public Class textmessage

    Public Sub resetForm()
        senderText.Text = ""
        receiverTxt.Text = ""
        smsOrderIdTxt.Text = ""
        contentTxt.Text = ""
    End Sub

    Private Sub resetBtn_Click(sender As Object, e As EventArgs) Handles resetBtn.Click
        resetForm()
    End Sub

    Private Sub sendBtn_Click(sender As Object, e As EventArgs) Handles sendBtn.Click
        Dim body As String = contentTxt.Text.Trim
        Dim phoneNumber As String = receiverTxt.Text.Trim
        If body = "" Then
            MsgBox("message is required!", MsgBoxStyle.Critical)
            contentTxt.Focus()
            Return
        End If
        ' InStr gives the 1-based position of "+1", or 0 when it is absent, so the check passes
        ' when "+1" appears anywhere in the text.
        If InStr(phoneNumber, "+1") = 0 Then
            MsgBox("Phone Number must includes country code(+1)", MsgBoxStyle.Critical)
            receiverTxt.Focus()
            Return
        End If
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "sendSMS")
        data.Add("content", body)
        data.Add("phoneNumber", phoneNumber)
        data.Add("fromPhoneNumber", senderText.Text.Trim)
        data.Add("storeId", "")
        data.Add("relatedOrderId", smsOrderIdTxt.Text.Trim)
        ' The button is disabled during the blocking request and re-enabled before its result is
        ' checked.
        sendBtn.Enabled = False
        Dim res As callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(data, "sendSMS")
        sendBtn.Enabled = True
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim result As JObject = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If result("status").ToObject(Of Boolean)() = True Then
            contentTxt.Text = ""
            MsgBox("success!", MsgBoxStyle.OkOnly)
        Else
            MsgBox(result("msg").ToString, MsgBoxStyle.Critical)
        End If
    End Sub
End Class
