' A form that schedules a pickup on a remote service and shows the list of pickups in a grid. Both
' paths build a parameter dictionary with an "action" key and send it through
' callaliaRequest.sendRequest. They then read response.data as a JSON object whose "status"
' decides the outcome. A successful schedule calls loadpicklist, so the grid refreshes before the
' success message appears.
Option Compare Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class schdulePickUp
    Private Sub RequestBtn_Click(sender As Object, e As EventArgs) Handles RequestBtn.Click
        ' All four fields must hold whole numbers, because CInt runs before the check below.
        Dim pmCount As Integer = CInt(pmTxtEdit.Text)
        Dim fcmCount As Integer = CInt(FcTxt.Text)
        ' The entered weight is multiplied by 16 before sending, so an entry of 3 is sent as 48.
        Dim pmWeight As Integer = CInt(PmWeightTxt.Text) * 16
        Dim fcmWeight As Integer = CInt(FcTxtWeightTxt.Text) * 16

        ' And binds tighter than Or, so either group qualifies on its own. For example, pm 2/0
        ' with fcm 1/1 passes through the fcm pair.
        If pmCount > 0 And pmWeight > 0 Or fcmCount > 0 And fcmWeight > 0 Then
            Dim params As Dictionary(Of String, String) = New Dictionary(Of String, String)
            Dim response As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
            params.Add("action", "schedulePickup")
            params.Add("fcmCount", fcmCount.ToString)
            params.Add("fcmWeight", fcmWeight.ToString)
            params.Add("pmCount", pmCount.ToString)
            params.Add("pmWeight", pmWeight.ToString)
            Dim request As callaliaRequest = New callaliaRequest
            response = request.sendRequest(params, "schedulePickup")

            Dim result As Object = New Object
            ' response.data must be JSON object text for this cast to succeed.
            result = DirectCast(JsonConvert.DeserializeObject(response.data), JObject)

            ' result is typed Object, so these lookups are late-bound. A status that is neither
            ' true nor false shows no message.
            If result.item("status") = True Then
                loadpicklist()
                MsgBox(result.item("msg").ToString, MsgBoxStyle.Information)
            ElseIf result.item("status") = False Then
                MsgBox(result.item("msg").ToString, MsgBoxStyle.Critical)
            End If
        Else
            MsgBox("Please type in the package quantity and weight!", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        loadpicklist()
    End Sub
    ''' <summary>
    ''' Fetches the pickup list and binds its "data" array to the grid as a DataTable. A false
    ''' status leaves the grid as it was.
    ''' </summary>
    Private Sub loadpicklist()
        Dim params As Dictionary(Of String, String) = New Dictionary(Of String, String)
        Dim response As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        params.Add("action", "pickupList")
        Dim request As callaliaRequest = New callaliaRequest
        response = request.sendRequest(params, "pickupList")
        Dim result As Object = New Object
        result = DirectCast(JsonConvert.DeserializeObject(response.data), JObject)
        If result.item("status") = True Then
            Dim dt As DataTable = New DataTable
            dt = JsonConvert.DeserializeObject(Of DataTable)(result.Item("data").ToString)
            GridControl1.DataSource = dt
        End If
    End Sub
End Class
