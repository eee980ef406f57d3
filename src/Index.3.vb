' Hosts the main MDI window, and routes CoreScanner barcode events into whichever child form is
' active. Load starts the scanner SDK on a worker thread and waits for it, because the scale
' lookup that follows needs the scanner table that registration fills. The SDK then raises its
' barcode and command-response events off the UI thread, and the handlers marshal them through
' Invoke onto the form's thread. processBarCode decodes each scan, sorts it by shape into page
' commands, scan-page commands, SKUs, tracking numbers or plain text, and hands it to a matching
' form. The rest of the file opens child forms from ribbon buttons, restores the ribbon and
' default page when the form is shown, and shows server notifications as alerts. Option Compare
' Text makes every string "=" and Select Case comparison in the file case-insensitive, so "#sp#"
' matches "#SP#".
Option Compare Text

Imports System.IO.Ports
Imports System.Threading
Imports System.Net.Sockets
Imports System.Net.Http
Imports System.Runtime.CompilerServices
Imports System.Linq.Expressions
Imports System.IO
Imports System.Net.Mail

Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing

Imports CoreScanner
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Imports System.Xml.Serialization
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class Index
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Declared but never read or assigned in this file.
    ''' </summary>
    Dim osList As outScanList
    ''' <summary>
    ''' Delegate used with Invoke to run processBarCode on the UI thread with the raw event XML.
    ''' </summary>
    Public Delegate Sub pbarcode(ByVal pscanData As String)
    ''' <summary>
    ''' Delegate used with Invoke to run processWeightInfo on the UI thread with the
    ''' command-response XML.
    ''' </summary>
    Delegate Sub comAsy(ByVal prspData As String)

#Region "Close Form"

    Private Sub Index_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The SDK handle is Nothing when registration failed. In that case there is nothing to
        ' close.
        If ConstStr.oc IsNot Nothing Then
            Try
                Dim rc2 As Integer
                ' Any exception from closing the SDK is swallowed, so a scanner fault cannot block
                ' the window from closing.
                ConstStr.oc.Close(0, rc2)
            Catch ex As Exception
            End Try
        End If
        ' Application.Exit also ends the hidden Login and outScan forms, not just this window. When this closing is
        ' Application.Exit's own, it is not called again (Mono raises FormClosing again for each call).
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Windows.Forms.Application.Exit()
    End Sub
#End Region

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The scanner events arrive on SDK threads, and this setting lets them touch controls
        ' without the cross-thread check.
        CheckForIllegalCrossThreadCalls = False

        Login.Hide()

        ' For outScan-only users, this window is hidden and the outScan form becomes the visible
        ' one. The rest of Load still runs so that scanning works.
        If My.Settings.isOSUser = True Then
            Me.Visible = False
            outScan.Show()
        End If

        RibbonControl.Minimized = True
        Me.IsMdiContainer = True
        ' These three columns must exist before regesterScanner adds rows to the table. The
        ' columns are added once per Load.
        ConstStr.scannerDt.Columns.Add("id")
        ConstStr.scannerDt.Columns.Add("modelNumber")
        ConstStr.scannerDt.Columns.Add("serialNumber")

        ' Registration runs on its own thread; Load waits for it, as the scale lookup below reads the scanners it lists.
        Dim thregesterScanner As New Thread(AddressOf regesterScanner)
        thregesterScanner.Start()
        thregesterScanner.Join()
        Dim ZebraScaleSerialNumber As String = My.Settings.zebraScaleSn
        ' An empty scale serial skips the scale setup entirely. weightScannerId and
        ' showScaleweight are then left unchanged.
        If ZebraScaleSerialNumber = "" Then
            Exit Sub
        Else
            If ConstStr.scannerDt.Rows.Count > 0 Then
                Dim queryScanner() As DataRow
                ' Single quotes in the stored serial are doubled so the DataTable filter
                ' expression stays well-formed. For example, A'1 becomes serialNumber='A''1'.
                queryScanner = ConstStr.scannerDt.Select("serialNumber='" & ZebraScaleSerialNumber.Replace("'", "''") & "'")
                ' Exactly one matching scanner is required. Zero matches, or the same serial
                ' listed twice, both clear the scale id and hide the weight display.
                If queryScanner.Count = 1 Then
                    Dim scaleId As String = queryScanner(0)("id")
                    ConstStr.weightScannerId = scaleId
                    scaleTimer.Enabled = True
                    ' The poll interval comes from settings and is set after the timer is enabled.
                    scaleTimer.Interval = My.Settings.zebraScaleInternal
                    scanPrint.showScaleweight = True
                Else
                    ConstStr.weightScannerId = ""
                    scanPrint.showScaleweight = False
                End If
            Else
            End If

        End If
    End Sub

    Public Function ExecZebraScannerCommand(ByVal opcode As String, ByVal inXML As String) As Boolean
        Dim outXML As String
        ' ExecCommand writes its result code into the sbErrorCode field through the last argument.
        ' The output XML is discarded. Callers must have set ConstStr.oc first; regesterScanner
        ' only calls this after assigning it.
        ConstStr.oc.ExecCommand(opcode, inXML, outXML, Me.sbErrorCode)
        If sbErrorCode = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Opens the CoreScanner SDK (ConstStr.oc), lists the attached scanners into ConstStr.scannerDt and
    ''' subcribedScanners, and registers for their barcode and other events (OnBarcodeEvent, IOEvent, CommandAsync).
    ''' ConstStr.oc stays Nothing when the SDK can't be opened.
    ''' </summary>
    Private Sub regesterScanner()
        ' A type array of {1} with a count of 1 asks Open for a single scanner type. status starts
        ' at -1 so that it reads as a failure unless Open overwrites it.
        Dim scannerTypes() As Short = {1}
        Dim status As Integer = -1
        Dim sdk As CCoreScannerClass
        ' If the COM object can't be created or opened, the method returns before ConstStr.oc is
        ' assigned. That leaves Load's scale lookup with an empty table.
        Try
            sdk = New CCoreScannerClass
            sdk.Open(0, scannerTypes, 1, status)
        Catch ex As Exception
            Exit Sub
        End Try
        If status <> 0 Then Exit Sub
        ' The handle is published only after a zero status, so other code can treat a non-Nothing
        ' ConstStr.oc as an opened SDK.
        ConstStr.oc = sdk
        AddHandler ConstStr.oc.BarcodeEvent, AddressOf OnBarcodeEvent
        AddHandler ConstStr.oc.IOEvent, AddressOf IOEvent
        AddHandler ConstStr.oc.CommandResponseEvent, AddressOf CommandAsync

        Dim scannerCount As Short
        ' Fixed buffer of 255 ids passed for GetScanners to fill. The scanner list itself is read
        ' from outXML instead.
        Dim scannerIds(254) As Integer
        Dim outXML As String = ""
        ConstStr.oc.GetScanners(scannerCount, scannerIds, outXML, status)
        Dim serials As New List(Of String)
        If status = 0 AndAlso outXML <> "" Then
            ' Each scanner element becomes one table row. A missing child element yields an empty
            ' trimmed string rather than Nothing, so rows and serials never hold Nothing.
            For Each scanner In XDocument.Parse(outXML).Descendants("scanner")
                Dim serial As String = If(scanner.Element("serialnumber")?.Value, "").Trim()
                ConstStr.scannerDt.Rows.Add(If(scanner.Element("scannerID")?.Value, "").Trim(), If(scanner.Element("modelnumber")?.Value, "").Trim(), serial)
                serials.Add(serial)
            Next
        End If
        ' This serial list is the filter used by both event handlers. Scans or responses from a
        ' scanner not listed at registration are ignored.
        subcribedScanners = serials.ToArray()
        ' 1001 REGISTER_FOR_EVENTS: barcode (1) and other (32) events.
        ExecZebraScannerCommand(1001, "<inArgs><cmdArgs><arg-int>2</arg-int><arg-int>1,32</arg-int></cmdArgs></inArgs>")
    End Sub

    Public Function OnBarcodeEvent(ByVal eventType As Short, ByRef pscanData As String)
        ' Invoke blocks the SDK thread until processBarCode finishes on the UI thread, so scans
        ' are handled one at a time and in order.
        Invoke(New pbarcode(AddressOf processBarCode), New Object() {pscanData})
    End Function

    Public Function IOEvent(ByVal eventType As Short, ByVal bt As Byte)
        ' Every IO event raises this critical message box, whatever the event type or byte value.
        MsgBox("Claimed scanner was claimed by another CALLALIA application.Never use one scanner for more than one CallaLia Application!", MsgBoxStyle.Critical)
    End Function

    Private Sub CommandAsync(ByVal status As Short, ByRef prspData As String)
        ' Marshals the command response to the UI thread, in the same way barcode events are
        ' handled.
        Invoke(New comAsy(AddressOf processWeightInfo), New Object() {prspData})
    End Sub

    Private Sub processWeightInfo(ByVal res As String)
        Dim un As String = res
        Dim stringReader As New System.IO.StringReader(un)

        Dim doc As XDocument = XDocument.Load(New StringReader(un))
        ' First throws if the response has no serialnumber element. The serial is trimmed to match
        ' the trimmed values stored at registration.
        Dim serialnumber As String = doc.Descendants(XName.Get("serialnumber")).First.Value.ToString.Trim
        If subcribedScanners.Contains(serialnumber) Then
            Dim opcode As String = doc.Descendants(XName.Get("opcode")).First.Value
            ' Only opcode 7000 responses are read for a weight.
            If opcode = "7000" Then
                Dim weight As String = doc.Descendants(XName.Get("weight")).First.Value
            End If
        End If
    End Sub

    Private Sub processBarCode(ByVal pscanData As String)
        ' barCode is a shared field, cleared here before each scan is decoded into it.
        barCode = ""

        Dim un As String = pscanData
        Dim stringReader As New System.IO.StringReader(un)

        Dim doc As XDocument = XDocument.Load(New StringReader(un))
        ' datalabel holds the scanned data as space-separated hex bytes, which are decoded one
        ' character per token below.
        Dim datalabel As String = doc.Descendants(XName.Get("datalabel")).First.Value
        Dim serialnumber As String = doc.Descendants(XName.Get("serialnumber")).First.Value.ToString.Trim
        If subcribedScanners.Contains(serialnumber) Then
            Dim arr() As String = datalabel.Split(" ")
            For Each element In arr
                If element <> "" Then
                    ' Convert.ToInt32 with base 16 accepts an optional 0x prefix. For example,
                    ' "0x41 0x42" decodes through 65 and 66 to "AB". Empty tokens from doubled
                    ' spaces are skipped.
                    Dim decValue As String = Convert.ToInt32(element, 16)
                    barCode = barCode & Chr(decValue)
                End If
            Next
            Dim activeform As Form = Me.ActiveMdiChild
            ' Without an active MDI child, the most recently opened application form receives the
            ' scan. That can be a non-MDI form such as outScan.
            If activeform Is Nothing Then
                activeform = Application.OpenForms.Cast(Of Form).Last
            End If

            ' The branch order decides how a scan is classified. A value wrapped in "#" or "@" is
            ' a command even if it also contains "_" or digits. A lone "#" has the same first and
            ' last character, so it reaches Case Else.
            If barCode.First = "#" And barCode.Last = "#" Then
                Select Case barCode
                    Case Is = "#SP#"
                        ''#SP# open scanPrint form
                        Me.openPage("scanPrint", scanPrint)
                    Case Is = "#OR#"
                        ' openPage focuses an existing child of the same name, so repeated scans
                        ' do not open duplicate pages.
                        Me.openPage("order", order)
                    Case Is = "#PL#"
                        Me.openPage("pickup", pickup)
                    Case Else
                        MsgBox("unknow command! ", MsgBoxStyle.Critical)
                End Select
            ElseIf barCode.First = "@" And barCode.Last = "@" Then
                If activeform Is Nothing Then
                    MsgBox("There is no qualify active page!", MsgBoxStyle.Critical)
                ElseIf StrComp(activeform.Name, "scanPrint", CompareMethod.Text) = 0 Then
                    '            @PRT@ print current 
                    '            @BP@ bulk print
                    '            @NT@ new task

                    scanPrintForm = activeform
                    ' Commands are refused while a bulk print thread runs, so they cannot change
                    ' the grid or start another print mid-job.
                    If scanPrintForm.getBulkThreadStatus() = True Then
                        MsgBox("Can not scan item since Bulk Ordre Printing is active!", MsgBoxStyle.Critical)
                        Exit Sub
                    End If
                    Select Case barCode
                        Case Is = "@PRT@"
                            scanPrintForm.printOrder()
                        Case Is = "@BP@"
                            Dim i As Integer
                            ' @BP@ ticks the checkbox column on every data row, then prints them
                            ' all in bulk.
                            For i = 0 To scanPrintForm.GridView1.DataRowCount - 1
                                scanPrintForm.GridView1.SetRowCellValue(i, "checkbox", True)
                            Next
                            scanPrintForm.bulkPrint()
                        Case Is = "@NT@"
                            scanPrintForm.getOrderInfo()
                        Case Else
                            MsgBox("unknow command! ", MsgBoxStyle.Critical)
                    End Select
                Else
                    MsgBox("Can not process this command! Active form is required!", MsgBoxStyle.Critical)
                End If
            ElseIf InStr(barCode, "_") > 0 Then
                If activeform Is Nothing Then
                    MsgBox("There is no qualify active page!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                Dim innerArr() As String = Split(barCode, "_")
                ' The value must have exactly one underscore with numeric text on both sides. For
                ' example, "123_45" qualifies, while "12_3_4" or "AB_12" is silently dropped.
                If innerArr.Count = 2 Then
                    If IsNumeric(innerArr(0)) = True And IsNumeric(innerArr(1)) = True Then

                        Select Case activeform.Name
                            Case "scanPrint"
                                scanPrintForm = activeform
                                scanPrintForm.skuTxt.Text = barCode

                                scanPrintForm.setBeep(True)

                                ' Setting skuTxt before getOrderInfo matters, because the lookup
                                ' reads the SKU from that text box.
                                scanPrintForm.getOrderInfo()

                                Exit Select
                            Case "order"
                                orderFrom = activeform
                                orderFrom.skuTxtEdit.Text = barCode
                            Case Else
                                ' Other forms receive the text in their focused control. A form
                                ' with no focused control throws here, and the exception is
                                ' swallowed.
                                activeControl = activeform.ActiveControl
                                Try
                                    activeControl.Text = barCode
                                Catch ex As Exception
                                End Try
                        End Select
                    End If
                End If
            ElseIf IsNumeric(barCode) = True And barCode.Length = 6 Then
                '-- check if item is a sku 
                If activeform Is Nothing Then
                    MsgBox("There is no qualify active page!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If StrComp(activeform.Name, "scanPrint", CompareMethod.Text) = 0 Then
                    scanPrintForm = activeform
                    scanPrintForm.skuTxt.Text = barCode

                    scanPrintForm.setBeep(True)

                    scanPrintForm.getOrderInfo()
                End If

            ElseIf barCode.Length > 8 Then
                If activeform Is Nothing Then
                    MsgBox("There is no qualify active page!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                Select Case activeform.Name
                    Case "outScan"
                        os = activeform
                        os.barcodeTxt.Text = barCode
                        ' The barcode is uploaded together with the trimmed weight currently shown
                        ' in outScan's weight box.
                        os.uploadData(barCode, os.wtTxtedit.Text.Trim())
                        Exit Select
                    Case "labelVerify"
                        labelVerify = activeform
                        labelVerify.trackNumTxt.Text = barCode
                        Dim trackNumber As String
                        trackNumber = labelVerify.trackNumTxt.Text.Trim()
                        labelVerify.verifyLabel(trackNumber)
                    Case Else
                        activeControl = activeform.ActiveControl
                        Try
                            activeControl.Text = barCode
                        Catch ex As Exception
                        End Try
                End Select
            Else

                '-- if is not upc or barcode ,trat as normless string input
                If activeform Is Nothing Then
                    MsgBox("There is no qualify active page!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                activeControl = activeform.ActiveControl
                Try
                    activeControl.Text = barCode
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub
    Private Function openPage(ByVal PageName As String, ByVal targetForm As Form)
        ' Names are compared case-insensitively, and the first match is focused. When a match is
        ' found, targetForm is not shown at all.
        For Each Form In Me.MdiChildren
            If StrComp(Form.Name, PageName, CompareMethod.Text) = 0 Then
                Form.Focus()
                Exit Function
            End If
        Next
        ' A form that isn't open yet becomes a borderless MDI child of this window.
        targetForm.Owner = Me
        targetForm.MdiParent = Me
        targetForm.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        targetForm.Show()
    End Function

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles AddProductButton.ItemClick
        Dim productInfomation As New CallaLia.ProductInfomation
        ' The counter gives each product form a distinct name and index. It is incremented after
        ' Show, so the next click gets the following number.
        productInfomation.Name = "ProductInfomation" & ConstStr.AddNewFormInt
        productInfomation.MdiParent = Me
        productInfomation.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        productInfomation.AddProductFormInt = ConstStr.AddNewFormInt
        productInfomation.Show()
        ConstStr.AddNewFormInt = ConstStr.AddNewFormInt + 1
    End Sub

    Private Sub getNotifications()
        Dim fields As New Dictionary(Of String, String)
        fields.Add("action", "getNotifications")
        Dim res As callaliaRequest.Getresponse
        res = New callaliaRequest.Getresponse
        Dim miniRequest As New callaliaRequest
        ' The response data is expected to be JSON holding a status flag and a data object with
        ' title, sender, content and id fields.
        res = miniRequest.sendRequest(fields, "getNotifications")
        If res.status = True Then

            Dim alertControl As New DevExpress.XtraBars.Alerter.AlertControl
            ' The alert closes on its own after 10000 ms (ten seconds) unless the user interacts
            ' with it.
            alertControl.AutoFormDelay = 10000
            Dim mResult As New Object
            mResult = CType(JsonConvert.DeserializeObject(res.data), JObject)
            If mResult.item("status").ToString = True Then
                Dim alertInfo As New DevExpress.XtraBars.Alerter.AlertInfo(mResult.item("data").item("title") & "---" & mResult.item("data").item("sender"), mResult.item("data").item("content"))
                ' The notification id is stored on the alert so the Received button can report
                ' which message it belongs to.
                alertInfo.Tag = mResult.item("data").item("id")
                Dim receivedNotice = New DevExpress.XtraBars.Alerter.AlertButton(My.Resources.apply_16x16)
                receivedNotice.Hint = "Received"
                receivedNotice.Name = "receivedNotice"
                alertControl.Buttons.Add(receivedNotice)
                alertControl.AppearanceText.ForeColor = Color.DarkGreen
                ' The handlers are attached to a new AlertControl on each call, so every alert has
                ' its own button and click wiring.
                AddHandler alertControl.ButtonClick, AddressOf alertControl1_ButtonClick
                AddHandler alertControl.AlertClick, AddressOf showDetail
                alertControl.Show(Me, alertInfo)
                ' Display an alert. 
            End If

        End If
    End Sub

    Private Sub showDetail(sender As Object, e As DevExpress.XtraBars.Alerter.AlertClickEventArgs)

    End Sub

    Private Sub alertControl1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Alerter.AlertButtonClickEventArgs)
        If e.ButtonName = "receivedNotice" Then
            Dim fields As New Dictionary(Of String, String)
            fields.Add("action", "markNotificationAsReceived")
            ' The msgId comes from the Tag set in getNotifications.
            fields.Add("msgId", e.Info.Tag)
            Dim res As callaliaRequest.Getresponse
            res = New callaliaRequest.Getresponse
            Dim miniRequest As New callaliaRequest
            res = miniRequest.sendRequest(fields, "markNotificationAsReceived")
            ' The alert is hidden whatever the server response says.
            e.AlertForm.Hide()
        End If
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Dim Form As System.Windows.Forms.Form
        Form = New AccessPermission
        Form.Text = "setting"
        Form.MdiParent = Me
        ' This second assignment replaces the title set two lines above.
        Form.Text = "setting" & " " & "用户设置"
        Form.Show()

    End Sub

    ''' <summary>
    ''' Three ribbon buttons share this handler. Each click opens a new, separate product list form.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ProductListButton.ItemClick, BarButtonItem9.ItemClick, BarButtonItem10.ItemClick
        Dim Form As CallaLia.ProductList
        Form = New CallaLia.ProductList
        Form.Owner = Me
        Form.MdiParent = Me
        Form.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Form.Show()
    End Sub

    Private Sub RibbonControl_MinimizedChanged(sender As Object, e As EventArgs) Handles RibbonControl.MinimizedChanged
        ' Each ribbon collapse or expand is stored in settings and read back in Index_Shown.
        If RibbonControl.Minimized = True Then
            My.Settings.IndexRbMinimized = True
        Else
            My.Settings.IndexRbMinimized = False
        End If
    End Sub

    Private Sub Index_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Load always collapses the ribbon, so it is expanded here only when the stored flag says
        ' it was left expanded.
        If My.Settings.IndexRbMinimized = False Then
            RibbonControl.Minimized = False
        Else
            My.Settings.IndexRbMinimized = True
        End If
        Dim rq As New callaliaRequest

        ' Both store lookups are filled from the same request object.
        rq.getStoreList(StoresLookUpEdit)
        rq.getStoreList(storelistLu)

        ConstStr.getMsgTemplate()

        Me.flagCb.SelectedIndex = 0
        Me.TxtPageSize.Text = My.Settings.msgPage
        ' The stored status is used directly as a list index, so it must be within the items of
        ' msgStatus.
        Me.msgStatus.SelectedIndex = My.Settings.msgStatus

        ' ConstStr.parentMdi is assigned here, after Load has finished and the scanner is
        ' registered.
        ConstStr.parentMdi = Me

        ' Settings value 1 opens order, 2 opens scanPrint and 3 opens pickup, each as a new
        ' borderless child. Any other value opens no page. These locals do not go through
        ' openPage's duplicate check.
        Select Case My.Settings.DefaultPageIndex
            Case 1
                Dim order As New order
                order.Owner = Me
                order.MdiParent = Me
                order.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
                order.Show()
                Exit Select
            Case 2
                Dim scanPrint As New scanPrint
                scanPrint.Owner = Me
                scanPrint.MdiParent = Me
                scanPrint.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
                scanPrint.Show()
                Exit Select
            Case 3
                Dim pickup As New pickup
                pickup.Owner = Me
                pickup.MdiParent = Me
                pickup.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
                pickup.Show()
                Exit Select
            Case Else
        End Select

    End Sub

    Private Sub BarButtonItem1_ItemClick_2(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim Form As CallaLia.purchaseOrder
        Form = New CallaLia.purchaseOrder
        ' The detail mode and window title are set before Show, so the form opens already in that
        ' mode.
        Form.Formmodel = "detail"
        Form.Text = "purchase order" & " " & "Detail"
        Form.MdiParent = Me
        Form.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Form.Show()
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Each click opens a new, borderless settings form as a child of this window, with no
        ' check for an existing one.
        Dim Form As CallaLia.ebaysetting
        Form = New CallaLia.ebaysetting
        Form.Owner = Me
        Form.MdiParent = Me
        Form.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Form.Show()

    End Sub

End Class
