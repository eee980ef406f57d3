' Looks up an Amazon SKU for the chosen batch when Enter is pressed in the SKU box and shows the
' server's rows in a grid. If the print switch is on, it prints a label, then loads pictures into
' the same table on a background thread. skuList is shared between the key handler and
' loadlocalimg. Printcopies carries the copy count from print_label to ReportOnStartPrint. The
' batch lookup is filled when the form loads.
Option Compare Text
Imports System.Threading
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class FbaLabel
    Dim skuList As DataTable
    ''' <summary>
    ''' Set by print_label before Print() is called, and read by ReportOnStartPrint while printing
    ''' starts.
    ''' </summary>
    Dim Printcopies As Integer

    Private Sub skuQty_KeyDown(sender As Object, e As KeyEventArgs) Handles skuTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            formatSku(skuTxt)
            Dim skuStr As String = skuTxt.Text.Trim
            Dim storeIdStr As String = storeTxt.Text.Trim
            Dim batchId As String = batchInfoSearchLookUp.EditValue
            Dim qty As String = QtyTxt.Text.Trim

            ' If no batch is selected, EditValue becomes Nothing, which VB treats as equal to "",
            ' so this check catches it too.
            If batchId = "" Then
                MsgBox("Please select a batch!", vbCritical)
                Exit Sub
            End If

            If skuStr <> "" And QtyTxt.Text > 0 Then
                Dim values As New Dictionary(Of String, String)
                values.Add("action", "getFbaSku")
                values.Add("storeId", storeIdStr)
                values.Add("sku", skuStr)
                values.Add("qty", qty)
                values.Add("batchId", batchId)
                Dim msg As New callaliaRequest.Getresponse
                Dim request As New callaliaRequest
                msg = request.sendRequest(values, "getFbaSku")
                If msg.status Then
                    Dim contentObj = New Object

                    contentObj = DirectCast(JsonConvert.DeserializeObject(msg.data), JObject)
                    ' The outer msg.status covers the request itself, while this inner status is
                    ' the server's verdict on the SKU and batch.
                    If contentObj("status") = False Then
                        MsgBox(contentObj("msg"), vbCritical)
                        Exit Sub
                    End If
                    Dim Listdata As String = contentObj("data").ToString()
                    skuList = JsonConvert.DeserializeObject(Of DataTable)(Listdata)
                    ' This column starts empty and is filled later from each row's imgPath by
                    ' loadImgToDataTable.
                    skuList.Columns.Add("picture", Type.GetType("System.Byte[]"))

                    GridControl1.DataSource = skuList

                    ' Only the first returned row supplies the label's SKU and its name, cut to 60
                    ' characters.
                    Dim amazonSku As String = skuList.Rows(0)("amazonSku")
                    Dim itemNameStr As String = Strings.Left(skuList.Rows(0)("amazonName").ToString, 60)
                    If printSwitch.IsOn Then
                        ' The quantity typed by the user becomes the number of label copies.
                        print_label(amazonSku, itemNameStr + vbCr + "NEW            MADE IN CHINA", CInt(qty))
                    End If
                    ' The grid is already bound, so rows appear at once and pictures arrive as the
                    ' thread fills them in.
                    Dim t As New Thread(AddressOf loadlocalimg)
                    t.IsBackground = True
                    t.Start()
                Else
                    MsgBox(msg.msg, vbCritical)
                End If
                ' Selects the SKU and sets quantity back to 1, ready for the next scan.
                skuTxt.SelectAll()
                QtyTxt.Text = 1
            End If
        End If
    End Sub

    Private Sub loadlocalimg()
        loadImgToDataTable(skuList, "imgPath", "picture", Me)
    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = Printcopies
    End Sub

    ''' <summary>
    ''' Returns Nothing in every case. A copy count of zero or less prints nothing.
    ''' </summary>
    Private Function print_label(amzFnSku As String, itemName As String, copies As Integer)
        If Not copies > 0 Then
            Return Nothing
        End If

        Dim report As New fbalabelPrint

        report.fnsku.Value = amzFnSku
        report.itemName.Value = itemName

        report.ShowPrintMarginsWarning = False
        report.ShowPrintStatusDialog = False
        Printcopies = copies
        ' The copy count can't be passed in directly, so it goes through Printcopies and is set on
        ' the printer settings when printing starts.
        AddHandler report.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
        report.PrinterName = My.Settings.LabelPrinterName
        Dim labelTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)

        labelTool.Print()
        Return Nothing
    End Function

    Private Sub FbaLabel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim request As New callaliaRequest
        request.getAvBatchList(batchInfoSearchLookUp, 1)
    End Sub

    Private Sub skuTxt_EditValueChanged(sender As Object, e As EventArgs) Handles skuTxt.EditValueChanged

    End Sub
End Class
