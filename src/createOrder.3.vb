' Handles the order-entry form. It fills the sender fields from the chosen store and prefills the
' recipient and line items from an Amazon order record. It also loads carriers from the server
' into a lookup and adds products typed in by SKU. newamzOrder only stores the order and sets a
' flag; addAmazonOrder reads that stored data later and needs storeList and the columns built on
' Load. forceOpenCarrierList is shared between GetCarrierList and the store lookup's QueryPopUp
' handler. Option Compare Text makes string "=" tests case-insensitive, so "card" matches "CARD".
Option Compare Text

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

Imports DevExpress.Utils
Imports Image = System.Drawing.Image

Imports System.ComponentModel

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class createOrder
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' When GetCarrierList has set forceOpenCarrierList, the next store popup is cancelled and the
    ''' flag is reset, so only one popup is suppressed.
    ''' </summary>
    Private Sub StoresLookUp_QueryPopUp(sender As Object, e As CancelEventArgs) Handles StoresLookUp.QueryPopUp
        If forceOpenCarrierList Then
            e.Cancel = True
            forceOpenCarrierList = False
        End If
    End Sub


    ''' <summary>
    ''' Only records the order and raises newAmazonOrder; nothing on the form changes here, and no
    ''' value is returned.
    ''' </summary>
    Public Function newamzOrder(aInfo As ConstStr.amazonOrderInfo)
        newAmazonOrder = True
        aInfos = aInfo
    End Function
    Private Function addAmazonOrder(aInfo As ConstStr.amazonOrderInfo)
        Me.orderTypeCb.SelectedIndex = 0
        ' Single quotes are doubled so that the seller id stays a valid DataTable.Select literal,
        ' e.g. O'Neil becomes O''Neil.
        Dim storeRow() As DataRow = storeList.Select("userId='" & Replace(aInfo.sellerId, "'", "''") & "' and channel='amazon'")
        ' Both no match and more than one match abort, leaving the recipient and product fields
        ' untouched.
        If storeRow.Count <> 1 Then
            MsgBox("cant not find amazon store :" & aInfo.sellerId, MsgBoxStyle.Critical)
            Exit Function
        End If
        ' Setting EditValue raises StoresLookUp_EditValueChanged, which fills the sender address
        ' from this store.
        Me.StoresLookUp.EditValue = storeRow(0)("id")

        Me.maketOrderNumTxt.Text = aInfo.orderId

        Call verifyOrderSn(aInfo.orderId)

        Me.RuserNameTxt.Text = aInfo.userName

        Me.RnameTxt.Text = aInfo.receiverName
        Me.RcompanyTxt.Text = aInfo.company
        Me.RaddressLine1.Text = aInfo.addressLine1
        Me.RaddressLine2.Text = aInfo.addressLine2
        Me.RcityTxt.Text = aInfo.city
        Me.RstateTxt.Text = aInfo.state
        Me.RCountryCode.Text = aInfo.country
        Me.RzipcodeTxt.Text = aInfo.zipCode
        Me.RphoneNumberTxt.Text = aInfo.phone
        'set lineitemId
        Dim lineitemId As String = Me.lineItemIdTxt.Text.Trim

        For Each p As DataRow In aInfo.itemList.Rows
            ' Every "SLG" is stripped by a case-sensitive String.Replace, e.g. "SLG123" becomes
            ' "123" and "SLGSLG1" becomes "1".
            Dim sku As String = p("sku").ToString.Replace("SLG", "")
            ' Each item gets the same lineItemId read once above; addProduct's result is ignored,
            ' so a failed item does not stop the loop.
            Call addProduct(sku, p("qty"), lineitemId)
        Next
    End Function
    Private Sub createOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The columns are built once per form load; adding the same name twice would throw, so
        ' this must not run again on the same tables.
        ProductList.Columns.Add("sku")
        ProductList.Columns.Add("upc")
        ProductList.Columns.Add("name")
        ProductList.Columns.Add("color")
        ProductList.Columns.Add("size")
        ProductList.Columns.Add("model")
        ' Typed Double and Int64 columns make weight, qty and prices numeric for arithmetic and
        ' sorting rather than plain strings.
        ProductList.Columns.Add("weight", System.Type.GetType("System.Double"))
        ProductList.Columns.Add("inventory")
        ProductList.Columns.Add("qty", System.Type.GetType("System.Int64"))
        ProductList.Columns.Add("price", System.Type.GetType("System.Double"))
        ProductList.Columns.Add("onsale_price", System.Type.GetType("System.Double"))
        ProductList.Columns.Add("discount", System.Type.GetType("System.Double"))
        ProductList.Columns.Add("subPrice", System.Type.GetType("System.Double"))
        ProductList.Columns.Add("location")
        ProductList.Columns.Add("lineItemId")
        Me.productListDgv.DataSource = ProductList

        'init Picture column
        ProductList.Columns.Add("picture", System.Type.GetType("System.Byte[]"))
        'use goods table for real create Order
        goodsItem.Columns.Add("sku")
        goodsItem.Columns.Add("qty", System.Type.GetType("System.Int64"))
        goodsItem.Columns.Add("title")
        goodsItem.Columns.Add("color")
        goodsItem.Columns.Add("size")
        goodsItem.Columns.Add("model")
        goodsItem.Columns.Add("price", System.Type.GetType("System.Double"))
        goodsItem.Columns.Add("onsale_price", System.Type.GetType("System.Double"))
        goodsItem.Columns.Add("discount", System.Type.GetType("System.Double"))
        goodsItem.Columns.Add("lineItemId")

        paymentMethodCb.SelectedIndex = 0

    End Sub
    Private Sub StoresLookUp_EditValueChanged(sender As Object, e As EventArgs) Handles StoresLookUp.EditValueChanged
        ' GetIndexByKeyValue gives the lookup row for the current key; IsDataRow rejects the index
        ' returned when the key is missing or cleared.
        Dim cRowInx As Integer = Me.StoresLookUp.Properties.GetIndexByKeyValue(Me.StoresLookUp.EditValue)
        If DirectCast(Me.StoresLookUp.Properties.View, GridView).IsDataRow(cRowInx) Then 'IsDataRow
            Dim row As DataRow = DirectCast(Me.StoresLookUp.Properties.View, GridView).GetDataRow(cRowInx)
            Me.SnameTxt.Text = row("storeName").ToString
            Me.ScompanyTxt.Text = row("company").ToString
            Me.SaddressLine1.Text = row("addressLines1").ToString
            Me.SaddressLine2.Text = row("addressLines2").ToString
            Me.ScityTxt.Text = row("cityTown").ToString
            Me.SstateTxt.Text = row("stateProvince").ToString
            Me.sCountryCode.Text = row("countryCode").ToString
            Me.SzipcodeTxt.Text = row("postalCode").ToString
            Me.SphoneNumberTxt.Text = row("phone").ToString
            ' Because of Option Compare Text, "False" also picks index 1; any other text,
            ' including empty, picks index 0.
            If row("residential").ToString = "false" Then
                Me.sAddressType.SelectedIndex = 1
            Else
                Me.sAddressType.SelectedIndex = 0
            End If
        End If
    End Sub

    Public Function GetCarrierList(ByVal CarrierListTree As DevExpress.XtraEditors.SearchLookUpEdit)
        Dim fromPara As New Dictionary(Of String, String)()
        fromPara.Add("action", "getCarrierList")
        Dim req As New Request
        Dim para As Dictionary(Of String, String) = req.RequestData(fromPara)
        Dim web As New Web
        Dim retString As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", para)
        Dim result As Object = New Object
        result = CType(JsonConvert.DeserializeObject(retString), JObject)
        ' The reply is read as nested status objects; an outer failure shows the server msg as
        ' critical, while an inner failure shows only the carrier msg.
        If result.Item("status") = True Then
            If result.Item("data").item("getCarrierList").Item("status") = True Then
                ' The carrier data is deserialized straight into a DataTable, replacing the
                ' earlier carrierList.
                Me.carrierList = JsonConvert.DeserializeObject(Of DataTable)(result.Item("data").item("getCarrierList").Item("data").ToString)
                CarrierListTree.Properties.DataSource = carrierList
                CarrierListTree.Properties.ValueMember = "id"
                CarrierListTree.Properties.DisplayMember = "parcelTypeName"
                ' The flag is set before ShowPopup so the store lookup's QueryPopUp handler will
                ' cancel its next popup.
                forceOpenCarrierList = True
                CarrierListTree.ShowPopup()
            Else
                MsgBox(result.Item("data").item("getCarrierList").Item("msg").ToString)
            End If
        Else
            MsgBox(result.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If


    End Function
    Private Sub skuTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles skuTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim sku As String = ConstStr.formatSku(Me.skuTxt)
            Dim qty As String = Me.qtyTxt.Text.Trim
            ' IsNumeric also accepts values like "2.5" or " 3 ", and the text is passed to
            ' addProduct as typed.
            If IsNumeric(qty) = False Then
                MsgBox("product quantity is incorrect！", MsgBoxStyle.Critical)
                Me.qtyTxt.Focus()
                Me.qtyTxt.SelectAll()
                Exit Sub
            End If
            If sku = "" Then
                MsgBox("Please input the sku or upc ！", MsgBoxStyle.Critical)
                Exit Sub
            End If
            'set lineitemId
            Dim lineitemId As String = Me.lineItemIdTxt.Text.Trim

            ' On failure the SKU is selected for retyping; on success qty resets to 1 and the SKU
            ' box is cleared.
            If addProduct(sku, qty, lineitemId) = False Then
                Me.skuTxt.SelectAll()
            Else
                'clear module
                Me.qtyTxt.Text = "1"
                Me.skuTxt.Text = ""
            End If
            ' With CARD payment the submit button is hidden after every entry, whether it
            ' succeeded or not, and nothing here shows it again.
            If Me.paymentMethodCb.Text = "CARD" Then
                Me.submitBtn.Visible = False
            End If
            Me.itemListGv.ClearSelection()
        End If
    End Sub


End Class
