' Encodes the fields as a urlencoded form body, posts it and reads the reply as UTF-8. sendPost
' sets resStatus on each call, so getResStatus has to be read after the call and before another
' post through the same instance.
Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' Posts form fields to the shop's web server and returns the reply's text. When the post fails, the
''' returned text is the error message and getResStatus answers False.
''' </summary>
Public Class Web

    Private resStatus As Boolean = False

    Public Function sendPost(url As String, param As Dictionary(Of String, String)) As String
        Dim sb As New StringBuilder
        If param IsNot Nothing Then
            For Each item In param
                If sb.Length > 0 Then sb.Append("&")
                ' Keys and values are escaped and a Nothing value is sent empty, e.g. a="x y" and
                ' b=Nothing give a=x%20y&b=.
                sb.Append(Uri.EscapeDataString(item.Key)).Append("=").Append(Uri.EscapeDataString(If(item.Value, "")))
            Next
        End If
        Dim bys As Byte() = Encoding.UTF8.GetBytes(sb.ToString)
        Try
            Dim hwr As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
            hwr.Method = "POST"
            hwr.ContentType = "application/x-www-form-urlencoded"
            hwr.Timeout = My.Settings.Timeout
            hwr.ContentLength = bys.Length
            Using reqs As Stream = hwr.GetRequestStream()
                reqs.Write(bys, 0, bys.Length)
            End Using
            Using resp As WebResponse = hwr.GetResponse(), sr As New StreamReader(resp.GetResponseStream(), Encoding.UTF8)
                Dim result As String = sr.ReadToEnd()
                ' Set only once the whole reply has been read; any exception, an HTTP error status
                ' included, gives False with its message as the text.
                resStatus = True
                Return result
            End Using
        Catch ex As Exception
            resStatus = False
            Return ex.Message
        End Try
    End Function

    Public Function getResStatus() As Boolean
        Return resStatus
    End Function
End Class
