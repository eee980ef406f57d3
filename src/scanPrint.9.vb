' Handles the scan-and-print form's events: grid cell styling and per-row editors, saving column
' widths and the auto-print choice to My.Settings, translating note fields, adding or removing
' carrier rules for the current order's goods, loading one order by id, and gating label printing
' on package measurements. getSingleOrder fetches an order, clears the form and passes the parsed
' JSON to loadOrderInfo. Later handlers read shared form state such as MainOrderId, OrderGoodsDt,
' goodsDt, rateDt, shipments and orgnalPkg. With Option Compare Text, every string comparison here
' ignores case, including field names and the "amazon" provider test.
Option Compare Text

Imports DevExpress.Data.Parameters
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Kaliko.ImageLibrary
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Data
Imports System.Data.OleDb

Partial Public Class scanPrint
    Inherits DevExpress.XtraEditors.XtraForm

    REM package dimension data
    Structure orignalPackageInfo
        ''' <summary>
        ''' These are the baseline measurements that checkChange compares the edited boxes against.
        ''' weight is matched against lb * 16 + oz, so it must hold that same ounce total.
        ''' </summary>
        Dim weight As Double
        Dim length As Double
        Dim height As Double
        Dim width As Double
    End Structure

    Public Delegate Sub lineFinishedDelegate(lineNum As Integer)
    Public Delegate Sub loadImgsub()
    Public Delegate Sub loadSummaryImg()
    Public Delegate Sub resetS()
    Public Delegate Sub setBtnEnableDelegate(bt As DevExpress.XtraEditors.SimpleButton, b As Boolean)
    Public Delegate Sub setPanel(visible As Boolean)
    Public Delegate Sub showSummaryDelegate(dt As DataTable, errMsg As String)
    Public Delegate Sub updateDataRow(ByRef dr As DataRow, filed As String, str As String)
    Public Delegate Sub wt()

    REM total weight
    REM rate table data
    REM feedback table data

    REM goods data format,for pass go POST

    Private Sub GridView8_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles GridView8.RowCellStyle

        ' Only cells in the provider column whose value equals amazon, compared without case, get
        ' a light-blue background. Every other cell keeps its default style.
        If DirectCast(e, CustomRowCellEventArgs).Column.FieldName = "provider" Then
            If DirectCast(e, CustomRowCellEventArgs).CellValue.ToString = "amazon" Then
                e.Appearance.BackColor = Color.LightBlue '设置颜色
                e.Appearance.Options.UseBackColor = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each serviceId cell gets its own search-lookup editor, which lists only the carriers quoted
    ''' for that row's order.
    ''' </summary>
    Private Sub GridView4_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles GridView4.CustomRowCellEdit

        Dim gv As GridView = CType(sender, GridView)
        If DirectCast(e, CustomRowCellEventArgs).Column.FieldName = "serviceId" Then

            Dim rp As New RepositoryItemSearchLookUpEdit()
            Dim orderId As String = GridView4.GetRowCellValue(CType(e, CustomRowCellEventArgs).RowHandle, "orderId")
            REM 装载供选择的运输服务
            Dim carrierdt As New DataTable


            ' Clone copies rateDt's columns but no rows, so the list starts empty and holds only
            ' the imported matches.
            carrierdt = rateDt.Clone

            ' The id is joined in unquoted, so oId is compared as a number. For orderId 1001 the
            ' filter is oId=1001, and every rate row for that order is copied in.
            Dim serachElement As DataRow() = rateDt.Select("oId=" & orderId)

            For Each drR As DataRow In serachElement
                carrierdt.ImportRow(drR)
            Next

            ' carrierId is both stored and shown, so picking a row writes the carrier id into the
            ' serviceId cell.
            rp.ValueMember = "carrierId"
            rp.DisplayMember = "carrierId"
            rp.DataSource = carrierdt
            e.RepositoryItem = rp
        End If

    End Sub

    Private Sub GridView4_CustomRowCellEditForEditing(sender As Object, e As CustomRowCellEditEventArgs) Handles GridView4.CustomRowCellEditForEditing

    End Sub
    ''' <summary>
    ''' The width of each of eight tracked columns is saved to My.Settings as soon as that column is
    ''' resized, so the layout survives a restart. Resizing any other column saves nothing.
    ''' </summary>
    Private Sub GridView1_ColumnWidthChanged(sender As Object, e As ColumnEventArgs) Handles GridView1.ColumnWidthChanged

        If e.Column.FieldName = "orderId" Then
            REM save user view format to app config
            My.Settings.scanFormoIdWidth = GridView1.Columns("orderId").Width
            My.Settings.Save()
        End If

        If e.Column.FieldName = "time" Then
            REM save user view format to app config
            My.Settings.scanFormTimeWidth = GridView1.Columns("time").Width
            My.Settings.Save()
        End If

        If e.Column.FieldName = "shipQuantity" Then
            REM save user view format to app config
            My.Settings.scanFormItemWidth = GridView1.Columns("shipQuantity").Width
            My.Settings.Save()
        End If
        If e.Column.FieldName = "itemQty" Then
            REM save user view format to app config
            My.Settings.scanFormTotalWidth = GridView1.Columns("itemQty").Width
            My.Settings.Save()
        End If

        If e.Column.FieldName = "skuQty" Then
            REM save user view format to app config
            My.Settings.scanFormSkuWidth = GridView1.Columns("skuQty").Width
            My.Settings.Save()
        End If

        If e.Column.FieldName = "sellerId" Then
            REM save user view format to app config
            My.Settings.scanFormSellerIdWidth = GridView1.Columns("sellerId").Width
            My.Settings.Save()
        End If

        If e.Column.FieldName = "shipCost" Then
            REM save user view format to app config
            My.Settings.scanFormPriceWidth = GridView1.Columns("shipCost").Width
            My.Settings.Save()
        End If

        If e.Column.FieldName = "checkbox" Then
            REM save user view format to app config
            My.Settings.scanFormCBWidth = GridView1.Columns("checkbox").Width
            My.Settings.Save()
        End If
    End Sub

    Private Sub snTransBtn_Click(sender As Object, e As EventArgs) Handles snTransBtn.Click
        Dim target As String
        target = selllerNoteTxt.Text.Trim
        Dim rtn As Boolean
        ' ConstStr.translate reports success and leaves its result in the shared
        ' ConstStr.translatedTxt. On failure the note is left as typed. The buyer-note and
        ' last-message buttons below follow the same pattern.
        rtn = ConstStr.translate(target)
        If rtn = False Then Return
        ' translatedTxt is shared state, so it is read straight after the call that filled it.
        selllerNoteTxt.Text = ConstStr.translatedTxt
    End Sub

    Private Sub bnTransBtn_Click(sender As Object, e As EventArgs) Handles bnTransBtn.Click
        Dim target As String
        target = buyerNoteTxt.Text.Trim
        Dim rtn As Boolean
        rtn = ConstStr.translate(target)
        If rtn = False Then Return
        buyerNoteTxt.Text = ConstStr.translatedTxt

    End Sub

    Private Sub msgTransBtn_Click(sender As Object, e As EventArgs) Handles msgTransBtn.Click
        Dim target As String
        target = lastMessageTxt.Text.Trim
        Dim rtn As Boolean
        rtn = ConstStr.translate(target)
        If rtn = False Then Return
        lastMessageTxt.Text = ConstStr.translatedTxt

    End Sub

    Private Sub feedbackBtn_Click(sender As Object, e As EventArgs) Handles feedbackBtn.Click
        Dim viewFeedback As feedbackviewer = New feedbackviewer
        ' The viewer is bound to the form's own feedbackDt table and shown modally, so this
        ' handler returns only after the viewer is closed.
        viewFeedback.feedbackDGV.DataSource = feedbackDt
        viewFeedback.ShowDialog()
    End Sub

    Private Sub orderDetailBtn_Click(sender As Object, e As EventArgs) Handles orderDetailBtn.Click
        ' This form is passed along with MainOrderId when the order viewer loads the current
        ' order. The detail panel is shown after loading.
        Dim senderobj As scanPrint = Me
        REM 加载发货单
        OrderViewer1.loadOrder(MainOrderId, senderobj)

        orderDetailPnl.Show()
    End Sub

    Private Sub saveServiceBtn_Click(sender As Object, e As EventArgs) Handles saveServiceBtn.Click
        Dim oneLabel As New labelJob
        Dim rtn As Boolean

        ' The service selected in shipSeviceList is stored as the order's priority shipping code.
        ' On failure the labelJob error text is shown and nothing else changes.
        rtn = oneLabel.setPriorityShippingCode(MainOrderId, CStr(shipSeviceList.EditValue))
        If rtn = False Then
            MsgBox(oneLabel.getErrMsg, MsgBoxStyle.Critical)
            Return
        End If
        MsgBox("success saved!", 64)
        Return

    End Sub

    ''' <summary>
    ''' goodsDt is rebuilt from the order's goods, sent as JSON to the removeCarrierRule action, and
    ''' the server's message is reported.
    ''' </summary>
    Private Sub removeServiceBtn_Click(sender As Object, e As EventArgs) Handles removeServiceBtn.Click
        ' goodsDt is shared with addRuleBtn_Click, so it is emptied first to keep rows from an
        ' earlier click out of the payload.
        goodsDt.Rows.Clear()
        Dim row As DataRow
        Dim oldrow As DataRow
        For Each oldrow In OrderGoodsDt.Rows
            row = goodsDt.NewRow()
            row("sku") = oldrow("sku")
            ' Each payload row keeps only sku, with the expected quantity sent as quantity. An
            ' order with three SKUs yields three JSON objects.
            row("quantity") = oldrow("expectQty")

            goodsDt.Rows.Add(row)
        Next


        Dim PoGoodsDt As String = JsonConvert.SerializeObject(goodsDt, Newtonsoft.Json.Formatting.Indented)
        Dim submitData = New Dictionary(Of String, String)()
        submitData.Add("action", "removeCarrierRule")
        submitData.Add("poGoods", PoGoodsDt)
        Dim posrec As callaliaRequest.Getresponse = New callaliaRequest.Getresponse()
        posrec = New callaliaRequest().sendRequest(submitData, "removeCarrierRule")

        ' posrec.status reflects the request itself. The server's own verdict is the status field
        ' inside posrec.data.
        If posrec.status = False Then
            MsgBox(posrec.msg, MsgBoxStyle.Critical)
        Else
            REM remove rule seccess
            Dim jresponse As Object = New Object()
            jresponse = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(posrec.data), JObject)

            ' jresponse is typed Object, so these tests are late-bound on the JToken. A status
            ' that is neither true nor false falls to the last branch and is shown as an error.
            If jresponse.item("status") = False Then
                MsgBox(jresponse.Item("msg").ToString, MsgBoxStyle.Critical)
            ElseIf jresponse.item("status") = True Then
                MsgBox(jresponse.Item("msg").ToString, MsgBoxStyle.Information)
            Else
                MsgBox(jresponse.Item("msg").ToString, MsgBoxStyle.Critical)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This sends the same goods payload as the removal handler, plus the carrier currently chosen
    ''' in shipSeviceList, to the addCarrierRule action.
    ''' </summary>
    Private Sub addRuleBtn_Click(sender As Object, e As EventArgs) Handles addRuleBtn.Click
        goodsDt.Rows.Clear()
        Dim row As DataRow
        Dim oldrow As DataRow
        For Each oldrow In OrderGoodsDt.Rows
            row = goodsDt.NewRow()
            row("sku") = oldrow("sku")
            row("quantity") = oldrow("expectQty")

            goodsDt.Rows.Add(row)
        Next
        Dim PoGoodsDt As String = JsonConvert.SerializeObject(goodsDt, Newtonsoft.Json.Formatting.Indented)
        ' A service must be selected here, because ToString is called on EditValue before any
        ' request is built.
        Dim carrier As String = shipSeviceList.EditValue.ToString
        REM get id=MainOrderId carrierId = carrier->json
        Dim submitData = New Dictionary(Of String, String)()
        submitData.Add("action", "addCarrierRule")
        submitData.Add("poGoods", PoGoodsDt)
        submitData.Add("carrierId", carrier)
        Dim posrec As callaliaRequest.Getresponse = New callaliaRequest.Getresponse()
        posrec = New callaliaRequest().sendRequest(submitData, "addCarrierRule")

        If posrec.status = False Then
            MsgBox(posrec.msg, MsgBoxStyle.Critical)
        Else
            REM add rule seccess
            Dim jresponse As Object = New Object()
            jresponse = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(posrec.data), JObject)

            If jresponse.item("status") = False Then
                MsgBox(jresponse.Item("msg").ToString, MsgBoxStyle.Critical)
            ElseIf jresponse.item("status") = True Then
                ' On success a fixed confirmation is shown instead of the server's msg.
                MsgBox("Successed add shipping rule!", MsgBoxStyle.Information)
            Else
                MsgBox(jresponse.Item("msg").ToString, MsgBoxStyle.Critical)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The pound box is cleared and the scale reading is copied into ounces, so the whole reading
    ''' counts as ounces. checkChange then writes 0 into the empty pound box.
    ''' </summary>
    Private Sub upBtn_Click(sender As Object, e As EventArgs) Handles upBtn.Click
        REM upbtn set lb txt 0
        lbTxt.Text = ""
        ozTxt.Text = scaleWeightTxt.Text
    End Sub

    Private Sub zeroBtn_Click(sender As Object, e As EventArgs) Handles zeroBtn.Click
        ConstStr.zeroScale()
    End Sub

    ''' <summary>
    ''' The pre-print control is prepared with intDt and given the order id before getOrder loads
    ''' the trimmed MainOrderId with ppPanel passed in. The panel is shown last.
    ''' </summary>
    Private Sub prePrtinBtn_Click(sender As Object, e As EventArgs) Handles prePrtinBtn.Click
        Dim senderobj As scanPrint = Me
        REM load order info to overViewer1
        PrePrintLabel1.intDt()
        PrePrintLabel1.oIdTxt.Text = MainOrderId
        PrePrintLabel1.getOrder(MainOrderId.Trim, ppPanel)
        ppPanel.Show()


    End Sub

    Private Sub ppPanel_Click(sender As Object, e As EventArgs) Handles ppPanel.Click
    End Sub

    Private Sub aotoPrintCk_CheckedChanged(sender As Object, e As EventArgs) Handles aotoPrintCk.CheckedChanged
        ' The choice is saved at once, so it is restored the next time the settings load.
        My.Settings.auotoPrint = aotoPrintCk.Checked
        My.Settings.Save()
    End Sub


    ''' <summary>
    ''' The order status is recorded, and autoPrintCb is shown only when the status equals 5; any
    ''' other value hides it.
    ''' </summary>
    Public Function setOrderStatusType(statusId As Integer)
        orderStatusId = statusId
        If orderStatusId = 5 Then
            autoPrintCb.Visible = True
        Else
            autoPrintCb.Visible = False
        End If

    End Function


    Private Sub refrehshOrderBtn_Click(sender As Object, e As EventArgs) Handles refrehshOrderBtn.Click
        getSingleOrder()


    End Sub

    ''' <summary>
    ''' Loads the order typed in orderIdTxt. The SKU box and order list are cleared first, even when
    ''' the request later fails.
    ''' </summary>
    Private Sub getSingleOrder()
        skuTxt.Text = ""

        orderIdListDt.Rows.Clear()

        Dim orderId As String = orderIdTxt.Text.Trim
        Dim prequest = New callaliaRequest()

        Dim post As callaliaRequest.Getresponse = New callaliaRequest.Getresponse()
        post = prequest.orderProcess(orderId)

        If post.status Then
            Dim jresponse As Object = New Object()
            jresponse = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(post.data), JObject)
            ' The form is cleared only after a successful response. A failed lookup keeps the
            ' previous order's details on screen, apart from the SKU box and order list.
            Me.clearData(True)
            Me.loadOrderInfo(jresponse, True)
        Else

            MsgBox(post.msg, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub orderIdTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles orderIdTxt.KeyDown
        ' A lookup runs only on Enter with non-blank text. And evaluates both sides, which is
        ' harmless here.
        If e.KeyCode = Keys.Return And orderIdTxt.Text.Trim <> "" Then

            getSingleOrder()
        End If
    End Sub

    Private Sub LenthTxt_EditValueChanged(sender As Object, e As EventArgs) Handles LenthTxt.EditValueChanged
        ' An emptied length box is set back to 0 before the comparison runs.
        If LenthTxt.Text = "" Then
            LenthTxt.Text = 0
        End If

        checkChange()
    End Sub

    ''' <summary>
    ''' Returns True and enables PrintLabelBtn only when width, height, length and total weight all
    ''' equal orgnalPkg. Any difference disables printing and shows the requote warning. While
    ''' loaded is false it changes nothing and returns the default False.
    ''' </summary>
    Private Function checkChange() As Boolean

        If (loaded) Then
            Dim newWidth As Double
            Dim newHeight As Double
            Dim newLen As Double
            Dim lb As Double
            Dim oz As Double

            If widthTxt.Text = "" Then
                newWidth = 0
            Else
                ' The box text is converted to Double implicitly, and an empty box counts as 0;
                ' height and length below follow the same rule.
                newWidth = widthTxt.Text
            End If

            If heightTxt.Text = "" Then
                newHeight = 0
            Else
                newHeight = heightTxt.Text
            End If

            If LenthTxt.Text = "" Then
                newLen = 0
            Else
                newLen = LenthTxt.Text
            End If



            Dim newLbTxt As String = lbTxt.Text

            ' An empty pound box is written back as 0, so the box shows the value used in the
            ' weight.
            If newLbTxt = "" Then
                lbTxt.Text = 0

            End If

            If ozTxt.Text = "" Then
                oz = 0
            Else
                oz = ozTxt.Text
            End If

            If lbTxt.Text = "" Then
                lb = 0
            Else
                lb = lbTxt.Text
            End If

            ' Weight is compared in ounces. 2 lb and 3 oz give 2 * 16 + 3 = 35, which matches a
            ' baseline of 35; raising oz to 4 gives 36 and disables printing.
            Dim weight As Double = lb * 16 + oz

            ' This is exact Double equality: 10 and 10.0 match, but any change in a decimal place
            ' counts as a change.
            If (newWidth <> orgnalPkg.width) Or (newHeight <> orgnalPkg.height) Or (newLen <> orgnalPkg.length) Or weight <> orgnalPkg.weight Then
                PrintLabelBtn.Enabled = False
                requoreWarningLabel.Visible = True
                checkChange = False
            Else
                requoreWarningLabel.Visible = False
                PrintLabelBtn.Enabled = True
                checkChange = True
            End If
        Else

        End If
    End Function

    ''' <summary>
    ''' The width, height, pound and ounce boxes each re-run the comparison on every edit.
    ''' </summary>
    Private Sub widthTxt_EditValueChanged(sender As Object, e As EventArgs) Handles widthTxt.EditValueChanged
        checkChange()
    End Sub

    Private Sub heightTxt_EditValueChanged(sender As Object, e As EventArgs) Handles heightTxt.EditValueChanged
        checkChange()
    End Sub

    Private Sub lbTxt_EditValueChanged(sender As Object, e As EventArgs) Handles lbTxt.EditValueChanged
        checkChange()
    End Sub

    Private Sub ozTxt_EditValueChanged(sender As Object, e As EventArgs) Handles ozTxt.EditValueChanged
        checkChange()
    End Sub

    ''' <summary>
    ''' A label is reprinted only when exactly one shipment is neither a return label nor void. Zero
    ''' or several such shipments produce a message asking for manual printing.
    ''' </summary>
    Private Sub autoRepRrintShippinglabel()
        REM find no void shipping labels
        Dim rows As DataRow() = shipments.Select("isReturnLabel=0 and void=0")
        If rows.Count = 1 Then
            REM get uuid for shipping label
            Dim labelId As String = rows(0)("id").ToString
            Dim note As String = rows(0)("note").ToString
            REM repeat printer shipping label

            Dim shippinglabel = ConstStr.rePrintLabel(labelId, False)
            REM print shippinglabel
            If ConstStr.printShippingLabel(shippinglabel, False, note, True, ConstStr.parentMdi) Then
                ' " Printed!" is appended to the SKU box only when printShippingLabel returns
                ' True.
                skuTxt.Text = skuTxt.Text & " Printed!"
            End If
        Else
            MsgBox("contains " & rows.Count & "  shipping labels ,pleaes manually print the shipping label.", MsgBoxStyle.Critical)

        End If
    End Sub

    Private Sub autoPrintPrintedLabel()

    End Sub

    Private Sub OrderShipment1_Load(sender As Object, e As EventArgs) Handles OrderShipment1.Load

    End Sub
End Class
