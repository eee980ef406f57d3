' Builds and prints shipping labels for one order at a time. The setter methods first store the
' order id, package dimensions, carrier data, notes and pre-print options in fields. createLabel
' then sends them as a printLabel request through callaliaRequest and keeps the returned JSON in
' labelInfo. printLabel parses that JSON and either exports the label image to a PDF file or, per
' carrier provider, calls newPrintShippingLabel, which fills a DevExpress report and prints it on
' the configured label printer. Failures are reported by returning False and leaving a message in
' errMsg for getErrMsg. Option Compare Text makes the string comparisons and provider Select Case
' matches case-insensitive.
Option Compare Text

Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Imports DevExpress.XtraReports.UI
Imports System.Net
Imports System.IO
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Runtime.InteropServices
Imports DevExpress.XtraReports

''' <summary>
''' One instance holds state across calls, so setOrderId, setPackgeInfo and setCarrierInfo must run
''' before createLabel, and createLabel must succeed before printLabel.
''' </summary>
Public Class labelJob

    ''' <summary>
    ''' Per-label values that printLabel builds from the server JSON and hands to
    ''' newPrintShippingLabel, one instance per label URL.
    ''' </summary>
    Public Structure labelPrintInfo
        Public labelUrl As String
        ''' <summary>
        ''' Declared Double, but printLabel assigns JSON text here and relies on implicit
        ''' conversion, so the text must be numeric.
        ''' </summary>
        Public weight As Double
        Public trackingNumber As String
        Public rate As String
        Public carrierRoute As String
        Public senderAddress As String
        Public receiverAddress As String
        Public labelType As String
        Public note As String
        ''' <summary>
        ''' A value of 1 makes newPrintShippingLabel print an empty order text. printLabel derives
        ''' it with CInt(Val(...)), so missing or non-numeric text becomes 0.
        ''' </summary>
        Public international As Integer
    End Structure

    ''' <summary>
    ''' carrierProvider selects the rendering branch in newPrintShippingLabel, and carrierId "41"
    ''' also changes the easyPost branch.
    ''' </summary>
    Public Structure orderPrintInfo
        Public orderId As String
        Public carrierId As String
        Public carrierProvider As String
        Public printNote As String
    End Structure
    ''' <summary>
    ''' Holds the message of the last failure only; successful calls do not clear it, so read it
    ''' right after a False result.
    ''' </summary>
    Dim errMsg As String

    ''' <summary>
    ''' Set only through setOrderId, which accepts numeric text only; createLabel and
    ''' smartShippingSelection send it as "orderId".
    ''' </summary>
    Dim orderId As String
    ''' <summary>
    ''' Passed unchanged to the server as "newShippingRule".
    ''' </summary>
    Dim carrierRule As String
    'carrierInfo:
    '{
    'carrierId:carrer id
    'serviceCode: carrier service code
    'note:print lable note
    'signitureRequired:if need signiture   =0 false;=-1 true
    '}
    Dim carrierInfo As Dictionary(Of String, String)
    'PackageInfo
    '{
    'weight
    'length
    'width
    'height
    '}
    Dim PackageInfo As Dictionary(Of String, Double)
    ''' <summary>
    ''' Sent only when the carrier id is 41.
    ''' </summary>
    Dim trakcingNumber As String
    ''' <summary>
    ''' Filled by printLabel(True) with the path of the exported PDF.
    ''' </summary>
    Dim pdfPath As String
    ''' <summary>
    ''' JSON text of the "data" element from a successful createLabel response; printLabel parses it
    ''' and expects keys such as label, carrier, address, orderId and labelNote.
    ''' </summary>
    Dim labelInfo As String
    ' print user typed note with this print job
    Dim printNote As String = "0"
    ' print out packing list with label
    Dim packListStyle As Boolean = False


    '////////////perprint/////
    '// 0: none
    ' 6: with goods information same as package no.6 - out of stocks
    Dim preprintType As String = "0"
    ''' <summary>
    ''' JSON goods text, required and sent only when preprintType is 6.
    ''' </summary>
    Dim prePrintGoods As String

    ''' <summary>
    ''' The stored type is compared to 6 in createLabel, so it should be numeric text such as "0" or
    ''' "6".
    ''' </summary>
    Public Function setPrePrintType(type As String) As String
        preprintType = type
    End Function
    Public Function setPrePrintOrderGoods(jsonString As String)
        prePrintGoods = jsonString
    End Function

    ''' <summary>
    ''' An empty printer setting stops label creation before any request is sent.
    ''' </summary>
    Private Function checkPrinter() As Boolean
        If My.Settings.shippingLablePrinter = "" Then
            errMsg = "Please set up a lable printer!"
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Validates the order and package, builds the request dictionary, sends it and stores the
    ''' returned label data. For example, length 10, height 0 and width 5 give a zero product with a
    ''' positive side, so the call is rejected. All three at 0 pass and are sent as zeros.
    ''' </summary>
    Public Function createLabel() As Boolean
        If orderId = "" Then
            errMsg = "Please select an order! 请选择需要打印的订单"
            Return False
        End If
        If Not checkPrinter() Then Return False
        Dim carrierId As Integer
        Dim weight As Double
        Dim length As Double
        Dim height As Double
        Dim width As Double
        Dim signature As Integer
        Dim newCarrierRuleStr As String
        ' carrierInfo and PackageInfo must already be set and hold these keys, otherwise the
        ' dictionary indexer throws.
        carrierId = carrierInfo("carrierId")
        weight = PackageInfo("weight")
        length = PackageInfo("length")
        height = PackageInfo("height")
        width = PackageInfo("width")

        newCarrierRuleStr = carrierRule
        ' PackageInfo also needs a "signature" key; -1 maps to 1 in the request and any other
        ' value maps to 0.
        If PackageInfo("signature") = -1 Then
            signature = 1
        Else
            signature = 0
        End If
        ' A zero product means at least one side is zero, and it is an error only when another
        ' side is given.
        If length * height * width = 0 Then
            If length > 0 Or height > 0 Or width > 0 Then
                errMsg = "Dimension is incomplete!" & vbCrLf & "包裹尺寸不完整，任何一边不可以为0."
                Return False
            End If

        End If

        'parameter for carrier Id 41 usps
        Dim returnUSPStrackingNo As String
        ' Each key is added once, since Dictionary.Add throws on a duplicate key.
        Dim requestDic As New Dictionary(Of String, String)
        If carrierId = 41 Then
            requestDic.Add("trackingNumber", trakcingNumber)
        End If
        requestDic.Add("action", "printLabel")
        requestDic.Add("orderId", orderId)
        requestDic.Add("weight", weight.ToString)
        requestDic.Add("length", length.ToString)
        requestDic.Add("width", width.ToString)
        requestDic.Add("height", height.ToString)
        requestDic.Add("carrierId", carrierId.ToString)
        requestDic.Add("printNote", printNote)
        requestDic.Add("newShippingRule", newCarrierRuleStr)
        ' The Integer is converted to text, so the request carries "1" or "0".
        requestDic.Add("signatureRequired", signature)
        requestDic.Add("prePrintType", preprintType)
        ' preprintType is converted to a number for this comparison, so it must hold numeric text.
        If preprintType = 6 Then
            ' prePrintGoods should be a json string with goods data
            If prePrintGoods = "" Then
                ' This failure shows a dialog and leaves errMsg unchanged, unlike the other
                ' failure paths.
                MsgBox("missing out of stock goods inforamtion", MsgBoxStyle.Critical)
                Return False
            End If
            requestDic.Add("prePrintGoods", prePrintGoods)
        End If

        Dim res As callaliaRequest.Getresponse
        Dim sendReq As New callaliaRequest
        ' There are two levels of success: res.status covers the request itself, and the JSON
        ' inside res.data carries the server's own status.
        res = sendReq.sendRequest(requestDic, "printLabel")
        If Not res.status Then
            errMsg = res.msg.ToString
            Return False
        End If
        Dim resJoj = New Object()
        ' res.data must be a JSON object; its "data" element is kept as text for printLabel.
        resJoj = CType(JsonConvert.DeserializeObject(res.data), JObject)

        If resJoj.item("status") = True Then
            labelInfo = resJoj.item("data").ToString
            Return True
        Else
            errMsg = resJoj.item("msg").ToString
            Return False
        End If
    End Function

    ''' <summary>
    ''' Asks the server to set a service code on an order. Empty arguments end the call with no
    ''' explicit return value and leave the message in errMsg.
    ''' </summary>
    Public Function setPriorityShippingCode(oId As String, serviceCode As String)
        If oId = "" Then
            errMsg = "order Id is required"
            Exit Function
        End If

        If serviceCode = "" Then
            errMsg = "service Code Id is required"
            Exit Function
        End If

        Dim requestDic As New Dictionary(Of String, String)
        requestDic.Add("action", "setPriorityShippingCode")
        requestDic.Add("orderId", oId)
        requestDic.Add("serviceCode", serviceCode)
        Dim res As callaliaRequest.Getresponse
        Dim sendReq As New callaliaRequest
        res = sendReq.sendRequest(requestDic, "setPriorityShippingCode")
        If Not res.status Then
            errMsg = res.msg.ToString
            Return False
        End If

        Dim resJoj = New Object()
        resJoj = CType(JsonConvert.DeserializeObject(res.data), JObject)

        If resJoj.item("status") = True Then

            Return True
        Else
            errMsg = resJoj.item("msg").ToString
            Return False
        End If
    End Function

    ' 订单号，重量，shipping 服务，siizi
    ' 同类合并打印在4*6 标签上
    Public Function newPrintShippingLabel(op As orderPrintInfo, lablePrintInfo As labelPrintInfo)

        ' The column names match the bindings of the packing-list report below.
        Dim printGoods As New DataTable

        printGoods.Columns.Add("printTitle", Type.GetType("System.String"))
        printGoods.Columns.Add("printColors", Type.GetType("System.String"))
        printGoods.Columns.Add("printSku", Type.GetType("System.String"))
        printGoods.Columns.Add("printQty", Type.GetType("System.Decimal"))

        Dim returnUSPStrackingNo As String = ""

        Dim orderId As String = op.orderId
        Dim carrierId As String = op.carrierId
        Dim trakcingNumber As String = lablePrintInfo.trackingNumber
        ' Short text printed beside the label. For example, on the 15th, a Tuesday (DayOfWeek 2),
        ' with note "A" it reads "15w2-A".
        Dim orderDate As String = Now.Day & "w" & Now.DayOfWeek & "-" & lablePrintInfo.note

        ' A provider with no matching case prints nothing, and the method still returns True.
        Select Case op.carrierProvider
            Case "explabel"
                Dim labelUrl As String = lablePrintInfo.labelUrl

                ' PDF labels are sent as a URL straight to the label printer, without a report.
                ConstStr.printPdf(labelUrl, My.Settings.shippingLablePrinter)
            Case "easyPost"
                Dim labelUrl As String = lablePrintInfo.labelUrl
                Dim reprot As New _4by6

                Dim labelImage As Image = ConstStr.GetImageFromURL(labelUrl)
                ' carrierId is text compared numerically; for 41 the image is turned 90 degrees
                ' and no order text is printed.
                If carrierId = 41 Then
                    labelImage.RotateFlip(RotateFlipType.Rotate90FlipNone)
                    reprot.orderIdTxt.Text = ""
                Else

                    reprot.orderIdTxt.Text = orderDate
                End If


                reprot.img.Image = labelImage


                ' These settings suppress the margin warning and the status dialog, so printing
                ' needs no user action.
                reprot.ShowPrintMarginsWarning = False
                reprot.ShowPrintStatusDialog = False
                reprot.PrinterName = My.Settings.shippingLablePrinter

                Dim tool As ReportPrintTool
                tool = New ReportPrintTool(reprot)
                tool.Print()
            ' These providers share the 4x6 layout with no rotation.
            Case "pitneyBowes", "callaLia", "tiktok", "amazon"

                Dim labelImage As Image = ConstStr.GetImageFromURL(lablePrintInfo.labelUrl)

                Dim reprot As New _4by6
                reprot.img.Image = labelImage
                'defined international label with "" orderIdTxt
                If lablePrintInfo.international = 1 Then
                    orderDate = ""
                End If
                reprot.orderIdTxt.Text = orderDate
                reprot.ShowPrintMarginsWarning = False
                reprot.ShowPrintStatusDialog = False
                reprot.PrinterName = My.Settings.shippingLablePrinter
                Dim tool As ReportPrintTool
                tool = New ReportPrintTool(reprot)
                tool.Print()
            Case "dhl"
                ' If the image download fails, the image stays Nothing and the report prints
                ' without it.
                Dim labelImage As Image
                Try
                    labelImage = ConstStr.GetImageFromURL(lablePrintInfo.labelUrl)
                Catch ex As Exception
                    labelImage = Nothing
                End Try

                Dim pdfByte As Byte()
                Dim client As New WebClient()
                ' The raw bytes are fetched too; a download error here is not caught and reaches
                ' the caller.
                pdfByte = client.DownloadData(lablePrintInfo.labelUrl)

                Dim reprot As New dhlLabel
                reprot.img.Image = labelImage
                'defined international label with "" orderIdTxt
                Dim printDate As String = orderDate
                If lablePrintInfo.international = 1 Then
                    printDate = ""
                End If
                reprot.orderIdTxt.Text = printDate
                reprot.ShowPrintMarginsWarning = False
                reprot.ShowPrintStatusDialog = False
                reprot.PrinterName = My.Settings.shippingLablePrinter
                Dim tool As ReportPrintTool
                tool = New ReportPrintTool(reprot)
                ' Print exceptions are caught and ignored, so this branch still returns True.
                Try
                    tool.Print()
                Catch ex As Exception

                End Try


            ' The packing-list variant resizes the label first. Page height follows the paperSize
            ' setting, and any value other than 0 or 1 keeps the report's own height.
            Case "pitneyBowesWithPackingList"

                Dim labelImage As Image = ConstStr.GetImageFromURL(lablePrintInfo.labelUrl)
                Dim labelImage1 As Bitmap = ConstStr.ReSizeShippingLabelStandard(labelImage)
                Dim reprot As New ShippingLabel1

                Select Case My.Settings.paperSize
                    Case 0
                        reprot.PageHeight = 1500 '=5inch x 150 dpi
                    Case 1
                        reprot.PageHeight = 1800 '=6inch x 150 dpi
                End Select


                reprot.ImbCode.Image = labelImage1
                reprot.XrLabel1.Text = orderDate
                ' Goods rows are bound to the report fields only when the table has rows.
                If printGoods.Rows.Count > 0 Then
                    reprot.DataSource = printGoods
                    reprot.printTitle.DataBindings.Add("Text", printGoods, "printTitle")
                    reprot.printColors.DataBindings.Add("Text", printGoods, "printColors")
                    reprot.printSku.DataBindings.Add("Text", printGoods, "printSku")
                    reprot.printQty.DataBindings.Add("Text", printGoods, "printQty")
                End If

                reprot.ShowPrintMarginsWarning = False
                reprot.ShowPrintStatusDialog = False
                reprot.PrinterName = My.Settings.shippingLablePrinter
                Dim tool As ReportPrintTool
                tool = New ReportPrintTool(reprot)
                tool.Print()
        End Select

        Return True
    End Function

    ''' <summary>
    ''' Uses the JSON stored by createLabel. With pdf True it writes the label image to a PDF file;
    ''' otherwise it prints through newPrintShippingLabel according to carrier.provider. It returns
    ''' False for unsupported providers and for "explabel", which sets no result.
    ''' </summary>
    Public Function printLabel(pdf As Boolean) As Boolean
        Dim labelJo = New Object()

        labelJo = CType(JsonConvert.DeserializeObject(labelInfo), JObject)

        'Return the print result if print pdf label

        If pdf Then
            ' The first-level labelUrl is loaded as an image, so it must point to an image the
            ' helper can read.
            Dim gPdfUrl As String = labelJo.item("label").item("labelUrl").ToString


                Dim labelImage As Image = ConstStr.GetImageFromURL(gPdfUrl)

                Using newRichEditDocumentServer As New RichEditDocumentServer()

                    ' With zero margins the page size set below equals the image size.
                    newRichEditDocumentServer.Document.Sections(0).Margins.Left = 0
                    newRichEditDocumentServer.Document.Sections(0).Margins.Right = 0
                    newRichEditDocumentServer.Document.Sections(0).Margins.Top = 0
                    newRichEditDocumentServer.Document.Sections(0).Margins.Bottom = 0


                    'set margin 0

                    Dim richImage = newRichEditDocumentServer.Document.Images.Append(labelImage)

                    ' Page width is image width plus the left and right margins, and page height
                    ' likewise, so the page fits the image exactly.
                    newRichEditDocumentServer.Document.Sections(0).Page.Width = richImage.Size.Width + newRichEditDocumentServer.Document.Sections(0).Margins.Right + newRichEditDocumentServer.Document.Sections(0).Margins.Left
                    newRichEditDocumentServer.Document.Sections(0).Page.Height = richImage.Size.Height + newRichEditDocumentServer.Document.Sections(0).Margins.Top + newRichEditDocumentServer.Document.Sections(0).Margins.Bottom

                    ' Plain concatenation, so labelPatch must end with a separator. For example,
                    ' "C:\labels\" and order "123" give "C:\labels\123.pdf".
                    Dim fileName As String = My.Settings.labelPatch & labelJo.item("orderId").ToString & ".pdf"
                    Using fileStream As New FileStream(fileName, FileMode.OpenOrCreate)
                        newRichEditDocumentServer.ExportToPdf(fileStream)
                    End Using

                    Dim data As New DataObject(DataFormats.FileDrop, fileName)
                    pdfPath = fileName
                End Using

            printLabel = True
        Else
            'access result and add data to print info and print this label
            Dim carrierProvider As String = labelJo.item("carrier").item("provider").ToString

            Select Case carrierProvider

                Case "pitneyBowes", "easyPost", "amazon", "callaLia", "tiktok"

                    ' Only the first tracking number is kept, and labelUrl may be a
                    ' comma-separated list of label URLs.
                    Dim trackingNumbers As String = labelJo.item("label").item("trackingNumber")(0).ToString
                    Dim labes As String = labelJo.item("label").item("labelUrl").ToString

                    Dim invoiceStr As String
                    If IsDBNull(labelJo.item("label").item("invoiceUrl")) Then
                        invoiceStr = ""
                    ElseIf labelJo.item("label").item("invoiceUrl") <> "" Then
                        invoiceStr = labelJo.item("label").item("invoiceUrl").ToString
                        My.Computer.Clipboard.SetText(invoiceStr)
                    End If



                    Dim op As New orderPrintInfo()
                    op.carrierId = labelJo.item("carrier").item("id").ToString
                    If op.carrierId = 17 Then

                    End If
                    op.carrierProvider = labelJo.item("carrier").item("provider").ToString

                    ' The suffix routes printing to a "...WithPackingList" case; only pitneyBowes
                    ' has one, so other providers with this flag print nothing.
                    If packListStyle Then
                        op.carrierProvider += "WithPackingList"
                    End If

                    op.orderId = labelJo.item("orderId").ToString

                    op.printNote = labelJo.item("labelNote").ToString


                    Dim labelsArray() As String


                Dim labelStr As String
                ' For example, "u1,u2" gives two labels, each printed with the same tracking
                ' number, note and address data.
                labelsArray = Split(labes, ",")

                For Each labelStr In labelsArray
                    Dim labePrint As New labelPrintInfo
                        labePrint.labelUrl = labelStr
                        labePrint.rate = labelJo.item("label").item("rate").ToString
                        labePrint.carrierRoute = labelJo.item("address").item("carrierRoute").ToString
                        labePrint.senderAddress = labelJo.item("address").item("fromAddress").ToString
                        labePrint.receiverAddress = labelJo.item("address").item("toAddress").ToString
                        labePrint.trackingNumber = trackingNumbers
                        ' The weight of the first package is used for every label.
                        labePrint.weight = labelJo.item("label").item("package")(0).item("weight").ToString
                        labePrint.labelType = labelJo.item("label").item("labelType").ToString
                        ' Val reads the leading number, so "1" gives 1 and empty text gives 0.
                        labePrint.international = CInt(Val(labelJo.item("label").item("international").ToString))
                        labePrint.note = labelJo.item("labelNote").ToString

                    Dim Goods As New DataTable
                        Goods = JsonConvert.DeserializeObject(Of DataTable)(labelJo.item("goods").ToString)
                        newPrintShippingLabel(op, labePrint)

                Next
                printLabel = True
                Case "explabel"

                ' miniK labels go to the printer as a URL, like explabel in newPrintShippingLabel.
                Case "miniK"
                    Dim labelUrl As String = labelJo.item("label").item("labelUrl").ToString

                    ConstStr.printPdf(labelUrl, My.Settings.shippingLablePrinter)

                    printLabel = True
                Case "dhl"

                    ' DHL uses one label URL without splitting and the first tracking number.
                    Dim trackingNumber As String = labelJo.item("label").item("trackingNumber")(0).ToString

                    Dim labelUrl As String = labelJo.item("label").item("labelUrl").ToString

                    Dim op As New orderPrintInfo With
                            {
                            .carrierId = labelJo.item("carrier").item("id").ToString,
                            .carrierProvider = labelJo.item("carrier").item("provider").ToString,
                            .orderId = labelJo.item("orderId").ToString,
                            .printNote = labelJo.item("labelNote").ToString}
                Dim labePrint As New labelPrintInfo() With
                            {
                                .labelUrl = labelJo.item("label").item("labelUrl").ToString,
                                .note = labelJo.item("labelNote").ToString,
                                .rate = labelJo.item("label").item("rate").ToString,
                                .carrierRoute = labelJo.item("address").item("carrierRoute").ToString,
                                .senderAddress = labelJo.item("address").item("fromAddress").ToString,
                                .receiverAddress = labelJo.item("address").item("toAddress").ToString,
                                .trackingNumber = trackingNumber,
                                .weight = labelJo.item("label").item("package")(0).item("weight").ToString,
                                .labelType = labelJo.item("label").item("labelType").ToString,
                                .international = CInt(Val(labelJo.item("label").item("international").ToString))}


                    newPrintShippingLabel(op, labePrint)
                    printLabel = True
                Case Else
                    ' The provider name is put in errMsg so the caller can show which provider is
                    ' unsupported.
                    errMsg = "Do not support to print " & labelJo.item("carrier").item("provider").ToString & " label!"
                    printLabel = False
            End Select
        End If
    End Function

    ''' <summary>
    ''' Empty or non-numeric text such as "12a" is rejected, and the stored id stays unchanged.
    ''' </summary>
    Public Function setOrderId(val As String) As Boolean
        If val = "" Then
            errMsg = "order Id is required!"
            Return False
        End If
        If Not IsNumeric(val) Then
            errMsg = "order Id is incorrect!"
            Return False
        End If

        orderId = val
        Return True
    End Function

    ''' <summary>
    ''' The default "0" is sent when no note has been set.
    ''' </summary>
    Public Function setPrintNote(val As String) As Boolean
        printNote = val
    End Function

    Public Function setCarrierSelect(val As String)
        carrierRule = val
    End Function

    ''' <summary>
    ''' Sends the order and package dimensions with the same dimension rule as createLabel. Only
    ''' success or failure is reported, and the response data is not kept. PackageInfo must be set
    ''' first.
    ''' </summary>
    Public Function smartShippingSelection()

        Dim signature As Integer
        Dim weight As Double
        Dim length As Double
        Dim height As Double
        Dim width As Double

        weight = PackageInfo("weight")
        length = PackageInfo("length")
        height = PackageInfo("height")
        width = PackageInfo("width")

        If length * height * width = 0 Then
            If length > 0 Or height > 0 Or width > 0 Then
                errMsg = "Dimension is incomplete!" & vbCrLf & "包裹尺寸不完整，任何一边不可以为0."
                Return False
            End If
        End If


        Dim requestDic As New Dictionary(Of String, String)


        requestDic.Add("action", "smartShipServiceSelection")
        requestDic.Add("orderId", orderId)
        requestDic.Add("weight", weight.ToString)
        requestDic.Add("length", length.ToString)
        requestDic.Add("width", width.ToString)
        requestDic.Add("height", height.ToString)
        Dim res As callaliaRequest.Getresponse
        Dim sendReq As New callaliaRequest
        res = sendReq.sendRequest(requestDic, "smartShipServiceSelection")
        If Not res.status Then
            errMsg = res.msg.ToString
            Return False
        End If

        Dim resJoj = New Object()
        resJoj = CType(JsonConvert.DeserializeObject(res.data), JObject)

        If resJoj.item("status") = True Then

            Return True
        Else
            errMsg = resJoj.item("msg").ToString
            Return False
        End If
    End Function

    ''' <summary>
    ''' Validates before storing, so a rejected dictionary never replaces the current one. It must
    ''' hold width, height and length; createLabel also reads weight and signature.
    ''' </summary>
    Public Function setPackgeInfo(val As Dictionary(Of String, Double)) As Boolean
        If val("width") * val("height") * val("length") = 0 Then
            If val("width") > 0 Or val("height") > 0 Or val("length") > 0 Then
                errMsg = "Dimension is incomplete!" & vbCrLf & "包裹尺寸不完整，任何一边不可以为0."
                Return False
            End If

        End If
        ' The caller's dictionary object itself is kept, so later changes to it are seen here.
        PackageInfo = val
        Return True
    End Function

    Public Function getLabelInfo() As String
        Return labelInfo
    End Function
    ''' <summary>
    ''' Must contain "carrierId" with numeric text before createLabel runs.
    ''' </summary>
    Public Function setCarrierInfo(val As Dictionary(Of String, String)) As Boolean
        carrierInfo = val
    End Function

    Public Function setTrackingNumber(val As String) As Boolean
        trakcingNumber = val
    End Function
    '500Print Standard 4x6
    Public Function setPackListStyle(val As Boolean) As Boolean

        ' When True, printLabel appends "WithPackingList" to the provider name before printing.
        packListStyle = val
        Return True

    End Function
    Public Function getErrMsg() As String
        Return errMsg
    End Function

    Public Function getPdfPath() As String
        Return pdfPath
    End Function
End Class
