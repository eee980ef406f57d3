' Builds a list of SKUs with quantities in a grid and posts it with a chosen carrier id to the
' server API as a new carrier rule. When the form is shown, it checks the action mode, defines the
' columns of both tables, binds the grid and loads carriers into the lookup. Adding SKUs calls
' getSkuInfo, which fills the shared productInfo field, and then adds or increments grid rows.
' Saving copies sku and quantity into requestDt, serializes it and posts it. setAction must run
' before the form is shown, or the form closes.
Option Compare Text

Public Class shippingCarrierRule
    Dim action As String
    Dim newBundleDt As New DataTable
    Dim requestDt As New DataTable
    ''' <summary>
    ''' Holds the product JSON from the most recent successful getSkuInfo call. Callers read it only
    ''' right after that call returns True.
    ''' </summary>
    Dim productInfo
    Dim carrierList As New DataTable
    ''' <summary>
    ''' Posts a product lookup and returns True only when both the outer and the inner status are
    ''' true. Only then is productInfo replaced with the product object. An inner failure returns
    ''' False with no message. An outer failure shows the server's msg.
    ''' </summary>
    Private Function getSkuInfo(ByVal sku) As Object
        ' Resets productInfo first so that a failed lookup leaves no product from an earlier call.
        productInfo = New Object

        Dim p As New Dictionary(Of String, String)
        p.Add("action", "getProductBySkuOrUpc")
        p.Add("val", sku)
        Dim req As New Request
        Dim rP = req.RequestData(p)
        Dim web As New Web
        Dim retJson As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", rP)

        Dim rObj As New Object
        rObj = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(retJson), Newtonsoft.Json.Linq.JObject)

        If rObj.Item("status") = True Then
            If rObj.Item("data").Item("getProductBySkuOrUpc").Item("status") = True Then
                productInfo = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(rObj.Item("data").Item("getProductBySkuOrUpc").Item("data").ToString()), Newtonsoft.Json.Linq.JObject)
                Return True
            Else
                Return False
            End If
        Else
            MsgBox(rObj.Item("msg").ToString(), MsgBoxStyle.Critical)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Stores the mode that the Shown handler and saveBtn_Click read, so it must be called before
    ''' the form is displayed.
    ''' </summary>
    Public Function setAction(ByVal value As String)
        action = value

    End Function
    ''' <summary>
    ''' Clears requestDt first so repeated saves don't send duplicate rows. It copies only sku and
    ''' quantity. Both columns are untyped strings, so the result looks like
    ''' [{"sku":"A_1","quantity":"2"}].
    ''' </summary>
    Private Function getBundleJson() As String
        requestDt.Rows.Clear()
        For Each dr As DataRow In newBundleDt.Rows

            Dim ndr As DataRow = requestDt.NewRow()
            ndr("sku") = dr("sku")
            ndr("quantity") = dr("quantity")
            requestDt.Rows.Add(ndr)
        Next

        Dim backValue As String = Newtonsoft.Json.JsonConvert.SerializeObject(requestDt, Newtonsoft.Json.Formatting.Indented)
        Return backValue
    End Function
    ''' <summary>
    ''' Empties the grid rows and the header text boxes but keeps the table's columns.
    ''' </summary>
    Private Sub clear()
        newBundleDt.Rows.Clear()
        bSkuTxt.Text = ""
        bOperatorTxt.Text = ""
        bDateTimeTxt.Text = ""
    End Sub

    ''' <summary>
    ''' Fills the header fields and grid rows from a response whose bundleGoods rows use the short
    ''' keys s and q. The first SKU whose lookup fails stops the load, and the rows added before it
    ''' stay.
    ''' </summary>
    Private Sub loadBundleInfo(ByVal ob)

        bSkuTxt.Text = ob.Item("data").Item("bundleSku").ToString()
        bOperatorTxt.Text = ob.Item("data").Item("operator").ToString()

        bDateTimeTxt.Text = ob.Item("data").Item("dateTime").ToString()
        Dim tmDt As New DataTable
        tmDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(ob.Item("data").Item("bundleGoods").ToString())
        For Each dr As DataRow In tmDt.Rows
            Dim newDr As DataRow = newBundleDt.NewRow()
            newDr("quantity") = dr("q")
            newDr("sku") = dr("s")
            If getSkuInfo(newDr("sku")) = False Then
                Return
            End If
            newDr("productName") = productInfo.Item("enName").ToString()
            newDr("skuInfos") = productInfo.Item("colorEN").ToString() + "," + productInfo.Item("size").ToString() + "," + productInfo.Item("model").ToString()
            newDr("productImgUrl") = My.Settings.ServerUrl & "CallaLia/image/group/" + productInfo.Item("imgPath").ToString()
            newDr("picture") = ConstStr.GetImgFromFileName(productInfo.Item("imgPath").ToString())
            newBundleDt.Rows.Add(newDr)
        Next


    End Sub

    Private Sub newBtn_Click(sender As Object, e As EventArgs) Handles newBtn.Click
        clear()

    End Sub

    Private Sub addBtn_Click(sender As Object, e As EventArgs) Handles addBtn.Click
        ' The quantity text is converted implicitly, so non-numeric text raises an exception
        ' before any SKU is looked up.
        Dim qty As New Integer
        qty = qtyTxt.Text.Trim()
        Dim skuStr As String = skuTxt.Text.Trim()
        Dim arrSku As String() = Split(skuStr, ",")
        For Each s As String In arrSku
            ' Turns dots, hyphens and asterisks into underscores, so "AB-12.3" becomes "AB_12_3".
            Dim ss As String = s.Replace(".", "_").Replace("-", "_").Replace("*", "_")
            If getSkuInfo(ss) Then
                Dim targetSku As String = productInfo.Item("sku").ToString()
                ' Doubles single quotes so the filter expression stays valid. A matching row has
                ' its quantity increased, so 2 plus a qty of 3 gives 5.
                Dim rowArr As DataRow() = newBundleDt.Select("sku='" + ss.Replace("'", "''") + "'")
                If rowArr.Count > 0 Then
                    rowArr(0).Item("quantity") = CInt(rowArr(0).Item("quantity").ToString()) + qty
                Else
                    Dim ndr As DataRow = newBundleDt.NewRow()
                    ndr("sku") = targetSku
                    ndr("productName") = productInfo.Item("enName").ToString()
                    ndr("skuInfos") = productInfo.Item("colorEn").ToString() + "," + productInfo.Item("size").ToString() + "," + productInfo.Item("model").ToString()
                    ndr("quantity") = qty
                    ndr("productImgUrl") = My.Settings.ServerUrl & "CallaLia/image/group/" + productInfo.Item("imgPath").ToString()
                    ndr("picture") = ConstStr.GetImgFromFileName(productInfo.Item("imgPath").ToString())

                    newBundleDt.Rows.Add(ndr)
                End If

            End If
        Next

        ' Rebinds the grid so that added rows are shown.
        GridControl1.DataSource = newBundleDt
        ' Resets the quantity to 1 and selects the SKU text, ready for the next entry.
        qtyTxt.Text = 1
        skuTxt.Focus()
        skuTxt.SelectAll()
    End Sub

    Private Sub shippingCarrierRule_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Option Compare Text makes these checks case-insensitive, so "INSERT" also matches. Any
        ' action that no branch matches shows a message and closes the form.
        If action = "insert" Then
            saveBtn.Text = "create New"""
        ElseIf action = "update " Then
            saveBtn.Text = "update"
        ElseIf action = "view " Then
            saveBtn.Visible = False
        Else
            MsgBox("action is required!", MsgBoxStyle.Critical)
            Me.Close()
        End If
        ' Columns added without a type default to String. Only picture holds image bytes.
        requestDt.Columns.Add("sku")
        requestDt.Columns.Add("quantity")
        newBundleDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
        newBundleDt.Columns.Add("sku")
        newBundleDt.Columns.Add("productName")
        newBundleDt.Columns.Add("quantity")
        newBundleDt.Columns.Add("productImgUrl")
        newBundleDt.Columns.Add("skuInfos")

        GridControl1.DataSource = newBundleDt
        GetCarrierList()
    End Sub

    ''' <summary>
    ''' Refuses to save an empty list. Only the insert action sends a request.
    ''' </summary>
    Private Sub saveBtn_Click(sender As Object, e As EventArgs) Handles saveBtn.Click
        If newBundleDt.Rows.Count = 0 Then
            MsgBox("sku infomation is required!", MsgBoxStyle.Critical)
            Return
        End If
        Dim bundleJson As String = getBundleJson()

        Select Case action
            Case "insert"
                ' An empty lookup selection stops the save before anything is posted.
                If CarrierListLookUp.EditValue = "" Then
                    MsgBox("Please select a carrier Id!", MsgBoxStyle.Critical)
                    Return
                End If
                Dim carrierId As String = CarrierListLookUp.EditValue.ToString()
                Dim p As New Dictionary(Of String, String)
                p.Add("action", "addCarrierRule")
                p.Add("poGoods", bundleJson)
                p.Add("carrierId", carrierId)

                Dim req As New Request
                Dim rP = req.RequestData(p)
                Dim web As New Web
                Dim retJson As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", rP)
                Dim rObj As New Object
                rObj = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(retJson), Newtonsoft.Json.Linq.JObject)

                ' On success the grid and header fields are cleared for the next rule. On failure
                ' the server's message is shown and the rows are kept.
                If rObj.Item("data").Item("addCarrierRule").Item("status") = True Then
                    clear()
                    MsgBox("Created New carrier Rule!", MsgBoxStyle.Information)
                Else
                    MsgBox(rObj.Item("data").Item("addCarrierRule").Item("msg").ToString, MsgBoxStyle.Critical)
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Loads carriers into the lookup, storing each row's id as the value and showing
    ''' parcelTypeName. The inner and outer failures each show a message and leave the lookup
    ''' unbound.
    ''' </summary>
    Public Function GetCarrierList()
        Dim map As New Dictionary(Of String, String)
        map.Add("action", "getCarrierList")
        Dim req As New Request
        Dim rP = req.RequestData(map)
        Dim web As New Web
        Dim retJson As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", rP)

        Dim rObj As New Object
        rObj = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(retJson), Newtonsoft.Json.Linq.JObject)
        If rObj.Item("status") = True Then
            If rObj.Item("data").Item("getCarrierList").Item("status") = True Then
                carrierList = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(rObj.Item("data").Item("getCarrierList").Item("data").ToString())
                CarrierListLookUp.Properties.DataSource = carrierList
                CarrierListLookUp.Properties.ValueMember = "id"
                CarrierListLookUp.Properties.DisplayMember = "parcelTypeName"
            Else
                MsgBox(rObj.Item("data").Item("getCarrierList").Item("msg").ToString())
            End If
        Else
            MsgBox(rObj.Item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If
    End Function
End Class
