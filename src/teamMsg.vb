' Lets the user tick team members in a grid and send them a message. When the form is shown, the
' user list fetched with userType 1 is deserialized into usersInfo, given an unchecked boolean
' column, and bound to the grid. On submit, the ticked ids, message type, content and order id are
' sent as an addTeamMsg request, and the reply's status decides how its msg is shown.
Option Compare Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class teamMsg


    Dim usersInfo As New Data.DataTable
    Private Sub teamMsg_Load(sender As Object, e As EventArgs) Handles MyBase.Load



    End Sub

    Private Sub teamMsg_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim requestParam As New List(Of KeyValuePair(Of String, String))
        requestParam.Add(New KeyValuePair(Of String, String)("userType", "1"))
        Dim tempInfo = ConstStr.getUserNames(requestParam)
        usersInfo.Rows.Clear()
        usersInfo = JsonConvert.DeserializeObject(Of Data.DataTable)(tempInfo)
        Dim checked As New Data.DataColumn
        With checked
            .DataType = System.Type.GetType("System.Boolean")
            .ColumnName = "checkbox"
            .DefaultValue = False
        End With
        ' Every user starts unticked, and this "checkbox" column is what the submit handler
        ' filters on.
        usersInfo.Columns.Add(checked)
        msgDetailGc.DataSource = usersInfo


    End Sub

    Sub loadUserName()



    End Sub

    Private Sub submitMsg_Click(sender As Object, e As EventArgs) Handles submitMsg.Click
        ' The button stays disabled while the request runs so one click can't send twice.
        Me.submitMsg.Enabled = False
        Dim msgTo = ""
        ' Each id gets a trailing comma, so ids 3 and 7 build "3,7,", which the trim below turns
        ' into "3,7"; no ticked rows leaves msgTo empty.
        For Each row As DataRow In usersInfo.Select("checkbox=1")
            msgTo = msgTo & row.Item("id") & ","
        Next
        msgTo = msgTo.Trim(","c)
        ' The type sent is the list position as text, "-1" when nothing is chosen.
        Dim type = Me.msgTypeCb.SelectedIndex.ToString()
        Dim content = Me.contentTxt.Text.Trim()
        Dim orderId = Me.orderIdTxt.Text.Trim()


        Dim requestParam As New Dictionary(Of String, String)
        Dim action As String = "addTeamMsg"
        requestParam.Add("action", action)
        requestParam.Add("orderId", orderId)
        requestParam.Add("msgTo", msgTo)
        requestParam.Add("type", type)
        requestParam.Add("content", content)
        Dim myip As callaLia.callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim request As New callaliaRequest
        myip = request.sendRequest(requestParam, action)
        Dim json As Object = New Object

        json = DirectCast(JsonConvert.DeserializeObject(myip.data), JObject)

        Me.submitMsg.Enabled = True
        If json.item("status") = True Then
            MsgBox(json.item("msg"), MsgBoxStyle.Information)
        Else
            MsgBox(json.item("msg"), MsgBoxStyle.Critical)
            Exit Sub
        End If
    End Sub
End Class
