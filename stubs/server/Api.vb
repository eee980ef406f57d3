' Stand-in server: api.php. Every post names one action, or several separated by commas, and the reply is
' {status, msg, data: {<action>: {status, msg, data}}}. An action is either a method marked <Action("name")>
' in a Partial Class Api file, or a general read/add/update/delete on a table, described in actions*.json.
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text

Namespace StandInServer

    <AttributeUsage(AttributeTargets.Method, AllowMultiple:=True)>
    Public Class ActionAttribute
        Inherits Attribute
        Public ReadOnly Name As String
        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Partial Public Class Api
        ''' <summary>Fields that every post may carry and that are never a filter or a column.</summary>
        Public Shared ReadOnly Reserved As String() = {"action", "token", "page", "page_size"}
        Private Shared ReadOnly handlers As New Dictionary(Of String, MethodInfo)
        Private Shared ReadOnly maps As New Dictionary(Of String, JObject)
        Private Shared ReadOnly sessions As New Dictionary(Of String, JObject)

        Public Shared Sub LoadActionMaps(folder As String)
            For Each f In Directory.GetFiles(folder, "actions*.json")
                For Each p As JProperty In JObject.Parse(File.ReadAllText(f)).Properties()
                    maps(p.Name) = CType(p.Value, JObject)
                Next
            Next
            For Each m In GetType(Api).GetMethods(BindingFlags.Public Or BindingFlags.Static)
                For Each a In m.GetCustomAttributes(Of ActionAttribute)()
                    handlers(a.Name) = m
                Next
            Next
        End Sub

        Public Shared Function Handle(req As Incoming) As JObject
            Dim names = req.Field("action").Split(","c).Select(Function(a) a.Trim()).Where(Function(a) a <> "").ToList()
            If names.Count = 0 Then Return New JObject From {{"status", False}, {"msg", "no action"}, {"data", ""}, {"errorCode", "action"}}
            Dim data As New JObject
            For Each name In names
                data(name) = Run(name, req)
            Next
            Return New JObject From {{"status", True}, {"msg", ""}, {"data", data}}
        End Function

        Private Shared Function Run(name As String, req As Incoming) As JObject
            SyncLock Store.Lock
                Dim m As MethodInfo = Nothing
                Dim map As JObject = Nothing
                Try
                    If handlers.TryGetValue(name, m) Then Return CType(m.Invoke(Nothing, {req}), JObject)
                    If maps.TryGetValue(name, map) Then Return General(map, req)
                    Return Fail("unknown action: " & name, "action")
                Catch ex As Exception
                    Return Fail(If(ex.InnerException, ex).Message, "server")
                End Try
            End SyncLock
        End Function

        Public Shared Function Ok(data As JToken, Optional msg As String = "success") As JObject
            Return New JObject From {{"status", True}, {"msg", msg}, {"data", If(data, JValue.CreateNull())}}
        End Function

        Public Shared Function Fail(msg As String, Optional errorCode As String = "") As JObject
            Return New JObject From {{"status", False}, {"msg", msg}, {"data", ""}, {"errorCode", errorCode}, {"errMsg", msg}}
        End Function

        ''' <summary>The user that the post's token belongs to, or Nothing.</summary>
        Public Shared Function CurrentUser(req As Incoming) As JObject
            Dim u As JObject = Nothing
            Return If(sessions.TryGetValue(req.Field("token"), u), u, Nothing)
        End Function

        ''' <summary>The fields the caller sent, without the reserved ones, renamed to columns by the map's "fields".</summary>
        Public Shared Function Columns(req As Incoming, Optional map As JObject = Nothing) As Dictionary(Of String, String)
            Dim cols As New Dictionary(Of String, String)
            For Each f In req.Fields
                If Reserved.Contains(f.Key) Then Continue For
                Dim col = If(map IsNot Nothing AndAlso map("fields")?(f.Key) IsNot Nothing, map("fields")(f.Key).ToString(), f.Key)
                cols(col) = f.Value
            Next
            Return cols
        End Function

        ''' <summary>
        ''' A general action. "op": list (the rows matching the sent fields that are columns of the table, "like" ones by
        ''' containing; page/page_size), get (the first of them), add (a row of the sent fields and "set"; answers its id,
        ''' or {idField: id}), update / delete (the rows whose "key" column is one of the comma-separated values of the
        ''' key field, given as "field" or "field:column"). "wrap" nests the answer under that name.
        ''' </summary>
        Public Shared Function General(map As JObject, req As Incoming) As JObject
            Dim table = map("table").ToString()
            Dim cols = Columns(req, map)
            If map("set") IsNot Nothing Then
                For Each p As JProperty In CType(map("set"), JObject).Properties()
                    cols(p.Name) = p.Value.ToString()
                Next
            End If
            Dim keyField As String = "", keyColumn As String = ""
            If map("key") IsNot Nothing Then
                Dim k = map("key").ToString().Split(":"c)
                keyField = k(0) : keyColumn = If(k.Length > 1, k(1), k(0))
            End If
            Dim result As JToken
            Select Case map("op").ToString()
                Case "list", "get"
                    Dim filters = cols.Where(Function(c) c.Value <> "" AndAlso Store.HasColumn(table, c.Key)).ToDictionary(Function(c) c.Key, Function(c) c.Value)
                    Dim likeCols = If(map("like") IsNot Nothing, map("like").Select(Function(t) t.ToString()).ToList(), New List(Of String))
                    Dim found = Store.Where(table, filters, likeCols)
                    If map("op").ToString() = "get" Then
                        If found.Count = 0 Then Return Fail("not found", "notFound")
                        result = found(0)
                    Else
                        Dim size As Integer
                        If Integer.TryParse(req.Field("page_size"), size) AndAlso size > 0 Then
                            Dim page = Math.Max(1, Val(req.Field("page")))
                            found = found.Skip(CInt((page - 1) * size)).Take(size).ToList()
                        End If
                        result = New JArray(found)
                    End If
                Case "add"
                    Dim row As New JObject
                    For Each c In cols
                        row(c.Key) = c.Value
                    Next
                    Dim id = Store.Add(table, row)
                    result = If(map("idField") IsNot Nothing, New JObject From {{map("idField").ToString(), id}}, New JValue(id))
                Case "update"
                    Dim changes As New JObject
                    For Each c In cols.Where(Function(x) x.Key <> keyColumn)
                        changes(c.Key) = c.Value
                    Next
                    If Store.Update(table, keyColumn, req.Field(keyField), changes) = 0 Then Return Fail("not found", "notFound")
                    result = New JValue(True)
                Case "delete"
                    If Store.Delete(table, keyColumn, req.Field(keyField)) = 0 Then Return Fail("not found", "notFound")
                    result = New JValue(True)
                Case Else
                    Return Fail("bad op in actions map", "server")
            End Select
            If map("wrap") IsNot Nothing Then result = New JObject From {{map("wrap").ToString(), result}}
            Return Ok(result)
        End Function

        Public Shared Function Md5Hex(text As String) As String
            Using md As MD5 = MD5.Create()
                Return String.Concat(md.ComputeHash(Encoding.UTF8.GetBytes(text)).Select(Function(b) b.ToString("x2")))
            End Using
        End Function

        ''' <summary>Signs a user in: user name and password, and the machine code where the user's record holds one.</summary>
        <Action("login")>
        Public Shared Function Login(req As Incoming) As JObject
            Dim user = Store.Find("users", "uId", req.Field("userName"))
            If user Is Nothing Then Return Fail("User not found!", "user")
            If Store.Text(user("password")) <> Md5Hex(req.Field("password")) Then Return Fail("Wrong password!", "password")
            Dim code = Store.Text(user("machineCode"))
            If code <> "" AndAlso Not String.Equals(code, req.Field("machineCode"), StringComparison.OrdinalIgnoreCase) Then
                Return Fail("This computer is not registered for this user!", "machine")
            End If
            Dim token = Guid.NewGuid().ToString("N")
            sessions(token) = user
            Return Ok(New JObject From {{"token", token}, {"userName", user("uId")}, {"name", user("name")}, {"userType", user("userType")}})
        End Function

        ''' <summary>userManage: a new user with a hashed password.</summary>
        <Action("newUser")>
        Public Shared Function NewUser(req As Incoming) As JObject
            If Store.Find("users", "uId", req.Field("uId")) IsNot Nothing Then Return Fail("User exists!", "user")
            Dim row As New JObject From {{"uId", req.Field("uId")}, {"name", req.Field("name")}, {"password", Md5Hex(req.Field("pswd"))},
                                         {"timezone", req.Field("timezone")}, {"userType", req.Field("uType")}, {"vId", req.Field("vId")}, {"machineCode", ""}}
            Return Ok(Store.Add("users", row), "User added!")
        End Function
    End Class
End Namespace
