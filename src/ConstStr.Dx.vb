Imports System.Drawing.Printing
Imports System.IO
Imports System.Net
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' The ConstStr members that work with DevExpress controls, the product form and the label printing of
''' the label class.
''' </summary>
Partial Public Module ConstStr

    ''' <summary>The product form opened last from the product list.</summary>
    Public addnewproduct As ProductInfomation

    Private strikeFont As Font

#Region "Grids"
    ''' <summary>Ctrl+C in a grid copies the focused cell only (not the whole row).</summary>
    Public Sub copyCell(sender As Object, e As KeyEventArgs)
        If Not (e.Control AndAlso e.KeyCode = Keys.C) Then Return
        Dim view As GridView = TryCast(sender, GridView)
        If view Is Nothing OrElse view.FocusedColumn Is Nothing OrElse view.FocusedRowHandle < 0 Then Return
        Dim text As String = view.GetFocusedDisplayText()
        If text <> "" Then Clipboard.SetText(text)
        e.Handled = True
    End Sub

    ''' <summary>Shows the picture of the focused row's column large; a click closes it.</summary>
    Public Sub clickShowPicture(view As GridView, column As String)
        Dim img As Image = ByteToImage(view.GetFocusedRowCellValue(column))
        If img Is Nothing Then Return
        Dim viewer As New Form With {.Size = New Size(800, 800), .StartPosition = FormStartPosition.CenterScreen,
                                     .MaximizeBox = False, .MinimizeBox = False, .Text = column}
        Dim box As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom, .Image = img}
        AddHandler box.MouseDown, Sub(s, ev) viewer.Close()
        viewer.Controls.Add(box)
        viewer.Show()
    End Sub

    ''' <summary>Shipment rows: a voided label grey and struck through, a return label in orange.</summary>
    Public Sub shipmentStyle(e As RowCellCustomDrawEventArgs, view As GridView, gc As GridControl)
        If e.RowHandle < 0 Then Return
        If Val(Convert.ToString(view.GetRowCellValue(e.RowHandle, "void"))) = 1 Then
            If strikeFont Is Nothing OrElse strikeFont.Size <> gc.Font.Size Then strikeFont = New Font(gc.Font, FontStyle.Strikeout)
            e.Appearance.ForeColor = Color.Gray
            e.Appearance.Font = strikeFont
        ElseIf Val(Convert.ToString(view.GetRowCellValue(e.RowHandle, "isReturnLabel"))) = 1 Then
            e.Appearance.ForeColor = Color.DarkOrange
        End If
    End Sub

    ''' <summary>Fills the lookup with the template categories (id, name).</summary>
    Public Function getTemplateCategories(lookup As SearchLookUpEdit) As Boolean
        Dim r = callAction(New Dictionary(Of String, String) From {{"action", "getTemplateCategories"}})
        If Not isOk(r) Then
            MsgBox(r("msg").ToString(), MsgBoxStyle.Critical)
            Return False
        End If
        lookup.Properties.DataSource = JsonConvert.DeserializeObject(Of DataTable)(r("data").ToString())
        lookup.Properties.ValueMember = "id"
        lookup.Properties.DisplayMember = "name"
        Return True
    End Function

    ''' <summary>Shows the two sides of an ID card kept in the server's image/id folder (a name, with or without .jpg, or a URL).</summary>
    Public Sub getIdCardImg(frontPb As PictureEdit, front As String, backPb As PictureEdit, back As String)
        frontPb.Image = GetImageFromURL(idCardUrl(front))
        backPb.Image = GetImageFromURL(idCardUrl(back))
    End Sub

    Private Function idCardUrl(name As String) As String
        If name = "" Then Return ""
        If name.StartsWith("http", StringComparison.OrdinalIgnoreCase) Then Return name
        If Path.GetExtension(name) = "" Then name &= ".jpg"
        Return My.Settings.ServerUrl & "CallaLia/image/id/" & name
    End Function
#End Region

#Region "Shipping labels"
    ''' <summary>Prints the PDF at the URL on the named printer, each page fitted to the paper.</summary>
    Public Function printPdf(url As String, printer As String) As Boolean
        If printer = "" Then
            MsgBox("Please set up a lable printer!", MsgBoxStyle.Critical)
            Return False
        End If
        Try
            Dim bytes As Byte()
            Using wc As New WebClient()
                bytes = wc.DownloadData(url)
            End Using
            Using viewer As New DevExpress.XtraPdfViewer.PdfViewer()
                viewer.LoadDocument(New MemoryStream(bytes))
                Dim settings As New DevExpress.Pdf.PdfPrinterSettings(New PrinterSettings With {.PrinterName = printer})
                settings.PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto
                viewer.Print(settings)
            End Using
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Prints a label the server answered (rePrintLabel, newReturnLabel: orderId, labelNote, carrier{id,
    ''' provider}, label{labelUrl, trackingNumber[], rate, package[{weight}], labelType, international},
    ''' address{carrierRoute, fromAddress, toAddress}) on My.Settings.shippingLablePrinter, through the label
    ''' class's layouts (PDF labels through printPdf). withPackingList uses the layout with the packing list;
    ''' note, when given, is printed instead of the label's own note. False shows the reason when showMsg.
    ''' </summary>
    Public Function printShippingLabel(labelInfo As Object, withPackingList As Boolean, note As String, showMsg As Boolean, owner As Form) As Boolean
        If labelInfo Is Nothing Then Return False
        Dim errText As String
        Try
            Dim info As JObject = If(TypeOf labelInfo Is JObject, CType(labelInfo, JObject), JObject.Parse(labelInfo.ToString()))
            If My.Settings.shippingLablePrinter = "" Then
                errText = "Please set up a lable printer!"
            Else
                Dim lbl As JToken = info("label")
                Dim provider As String = info("carrier")("provider").ToString()
                Dim printNote As String = If(String.IsNullOrEmpty(note), Convert.ToString(info("labelNote")), note)
                Dim tracking As JToken = lbl("trackingNumber")
                Dim op As New labelJob.orderPrintInfo With {
                    .orderId = info("orderId").ToString(),
                    .carrierId = info("carrier")("id").ToString(),
                    .carrierProvider = provider & If(withPackingList, "WithPackingList", ""),
                    .printNote = printNote}
                For Each url In lbl("labelUrl").ToString().Split(","c).Select(Function(u) u.Trim()).Where(Function(u) u <> "")
                    If Not url.StartsWith("http", StringComparison.OrdinalIgnoreCase) Then url = My.Settings.ServerUrl & url
                    If Convert.ToString(lbl("labelType")) = "pdf" OrElse provider = "miniK" Then
                        If Not printPdf(url, My.Settings.shippingLablePrinter) Then Return False
                        Continue For
                    End If
                    Dim lp As New labelJob.labelPrintInfo With {
                        .labelUrl = url,
                        .note = printNote,
                        .rate = Convert.ToString(lbl("rate")),
                        .carrierRoute = Convert.ToString(info("address")?("carrierRoute")),
                        .senderAddress = Convert.ToString(info("address")?("fromAddress")),
                        .receiverAddress = Convert.ToString(info("address")?("toAddress")),
                        .trackingNumber = If(TypeOf tracking Is JArray, Convert.ToString(tracking.FirstOrDefault()), Convert.ToString(tracking)),
                        .weight = Val(Convert.ToString(lbl("package")?(0)?("weight"))),
                        .labelType = Convert.ToString(lbl("labelType")),
                        .international = CInt(Val(Convert.ToString(lbl("international"))))}
                    Dim printer As New labelJob
                    printer.newPrintShippingLabel(op, lp)
                Next
                Return True
            End If
        Catch ex As Exception
            errText = ex.Message
        End Try
        If showMsg Then XtraMessageBox.Show(owner, errText, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return False
    End Function

    ''' <summary>
    ''' Creates a return label for the order with the carrier (its id), the package (inches, weight in
    ''' ounces), the note and the reference printed on it, and a signature (1) or not (0); prints it when
    ''' print is True.
    ''' </summary>
    Public Function newReturnLabel(orderId As String, carrier As String, length As String, width As String, height As String,
                                   weight As Integer, note As String, reference As String, print As Boolean, signature As Integer) As Boolean
        Dim r = callAction(New Dictionary(Of String, String) From {
            {"action", "newReturnLabel"}, {"orderId", orderId}, {"carrierId", carrier}, {"length", length}, {"width", width},
            {"height", height}, {"weight", weight.ToString()}, {"note", note}, {"reference", reference}, {"signatureRequired", signature.ToString()}})
        If Not isOk(r) Then
            MsgBox(r("msg").ToString(), MsgBoxStyle.Critical)
            Return False
        End If
        If print Then Return printShippingLabel(r("data"), False, note, True, parentMdi)
        MsgBox(r("msg").ToString(), MsgBoxStyle.Information)
        Return True
    End Function
#End Region

End Module
