' Lists shipments for the selected carrier between two dates, submits the checked tracking numbers
' as a scan form, and shows or prints the resulting PDFs. Every server call builds a dictionary of
' string parameters whose "action" matches the second argument of callaliaRequest.sendRequest,
' then reads the JSON in response.data as a late-bound JObject. shipmentsDt is given its columns
' when the form is shown, backs the main grid and is filled by getShipmentsList. downloadLink
' keeps the newest scan form's PDF path for openPdfBtn. loadOrPrintPdf downloads a URL into memory
' and either opens it in a pdfViewer dialog or prints it. Option Compare Text makes string = and
' <> case-insensitive here.
Option Compare Text

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class scanForm
    ''' <summary>
    ''' Has no columns until scanForm_Shown runs. checkedId is Boolean and every other column
    ''' defaults to String, so rows can be added only after Shown.
    ''' </summary>
    Dim shipmentsDt As New DataTable
    ''' <summary>
    ''' Set by getLastScanForm, and cleared to "" when the carrier has no scan form.
    ''' </summary>
    Dim downloadLink As String
    Delegate Sub wt(url As String)
    ''' <summary>
    ''' The columns are added before binding so the grid sees the full schema. Setting SelectedIndex
    ''' raises SelectedIndexChanged, which writes the same index back to settings, and then the
    ''' restored carrier's latest scan form is loaded.
    ''' </summary>
    Private Sub scanForm_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        shipmentsDt.Columns.Add("checkedId", Type.GetType("System.Boolean"))
        shipmentsDt.Columns.Add("shipmentTrackingNumber")
        shipmentsDt.Columns.Add("carrierName")
        shipmentsDt.Columns.Add("shippedDate")
        shipmentsDt.Columns.Add("serviceName")
        shipmentsDt.Columns.Add("parcelTypeName")
        shipmentsDt.Columns.Add("weight")
        shipmentsDt.Columns.Add("cost")
        shipmentsDt.Columns.Add("printDateTime")
        shipmentsDt.Columns.Add("destinationZone")
        shipmentsDt.Columns.Add("orderId")
        ' The search window ends now by default and starts at lastDate, which getLastScanForm sets
        ' from the last submission date.
        NowDate.DateTime = Now

        carrierList.SelectedIndex = My.Settings.scanformCarrierIndex
        GridSplitContainer1Grid.DataSource = shipmentsDt
        getLastScanForm(carrierList.Text)

    End Sub
    ''' <summary>
    ''' Asks for page 1 with page size 1, so only the first list entry is read. The integers are
    ''' converted to the strings "1" when added. On a transport failure it only shows the message
    ''' and leaves the fields as they were.
    ''' </summary>
    Private Function getLastScanForm(carrierName As String)
        Dim params = New Dictionary(Of String, String)
        params.Add("action", "getScanFormList")
        params.Add("carrierName", carrierName)
        params.Add("page", 1)
        params.Add("page_size", 1)
        Dim response As New callaliaRequest.Getresponse
        Dim rp As New callaliaRequest
        response = rp.sendRequest(params, "getScanFormList")
        If response.status = False Then
            MsgBox(response.msg, MsgBoxStyle.Critical)
        Else
            Dim resData As New Object
            resData = CType(JsonConvert.DeserializeObject(response.data), JObject)

            ' When Val of orderCount is 0, for example "0", the else branch clears the fields. A
            ' value of 3 takes list item 0.
            If Val(resData.item("data").item("pageInfo").item("orderCount")) > 0 Then
                mIdTxt.Text = resData.item("data").item("list").item(0).item("id").ToString
                carrierId.Text = resData.item("data").item("list").item(0).item("carrier").ToString
                MsubmissionDate.Text = resData.item("data").item("list").item(0).item("submissionDate").ToString
                MmainfestId.Text = resData.item("data").item("list").item(0).item("manifestId").ToString
                MshipmentsQty.Text = resData.item("data").item("list").item(0).item("quantity").ToString
                downloadLink = resData.item("data").item("list").item(0).item("pdfPath").ToString
                ' CDate parses the submission date with the current culture. The else branch
                ' leaves lastDate unchanged, so an earlier start date stays in place.
                lastDate.DateTime = CDate(resData.item("data").item("list").item(0).item("submissionDate").ToString)

                mLinkTxt.Text = resData.item("data").item("list").item(0).item("pdfPath").ToString
            Else
                mIdTxt.Text = ""
                carrierId.Text = ""
                MsubmissionDate.Text = ""
                MmainfestId.Text = ""
                MshipmentsQty.Text = ""
                downloadLink = ""
                mLinkTxt.Text = ""
            End If
        End If

    End Function
    ''' <summary>
    ''' Sends the start and end times as Unix-time strings, along with the carrier. response.status
    ''' reports whether the request itself succeeded, while the "status" in the JSON reports the
    ''' server's result. Rows are appended and never cleared here, so callers must clear shipmentsDt
    ''' first. Nothing is returned.
    ''' </summary>
    Private Function getShipmentsList(ByVal startTime As String, ByVal endTime As String) As String

        Dim params = New Dictionary(Of String, String)
        params.Add("action", "getSpecificShipmentList")
        params.Add("startTime", startTime)
        params.Add("endTime", endTime)
        params.Add("carrierName", carrierList.Text)

        Dim response As New callaliaRequest.Getresponse
        Dim rp As New callaliaRequest
        response = rp.sendRequest(params, "getSpecificShipmentList")
        If response.status = False Then
            MsgBox(response.msg, MsgBoxStyle.Critical)
        Else
            Dim resData As New Object
            resData = CType(JsonConvert.DeserializeObject(response.data), JObject)
            If resData.item("status") = True Then

                Dim tmpdt As New DataTable
                ' The DataTable's columns come from the JSON property names, so each field copied
                ' below must exist as a column in the returned table.
                tmpdt = JsonConvert.DeserializeObject(Of DataTable)(resData.item("data").ToString)
                rcountLabel.Text = "Find " & tmpdt.Rows.Count & " Records!"

                ' Only the named fields are copied into the fixed schema instead of binding tmpdt.
                ' Every row starts checked, so all found shipments are selected by default.
                For Each rows As DataRow In tmpdt.Rows
                    Dim dw = shipmentsDt.NewRow
                    dw("checkedId") = True
                    dw("carrierName") = rows("carrierName")
                    dw("serviceName") = rows("serviceName")
                    dw("parcelTypeName") = rows("parcelTypeName")
                    dw("shipmentTrackingNumber") = rows("shipmentTrackingNumber")

                    dw("shippedDate") = rows("shippedDate")
                    dw("weight") = rows("weight")
                    dw("cost") = rows("cost")
                    dw("printDateTime") = rows("printDateTime")
                    dw("destinationZone") = rows("destinationZone")
                    dw("orderId") = rows("orderId")

                    shipmentsDt.Rows.Add(dw)
                Next

            Else
                MsgBox(resData.item("msg").ToString, MsgBoxStyle.Critical)
            End If
        End If
    End Function


    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        ' Clearing first stops a repeated search from doubling the rows, because getShipmentsList
        ' only appends.
        shipmentsDt.Rows.Clear()
        rcountLabel.Text = ""

        ' Both picker values go through ConstStr.DateTimeToUnix before being sent.
        Dim startTime As String = ConstStr.DateTimeToUnix(lastDate.DateTime).ToString
        Dim endTime As String = ConstStr.DateTimeToUnix(NowDate.DateTime).ToString
        getShipmentsList(startTime, endTime)


    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Sets the range to the whole current day through an implicit string-to-date conversion,
        ' from Today plus " 00:00:00" to Today plus " 23:59:59".
        lastDate.DateTime = CStr(Today) & " 00:00:00"
        NowDate.DateTime = CStr(Today) & " 23:59:59"
    End Sub

    ''' <summary>
    ''' Builds a comma-joined list of the checked tracking numbers. If A and C are checked, the loop
    ''' gives "A,C," and Trim gives "A,C". With nothing checked, an empty string is sent.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim trackingNumbers As String = ""
        For Each rows As DataRow In shipmentsDt.Rows
            ' Reads the checkbox state as edited in the grid, since the grid is bound to
            ' shipmentsDt.
            If rows("checkedId") = True Then
                trackingNumbers = trackingNumbers & rows("shipmentTrackingNumber") & ","
            End If
        Next
        trackingNumbers = trackingNumbers.Trim(",")

        '--------------------requestScanForm ---------------------------------
        Dim params = New Dictionary(Of String, String)
        params.Add("action", "requestScanForm")
        params.Add("parcelTrackingNumbers", trackingNumbers)

        Dim response As New callaliaRequest.Getresponse
        Dim rp As New callaliaRequest
        response = rp.sendRequest(params, "requestScanForm")

        Dim resData As New Object
        resData = CType(JsonConvert.DeserializeObject(response.data), JObject)
        ' Only an explicit True or False in status leads to an action. With True, the new scan
        ' form's PDF opens in the viewer rather than printing.
        If resData.item("status") = True Then
            Dim pdfPath = resData.item("data").item("pdfPath").ToString

            loadOrPrintPdf(pdfPath, False, 1)
        ElseIf resData.item("status") = False Then
            MsgBox(resData.item("msg").ToString, MsgBoxStyle.Critical)
        End If


    End Sub
    ''' <summary>
    ''' Holds the whole file in memory before loading it into a new pdfViewer. When print is True,
    ''' nothing is shown and the file is printed to My.Settings.letterPrinter. When print is False,
    ''' copies is ignored and the dialog is modal, so a loop over several URLs opens them one after
    ''' another. Any exception from the download, load or print is caught and its full text shown.
    ''' </summary>
    Private Function loadOrPrintPdf(url As String, print As Boolean, copies As Integer)
        Try
            Dim myWebClient As New Net.WebClient()
            Dim myDataBuffer As Byte() = New Net.WebClient().DownloadData(url)

            Dim ms As New System.IO.MemoryStream(myDataBuffer)
            Dim pdfv As New pdfViewer
            pdfv.PdfViewer1.LoadDocument(ms)
            If print = True Then
                ' An empty printer setting stops here, before any printing.
                If My.Settings.letterPrinter = "" Then
                    MsgBox("Please set up letter size printer.", MsgBoxStyle.Critical)
                    Exit Function
                Else
                    Dim printerSetting As New Drawing.Printing.PrinterSettings
                    Dim dxPrinterSetting As New DevExpress.Pdf.PdfPrinterSettings(printerSetting)
                    ' Orientation is left to the viewer per page, and the copy count is passed
                    ' through to the printer settings.
                    dxPrinterSetting.PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto
                    dxPrinterSetting.Settings.Copies = copies
                    dxPrinterSetting.Settings.PrinterName = My.Settings.letterPrinter
                    pdfv.PdfViewer1.Print(dxPrinterSetting)
                End If
            Else
                pdfv.ShowDialog()
            End If


        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical)
        End Try

    End Function
    Private Sub openPdfBtn_Click(sender As Object, e As EventArgs) Handles openPdfBtn.Click
        ' Double quotes are stripped from the link so it stays one quoted argument to chrome.exe.
        ' If downloadLink is empty, an empty argument is passed.
        Process.Start("chrome.exe", "--new-window """ & Replace(downloadLink, """", "") & """")
    End Sub

    Private Sub scanForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Requests a new DHL manifest with no parameters besides the action, and shows the returned
    ''' PDF.
    ''' </summary>
    Private Sub manifestBtn_Click(sender As Object, e As EventArgs) Handles manifestBtn.Click
        Dim params = New Dictionary(Of String, String)
        params.Add("action", "newDhlManifest")
        Dim response As New callaliaRequest.Getresponse
        Dim rp As New callaliaRequest
        response = rp.sendRequest(params, "newDhlManifest")
        Dim rdata As New Object

        rdata = CType(JsonConvert.DeserializeObject(response.data), JObject)
        ' Evaluated left to right as (status = True) = False, so the message appears whenever
        ' status is not True.
        If rdata.item("status") = True = False Then
            MsgBox(rdata.item("msg"), MsgBoxStyle.Critical)
        Else
            Dim pdfPath = rdata.item("data").item("pdfPath").ToString
            loadOrPrintPdf(pdfPath, False, 1)
        End If
    End Sub

    ''' <summary>
    ''' No carrierName is sent, so up to 50 scan forms of any carrier are listed. The list is bound
    ''' to scanformList, and its panel is revealed.
    ''' </summary>
    Private Sub sfListBtn_Click(sender As Object, e As EventArgs) Handles sfListBtn.Click
        Dim params = New Dictionary(Of String, String)
        params.Add("action", "getScanFormList")

        params.Add("page", "1")
        params.Add("page_size", "50")
        Dim response As New callaliaRequest.Getresponse
        Dim rp As New callaliaRequest
        response = rp.sendRequest(params, "getScanFormList")
        Dim rdata As New Object

        rdata = CType(JsonConvert.DeserializeObject(response.data), JObject)
        If rdata.item("status") = True = False Then
            MsgBox(rdata.item("msg"), MsgBoxStyle.Critical)
        Else

            Dim dtTmp As New DataTable
            dtTmp = JsonConvert.DeserializeObject(Of DataTable)(rdata.item("data").item("list").ToString)
            scanformList.DataSource = dtTmp
            scanFormListPnl.Show()

        End If
    End Sub

    Private Sub carrierList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles carrierList.SelectedIndexChanged
        ' Stores the index so scanForm_Shown can restore the same carrier next time.
        My.Settings.scanformCarrierIndex = carrierList.SelectedIndex
    End Sub

    ''' <summary>
    ''' Refreshes the summary fields and downloadLink for the carrier now selected.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        getLastScanForm(carrierList.Text)
    End Sub

    ''' <summary>
    ''' Only the first selected row is used. The carrier check is case-insensitive because of Option
    ''' Compare Text, so "dhl" also passes.
    ''' </summary>
    Private Sub DownLoadPdfToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownLoadPdfToolStripMenuItem.Click
        Dim selectedCount As Integer = GridView1.GetSelectedRows.Count()
        If selectedCount = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim rowhandle As Integer = GridView1.GetSelectedRows(0)
        Dim carrierName As String = GridView1.GetRowCellValue(rowhandle, "carrier").ToString
        If carrierName <> "DHL" Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "only can download DHL Manifest", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim mId As String = GridView1.GetRowCellValue(rowhandle, "id").ToString
        '----------------  downloadDhlManifest -----------------
        Dim params = New Dictionary(Of String, String)
        params.Add("action", "downloadDhlManifest")
        params.Add("mId", mId)
        Dim response As New callaliaRequest.Getresponse
        Dim rp As New callaliaRequest
        response = rp.sendRequest(params, "downloadDhlManifest")
        If response.status = False Then
            MsgBox(response.msg, MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim rdata As New Object
        rdata = CType(JsonConvert.DeserializeObject(response.data), JObject)

        If rdata.item("status") = True Then
            ' Here data is the URL itself, not an object with pdfPath. copies is 3, but with print
            ' False that count is unused.
            Dim pdfPath = rdata.item("data").tostring
            loadOrPrintPdf(pdfPath, False, 3)


        Else
            MsgBox(rdata.item("msg"), MsgBoxStyle.Critical)

        End If
    End Sub

    Private Sub OpenPDFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenPDFToolStripMenuItem.Click
        Dim selectedCount As Integer = GridView1.GetSelectedRows.Count()
        If selectedCount = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim rowhandle As Integer = GridView1.GetSelectedRows(0)
        Dim pdfPath = GridView1.GetRowCellValue(rowhandle, "pdfPath").ToString
        If InStr(pdfPath, "http", CompareMethod.Text) > 0 Then
            Dim pathList As String() = pdfPath.Split(",")
            If pathList.Count > 1 Then
                MsgBox("Found : " & pathList.Count & " Docs!", MsgBoxStyle.Information)
            End If

            For Each tmpurl As String In pathList
                loadOrPrintPdf(tmpurl, False, 1)
            Next

        End If
    End Sub

    ''' <summary>
    ''' Same splitting as opening, but each URL is printed with 3 copies. If no printer is set, the
    ''' printer message appears once per URL.
    ''' </summary>
    Private Sub PrintPdfToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintPdfToolStripMenuItem.Click
        Dim selectedCount As Integer = GridView1.GetSelectedRows.Count()
        If selectedCount = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim rowhandle As Integer = GridView1.GetSelectedRows(0)
        Dim pdfPath = GridView1.GetRowCellValue(rowhandle, "pdfPath").ToString
        If InStr(pdfPath, "http", CompareMethod.Text) > 0 Then
            Dim pathList As String() = pdfPath.Split(",")
            If pathList.Count > 1 Then
                MsgBox("Will Print : " & pathList.Count & " Docs!", MsgBoxStyle.Information)
            End If

            For Each tmpurl As String In pathList
                loadOrPrintPdf(tmpurl, True, 3)
            Next

        End If
    End Sub
End Class
