' Stand-in server: reads a multipart/form-data body (the program's file uploads) into fields and files.
Imports System.Text

Namespace StandInServer
    Public Module Multipart
        Public Sub Parse(inc As Incoming)
            Dim b = inc.ContentType.Split(";"c).Select(Function(p) p.Trim()).FirstOrDefault(Function(p) p.StartsWith("boundary=", StringComparison.OrdinalIgnoreCase))
            If b Is Nothing Then Return
            Dim boundary = Encoding.ASCII.GetBytes("--" & b.Substring(9).Trim(""""c))
            Dim body = inc.Body
            Dim pos = IndexOf(body, boundary, 0)
            While pos >= 0
                Dim start = pos + boundary.Length
                If start + 2 > body.Length OrElse (body(start) = AscW("-"c) AndAlso body(start + 1) = AscW("-"c)) Then Exit While
                start += 2
                Dim headEnd = IndexOf(body, Encoding.ASCII.GetBytes(vbCrLf & vbCrLf), start)
                If headEnd < 0 Then Exit While
                Dim head = Encoding.UTF8.GetString(body, start, headEnd - start)
                Dim dataStart = headEnd + 4
                Dim nextPos = IndexOf(body, boundary, dataStart)
                If nextPos < 0 Then Exit While
                Dim data(nextPos - 2 - dataStart - 1) As Byte
                Array.Copy(body, dataStart, data, 0, data.Length)
                Dim name = HeaderValue(head, "name")
                Dim fileName = HeaderValue(head, "filename")
                If fileName IsNot Nothing Then
                    ' A later part with the same name replaces an earlier one, though
                    ' multipart/form-data allows several parts to share one name.
                    inc.Files(name) = data
                    inc.FileNames(name) = fileName
                ElseIf name IsNot Nothing Then
                    inc.Fields(name) = Encoding.UTF8.GetString(data)
                End If
                pos = nextPos
            End While
        End Sub

        Private Function HeaderValue(head As String, key As String) As String
            Dim m = RegularExpressions.Regex.Match(head, "[; ]" & key & "=""([^""]*)""")
            Return If(m.Success, m.Groups(1).Value, Nothing)
        End Function

        Private Function IndexOf(hay As Byte(), needle As Byte(), from As Integer) As Integer
            For i = from To hay.Length - needle.Length
                Dim j = 0
                While j < needle.Length AndAlso hay(i + j) = needle(j)
                    j += 1
                End While
                If j = needle.Length Then Return i
            Next
            Return -1
        End Function
    End Module
End Namespace
