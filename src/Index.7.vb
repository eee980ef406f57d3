Imports DevExpress.XtraGrid.Views.Grid
Imports PoyntPOSBridge
Imports System
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Data
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Runtime.InteropServices
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class Index
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Delegate Sub getWeightDelegate()
    Public Delegate Sub loadNotifacation()
    Public Delegate Sub wtd(filterType As String)

#Region "load image from server"
    Private Sub LoadImageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadImageToolStripMenuItem.Click
        If GridView5.GetSelectedRows().Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim msgIdList As New List(Of String)
        Dim customerPhoneList As New List(Of String)
        For Each row As Integer In GridView5.GetSelectedRows()
            ' The cell value is converted to Integer implicitly, so a non-numeric count throws
            ' here. Rows with a count of zero are skipped.
            Dim attachmentCount As Integer = GridView5.GetRowCellValue(row, "attachmentCount").ToString()
            If attachmentCount > 0 Then
                msgIdList.Add(GridView5.GetRowCellValue(row, "id").ToString())
                customerPhoneList.Add(GridView5.GetRowCellValue(row, "fromPhoneNum").ToString())
            End If
        Next
        If msgIdList.Count = 0 Then
            MsgBox("No attachments founded", MsgBoxStyle.Critical)
            Return

        End If
        ' Only messages that have attachments are counted, so a selection mixing senders asks for
        ' confirmation only if those senders sent images.
        Dim distinctMsgCount As Integer = customerPhoneList.Distinct().Count()
        If distinctMsgCount > 1 Then
            Dim res = MsgBox("Designs sent from different customer, do you want to continue? 设计来自不同的发件人，点击 YES 继续", MsgBoxStyle.YesNo)
            If res = MsgBoxResult.No Then
                Return
            End If
        End If
        ' All message ids go to the server in one comma-joined request, for example "12,15,20".
        Dim msgId As String = String.Join(",", msgIdList)
        ' The editor is always opened for the sender of the first message with attachments, even
        ' when the user continued past the mixed-sender warning.
        Dim customerPhone As String = customerPhoneList(0)
        Dim lReqHas As New Dictionary(Of String, String)
        lReqHas.Add("action", "getTxtMsgAttachments")
        lReqHas.Add("msgId", msgId)
        lReqHas.Add("type", "image")
        Dim res2 As New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res2 = req.sendRequest(lReqHas, "getTxtMsgAttachments")
        If res2.status = True Then
            Dim jsonContent As JObject = JsonConvert.DeserializeObject(res2.data)
            ' The server's status arrives as a string ("True"/"False") and is converted to
            ' Boolean.
            Dim status As Boolean = jsonContent("status").ToString()
            If status = True Then
                Dim dt As New DataTable
                Dim data As String = jsonContent("data").ToString()
                dt = JsonConvert.DeserializeObject(Of DataTable)(data)
                If dt.Rows.Count = 0 Then
                    MsgBox("No images found 未找到图片", MsgBoxStyle.Critical)
                    Return
                End If
                Dim addForm As DtfImageEditor = New DtfImageEditor
                addForm.customerInfoTxt.Text = customerPhone
                addForm.Owner = Me
                addForm.MdiParent = Me
                addForm.FormBorderStyle = FormBorderStyle.None
                addForm.Show()
                ' searchCustomer runs after Show. If the phone matches no customer, the form falls
                ' back to "Guest" and keeps the phone only in its title.
                If addForm.searchCustomer() = False Then
                    addForm.Text = customerPhone + " Designs"
                    addForm.customerInfoTxt.Text = "Guest"
                    addForm.searchCustomer()
                End If

                For Each subRow As DataRow In dt.Rows
                    ' Each msgId the server returns must still be a row in smsDt, or
                    ' selectedRows(0) throws. The message text is passed along with each image.
                    Dim selectedRows() As DataRow = smsDt.Select("id='" + subRow("msgId").ToString() + "'")
                    addForm.LoadImgByUrl(subRow("url").ToString(), selectedRows(0)("content").ToString)
                Next
            Else
                MsgBox(jsonContent("msg").ToString(), MsgBoxStyle.Critical)
            End If
        Else
            MsgBox(res2.msg, MsgBoxStyle.Information)
        End If
    End Sub
#End Region
    Private Sub ShowMsgFromThisNumberToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowMsgFromThisNumberToolStripMenuItem.Click
        If GridView5.GetSelectedRows().Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' Only the first selected row is used, even when several are selected.
        Dim selectedRow As Integer = GridView5.GetSelectedRows()(0)
        Dim customerNumber As String = GridView5.GetRowCellValue(selectedRow, "fromPhoneNum").ToString()
        smsPhoneNumber.Text = customerNumber
        ' This runs the same search as the search button, now filtered by the number just placed
        ' in smsPhoneNumber.
        txtMsgSearchBtn_Click(Nothing, Nothing)
    End Sub

    Private Sub ReplyMessage回复信息ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReplyMessage回复信息ToolStripMenuItem.Click
        If GridView5.GetSelectedRows().Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' The form is cleared first so fields from an earlier reply do not carry over.
        Textmessage1.resetForm()
        Dim selectedRow As Integer = GridView5.GetSelectedRows()(0)

        Dim fromNumber As String = GridView5.GetRowCellValue(selectedRow, "fromPhoneNum").ToString()
        Dim toNumber As String = GridView5.GetRowCellValue(selectedRow, "toPhoneNum").ToString()
        Dim orderId As String = GridView5.GetRowCellValue(selectedRow, "relatedOID").ToString()

        ' The numbers are swapped: the reply goes out from the number that received the message
        ' and back to its sender.
        Textmessage1.senderText.Text = toNumber
        Textmessage1.receiverTxt.Text = fromNumber
        Textmessage1.smsOrderIdTxt.Text = orderId
        replyTxtMsgPnl.Show()
    End Sub

    ''' <summary>
    ''' itemIdText must hold a value. EditValue of Nothing makes ToString throw before any request
    ''' is sent.
    ''' </summary>
    Private Sub BarButtonItem87_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem87.ItemClick
        'create tiktok product & list

        Dim ebayItemId As String = itemIdText.EditValue.ToString()
        Dim lReqHas As New Dictionary(Of String, String)
        lReqHas.Add("action", "listTiktokProduct")
        lReqHas.Add("ebayItemId", ebayItemId)
        Dim response2 As New callaliaRequest.Getresponse
        Dim req2 As New callaliaRequest
        response2 = req2.sendRequest(lReqHas, "listTiktokProduct")

        If response2.status = True Then
            Dim jsonContent As JObject = JsonConvert.DeserializeObject(response2.data)
            Dim status As Boolean = jsonContent("status").ToString
            If status = True Then
                ' The id is cleared only on success, so a failed listing keeps it for another try.
                itemIdText.EditValue = ""
                Dim data As String = jsonContent("data").ToString()
                ' "data" is itself a JSON object holding productId and skuCt, so it is parsed a
                ' second time.
                Dim jsonData As JObject = JsonConvert.DeserializeObject(data)
                MsgBox("product Id " + jsonData("productId").ToString() + ",sku quantity:" + jsonData("skuCt").ToString(), MsgBoxStyle.Information)
            Else
                MsgBox(jsonContent("msg"), MsgBoxStyle.Critical)
            End If

        End If
    End Sub
    Private Sub importBtn_ItemClick(sender As Object, e As ItemClickEventArgs) Handles importBtn.ItemClick
        ' Each click opens a new borderless MDI child. Existing instances are not reused.
        Dim addForm As importData = New importData
        addForm.Owner = Me
        addForm.MdiParent = Me
        addForm.FormBorderStyle = FormBorderStyle.None
        addForm.Show()
    End Sub

    Private Sub BarButtonItem88_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem88.ItemClick
        Dim addForm As aText = New aText
        addForm.Owner = Me
        addForm.MdiParent = Me
        addForm.FormBorderStyle = FormBorderStyle.None
        addForm.Show()
    End Sub


End Class
