' Prints two DevExpress label reports, a box sticker and an order product label. The caller first
' stores the printer, copies and box fields through the setters, which only assign fields.
' printBoxSticker and printOrderProductLabel then fill a report and pass it to printLabel with
' setPrinter's name or a settings fallback. A failure returns False and leaves its reason in
' errMsg for getErrMsg. Values stay in the instance between prints.
Imports DevExpress.XtraReports.UI

''' <summary>
''' Prints the stickers of a product: the box sticker (boxLabel: picture, name, color, size, sku barcode,
''' location, note) on the shipping label printer unless setPrinter names another, and an order's product
''' label (oneInchProductDetail: picture, name, color and size, sku, quantity, order id) on the label printer
''' unless setPrinter names another. A failed print answers False and getErrMsg tells why.
''' </summary>
Public Class sticker
    ''' <summary>
    ''' Empty means each report uses its own printer from the settings.
    ''' </summary>
    Private printerName As String = ""
    ''' <summary>
    ''' printLabel checks this value, and a value below 1 fails the print.
    ''' </summary>
    Private printCopies As Integer = 1
    Private itemName As String = ""
    Private color As String = ""
    Private size As String = ""
    Private note As String = ""
    Private itemPic As Image
    Private sku As String = ""
    Private location As String = ""
    ''' <summary>
    ''' printLabel resets this at its start. A blank sku sets it without reaching printLabel.
    ''' </summary>
    Private errMsg As String = ""

    Public Sub setPrinter(printer As String)
        printerName = printer
    End Sub

    Public Sub setPrintCopies(copies As Integer)
        printCopies = copies
    End Sub

    Public Sub setBoxItemName(name As String)
        itemName = name
    End Sub

    Public Sub setBoxColor(boxColor As String)
        color = boxColor
    End Sub

    Public Sub setBoxSize(boxSize As String)
        size = boxSize
    End Sub

    Public Sub setBoxNote(boxNote As String)
        note = boxNote
    End Sub

    Public Sub setItemPic(pic As Image)
        itemPic = pic
    End Sub

    Public Sub setBoxSku(boxSku As String)
        sku = boxSku
    End Sub

    Public Sub setLocation(boxLocation As String)
        location = boxLocation
    End Sub

    Public Function getErrMsg() As String
        Return errMsg
    End Function

    Public Function printBoxSticker() As Boolean
        ' The sku is both the printed code and the barcode value, so a blank one is refused before
        ' any report is built.
        If sku.Trim() = "" Then
            errMsg = "sku is required!"
            Return False
        End If
        Dim report As New boxLabel()
        report.NameTxt.Text = itemName
        report.colorTxt.Text = color
        report.sizelTxt.Text = size
        report.noteTxt.Text = note
        report.pictureImg.Image = itemPic
        report.skuCodeTxt.Text = sku
        report.barCodeTxt.Text = sku
        report.itemLocation.Text = location
        Return printLabel(report, If(printerName <> "", printerName, My.Settings.shippingLablePrinter))
    End Function

    ''' <summary>colorSize is "color;size".</summary>
    Public Function printOrderProductLabel(orderId As String, image As Image, name As String, colorSize As String, qty As String, productSku As String) As Boolean
        Dim report As New oneInchProductDetail()
        report.orderNumTxt.Text = orderId
        report.pictureImg.Image = image
        report.productNameTxt.Text = name
        ' For example, "Red;XL" prints as "Red  XL", and text without ";" prints unchanged.
        report.ColorTxt.Text = String.Join("  ", colorSize.Split(";"c))
        report.qtyTxt.Text = qty
        report.skuCodeTxt.Text = productSku
        Return printLabel(report, If(printerName <> "", printerName, My.Settings.LabelPrinterName))
    End Function

    Private Function printLabel(report As XtraReport, printer As String) As Boolean
        ' Clearing the last error means a successful print leaves getErrMsg empty.
        errMsg = ""
        If printer = "" Then
            errMsg = "printer is required! Please set the label printer."
            ' The early returns dispose the report themselves because they exit before the Try and
            ' its Finally.
            report.Dispose()
            Return False
        End If
        If printCopies < 1 Then
            errMsg = "copies must be 1 or more!"
            report.Dispose()
            Return False
        End If
        Try
            report.ShowPrintMarginsWarning = False
            report.ShowPrintStatusDialog = False
            report.PrinterName = printer
            ' The copy count is applied to the print document when printing starts, inside
            ' tool.Print. CShort throws for counts above 32767, and the Catch reports that as a
            ' failed print.
            AddHandler report.PrintingSystem.StartPrint, Sub(sender As Object, e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
                                                             e.PrintDocument.PrinterSettings.Copies = CShort(printCopies)
                                                         End Sub
            ' With the status dialog off, Print sends the report straight to the named printer
            ' with no print dialog.
            Using tool As New ReportPrintTool(report)
                tool.Print()
            End Using
            Return True
        Catch ex As Exception
            errMsg = "print to " & printer & " failed: " & ex.Message
            Return False
        Finally
            ' The report is disposed after either outcome, so it is never reused after printLabel.
            report.Dispose()
        End Try
    End Function
End Class
