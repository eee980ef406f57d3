Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq

''' <summary>
''' Uploads a file to api.php as multipart/form-data together with the post's fields.
''' </summary>
Public Class NetHelper

    ''' <summary>
    ''' Posts the fields and the file (under the form name fileKey) to url; folder names where the server keeps
    ''' the file. Answers the server's reply text, or, when the post fails, a reply of the same shape with
    ''' status false and the error in msg and errMsg.
    ''' </summary>
    Public Shared Function UploadFileByHttpWebRequest(url As String, filePath As String, fileKey As String, folder As String, fields As Dictionary(Of String, String)) As String
        Dim boundary As String = "----------" & DateTime.Now.Ticks.ToString("x")
        Try
            Dim body As New MemoryStream()
            Dim write = Sub(s As String)
                            Dim b = Encoding.UTF8.GetBytes(s)
                            body.Write(b, 0, b.Length)
                        End Sub
            Dim allFields As New Dictionary(Of String, String)(fields)
            allFields("folder") = folder
            For Each f In allFields
                write("--" & boundary & vbCrLf & "Content-Disposition: form-data; name=""" & f.Key & """" & vbCrLf & vbCrLf & f.Value & vbCrLf)
            Next
            write("--" & boundary & vbCrLf & "Content-Disposition: form-data; name=""" & fileKey & """; filename=""" & Path.GetFileName(filePath) & """" & vbCrLf &
                  "Content-Type: application/octet-stream" & vbCrLf & vbCrLf)
            Dim fileBytes = File.ReadAllBytes(filePath)
            body.Write(fileBytes, 0, fileBytes.Length)
            write(vbCrLf & "--" & boundary & "--" & vbCrLf)

            Dim request As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
            request.Method = "POST"
            request.ContentType = "multipart/form-data; boundary=" & boundary
            request.Timeout = My.Settings.Timeout
            request.ContentLength = body.Length
            Using rs As Stream = request.GetRequestStream()
                body.WriteTo(rs)
            End Using
            Using resp As WebResponse = request.GetResponse(), sr As New StreamReader(resp.GetResponseStream(), Encoding.UTF8)
                Return sr.ReadToEnd()
            End Using
        Catch ex As Exception
            Return New JObject From {{"status", False}, {"msg", ex.Message}, {"errMsg", ex.Message}, {"data", ""}}.ToString()
        End Try
    End Function
End Class
