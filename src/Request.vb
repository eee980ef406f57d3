' Keeps the session token from a login and copies it into the fields of later posts. UserLogin
' posts the credentials and machine code, and the token is stored only when both the reply's
' status and its data.login status are true. RequestData therefore has to run after a successful
' login, or the posted token is empty.
Imports Newtonsoft.Json.Linq

''' <summary>
''' Signs the user in against api.php and adds the session's token to the fields of every later post.
''' </summary>
Public Class Request

    ''' <summary>
    ''' Shared, so every Request instance sees the token that one login stored.
    ''' </summary>
    Private Shared token As String = ""

    ''' <summary>
    ''' Copies the fields so the caller's dictionary stays unchanged; a token key already present is
    ''' overwritten.
    ''' </summary>
    Public Function RequestData(data As Dictionary(Of String, String)) As Dictionary(Of String, String)
        Dim req As New Dictionary(Of String, String)(data)
        req("token") = token
        Return req
    End Function

    Public Function UserLogin(userText As Control, pswdText As Control, userName As String, password As String, machineCode As String) As Boolean
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "login")
        data.Add("userName", userName)
        data.Add("password", password)
        data.Add("machineCode", machineCode)
        Dim web As New Web()
        Dim res As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", data)
        If web.getResStatus() = False Then
            MsgBox(res, MsgBoxStyle.Critical)
            Return False
        End If
        Dim reply As JObject
        Try
            reply = JObject.Parse(res)
        Catch ex As Exception
            MsgBox("invalid Json String:" & vbCr & res, MsgBoxStyle.Critical)
            Return False
        End Try
        Dim login = reply("data")?("login")
        If reply.Value(Of Boolean)("status") AndAlso login IsNot Nothing AndAlso login.Value(Of Boolean)("status") Then
            token = login("data")("token").ToString()
            Return True
        End If
        MsgBox(If(login IsNot Nothing, login("msg"), reply("msg")).ToString(), MsgBoxStyle.Critical)
        ' An errorCode of "user" puts the focus on the user name box; any other failure puts it on
        ' the password box.
        If login IsNot Nothing AndAlso login.Value(Of String)("errorCode") = "user" Then userText.Focus() Else pswdText.Focus()
        Return False
    End Function
End Class
