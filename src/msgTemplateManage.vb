' Adds message templates through a server API and shows the current list in a grid. The save
' handler checks the inputs and sends them as an addMsgTemplate request through Request and Web.
' It then reads the JSON reply, and on success reloads ConstStr.MsgTemplates before rebinding the
' grid. The Shown handler fills the category picker and binds the same shared list.
Option Compare Text

Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class msgTemplateManage
    Private Sub saveBtn_Click(sender As Object, e As EventArgs) Handles saveBtn.Click

        Dim categoryId As String = categoryGc.EditValue.ToString
        Dim topic As String = topicTxt.Text.Trim
        Dim content As String = contentTxt.Text.Trim
        Dim shortKey As String = shortKeyTxt.Text.Trim
        ' Inputs are trimmed first, so a whitespace-only topic or content counts as empty.
        If topic = "" Or content = "" Then
            MsgBox("Both topic and content are required!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The short key is optional; when it is blank it skips these checks and is still sent as
        ' an empty string.
        If shortKey <> "" Then
            If InStr(shortKey, "/") = 0 Then
                MsgBox("short key must include a '/' ", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' The '/' may sit anywhere, so "/abc" and "ab/c" pass, while "ab/" fails at length 3.
            If shortKey.Length <> 4 Then
                MsgBox("short key length must be 4 chartrs(includes '/')", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If
        Dim obj As New Dictionary(Of String, String)
        obj.Add("action", "addMsgTemplate")
        obj.Add("categoryId", categoryId)
        obj.Add("topic", topic)
        obj.Add("content", content)
        obj.Add("shortKey", shortKey)

        Dim req As New Request
        Dim param As Dictionary(Of String, String) = req.RequestData(obj)
        Dim web As New Web
        Dim result As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", param)
        Dim myJson As New Object
        myJson = DirectCast(JsonConvert.DeserializeObject(result), JObject)
        ' The reply must hold data.addMsgTemplate.status and msg; these are read late-bound
        ' through an Object variable.
        If myJson.item("data").Item("addMsgTemplate").item("status") = True Then
            ' The shared list is reloaded before rebinding so the grid includes the new template.
            ConstStr.getMsgTemplate()
            GridControl1.DataSource = ConstStr.MsgTemplates
            MsgBox(myJson.item("data").Item("addMsgTemplate").item("msg").ToString, MsgBoxStyle.Information)
        Else
            MsgBox(myJson.item("data").Item("addMsgTemplate").item("msg").ToString, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub msgTemplateManage_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub msgTemplateManage_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ConstStr.getTemplateCategories(categoryGc)
        GridControl1.DataSource = ConstStr.MsgTemplates
    End Sub

End Class
