' Shows the files attached to an order in a grid, opens a chosen file by downloading it to a
' per-order temp folder and launching it, and uploads new files. displayFiles sets the order id
' and the grid's table, and openFile and the upload handler both read that id, so displayFiles
' must run before either is used. After an upload succeeds, the file list in the server's reply
' goes back through displayFiles to refresh the grid.
Imports System.Collections.Specialized
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' The files kept with an order (orderInfo "orderFiles": id, fileName, path, uploadBy, uploadTime). A file
''' opens from the server in its own program; upload adds a file to the order.
''' </summary>
Public Class orderFile
    Private orderId As String = ""
    Private filesDt As New DataTable

    Public Sub displayFiles(ByVal orderId As String, ByVal filesJson As String)
        Me.orderId = orderId
        ' Null, empty or blank JSON leaves an empty table. JSON that deserializes to Nothing is
        ' also replaced by a new table, so the grid is never bound to Nothing.
        filesDt = Nothing
        If filesJson IsNot Nothing AndAlso filesJson.Trim <> "" Then
            filesDt = JsonConvert.DeserializeObject(Of DataTable)(filesJson)
        End If
        If filesDt Is Nothing Then filesDt = New DataTable
        ' Adds any of the five expected columns the JSON lacked, so an empty list still shows its
        ' headers and openFile can read fileName and path.
        For Each col In {"id", "fileName", "path", "uploadBy", "uploadTime"}
            If Not filesDt.Columns.Contains(col) Then filesDt.Columns.Add(col)
        Next
        filesGc.DataSource = filesDt
    End Sub

    Public Function getOrderFilesCount() As Integer
        Return If(filesDt Is Nothing, 0, filesDt.Rows.Count)
    End Function

    Private Sub openFile()
        ' A negative focused row handle means no data row is focused, for example when the grid is
        ' empty.
        If filesGv.FocusedRowHandle < 0 Then
            MsgBox("Please select a file!", MsgBoxStyle.Critical)
            Return
        End If
        Dim dr As DataRow = filesGv.GetDataRow(filesGv.FocusedRowHandle)
        Try
            ' Files are saved under CallaLia\orderFiles\<orderId> in the temp folder.
            ' CreateDirectory does nothing when the folder already exists.
            Dim folder As String = Path.Combine(Path.GetTempPath(), "CallaLia", "orderFiles", orderId)
            Directory.CreateDirectory(folder)
            ' GetFileName keeps only the last segment of the stored name, so the download stays in
            ' the order's folder. A file already there with the same name is overwritten.
            Dim localPath As String = Path.Combine(folder, Path.GetFileName(dr("fileName").ToString))
            Using wc As New Net.WebClient()
                wc.DownloadFile(My.Settings.ServerUrl & dr("path").ToString, localPath)
            End Using
            ' Starting a file path opens it with the program associated with its extension.
            Process.Start(localPath)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub openBtn_Click(sender As Object, e As EventArgs) Handles openBtn.Click
        openFile()
    End Sub

    Private Sub filesGv_DoubleClick(sender As Object, e As EventArgs) Handles filesGv.DoubleClick
        openFile()
    End Sub

    Private Sub uploadBtn_Click(sender As Object, e As EventArgs) Handles uploadBtn.Click
        ' The upload is refused when the id is empty or "0".
        If orderId = "" Or orderId = "0" Then
            MsgBox("order Id is missing!", MsgBoxStyle.Critical)
            Return
        End If
        Dim dialog As New OpenFileDialog()
        If dialog.ShowDialog() <> DialogResult.OK Then Return
        Dim fields As New NameValueCollection()
        ' RequestData builds the post fields from the action and order id. They are copied into a
        ' NameValueCollection and sent as form fields beside the file in the multipart upload.
        Dim signed = New Request().RequestData(New Dictionary(Of String, String) From {{"action", "uploadOrderFile"}, {"orderId", orderId}})
        For Each f In signed
            fields.Add(f.Key, f.Value)
        Next
        ' The button stays disabled while HttpUploadFile blocks, so a second click cannot start
        ' another upload.
        uploadBtn.Enabled = False
        Dim reply As String = New WebRequestImgUpload().HttpUploadFile(My.Settings.ServerUrl & "CallaLia/api.php", dialog.FileName, "file", "application/octet-stream", fields)
        uploadBtn.Enabled = True
        Dim jo As JObject = Nothing
        Try
            jo = JObject.Parse(reply)
        Catch ex As Exception
            MsgBox("invalid Json String:" & vbCr & reply, MsgBoxStyle.Critical)
            Return
        End Try
        Dim result = jo("data")?("uploadOrderFile")
        ' If the data.uploadOrderFile node is missing or its status is false, the node's msg is
        ' shown, or the top-level msg when the node is absent.
        If result Is Nothing OrElse result("status").ToObject(Of Boolean)() = False Then
            MsgBox(If(result, jo)("msg").ToString, MsgBoxStyle.Critical)
            Return
        End If
        ' On success the node's data holds the order's full file list, which rebuilds the grid.
        displayFiles(orderId, result("data").ToString)
    End Sub
End Class
