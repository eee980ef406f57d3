' Handles barcode scans on the scan-print form. Pressing Enter shows a progress panel, classifies
' the scanned code, sends a findOrderByKeyword request with the page, filter and store settings,
' and loads the returned order. getScanCode keeps the last accepted code and its time in tempCode
' and exitTime, so a repeat scan of that code within one second is dropped. Typing @PRINT prints
' the order already loaded instead of searching. Text comparison makes every "=" string test here
' case-insensitive.
Option Compare Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors.Controls

Imports System.Security
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class scanPrint
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Suppressing the key press keeps Enter from reaching the text box after the lookup has
    ''' handled it.
    ''' </summary>
    Private Sub skuTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles skuTxt.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                beep = True
                getOrderInfo()
                e.Handled = True
                e.SuppressKeyPress = True
        End Select
    End Sub
    Function getOrderInfo()
        ProgressPanel1.Visible = True
        ' DoEvents lets the progress panel paint before the blocking request runs on the UI
        ' thread.
        System.Windows.Forms.Application.DoEvents()
        getOrder(orderStatusId)
        ProgressPanel1.Visible = False
    End Function

    ''' <summary>
    ''' Returns "" when the same code arrives less than one second after the last accepted one;
    ''' otherwise it stores the code and the current time and returns the code. For example, "AB_1"
    ''' accepted at 10:00:00.0 and scanned again at 10:00:00.5 gives 0.5 seconds, so the result is
    ''' "". The stored time is not moved, so the window counts from the last accepted scan.
    ''' </summary>
    Private Function getScanCode(barcode As String) As String
        If String.IsNullOrEmpty(barcode) = False Then
            Dim ts As TimeSpan
            ts = Now - exitTime

            If Me.tempCode = barcode Then

                If ts.TotalSeconds < 1 Then
                    Return ""
                Else
                    Me.tempCode = barcode
                    Me.exitTime = Now
                End If
            Else
                Me.exitTime = Now
                Me.tempCode = barcode
            End If
        End If
        Return tempCode
    End Function
    Private Sub getOrder(ByVal orderStatusId As Integer)
        ' Each lookup starts by hiding every dock panel and resetting the panel and loaded flags.
        For Each p As DevExpress.XtraBars.Docking.DockPanel In Me.DockManager1.Panels
            p.Hide()
        Next
        bulkPanelIsShow = False
        loaded = False
        Me.requoreWarningLabel.Visible = False
        Dim barcode As String
        Dim totalOrderQty As String
        Dim sortType As String
        If skuTxt.Text.Trim.ToUpper = "@PRINT" Then
            ' Puts the previous keyword back in the box, because the box still holds the command
            ' text.
            skuTxt.Text = Me.lastKeyword
            If Me.MainOrderId = "" Then
                Me.errLabel1.Text = "order Id is not vailed!"
                skuTxt.Focus()
                Try
                    My.Computer.Audio.Play(My.Resources.warningsound, AudioPlayMode.Background)
                Catch ex As Exception

                End Try

            Else
                printOrder()
                skuTxt.Focus()
                skuTxt.SelectAll()
            End If

            Exit Sub
        End If

        Dim pageSize As String = TxtPageSize.Text.Trim
        clearData(False)
        ConstStr.formatSku(Me.skuTxt)
        ' The IsNumeric check must come first so that converting the page-size string in the next
        ' comparison cannot throw.
        If IsNumeric(pageSize) = False Then
            Me.errLabel1.Text = "Page size is required!"
            Me.TxtPageSize.Focus()
            Exit Sub
        End If
        If pageSize <= 0 Then
            Me.errLabel1.Text = "page size can not be less than 1 " & vbCr & "分页数量不可小于1！"
            Me.TxtPageSize.Focus()
            Exit Sub
        End If
        barcode = skuTxt.Text.Trim
        barcode = getScanCode(barcode)
        If barcode = "" Then
            Me.errLabel1.Text = "SKU / UPC Can not be empty!"
            skuTxt.Focus()
            Exit Sub
        End If
        Dim codeType As String
        ' The order of tests matters: any underscore makes a SKU whatever the length, then more
        ' than 10 characters makes a UPC, then 6 or 8 digits make an order id. For example,
        ' "12345678" becomes orderId, "1234567890123" becomes upc, and "1234567" is rejected.
        If InStr(barcode, "_") > 0 Then
            codeType = "sku"
        ElseIf barcode.Length > 10 Then
            codeType = "upc"
        ElseIf IsNumeric(barcode) = True And (barcode.Length = 6 Or barcode.Length = 8) Then
            codeType = "orderId"
        Else
            Me.errLabel1.Text = "Can not identity barcode type!"
            Try
                My.Computer.Audio.Play(My.Resources.warningsound, AudioPlayMode.Background)

            Catch ex As Exception

            End Try
            skuTxt.SelectAll()

            Exit Sub
        End If

        ' Maps the selected quantity filter to the comparison string sent to the server.
        Select Case orderTotalQty.SelectedIndex
            Case 0
                totalOrderQty = ">0"
            Case 1
                totalOrderQty = "=1"
            Case 2
                totalOrderQty = "=2"
            Case 3
                totalOrderQty = "=3"
            Case 4
                totalOrderQty = ">1"

        End Select

        Select Case sortByway.SelectedIndex
            Case 0
                sortType = "bestway"
            Case 1
                sortType = "date"
        End Select
        Dim storeId As String
        If IsNothing(StoresLookUp.EditValue) = False Then
            storeId = StoresLookUp.EditValue.ToString
        Else
            storeId = ""
        End If
        ' Saved so that a later @PRINT can restore it.
        Me.lastKeyword = barcode.Trim
        Dim jsonStr As Dictionary(Of String, String) = New Dictionary(Of String, String)
        jsonStr.Add("action", "findOrderByKeyword")
        jsonStr.Add("codeType", codeType)
        jsonStr.Add("sortType", sortType)
        jsonStr.Add("totalOrderQty", totalOrderQty)
        jsonStr.Add("keyword", barcode.Trim)
        jsonStr.Add("page", Me.PageId)
        jsonStr.Add("page_size", pageSize)
        jsonStr.Add("storeId", storeId)
        jsonStr.Add("orderStatusId", orderStatusId)
        Dim response As callaliaRequest.Getresponse = New callaliaRequest.Getresponse()
        Dim sendRequest As callaliaRequest = New callaliaRequest()
        Dim resdata = New Object()
        response = sendRequest.sendRequest(jsonStr, "findOrderByKeyword")
        If response.status = False Then
            MsgBox(response.msg, MsgBoxStyle.Critical)

            Try
                My.Computer.Audio.Play(My.Resources.warningsound, AudioPlayMode.Background)

            Catch ex As Exception

            End Try
            skuTxt.SelectAll()
            skuTxt.Focus()
            Exit Sub
        End If
        ' The response data is parsed as a JSON object and handed to loadOrderInfo.
        resdata = CType(JsonConvert.DeserializeObject(response.data), JObject)
        Me.Text = "Scan Print " & barcode
        loadOrderInfo(resdata, False)
        ' And does not short-circuit, so status is read from the response even when auto print is
        ' off.
        If autoPrintCb.Checked And orderStatusId = 5 And resdata.item("status") = True Then
            autoRepRrintShippinglabel()
        End If

    End Sub


    Public Function setBeep(ByVal value As Boolean)
        beep = value
    End Function

End Class
