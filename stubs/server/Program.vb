' Stand-in for the shop's web server (it can't be had): api.php, version.php, upgrade.exe, the image folders and the
' shop's own api, on 127.0.0.1. Records are kept as JSON files in a data folder (see Store.vb).
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Threading

Namespace StandInServer

    ''' <summary>What one request brings: its path, its fields (query and body) and its uploaded files.</summary>
    Public Class Incoming
        Public Path As String
        ''' <summary>The server's own address as the caller reached it, e.g. "http://127.0.0.1:8077/".</summary>
        Public BaseUrl As String = ""
        Public Fields As New Dictionary(Of String, String)
        Public Files As New Dictionary(Of String, Byte())
        Public FileNames As New Dictionary(Of String, String)
        Public Body As Byte() = {}
        Public ContentType As String = ""

        Public Function Field(name As String) As String
            Dim v As String = Nothing
            Return If(Fields.TryGetValue(name, v), v, "")
        End Function
    End Class

    ''' <summary>Marks a Function(Incoming) As Object of a Routes class that answers one path (the reply is sent as JSON, or as it is when it is a String or Byte()).</summary>
    <AttributeUsage(AttributeTargets.Method)>
    Public Class RouteAttribute
        Inherits Attribute
        Public ReadOnly Path As String
        Public Sub New(path As String)
            Me.Path = path
        End Sub
    End Class

    Public Module Program
        Private ReadOnly routes As New Dictionary(Of String, MethodInfo)(StringComparer.OrdinalIgnoreCase)

        Public Sub Main(args() As String)
            Dim port As Integer = 8077
            Dim dataDir As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "store")
            For i = 0 To args.Length - 2
                If args(i) = "--port" Then port = CInt(args(i + 1))
                If args(i) = "--data" Then dataDir = args(i + 1)
            Next
            Store.Open(dataDir, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.json"))
            Api.LoadActionMaps(AppDomain.CurrentDomain.BaseDirectory)
            For Each t In GetType(Program).Assembly.GetTypes()
                For Each m In t.GetMethods(BindingFlags.Public Or BindingFlags.Static)
                    Dim r = m.GetCustomAttribute(Of RouteAttribute)()
                    If r IsNot Nothing Then routes(r.Path) = m
                Next
            Next
            Dim listener As New HttpListener()
            listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
            listener.Start()
            Console.WriteLine("stand-in server on http://127.0.0.1:" & port & "/  data: " & dataDir)
            While True
                Dim ctx = listener.GetContext()
                ThreadPool.QueueUserWorkItem(Sub() Serve(ctx))
            End While
        End Sub

        Private Sub Serve(ctx As HttpListenerContext)
            Dim reply As Object
            Dim status As Integer = 200
            Try
                Dim req = ReadIncoming(ctx.Request)
                Dim m As MethodInfo = Nothing
                If routes.TryGetValue(req.Path, m) Then
                    reply = m.Invoke(Nothing, {req})
                Else
                    reply = Store.ReadFile(req.Path)
                    If reply Is Nothing Then status = 404 : reply = "not found: " & req.Path
                End If
            Catch ex As Exception
                status = 500
                reply = If(ex.InnerException, ex).Message
            End Try
            Try
                Dim bytes As Byte()
                If TypeOf reply Is Byte() Then
                    bytes = CType(reply, Byte())
                    ctx.Response.ContentType = "application/octet-stream"
                ElseIf TypeOf reply Is String Then
                    bytes = Encoding.UTF8.GetBytes(CStr(reply))
                    ctx.Response.ContentType = "text/plain; charset=utf-8"
                Else
                    bytes = Encoding.UTF8.GetBytes(CType(reply, JToken).ToString(Newtonsoft.Json.Formatting.None))
                    ctx.Response.ContentType = "application/json; charset=utf-8"
                End If
                ctx.Response.StatusCode = status
                ctx.Response.ContentLength64 = bytes.Length
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
                ctx.Response.Close()
            Catch ex As Exception
                Console.WriteLine("reply failed: " & ex.Message)
            End Try
        End Sub

        ''' <summary>Reads the query string and the body: form fields, or multipart fields and files.</summary>
        Private Function ReadIncoming(r As HttpListenerRequest) As Incoming
            Dim inc As New Incoming With {.Path = r.Url.AbsolutePath, .ContentType = If(r.ContentType, ""), .BaseUrl = r.Url.GetLeftPart(UriPartial.Authority) & "/"}
            Dim q = Web.HttpUtility.ParseQueryString(r.Url.Query)
            For Each k As String In q.AllKeys
                If k IsNot Nothing Then inc.Fields(k) = q(k)
            Next
            Using ms As New MemoryStream()
                r.InputStream.CopyTo(ms)
                inc.Body = ms.ToArray()
            End Using
            If inc.ContentType.StartsWith("multipart/form-data", StringComparison.OrdinalIgnoreCase) Then
                Multipart.Parse(inc)
            ElseIf inc.ContentType.StartsWith("application/x-www-form-urlencoded", StringComparison.OrdinalIgnoreCase) Then
                Dim f = Web.HttpUtility.ParseQueryString(Encoding.UTF8.GetString(inc.Body), Encoding.UTF8)
                For Each k As String In f.AllKeys
                    If k IsNot Nothing Then inc.Fields(k) = f(k)
                Next
            End If
            Return inc
        End Function
    End Module

    ''' <summary>The paths the program calls besides the files in the data folder.</summary>
    Public Class Routes

        <Route("/CallaLia/api.php")>
        Public Shared Function CallaLiaApi(req As Incoming) As Object
            Return Api.Handle(req)
        End Function

        <Route("/shop/api.php")>
        Public Shared Function ShopApi(req As Incoming) As Object
            Return Api.Handle(req)
        End Function

        ''' <summary>The version of the program (name=callalia) or of its updater (name=upgrade) that the shop serves.</summary>
        <Route("/CallaLia/version.php")>
        Public Shared Function Version(req As Incoming) As Object
            Dim row = Store.Find("versions", "name", req.Field("name"))
            If row Is Nothing Then Return "0.0.0.0"
            Return row("version").ToString()
        End Function

        ''' <summary>The updater the program downloads when it has none or an older one.</summary>
        <Route("/upgrade.exe")>
        Public Shared Function Upgrade(req As Incoming) As Object
            Return File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Upgrade.exe"))
        End Function
    End Class
End Namespace
