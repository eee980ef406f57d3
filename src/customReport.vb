' Lets the user pick an export batch, fetch a per-batch order report from the server, show it in a
' grid stamped with a chosen ship date, and export that grid to an xlsx file that is then opened.
' A second path fetches each order's ID card image names, downloads the front and back images, and
' draws each pair onto one white page saved under a folder named for the batch. Both server calls
' post a dictionary wrapped by Request.RequestData and read a JSON envelope whose data holds a
' nested result, keyed by the action name, with its own status and message. Option Compare Text
' makes the InStr ".jpg" checks case-insensitive.
Option Compare Text
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraPrinting
Imports Cognex.DataMan.SDK
Imports Cognex.DataMan.SDK.Discovery
Imports System.IO
Imports Newtonsoft.Json
Public Class customReport
    ''' <summary>
    ''' Form-level report table used as the grid source; if a later inner status is false, the
    ''' previous table is restamped and shown again.
    ''' </summary>
    Dim orderListDt As New DataTable
    Private Sub customReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub customReport_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim mRequestUtil As New callaliaRequest
        mRequestUtil.getExportBatchInfo(batchIdLookUp, 0, 0, 0, 50)
        ' The ship date defaults to today; it never comes from the server.
        shipDate.DateTime = Today
    End Sub

    Private Sub generateBtn_Click(sender As Object, e As EventArgs) Handles generateBtn.Click
        Dim batchId As String = batchIdLookUp.Text
        Dim shipDateStr As String = shipDate.Text
        Dim par As New Dictionary(Of String, String)
        par.Add("action", "generateCustomReport")
        par.Add("batchId", batchId)
        Dim reqe As Request = New Request
        Dim pars As Dictionary(Of String, String) = reqe.RequestData(par)
        Dim w As Web = New Web
        Dim res As String = w.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", pars)
        Dim listObj As New Object
        listObj = DirectCast(JsonConvert.DeserializeObject(res), Newtonsoft.Json.Linq.JObject)
        If listObj.Item("status") = True Then
            Dim details As New Object
            ' The nested result is serialized back to text and parsed again as a JObject before
            ' its own status is read.
            details = DirectCast(JsonConvert.DeserializeObject(listObj.item("data").item("generateCustomReport").ToString()), Newtonsoft.Json.Linq.JObject)
            If details.item("status") = True Then
                orderListDt = JsonConvert.DeserializeObject(Of DataTable)(details.item("data").ToString)
            End If

            ' Every row's shipDate column is overwritten with the picker text, so the returned
            ' table must contain that column.
            For Each dr In orderListDt.Rows
                dr("shipDate") = shipDateStr
            Next
            GridControl1.DataSource = orderListDt
            ' This message shows whatever the inner status was.
            MsgBox(listObj.item("data").item("generateCustomReport").item("msg").ToString, MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub exportExelBtn_Click(sender As Object, e As EventArgs) Handles exportExelBtn.Click
        Dim options As New XlsxExportOptionsEx

        options.RawDataMode = True
        options.SheetName = "contosoinc"
        options.AllowFixedColumnHeaderPanel = DevExpress.Utils.DefaultBoolean.False
        options.AllowLookupValues = DevExpress.Utils.DefaultBoolean.False
        options.AllowSortingAndFiltering = DevExpress.Utils.DefaultBoolean.False
        ' The relative file name puts the workbook in the current working directory, replacing any
        ' earlier export, and Process.Start opens it with the associated program.
        GridControl1.ExportToXlsx("report.xlsx", options)
        System.Diagnostics.Process.Start("report.xlsx")
    End Sub

    Private Sub getIdCards_Click(sender As Object, e As EventArgs) Handles getIdCards.Click
        Dim batchId As String = batchIdLookUp.Text
        Dim path As String = "D:\身份证\" & batchId & "\"
        Dim shipDateStr As String = shipDate.Text
        Dim par As New Dictionary(Of String, String)
        par.Add("action", "getReportIdCards")
        par.Add("batchId", batchId)
        Dim reqe As Request = New Request
        Dim pars As Dictionary(Of String, String) = reqe.RequestData(par)
        Dim w As Web = New Web
        Dim res As String = w.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", pars)
        Dim listObj As New Object
        listObj = DirectCast(JsonConvert.DeserializeObject(res), Newtonsoft.Json.Linq.JObject)
        ' Starts as Nothing, which concatenation treats as empty, so order ids build up as a
        ' comma-terminated list such as "A1,B2,".
        Dim noIdcards As String
        If listObj.Item("status") = True Then
            Dim details As New Object
            details = DirectCast(JsonConvert.DeserializeObject(listObj.item("data").item("getReportIdCards").ToString()), Newtonsoft.Json.Linq.JObject)
            If details.Item("status") = False Then
                MsgBox(details.Item("msg").ToString(), 16)
                Exit Sub

            End If
            Dim idListDt As New DataTable
            If Not My.Computer.FileSystem.DirectoryExists(path) Then
                '如果不存在就创建
                My.Computer.FileSystem.CreateDirectory(path)
            End If
            idListDt = JsonConvert.DeserializeObject(Of DataTable)(details.item("data").ToString)
            For Each dr As DataRow In idListDt.Rows

                Dim orderId As String = dr("orderId")
                Dim front As String = dr("front")
                Dim back As String = dr("back")
                If front = "" Or back = "" Then
                    noIdcards = noIdcards & orderId & ","
                Else
                    ' A name without ".jpg" gets the extension appended, so "abc" becomes
                    ' ServerUrl & "CallaLia/image/id/abc.jpg".
                    If InStr(front, ".jpg") = 0 Then
                        front = My.Settings.ServerUrl & "CallaLia/image/id/" & front & ".jpg"
                    Else
                        front = My.Settings.ServerUrl & "CallaLia/image/id/" & front
                    End If
                    If InStr(back, ".jpg") = 0 Then
                        back = My.Settings.ServerUrl & "CallaLia/image/id/" & back + ".jpg"
                    Else
                        back = My.Settings.ServerUrl & "CallaLia/image/id/" & back
                    End If

                    Dim idCard As String = dr("idNumber").ToString().Trim
                    Dim frontImage As Image = ConstStr.GetImgFromUrl(front)
                    Dim backImage As Image = ConstStr.GetImgFromUrl(back)

                    ' The output is named by the trimmed ID number, so orders sharing one ID
                    ' number share a file and only the first is drawn.
                    Dim videoPath As String = path & idCard & ".jpg"

                    ' Files that already exist are skipped, and IsInFolder drops any name that
                    ' resolves outside the batch folder.
                    If IsInFolder(path, videoPath) AndAlso Not File.Exists(videoPath) Then
                        ' Each image is scaled to width 455 keeping its aspect ratio, e.g. 910×600
                        ' gives ratio 2 and height 300.
                        Dim hf As Integer = (frontImage.Height / (frontImage.Width / 455))
                        Dim hb As Integer = (backImage.Height / (backImage.Width / 455))

                        ' On the 1000×1414 page the front sits at y 200 and the back starts 250
                        ' pixels below the front's bottom edge (200 + hf + 250).
                        Dim bm As New Bitmap(1000, 1414)
                        Dim g As Graphics = Graphics.FromImage(bm)
                        g.FillRectangle(Brushes.White, 0, 0, 1000, 1414)
                        g.DrawImage(frontImage, 260, 200, 455, hf)
                        g.DrawImage(backImage, 260, hf + 450, 455, hb)
                        g.Dispose()
                        bm.Save(path & idCard & ".jpg")
                        bm.Dispose()


                    End If
                End If
            Next


            MsgBox("导出完毕！ 路径为： " & path & ",缺失身份证订单号:" & noIdcards, 64)
            ' The missing-order list goes to the clipboard only when at least one order lacked an
            ' image.
            If noIdcards <> "" Then
                My.Computer.Clipboard.SetText(noIdcards)
            End If

        End If
    End Sub

    Private Shared Function IsInFolder(folder As String, filePath As String) As Boolean
        ' Normalizes the folder and appends exactly one separator so "D:\a\b" does not match
        ' "D:\a\bc\x.jpg"; the comparison ignores case.
        Dim baseFull As String = System.IO.Path.GetFullPath(folder).TrimEnd(System.IO.Path.DirectorySeparatorChar) & System.IO.Path.DirectorySeparatorChar
        Dim fileFull As String = System.IO.Path.GetFullPath(filePath)
        Return fileFull.StartsWith(baseFull, StringComparison.OrdinalIgnoreCase)
    End Function

End Class
