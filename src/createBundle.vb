' Option Compare Text makes every string = in this file ignore case, so setAction("INSERT") works
' like "insert". The form collects component skus with their quantities in newBundleDt. Each sku
' or upc typed is looked up on the server, and the sku the server returns is merged into the grid.
' Saving posts the bundle sku and the components, as a JSON list of sku and quantity, to
' addBundle, then shows the operator and time the server recorded.
Option Compare Text

''' <summary>
''' Makes a bundle: one bundle sku that stands for several skus with their quantities. setAction("insert")
''' must be called before the form is shown.
''' </summary>
Public Class createBundle
    ''' <summary>
    ''' Only "insert" is handled; any other value closes the form on Shown and makes save do
    ''' nothing.
    ''' </summary>
    Dim action As String
    ''' <summary>
    ''' The grid's rows: sku, productName, quantity and skuInfos; quantity is kept as text and
    ''' summed through CInt.
    ''' </summary>
    Dim newBundleDt As New DataTable
    ''' <summary>
    ''' Holds only sku and quantity, copied from newBundleDt at save so the display columns are not
    ''' posted.
    ''' </summary>
    Dim requestDt As New DataTable
    ''' <summary>
    ''' Late-bound; holds the looked-up product's JObject after getSkuInfo returns True.
    ''' </summary>
    Dim productInfo

    Public Function setAction(ByVal value As String)
        action = value
    End Function

    ''' <summary>
    ''' Looks the sku or upc up; on success the product JSON is left in productInfo.
    ''' </summary>
    Private Function getSkuInfo(ByVal sku) As Object
        ' Reset first so a failed lookup leaves no product from the one before.
        productInfo = New Object

        Dim p As New Dictionary(Of String, String)
        p.Add("action", "getProductBySkuOrUpc")
        p.Add("val", sku)
        Dim req As New Request
        Dim rP = req.RequestData(p)
        Dim web As New Web
        Dim retJson As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", rP)
        If web.getResStatus() = False Then
            MsgBox(retJson, MsgBoxStyle.Critical)
            Return False
        End If

        Dim rObj As New Object
        rObj = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(retJson), Newtonsoft.Json.Linq.JObject)

        ' Two levels: the outer status is the request's, data.getProductBySkuOrUpc.status is the
        ' lookup's, and each has its own msg.
        If rObj.Item("status") = True Then
            If rObj.Item("data").Item("getProductBySkuOrUpc").Item("status") = True Then
                ' The inner data is parsed from its text into a JObject that gives addBtn the
                ' fields sku, enName, colorEn, size and model.
                productInfo = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(rObj.Item("data").Item("getProductBySkuOrUpc").Item("data").ToString()), Newtonsoft.Json.Linq.JObject)
                Return True
            Else
                MsgBox(sku & ": " & rObj.Item("data").Item("getProductBySkuOrUpc").Item("msg").ToString(), MsgBoxStyle.Critical)
                Return False
            End If
        Else
            MsgBox(rObj.Item("msg").ToString(), MsgBoxStyle.Critical)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Cleared on each call, so repeated saves don't post duplicate rows.
    ''' </summary>
    Private Function getBundleJson() As String
        requestDt.Rows.Clear()
        For Each dr As DataRow In newBundleDt.Rows
            Dim ndr As DataRow = requestDt.NewRow()
            ndr("sku") = dr("sku")
            ndr("quantity") = dr("quantity")
            requestDt.Rows.Add(ndr)
        Next
        ' E.g. two components give [{"sku":"A1","quantity":"2"},{"sku":"B7","quantity":"1"}],
        ' indented; the quantities are text because the columns have no type set.
        Return Newtonsoft.Json.JsonConvert.SerializeObject(requestDt, Newtonsoft.Json.Formatting.Indented)
    End Function

    ''' <summary>
    ''' Empties the components and the bundle fields but keeps the columns, so the grid stays bound.
    ''' </summary>
    Private Sub clear()
        newBundleDt.Rows.Clear()
        bSkuTxt.Text = ""
        bOperatorTxt.Text = ""
        bDateTimeTxt.Text = ""
    End Sub

    Private Sub createBundle_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The columns below are added only on the insert path, after this check.
        If action = "insert" Then
            saveBtn.Text = "create New"
        Else
            MsgBox("action is required!", MsgBoxStyle.Critical)
            Me.Close()
            Return
        End If
        requestDt.Columns.Add("sku")
        requestDt.Columns.Add("quantity")
        newBundleDt.Columns.Add("sku")
        newBundleDt.Columns.Add("productName")
        newBundleDt.Columns.Add("quantity")
        newBundleDt.Columns.Add("skuInfos")
        GridControl1.DataSource = newBundleDt
    End Sub

    Private Sub newBtn_Click(sender As Object, e As EventArgs) Handles newBtn.Click
        clear()
    End Sub

    Private Sub addBtn_Click(sender As Object, e As EventArgs) Handles addBtn.Click
        Dim qty As Integer
        ' The quantity must be a whole number above zero; "0", "-2" or "abc" are refused before
        ' any lookup.
        If Not Integer.TryParse(qtyTxt.Text.Trim(), qty) OrElse qty <= 0 Then
            MsgBox("quantity is required!", MsgBoxStyle.Critical)
            qtyTxt.Focus()
            Return
        End If
        ' Several skus can be entered separated by commas; each gets the same quantity.
        For Each s As String In Split(skuTxt.Text.Trim(), ",")
            Dim ss As String = s.Trim()
            If ss = "" Then Continue For
            If getSkuInfo(ss) Then
                Dim targetSku As String = productInfo.Item("sku").ToString()
                ' Matched by the sku the server returned, not by the text typed, so a upc and its
                ' sku add to the same row; quotes are doubled for the filter, e.g. O'Neil becomes
                ' 'O''Neil'.
                Dim rowArr As DataRow() = newBundleDt.Select("sku='" + targetSku.Replace("'", "''") + "'")
                If rowArr.Count > 0 Then
                    ' E.g. 3 already listed plus a quantity of 2 gives 5.
                    rowArr(0).Item("quantity") = CInt(rowArr(0).Item("quantity").ToString()) + qty
                Else
                    Dim ndr As DataRow = newBundleDt.NewRow()
                    ndr("sku") = targetSku
                    ndr("productName") = productInfo.Item("enName").ToString()
                    ' E.g. Red, M and X1 give "Red,M,X1".
                    ndr("skuInfos") = productInfo.Item("colorEn").ToString() + "," + productInfo.Item("size").ToString() + "," + productInfo.Item("model").ToString()
                    ndr("quantity") = qty
                    newBundleDt.Rows.Add(ndr)
                End If
            End If
        Next
        ' Reset to 1 for the next entry; a failed lookup skips only that sku, and the others in
        ' the list are still added.
        qtyTxt.Text = 1
        skuTxt.Focus()
        skuTxt.SelectAll()
    End Sub

    Private Sub saveBtn_Click(sender As Object, e As EventArgs) Handles saveBtn.Click
        Dim bundleSku As String = bSkuTxt.Text.Trim()
        If bundleSku = "" Then
            MsgBox("bundle sku is required!", MsgBoxStyle.Critical)
            bSkuTxt.Focus()
            Return
        End If
        ' A bundle needs at least one component row.
        If newBundleDt.Rows.Count = 0 Then
            MsgBox("sku infomation is required!", MsgBoxStyle.Critical)
            Return
        End If
        Select Case action
            Case "insert"
                Dim p As New Dictionary(Of String, String)
                p.Add("action", "addBundle")
                p.Add("bundleSku", bundleSku)
                ' The components go as one JSON text field built by getBundleJson.
                p.Add("bundleGoods", getBundleJson())
                Dim req As New Request
                Dim rP = req.RequestData(p)
                Dim web As New Web
                Dim retJson As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", rP)
                If web.getResStatus() = False Then
                    MsgBox(retJson, MsgBoxStyle.Critical)
                    Return
                End If
                Dim rObj As New Object
                rObj = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(retJson), Newtonsoft.Json.Linq.JObject)
                ' Success is read from data.addBundle.status; its data gives the operator, the
                ' dateTime and the new bundle's id.
                If rObj.Item("data").Item("addBundle").Item("status") = True Then
                    Dim info = rObj.Item("data").Item("addBundle").Item("data")
                    bOperatorTxt.Text = info.Item("operator").ToString()
                    bDateTimeTxt.Text = info.Item("dateTime").ToString()
                    MsgBox("Created New Bundle! id:" & info.Item("id").ToString(), MsgBoxStyle.Information)
                Else
                    MsgBox(rObj.Item("data").Item("addBundle").Item("msg").ToString, MsgBoxStyle.Critical)
                End If
        End Select
    End Sub
End Class
