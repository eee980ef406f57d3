' Event handlers for the order form: seller notes, return labels, SMS, search shortcuts, label
' reprints, holds and message templates. Most server calls follow one pattern: build a Dictionary
' whose "action" key names the operation, pass it to callaliaRequest.sendRequest with the same
' action name, parse res.data as a JObject, and test its "status" field. On success the handler
' calls loadOrder so the form shows the server's new state; on failure it shows the server's
' "msg". Option Compare Text makes "=", "<>" and InStr comparisons on strings in this file
' case-insensitive.
Option Compare Text

Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid
Imports DevExpress.Pdf
Imports DevExpress.XtraSpellChecker
Imports DevExpress.XtraGrid.Menu
Imports System.Drawing
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraPdfViewer
Imports DevExpress.DirectX.NativeInterop.Direct2D
Imports DevExpress.Office.Crypto

Partial Public Class order
    Inherits DevExpress.XtraEditors.XtraForm
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Seller Note"
    ''' <summary>
    ''' Sends one note for every checked order id in a single addOrderNote request. On success it
    ''' reloads the order before the confirmation box, then hides the note panel.
    ''' </summary>
    Private Sub NoteSubmitBtn_Click(sender As Object, e As EventArgs) Handles NoteSubmitBtn.Click
        ' Starts as Nothing and stays Nothing when no box is checked, which is the test the If
        ' below relies on.
        Dim selectedOrderId As String
        Dim noteContent As String = sellerNoteTxt.Text.Trim()
        If noteContent = "" Then
            MsgBox("Please type in order note 请输入订单备注", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Each checked id is appended with a trailing comma, so checking "A" and "B" builds
        ' "A,B,".
        For i = 0 To noteOrderIdList.Items.Count - 1
            If noteOrderIdList.GetItemChecked(i) Then
                selectedOrderId = selectedOrderId & noteOrderIdList.Items(i).ToString & ","
            End If
        Next
        If IsNothing(selectedOrderId) Then
            MsgBox("Please select order id!请选择需要增加备注的订单号", MsgBoxStyle.Information)
        Else
            ' Strips the leading and trailing commas, turning "A,B," into "A,B" for the orderIds
            ' field.
            selectedOrderId = selectedOrderId.Trim(",")

            Dim data As New Dictionary(Of String, String)
            data.Add("action", "addOrderNote")
            data.Add("orderIds", selectedOrderId)
            data.Add("note", noteContent)
            Dim res As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
            Dim req As New callaliaRequest
            res = req.sendRequest(data, "addOrderNote")

            Dim result = New Object
            ' Assumes the response body is a JSON object carrying "status" and, on failure, "msg".
            result = CType(JsonConvert.DeserializeObject(res.data), JObject)
            If result.item("status") = True Then
                loadOrder()
                MsgBox("success!", MsgBoxStyle.Information)
                sellerOrderNotePanel.Hide()
            Else
                MsgBox(result.item("msg"), MsgBoxStyle.Critical)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the note panel in every case; the empty-list message only warns. With exactly one
    ''' order, that order is pre-checked so the user can submit without ticking it.
    ''' </summary>
    Private Sub orderNoteAddBtn_Click(sender As Object, e As EventArgs) Handles orderNoteAddBtn.Click
        If noteOrderIdList.Items.Count = 0 Then
            MsgBox("Can not find order id" & vbCr & "找不到订单编号", MsgBoxStyle.Critical)
        End If

        If noteOrderIdList.Items.Count = 1 Then
            noteOrderIdList.SetItemChecked(0, True)
        End If

        sellerOrderNotePanel.Show()
    End Sub

    Private Sub sellerNoteDetailBtn_Click(sender As Object, e As EventArgs) Handles sellerNoteDetailBtn.Click
        sellerNoteDetailPanel.Show()
    End Sub
#End Region

    ''' <summary>
    ''' Store list is fetched again each time the lookup opens, so the dropdown reflects the
    ''' server's current stores.
    ''' </summary>
    Private Sub StoresLookUp_QueryPopUp(sender As Object, e As CancelEventArgs) Handles StoresLookUp.QueryPopUp
        Dim req As callaliaRequest = New callaliaRequest
        req.getStoreList(StoresLookUp)
    End Sub

    ''' <summary>
    ''' Prepares the return-label panel: loads carriers with mode 1 into returnCariierList and
    ''' copies each buyerAddress field of the loaded order into the form. It also picks the first
    ''' order id if none is selected and disables GroupControl14 before showing the panel.
    ''' orderInfoOb must already hold the order, or the item lookups fail.
    ''' </summary>
    Private Sub CreatReturnLabelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreatReturnLabelToolStripMenuItem.Click
        Dim req As callaliaRequest = New callaliaRequest
        GetCarrierList(returnCariierList, 1)
        returnName.Text = orderInfoOb.item("buyerAddress").item("fullName").ToString
        returnPhone.Text = orderInfoOb.item("buyerAddress").item("phoneNumber").ToString
        returnLine1.Text = orderInfoOb.item("buyerAddress").item("addressLine1").ToString
        returnLine2.Text = orderInfoOb.item("buyerAddress").item("addressLine2").ToString
        returnCity.Text = orderInfoOb.item("buyerAddress").item("city").ToString
        returnState.Text = orderInfoOb.item("buyerAddress").item("stateOrProvince").ToString
        returnZip.Text = orderInfoOb.item("buyerAddress").item("postalCode").ToString
        rturnCountry.Text = orderInfoOb.item("buyerAddress").item("countryCode").ToString
        returnEmail.Text = orderInfoOb.item("buyerAddress").item("email").ToString
        ' The addressType text is converted to an integer index implicitly, so it must be a number
        ' within the combo's range.
        returnAddressType.SelectedIndex = orderInfoOb.item("buyerAddress").item("addressType").ToString
        If returnOrderIdList.SelectedItems.Count = 0 Then
            returnOrderIdList.SelectedIndex = 0
        End If
        returnPrintBtn.Enabled = True
        GroupControl14.Enabled = False
        createReturnLabelPanel.Show()
    End Sub

    ''' <summary>
    ''' The button is disabled while the label is created to block double clicks; every exit path
    ''' below turns it back on.
    ''' </summary>
    Private Sub returnPrintBtn_Click(sender As Object, e As EventArgs) Handles returnPrintBtn.Click
        returnPrintBtn.Enabled = False
        If returnOrderIdList.SelectedItems.Count = 0 Then
            MsgBox("Please select a order Id" & vbCr & "请选择一个处理的订单id", MsgBoxStyle.Critical)
            returnPrintBtn.Enabled = True
            Exit Sub
        Else
            Dim oid As String = returnOrderIdList.SelectedItem
            ' Throws if no carrier has been chosen and EditValue is still Nothing; an empty string
            ' is caught by the check that follows.
            Dim carrierName = returnCariierList.EditValue.ToString
            If carrierName = "" Then
                MsgBox("Must select a shipping service!", MsgBoxStyle.Critical)
                returnPrintBtn.Enabled = True
                Exit Sub
            End If
            ' Weight is sent in ounces: pounds × 16 plus ounces, so 2 lb and 5 oz gives 37. Both
            ' boxes must hold numbers, or the implicit conversion throws.
            Dim weight As Integer = returnWeightPoundTxt.Text * 16 + returnWeightOzTxt.Text

            If weight = 0 Then
                MsgBox("Please type in weight" & vbCr & "请输入包裹重量！", MsgBoxStyle.Critical)
                returnPrintBtn.Enabled = True
                Exit Sub
            End If
            Dim Height As String = rHeightTxt.Text.Trim()
            Dim Length As String = rLengthTxt.Text.Trim()
            Dim Note As String = rNoteTxt.Text.Trim()
            Dim Width As String = rWidthTxt.Text.Trim()
            ' The server receives the signature option as 1 or 0, not as a Boolean.
            Dim sign As Integer
            If signCK.Checked = True Then
                sign = 1
            Else
                sign = 0
            End If

            ' The order id fills two parameters of newReturnLabel. The panel is closed and the
            ' order reloaded only when label creation reports success.
            If ConstStr.newReturnLabel(oid, carrierName, Length, Width, Height, weight,
                                    Note, oid, True, sign) Then
                createReturnLabelPanel.Hide()
                loadOrder()
            End If
        End If
        returnPrintBtn.Enabled = True
    End Sub

    ''' <summary>
    ''' Sends a free-text SMS linked to the store and order id shown on the SMS panel.
    ''' </summary>
    Private Sub smsSendBtn_Click(sender As Object, e As EventArgs) Handles smsSendBtn.Click
        Dim smsbody As String = smsContent.Text.Trim
        Dim phoneNumber As String = smsPhoneNumber.Text.Trim
        ' InStr returns 0 only when "+1" is absent, so the code rejects numbers without that code
        ' but accepts "+1" anywhere in the string, not just at the front.
        If InStr(phoneNumber, "+1") = 0 Then
            MsgBox("Phone Number must includes country code(+1)", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim storeId As String = smsStoreId.Text.Trim
        Dim orderId As String = smsOrderIdTxt.Text.Trim

        Dim data As New Dictionary(Of String, String)
        data.Add("action", "sendSMS")
        data.Add("content", smsbody)
        data.Add("phoneNumber", phoneNumber)
        data.Add("storeId", storeId)
        data.Add("relatedOrderId", orderId)

        Dim res As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(data, "sendSMS")

        Dim result = New Object
        result = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If result.item("status") = True Then
            loadOrder()
            MsgBox("success!", MsgBoxStyle.OkOnly)
        Else
            MsgBox(result.item("msg"), MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Accepts 10 characters or 12 characters that IsNumeric allows. A 10-digit number such as
    ''' 5551234567 becomes +15551234567. A 12-character entry like +15551234567 is passed through
    ''' unchanged, which satisfies the "+1" check in smsSendBtn_Click.
    ''' </summary>
    Private Sub semdSmsBtn_Click(sender As Object, e As EventArgs) Handles semdSmsBtn.Click
        Dim phoneNumber = phoneTxt.Text.Trim
        If Len(phoneNumber) = 10 Or Len(phoneNumber) = 12 Then
            If IsNumeric(phoneNumber) Then
                If Len(phoneNumber) = 10 Then
                    phoneNumber = "+1" & phoneNumber
                End If
                smsPhoneNumber.Text = phoneNumber
                smsOrderIdTxt.Text = innerOidTxtEdit.Text.Trim
                smsPanel.Show()
            Else
                MsgBox("Incorrect phone number 错误的电话号码", MsgBoxStyle.Critical)
            End If
        Else
            MsgBox("Incorrect phone number 错误的电话号码", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Enter runs the SKU search using the field chosen in searchByCb.
    ''' </summary>
    Private Sub searchTxtEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles searchTxtEdit.KeyDown
        If e.KeyCode = Keys.Enter Then
            searchsku(searchByCb.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Stores the chosen search field in user settings so the same choice can be restored later.
    ''' </summary>
    Private Sub searchByCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles searchByCb.SelectedIndexChanged
        My.Settings.searchType = searchByCb.SelectedIndex
    End Sub

    Private Sub newskuTxtEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles newskuTxtEdit.KeyDown
        If e.KeyCode = Keys.Enter Then
            reviseSku()
        End If
    End Sub

    ''' <summary>
    ''' Each picture editor opens the image from the "picture" column of its own grid: GridView4
    ''' here, GridView3 below.
    ''' </summary>
    Private Sub RepositoryItemPictureEdit2_Click(sender As Object, e As EventArgs) Handles RepositoryItemPictureEdit2.Click
        ConstStr.clickShowPicture(GridView4, "picture")
    End Sub

    Private Sub RepositoryItemPictureEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemPictureEdit1.Click
        ConstStr.clickShowPicture(GridView3, "picture")
    End Sub

    ''' <summary>
    ''' Opens a quote form for the current order, copying the package dimensions and the pound and
    ''' ounce weights into it. The order id is required because the quote form loads its data from
    ''' it.
    ''' </summary>
    Private Sub quoteBtn_Click(sender As Object, e As EventArgs) Handles quoteBtn.Click
        Dim orderId As String = innerOidTxtEdit.Text
        If orderId = "" Then
            MsgBox("order Id is required!", MsgBoxStyle.Critical)
            innerOidTxtEdit.Focus()
        Else
            Dim newQ As quote = New quote(Me)
            newQ.Owner = Me
            newQ.MdiParent = Me.MdiParent
            newQ.FormBorderStyle = FormBorderStyle.None
            newQ.lenTxt.Text = LenthTxt.Text
            newQ.wTxt.Text = widthTxt.Text
            newQ.hTxt.Text = heightTxt.Text
            newQ.lbTxt.Text = lbTxt.Text
            newQ.ozTxt.Text = ozTxt.Text
            newQ.Show()
            ' Lets the new form paint before loadOrder runs, so the user sees it while the order
            ' loads.
            My.Application.DoEvents()
            newQ.loadOrder(orderId)
        End If
    End Sub

    ''' <summary>
    ''' All grid KeyDown handlers pass the key to ConstStr.copyCell, which handles copying of the
    ''' focused cell.
    ''' </summary>
    Private Sub GridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView1.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub

    Private Sub GridView2_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView2.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub

    Private Sub GridView3_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView3.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub

    Private Sub GridView4_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView4.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub

    Private Sub GridView5_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView5.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub

    Private Sub GridView6_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView6.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub

    Private Sub GridView7_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView7.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub

    Private Sub GridView8_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView8.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when attached with AddHandler; the same holds for
    ''' GridView12_KeyDown.
    ''' </summary>
    Private Sub GridView9_KeyDown(sender As Object, e As KeyEventArgs)
        ConstStr.copyCell(sender, e)
    End Sub

    Private Sub GridView10_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView10.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub

    Private Sub GridView11_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView11.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub

    Private Sub GridView12_KeyDown(sender As Object, e As KeyEventArgs)
        ConstStr.copyCell(sender, e)
    End Sub

    ''' <summary>
    ''' Joins every non-empty personalization value in fulfillListDt with a carriage return and puts
    ''' the text on the clipboard. copytext starts as Nothing, which equals "" in VB, so the first
    ''' value takes the Else branch and no leading separator is added. Nothing is copied and no
    ''' message appears when every row is blank.
    ''' </summary>
    Private Sub CopyAllPersonalizationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyAllPersonalizationToolStripMenuItem.Click
        Dim copytext As String
        For Each drv As Object In fulfillListDt.Rows
            If drv("personalization").ToString <> "" Then
                If copytext <> "" Then
                    copytext = copytext & Chr(13) & drv("personalization").ToString
                Else
                    copytext = drv("personalization").ToString
                End If
            End If
        Next
        If copytext <> "" Then
            My.Computer.Clipboard.SetText(copytext)
            MsgBox("copied All Personalization !", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Asks the server to resync the status of the current order, then reloads it.
    ''' </summary>
    Private Sub syncStatus_Click(sender As Object, e As EventArgs) Handles syncStatus.Click
        Dim oid As String = innerOidTxtEdit.Text.Trim
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "syncOrderStatus")
        data.Add("orderIds", oid)
        Dim res As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(data, "syncOrderStatus")
        Dim result = New Object
        result = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If result.item("status") = True Then
            loadOrder()
            MsgBox("success!", MsgBoxStyle.OkOnly)
        Else
            MsgBox(result.item("msg"), MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Toggles or sets expedite on the current order. On success it shows the server's own message
    ''' instead of a fixed text.
    ''' </summary>
    Private Sub expediteIcon_Click(sender As Object, e As EventArgs) Handles expediteIcon.Click
        Dim oid As String = innerOidTxtEdit.Text.Trim
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "setOrderExpedite")
        data.Add("orderIds", oid)
        Dim res As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(data, "setOrderExpedite")
        Dim result = New Object
        result = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If result.item("status") = True Then
            loadOrder()
            MsgBox(result.item("msg").ToString, MsgBoxStyle.OkOnly)
        Else
            MsgBox(result.item("msg"), MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Keeps only the last 22 characters of a longer scanned tracking value; a 30-character scan
    ''' keeps characters 9 to 30. Other search fields are cleared and paging resets to 1 so the
    ''' search matches on tracking number alone.
    ''' </summary>
    Private Sub trackingNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles trackingNumber.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim trkId As String = trackingNumber.Text.Trim
            If Len(trkId) > 22 Then
                trkId = trkId.Substring(Len(trkId) - 22, 22)
            End If
            clearSearchField()
            trackingNumber.Text = trkId
            PageId = 1
            search()
        End If
    End Sub

    ''' <summary>
    ''' Applies the same 22-character trim when focus leaves, without running a search.
    ''' </summary>
    Private Sub trackingNumber_LostFocus(sender As Object, e As EventArgs) Handles trackingNumber.LostFocus
        Dim trkId As String = trackingNumber.Text.Trim
        If Len(trkId) > 22 Then
            trackingNumber.Text = trkId.Substring(Len(trkId) - 22, 22)
        End If
    End Sub

    ''' <summary>
    ''' Reprints the label of the first selected shipment in GridView6, using its "id" column as the
    ''' shipment id. isPdf is passed to ConstStr.rePrintLabel, and the result goes to
    ''' printShippingLabel; the order is reloaded only when printing reports success.
    ''' </summary>
    Private Function rePrintLabelFunction(isPdf As Boolean)
        ' Empties the print table first so each reprint starts from no rows.
        PrintDt.Rows.Clear()
        Dim orderId As String = innerOidTxtEdit.Text.Trim
        If GridView6.GetSelectedRows().Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim rHandle As Integer = GridView6.GetSelectedRows()(0)
            Dim sid As String = GridView6.GetRowCellValue(rHandle, "id").ToString
            Dim objectPrint As Object
            Dim service As String
            Dim trackingNumber As String
            If sid = "" Then
                MsgBox("shipment Id can not be empty!", MsgBoxStyle.Critical)
                Exit Function
            End If
            objectPrint = ConstStr.rePrintLabel(sid, isPdf)

            If ConstStr.printShippingLabel(objectPrint, False, trackingNumber, True, Me) Then
                loadOrder()
                MsgBox("success!", MsgBoxStyle.Information)
            End If
        End If
    End Function

    ''' <summary>
    ''' For an order already on hold, passes the stored reason, note, user and time to the hold
    ''' control. Otherwise it passes reason id -1 and blank fields to start a new hold.
    ''' </summary>
    Private Sub holdOrderBtn_Click(sender As Object, e As EventArgs) Handles holdOrderBtn.Click
        If orderInfoOb.item("onHold").ToString = "1" Then
            HoldOrder1.loadHoldOrderInfo(mainOrderId, True, orderInfoOb.item("holdReasonId").ToString, orderInfoOb.item("holdNote").ToString,
                                         orderInfoOb.item("holdBy").ToString, orderInfoOb.item("holdTime").ToString)
        Else
            HoldOrder1.loadHoldOrderInfo(mainOrderId, False, -1, "", "", "")
        End If
        holdOrderPnl.Show()
    End Sub

    ''' <summary>
    ''' onHold is set to 1 only around this single search call and reset to 0 afterwards, so later
    ''' searches are not limited to held orders.
    ''' </summary>
    Private Sub showOnHoldorderBtn_Click(sender As Object, e As EventArgs) Handles showOnHoldorderBtn.Click
        clearSearchField()
        onHold = 1
        search()
        onHold = 0
    End Sub

    ''' <summary>
    ''' Expands template shortcuts as the user types. When the caret is at least 4 characters in,
    ''' the 4 characters before it are checked. If they contain "/", they are looked up as a
    ''' shortKey in ConstStr.MsgTemplates. For example, typing "Hi /ty1" puts the caret at 7, so
    ''' "/ty1" is looked up.
    ''' </summary>
    Private Sub msgBody_EditValueChanged(sender As Object, e As EventArgs) Handles msgBody.EditValueChanged
        Dim body As String = msgBody.Text
        Dim isInt As Integer
        If body.Length >= 4 And msgBody.SelectionStart >= 4 Then
            Dim content As String = body.Substring(msgBody.SelectionStart - 4, 4)
            If InStr(content, "/") > 0 Then
                Dim rows() As DataRow
                ' Single quotes are doubled so the typed text cannot break the DataTable filter
                ' expression.
                rows = ConstStr.MsgTemplates.Select("shortKey='" & content.Replace("'", "''") & "'")
                If rows.Count > 0 Then
                    Dim contents As String = rows(0).Item("content").ToString
                    ' Replace swaps every occurrence of the 4-character key in the body, not only
                    ' the one at the caret. Setting EditValue raises this event again on the
                    ' expanded text.
                    msgBody.EditValue = body.Replace(content, contents)
                    msgBody.Focus()
                    isInt = msgBody.EditValue.IndexOf("*****")
                    ' A "*****" placeholder is selected so typing overwrites it. A placeholder at
                    ' index 0 is treated as absent, and the caret moves to the end instead.
                    If isInt > 0 Then
                        msgBody.SelectionStart = isInt
                        msgBody.SelectionLength = 5
                    Else
                        msgBody.SelectionStart = msgBody.Text.Length
                        msgBody.MaskBox.MaskBoxScrollToCaret()
                    End If
                End If
            End If
        End If
        msgBody.Refresh()
    End Sub

    ''' <summary>
    ''' Inserts the clicked template's content at the caret, then moves the caret to the end of the
    ''' message and scrolls it into view.
    ''' </summary>
    Private Sub GridView9_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView9.RowClick
        Dim contents As String = GridView9.GetRowCellValue(e.RowHandle, "content").ToString
        msgBody.Text = msgBody.Text.Insert(msgBody.SelectionStart, contents)
        msgBody.Focus()
        msgBody.SelectionStart = msgBody.Text.Length
        msgBody.MaskBox.MaskBoxScrollToCaret()
    End Sub

End Class
