' Wraps the server's CallaLia/api.php endpoint for the desktop forms. Methods send a string
' dictionary whose "action" entry names one or more server actions: it goes through
' Request.RequestData, is posted with Web.sendPost to the address built from
' My.Settings.ServerUrl, and the reply is parsed with Json.NET. Replies share one shape: a
' top-level status and msg, plus a data object holding one section per requested action, each with
' its own status, msg and data. Lookup methods turn a section's data array into a DataTable and
' bind it to a DevExpress SearchLookUpEdit through DataSource, ValueMember and DisplayMember,
' while other methods hand back raw JSON in a ConstStr.JsonResponse or a Getresponse. sendRequest
' does the post-and-unwrap step and is reused by validateAddress, orderProcess, InsertNewBatch and
' getTransportationBatchInfo, and Option Compare Text makes this file's string comparisons
' case-insensitive.
Option Compare Text

Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.Utils.Serialization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask.Design
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports eBay.Utils.Parsers
Imports Lanhu.Core
Imports Microsoft.VisualBasic.FileIO
Imports Newtonsoft
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Web
Imports System.Data

Public Class callaliaRequest

    ''' <summary>
    ''' Result of sendRequest and GetOrderList. status mirrors the server's success flag and msg
    ''' carries its message. data holds the unwrapped action section as JSON text, or the whole data
    ''' node on a server-reported failure. errorCode is filled only on failures.
    ''' </summary>
    Public Structure Getresponse
        Dim status As Boolean
        Dim msg As String
        Dim data As String
        Dim errorCode As String
    End Structure

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Fetches categories, brands and suppliers in one round trip by listing three comma-separated
    ''' actions in a single "action" value, so the reply carries get_category, get_brand and
    ''' get_supplier sections under data. Each section is checked on its own: a failed brand section
    ''' shows its message while categories and suppliers are still bound. The function declares no
    ''' return type and returns Nothing on every path.
    ''' </summary>
    Public Function Getcbm(ByRef CategoryLookUp As SearchLookUpEdit, ByRef SupplierLookUp As SearchLookUpEdit, ByRef BrandLookUp As SearchLookUpEdit)
        Dim supplierList As New DataTable()
        Dim categoryList As New DataTable()
        Dim brandList As New DataTable()


        Dim getcategory As New Dictionary(Of String, String)
        ' The three section lookups below read results keyed by exactly these action spellings, so
        ' renaming one here means renaming its section key too.
        getcategory.Add("action", "get_category,get_brand,get_supplier")


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(getcategory)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)
        ' getResStatus is read after sendPost; when it is False the returned text is shown as the
        ' error instead of being parsed as JSON.
        If web.getResStatus = False Then
            MsgBox(res, MsgBoxStyle.Critical)
            Return Nothing
        End If

        Dim list As New Object
        ' The JObject is held in an Object variable, so indexing such as list("data").item(...) is
        ' late-bound and a missing key shows up only at run time.
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        ' The top-level status covers the whole request; only when it is True are the per-action
        ' sections inspected.
        If list("status") = True Then

            If (list("data").item("get_category")("status")) = True Then
                ' Json.NET builds the DataTable columns from the property names of the array's
                ' objects, so ValueMember "id" and DisplayMember "EnName" must match keys present
                ' in the server's rows.
                categoryList = JsonConvert.DeserializeObject(Of DataTable)(list("data").item("get_category")("data").ToString)
                CategoryLookUp.Properties.DataSource = categoryList
                CategoryLookUp.Properties.ValueMember = "id"
                CategoryLookUp.Properties.DisplayMember = "EnName"
            Else
                MsgBox(list("data").item("get_category")("msg").ToString)
            End If

            If list("data").item("get_brand")("status") = True Then
                brandList = JsonConvert.DeserializeObject(Of DataTable)(list("data").item("get_brand")("data").ToString)
                BrandLookUp.Properties.DataSource = brandList
                BrandLookUp.Properties.ValueMember = "id"
                BrandLookUp.Properties.DisplayMember = "BrandName"
            Else
                MsgBox(list("data").item("get_brand")("msg").ToString)
            End If

            If list("data").item("get_supplier")("status") = True Then
                supplierList = JsonConvert.DeserializeObject(Of DataTable)(list("data").item("get_supplier")("data").ToString)
                SupplierLookUp.Properties.DataSource = supplierList
                SupplierLookUp.Properties.ValueMember = "id"
                SupplierLookUp.Properties.DisplayMember = "supplierName"
            Else
                MsgBox(list("data").item("get_supplier")("msg").ToString)
            End If

        Else
            ' On a top-level failure the server's msg is shown with "Serious Error" appended and
            ' no lookup is touched.
            MsgBox(list.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If

    End Function

    ''' <summary>
    ''' Binds only the supplier list, with id as value and supplierName as display. Returns True
    ''' after binding, and False on a transport failure or a False top-level status.
    ''' </summary>
    Public Function getSupplierList(supplierLookup As SearchLookUpEdit) As Boolean


        Dim getcategory As New Dictionary(Of String, String)
        getcategory.Add("action", "get_supplier")


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(getcategory)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)
        If web.getResStatus = False Then
            MsgBox(res, MsgBoxStyle.Critical)
            Return False
        End If

        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        If list("status") = True Then
            Dim supplierList As DataTable
            ' Reads data.get_supplier.data directly, so that section must be present whenever the
            ' top-level status is True.
            supplierList = JsonConvert.DeserializeObject(Of DataTable)(list("data").item("get_supplier")("data").ToString)
            supplierLookup.Properties.DataSource = supplierList
            supplierLookup.Properties.ValueMember = "id"
            supplierLookup.Properties.DisplayMember = "supplierName"
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Same pattern as getSupplierList for the getPoReceiveAddress action. Returns True once the
    ''' address table is bound with id as value and address as display text, and False on a
    ''' transport or top-level failure.
    ''' </summary>
    Public Function getPoReceiverAdrressList(addressLookUpList As SearchLookUpEdit) As Boolean


        Dim getAddress As New Dictionary(Of String, String)
        getAddress.Add("action", "getPoReceiveAddress")


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(getAddress)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)
        If web.getResStatus = False Then
            MsgBox(res, MsgBoxStyle.Critical)
            Return False
        End If

        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        If list("status") = True Then
            Dim List1 As DataTable
            List1 = JsonConvert.DeserializeObject(Of DataTable)(list("data").item("getPoReceiveAddress")("data").ToString)
            addressLookUpList.Properties.DataSource = List1
            addressLookUpList.Properties.ValueMember = "id"
            addressLookUpList.Properties.DisplayMember = "address"
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Same pattern for getTransportationStatus: rows are shown by statusName and selected by id,
    ''' and the method returns True only after binding.
    ''' </summary>
    Public Function getTransportationStatus(postatusLookup As SearchLookUpEdit) As Boolean


        Dim getstatus As New Dictionary(Of String, String)
        getstatus.Add("action", "getTransportationStatus")


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(getstatus)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)
        If web.getResStatus = False Then
            MsgBox(res, MsgBoxStyle.Critical)
            Return False
        End If

        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        If list("status") = True Then
            Dim List1 As DataTable
            List1 = JsonConvert.DeserializeObject(Of DataTable)(list("data").item("getTransportationStatus")("data").ToString)
            postatusLookup.Properties.DataSource = List1
            postatusLookup.Properties.ValueMember = "id"
            postatusLookup.Properties.DisplayMember = "statusName"
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' The caller supplies the full parameter dictionary, including its "action" entry, and
    ''' sendRequest unwraps the getTransportationBatchInfo section. That section text is parsed
    ''' again as a JObject so its own status and data can be checked, and the row id serves as both
    ''' value and display. Returns Nothing after showing sendRequest's message, True after binding,
    ''' and False when the section reports failure.
    ''' </summary>
    Public Function getTransportationBatchInfo(ByRef lookup As SearchLookUpEdit, para As Dictionary(Of String, String))
        Dim list As New callaliaRequest.Getresponse

        Dim res As New callaliaRequest()
        list = res.sendRequest(para, "getTransportationBatchInfo")

        ' sendRequest sets status False both for server-reported failures and for replies that are
        ' not valid JSON, and msg holds the text to show in either case.
        If list.status = False Then
            MsgBox(list.msg, MsgBoxStyle.Critical)
            Return Nothing
        End If

        Dim value As New Object
        value = CType(JsonConvert.DeserializeObject(list.data), JObject)

        If value.item("status") = True Then
            Dim List1 As DataTable
            ' value("data") is the section's data array, one level below the section object that
            ' list.data held as text.
            List1 = JsonConvert.DeserializeObject(Of DataTable)(value("data").ToString)
            lookup.Properties.DataSource = List1
            lookup.Properties.ValueMember = "id"
            lookup.Properties.DisplayMember = "id"
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Requests warehouses and entry types together. EntryTypeLookUpEdit may be Nothing: entry
    ''' types are still requested but are bound only when a control is given. Warehouses bind to id
    ''' and name, entry types to id and typeEn.
    ''' </summary>
    Public Function GetWarehouseList(WarehouseLookUp As SearchLookUpEdit, EntryTypeLookUpEdit As SearchLookUpEdit)
        Dim warehouseList As New DataTable()
        Dim getcategory As New Dictionary(Of String, String)
        getcategory.Add("action", "get_warehouse,get_entryType")


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(getcategory)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        If list("status") = True Then

            If (list("data").item("get_warehouse")("status")) = True Then
                warehouseList = JsonConvert.DeserializeObject(Of DataTable)(list("data").item("get_warehouse")("data").ToString)
                WarehouseLookUp.Properties.DataSource = warehouseList
                WarehouseLookUp.Properties.ValueMember = "id"
                WarehouseLookUp.Properties.DisplayMember = "name"
                warehouseList = JsonConvert.DeserializeObject(Of DataTable)(list("data").item("get_warehouse")("data").ToString)
            Else
                MsgBox(list("data").item("get_warehouse")("msg").ToString)
            End If

            ' When no entry-type control was passed, the get_entryType section is skipped
            ' entirely, so its failure message is not shown either.
            If IsNothing(EntryTypeLookUpEdit) = False Then

                If list("data").item("get_entryType")("status") = True Then
                    ' warehouseList is reused for the entry-type table. The warehouse control
                    ' already holds a reference to its own DataTable, so reassigning the variable
                    ' leaves that binding intact.
                    warehouseList = JsonConvert.DeserializeObject(Of DataTable)(list("data").item("get_entryType")("data").ToString)
                    EntryTypeLookUpEdit.Properties.DataSource = warehouseList
                    EntryTypeLookUpEdit.Properties.ValueMember = "id"
                    EntryTypeLookUpEdit.Properties.DisplayMember = "typeEn"
                Else
                    MsgBox(list("data").item("get_entryType")("msg").ToString)
                End If

            End If

        Else
            MsgBox(list.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If

    End Function

    ''' <summary>
    ''' Binds generic order statuses. Unlike the other lookups, the value column is genericStatusId,
    ''' so this control's EditValue holds that field.
    ''' </summary>
    Public Function GetGenericOrderStatus(GenericOrderStatusLookUp As SearchLookUpEdit)
        Dim statusTable As New DataTable()
        Dim getcategory As New Dictionary(Of String, String)
        getcategory.Add("action", "getGenericOrderStatus")


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(getcategory)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        If list("status") = True Then

            If (list("data").item("getGenericOrderStatus")("status")) = True Then
                statusTable = JsonConvert.DeserializeObject(Of DataTable)(list("data").item("getGenericOrderStatus")("data").ToString)
                GenericOrderStatusLookUp.Properties.DataSource = statusTable
                GenericOrderStatusLookUp.Properties.ValueMember = "genericStatusId"
                GenericOrderStatusLookUp.Properties.DisplayMember = "statusName"
            Else
                MsgBox(list("data").item("getGenericOrderStatus")("msg").ToString)
            End If

        Else
            MsgBox(list.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If

    End Function

    ''' <summary>
    ''' Binds the store list and also returns the DataTable so the caller can read store rows
    ''' directly. Only the success path returns the table. When either status is False, the message
    ''' is shown and the function ends without Return, which gives Nothing.
    ''' </summary>
    Public Function getStoreList(ByRef storelookup As SearchLookUpEdit) As DataTable
        Dim storeTable As New DataTable()
        Dim getcategory As New Dictionary(Of String, String)
        getcategory.Add("action", "getStoreList")


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(getcategory)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        If list("status") = True Then

            If (list("data").item("getStoreList")("status")) = True Then
                storeTable = JsonConvert.DeserializeObject(Of DataTable)(list("data").item("getStoreList")("data").ToString)
                storelookup.Properties.DataSource = storeTable
                storelookup.Properties.ValueMember = "id"
                storelookup.Properties.DisplayMember = "storeName"

                Return storeTable
            Else
                MsgBox(list("data").item("getStoreList")("msg").ToString)
            End If

        Else
            MsgBox(list.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If

    End Function

    ''' <summary>
    ''' isOpen is forwarded as a filter string to the getbatchlist action. This reply nests one
    ''' level deeper than the others: the section's data object holds its own status and data, so
    ''' the check reads data.getbatchlist.data.status and the rows come from
    ''' data.getbatchlist.data.data. A failed section shows no message; only a top-level failure
    ''' does.
    ''' </summary>
    Public Function getAvBatchList(ByRef batchList As SearchLookUpEdit, isOpen As String)
        Dim openedList As New DataTable()
        Dim getcategory As New Dictionary(Of String, String)
        getcategory.Add("action", "getbatchlist")
        getcategory.Add("isOpen", isOpen)


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(getcategory)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Dim batch As New Object
        batch = CType(JsonConvert.DeserializeObject(res), JObject)

        If batch("status") = True Then
            If (batch("data").item("getbatchlist").item("data")("status")) = True Then
                openedList = JsonConvert.DeserializeObject(Of DataTable)(batch("data").item("getbatchlist")("data")("data").ToString)
                batchList.Properties.DataSource = openedList
                batchList.Properties.ValueMember = "id"
                batchList.Properties.DisplayMember = "id"
            End If
        Else
            MsgBox(batch.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If
    End Function

    ''' <summary>
    ''' Binds carriers by id with carrierName shown. A False section status leaves the control
    ''' unchanged and shows no message.
    ''' </summary>
    Public Function getChineseCarrierList(ByRef CarrierList As SearchLookUpEdit)
        Dim carrier As New DataTable()
        Dim getcategory As New Dictionary(Of String, String)
        getcategory.Add("action", "getChineseCarrierList")


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(getcategory)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Dim carrierinfo As New Object
        carrierinfo = CType(JsonConvert.DeserializeObject(res), JObject)

        If carrierinfo("status") = True Then
            If (carrierinfo("data").item("getChineseCarrierList")("status")) = True Then
                carrier = JsonConvert.DeserializeObject(Of DataTable)(carrierinfo("data").item("getChineseCarrierList")("data").ToString)
                CarrierList.Properties.DataSource = carrier
                CarrierList.Properties.ValueMember = "id"
                CarrierList.Properties.DisplayMember = "carrierName"
            End If
        Else
            MsgBox(carrierinfo.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If
    End Function

    ''' <summary>
    ''' Province rows are keyed by name, with "province" as both value and display. The selected
    ''' EditValue is therefore the province string itself, the same kind of value GetCityList sends
    ''' as its province filter.
    ''' </summary>
    Public Function GetProvinceList(ByRef provinceList As SearchLookUpEdit)
        Dim openedList As New DataTable()
        Dim getcategory As New Dictionary(Of String, String)
        getcategory.Add("action", "getProvinceList")


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(getcategory)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        If list("status") = True Then
            If (list("data").item("getProvinceList")("status")) = True Then
                Dim ProvinceJson As String = list("data").item("getProvinceList")("data").ToString
                openedList = JsonConvert.DeserializeObject(Of DataTable)(ProvinceJson)
                provinceList.Properties.DataSource = openedList
                provinceList.Properties.ValueMember = "province"
                provinceList.Properties.DisplayMember = "province"
            End If
        Else
            MsgBox(list.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If
    End Function

    ''' <summary>
    ''' Sends the province as a filter for getCityList and binds the returned cities with id as
    ''' value and city as display. The parameter named provinceList receives the city rows.
    ''' </summary>
    Public Function GetCityList(ByRef provinceList As SearchLookUpEdit, province As String)
        Dim openedList As New DataTable()
        Dim getcategory As New Dictionary(Of String, String)
        getcategory.Add("action", "getCityList")
        getcategory.Add("province", province)


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(getcategory)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        If list("status") = True Then
            If (list("data").item("getCityList")("status")) = True Then
                Dim citylist As String = list("data").item("getCityList")("data").ToString
                openedList = JsonConvert.DeserializeObject(Of DataTable)(citylist)
                provinceList.Properties.DataSource = openedList
                provinceList.Properties.ValueMember = "id"
                provinceList.Properties.DisplayMember = "city"
            End If
        Else
            MsgBox(list.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If
    End Function

    ''' <summary>
    ''' Validates in a fixed order: empty location first, then a non-numeric type, then note length.
    ''' At the first failure it returns a ConstStr.JsonResponse with sucess False and a message,
    ''' without contacting the server. Otherwise it sends insert_batch through sendRequest, parses
    ''' the returned section and copies its status; json holds the section text in both outcomes.
    ''' </summary>
    Public Function InsertNewBatch(BatchLocation As String, BatchType As String, BatchNote As String)
        Dim jsonres As New ConstStr.JsonResponse
        If BatchLocation = "" Then

            jsonres.sucess = False
            jsonres.msg = "Batch Location must be not empty!该批次的入库位置错误"
            Return jsonres
        Else

            ' IsNumeric accepts values such as "3" or "2.5" and rejects "A" or an empty string.
            If Not IsNumeric(BatchType) Then
                jsonres.sucess = False
                jsonres.msg = "Batch Type must be a number!该批次的入库类型错误！"
                Return jsonres
            Else

                ' The note length must be strictly below 100: a 99-character note passes and a
                ' 100-character note is rejected.
                If Not BatchNote.Length < 100 Then

                    jsonres.sucess = False
                    jsonres.msg = "Batch Note can't be more than 100 letters!入库备注不可以超过100个字母！"
                    Return jsonres
                Else
                    Dim inserto As New Dictionary(Of String, String)
                    inserto.Add("action", "insert_batch")
                    inserto.Add("batchLocation", BatchLocation)
                    inserto.Add("batchType", BatchType)
                    inserto.Add("batchNote", BatchNote)

                    Dim jainfo As New callaliaRequest.Getresponse
                    Dim ja As New callaliaRequest()
                    jainfo = ja.sendRequest(inserto, "insert_batch")

                    Dim batch As New Object
                    ' jainfo.data holds the insert_batch section as JSON text, so that section's
                    ' own status and msg decide the result returned to the caller.
                    batch = CType(JsonConvert.DeserializeObject(jainfo.data), JObject)
                    If batch.item("status") = True Then
                        jsonres.sucess = True
                        jsonres.msg = "sucess!"
                        jsonres.json = jainfo.data
                        Return jsonres
                    Else
                        jsonres.sucess = False
                        jsonres.msg = batch.item("msg")
                        jsonres.json = jainfo.data
                        Return jsonres
                    End If

                End If

            End If

        End If

    End Function

    ''' <summary>
    ''' Posts a getbatchlist query with every filter sent as a string, including empty ones. page,
    ''' page_size and isOpen are Integers converted implicitly, so page 2 is sent as "2". No parsing
    ''' happens: sucess is set True once the post returns, and json carries the raw reply for the
    ''' caller to interpret.
    ''' </summary>
    Public Function GetBatchInfo(id As String, poId As String, BatchLocation As String, BatchType As String, BatchNote As String, UserName As String, page As Integer, page_size As Integer, isOpen As Integer)
        Dim jsonres As New ConstStr.JsonResponse
        Dim BatchInfo As New Dictionary(Of String, String)
        BatchInfo.Add("action", "getbatchlist")
        BatchInfo.Add("id", id)
        BatchInfo.Add("batchLocation", BatchLocation)
        BatchInfo.Add("batchType", BatchType)
        BatchInfo.Add("poId", poId)
        BatchInfo.Add("batchNote", BatchNote)
        BatchInfo.Add("batchCreationBy", UserName)
        BatchInfo.Add("page", page)
        BatchInfo.Add("isOpen", isOpen)
        BatchInfo.Add("page_size", page_size)


        Dim request As New Request()
        Dim req As New Dictionary(Of String, String)
        req = request.RequestData(BatchInfo)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        jsonres.sucess = True
        jsonres.msg = "sucess!"
        jsonres.json = res
        Return jsonres
    End Function

    ''' <summary>
    ''' Queries getExportBatchId with the batch, shipping channel, closed flag and limit, each
    ''' Integer turned into its decimal string. Rows are bound with id as value and batchId as
    ''' display. A failed section leaves the control unchanged and shows no message.
    ''' </summary>
    Public Function getExportBatchInfo(ByRef provinceList As SearchLookUpEdit, batchId As Integer, shippingChanel As Integer, isClosed As Integer, limit As Integer)
        Dim openedList As New DataTable()
        Dim getcategory As New Dictionary(Of String, String)
        getcategory.Add("action", "getExportBatchId")
        getcategory.Add("batchId", batchId)
        getcategory.Add("shippingChanel", shippingChanel)
        getcategory.Add("isClosed", isClosed)
        getcategory.Add("limit", limit)


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(getcategory)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        If list("status") = True Then
            If (list("data").item("getExportBatchId")("status")) = True Then

                Dim PackerLit As String = list("data").item("getExportBatchId")("data").ToString
                openedList = JsonConvert.DeserializeObject(Of DataTable)(PackerLit)

                provinceList.Properties.DataSource = openedList
                provinceList.Properties.ValueMember = "id"
                provinceList.Properties.DisplayMember = "batchId"
            End If
        Else
            MsgBox(list.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If
    End Function

    ''' <summary>
    ''' Validates, then posts addToInventory. batchId must be non-empty and numeric. quantity must
    ''' be non-empty, numeric and not zero by Val, so "0" and "0.00" are refused while "-3" passes.
    ''' key becomes the parameter name: key "sku" with value "AB1" sends sku=AB1. Any rule failure
    ''' returns sucess False without a request. After posting, sucess is True and json is the raw
    ''' reply, whatever the server decided.
    ''' </summary>
    Public Function addToInventory(ByVal key As String, ByVal value As String, ByVal batchId As String, ByVal quantity As String)
        Dim jsonres As New ConstStr.JsonResponse

        If Not batchId = "" Then
            If Not IsNumeric(batchId) Then
                jsonres.sucess = False
                jsonres.msg = "Batch Id must be a number!批次号必须为数字！"
                Return jsonres
            End If
        Else
            jsonres.sucess = False
            jsonres.msg = "Batch Id can not be empty该批次的入库类型错误！"
            Return jsonres
        End If

        If quantity <> "" Then
            If Not IsNumeric(quantity) Then
                jsonres.sucess = False
                jsonres.msg = "Quantity  must be a number!操作的数量必须为数字！"
                Return jsonres
            Else
                ' Val reads the leading numeric part, so once IsNumeric has passed, "0.0"
                ' evaluates to 0 and is rejected here.
                If Val(quantity) = 0 Then
                    jsonres.sucess = False
                    jsonres.msg = "Number can not be 0!操作的数量必须为数字！"
                    Return jsonres
                End If
            End If
        Else
            jsonres.sucess = False
            jsonres.msg = "Quantity can not be empty操作的数量不可为空！"
            Return jsonres
        End If

        If key = "" Then
            jsonres.sucess = False
            jsonres.msg = "Wrong upc or sku filed !字段错误，必须为upc 或者 sku！"
            Return jsonres
        Else
            If value = "" Then
                jsonres.sucess = False
                jsonres.msg = "upc or sku is requried !upc或者 sku 是必须的！"
                Return jsonres
            Else


                Dim addtoinventoryData As New Dictionary(Of String, String)
                addtoinventoryData.Add("action", "addToInventory")
                ' Dictionary.Add throws if key equals another name added here, such as "action",
                ' "batchId" or "quantity".
                addtoinventoryData.Add(key, value)
                addtoinventoryData.Add("batchId", batchId)
                addtoinventoryData.Add("quantity", quantity)
                Dim request As New Request()
                Dim req As New Dictionary(Of String, String)
                req = request.RequestData(addtoinventoryData)

                Dim web As New Web()
                Dim res As String

                res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)


                jsonres.sucess = True
                jsonres.msg = "sucess!"
                jsonres.json = res
                Return jsonres

            End If

        End If


    End Function

    ''' <summary>
    ''' Checks that batchId is present and numeric, then posts getbatchdetail with the id under the
    ''' lowercase name "batchid". Returns the raw reply in json with sucess True. Validation
    ''' failures return sucess False without a request.
    ''' </summary>
    Public Function Getbatchdetail(batchId As String)
        Dim jsonres As New ConstStr.JsonResponse

        If batchId = "" Then
            jsonres.sucess = False
            jsonres.msg = "Batch Id can not be empty该批次的入库类型错误！"
            Return jsonres
        Else
            If Not IsNumeric(batchId) Then
                jsonres.sucess = False
                jsonres.msg = "Batch Id must be a number!批次号必须为数字！"
                Return jsonres
            Else


                Dim addtoinventory As New Dictionary(Of String, String)
                addtoinventory.Add("action", "getbatchdetail")
                addtoinventory.Add("batchid", batchId)
                Dim request As New Request()
                Dim req As New Dictionary(Of String, String)
                req = request.RequestData(addtoinventory)

                Dim web As New Web()
                Dim res As String

                res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)


                jsonres.sucess = True
                jsonres.msg = "sucess!"
                jsonres.json = res
                Return jsonres

            End If

        End If

    End Function

    ''' <summary>
    ''' keywords must carry "action" set to GetProductInfo, as getLocalItemInfoBySku and getItems
    ''' do, because the reply is read from that section. Returns the section JObject, whose data
    ''' holds the product rows. On either failure a message is shown and the function ends returning
    ''' Nothing.
    ''' </summary>
    Public Function GetProductInfo(keywords As Dictionary(Of String, String))


        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(keywords)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        If list("status") = True Then
            If (list("data").item("GetProductInfo")("status") = True) Then
                Dim json As Object = list("data").item("GetProductInfo")
                Return json
            Else
                MsgBox(list("data").item("GetProductInfo")("msg").ToString, MsgBoxStyle.Critical)
            End If
        Else
            MsgBox(list.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If

    End Function

    ''' <summary>
    ''' Looks up products by sku through GetProductInfo and converts the section's data array to a
    ''' DataTable. The skus string is sent as a single sku parameter.
    ''' </summary>
    Public Function getLocalItemInfoBySku(ByVal skus As String)
        Dim getproduct As New Dictionary(Of String, String)
        getproduct.Add("action", "GetProductInfo")
        getproduct.Add("sku", skus)
        Dim serivce As New callaliaRequest
        Dim json As Object = serivce.GetProductInfo(getproduct)

        Dim dtable As DataTable = JsonConvert.DeserializeObject(Of DataTable)(json("data").ToString)
        Return dtable
    End Function

    ''' <summary>
    ''' Works like getLocalItemInfoBySku but with a caller-chosen field name: type "upc" and keyword
    ''' "X" send upc=X.
    ''' </summary>
    Public Function getItems(ByVal type As String, ByVal keyword As String)
        Dim getproduct As New Dictionary(Of String, String)
        getproduct.Add("action", "GetProductInfo")
        getproduct.Add(type, keyword)
        Dim serivce As New callaliaRequest
        Dim json As Object = serivce.GetProductInfo(getproduct)

        Dim dtable As DataTable = JsonConvert.DeserializeObject(Of DataTable)(json("data").ToString)
        Return dtable
    End Function

    ''' <summary>
    ''' keywords must request the getOrders action, and that section is returned as JSON text in a
    ''' Getresponse. On a transport failure the method shows the message and returns the Boolean
    ''' False instead of a Getresponse. Because the return is untyped Object, callers can receive
    ''' either.
    ''' </summary>
    Public Function GetOrderList(keywords As Dictionary(Of String, String))

        Dim req As Dictionary(Of String, String)
        Dim res As New Getresponse

        Dim request As New Request()
        req = request.RequestData(keywords)

        Dim web As New Web()
        Dim response As String
        response = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        If web.getResStatus = False Then
            MsgBox(response, MsgBoxStyle.Critical)
            Return False
        End If
        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(response), JObject)

        If list("status") = True Then

            If (list("data").item("getOrders")("status") = True) Then
                res.status = True
                ' The whole getOrders section is kept as text, including its own status and msg,
                ' not just its data.
                res.data = list("data").item("getOrders").ToString


            Else
                res.status = False
                res.data = ""
                res.msg = list("data").item("getOrders").item("msg")
            End If
        Else
            res.status = False
            res.data = ""
            res.msg = list.item("msg")
        End If

        Return res

    End Function

    ''' <summary>
    ''' Runs the caller's action dictionary and returns the DeleteUnusephotos section's data as JSON
    ''' text. When either status is False, no text is returned.
    ''' </summary>
    Public Function DeleteUnusephotos(keywords As Dictionary(Of String, String)) As String

        Dim request As New Request()
        Dim req As Dictionary(Of String, String)
        req = request.RequestData(keywords)

        Dim web As New Web()
        Dim res As String

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        If list("status") = True Then
            If (list("data").item("DeleteUnusephotos")("status") = True) Then
                Dim json As String = list("data").item("DeleteUnusephotos").item("data").ToString
                Return json
            End If
        Else
            MsgBox(list.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If

    End Function

    ''' <summary>
    ''' Same unwrap as DeleteUnusephotos, for the getPbAuth section, returning its data as text. A
    ''' failed section shows no message and returns Nothing.
    ''' </summary>
    Public Function getPbAuth(keywords As Dictionary(Of String, String))

        Dim res As String
        Dim web As New Web()
        Dim request As New Request()
        Dim req As New Dictionary(Of String, String)
        req = request.RequestData(keywords)

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Dim list As New Object
        list = CType(JsonConvert.DeserializeObject(res), JObject)

        If list("status") = True Then
            If (list("data").item("getPbAuth")("status") = True) Then
                Dim json As String = list("data").item("getPbAuth").item("data").ToString
                Return json
            End If
        Else
            MsgBox(list.item("msg") & "Serious Error", MsgBoxStyle.Critical)
        End If


    End Function

    ''' <summary>
    ''' Copies shippingAddress fields into the request under the same names and sends a
    ''' validateAddress action. The Getresponse from sendRequest is returned unchanged, so data is
    ''' the validateAddress section as JSON text.
    ''' </summary>
    Public Function validateAddress(address As shippingAddress) As Getresponse

        Dim keywords As New Dictionary(Of String, String)
        keywords.Add("action", "validateAddress")
        keywords.Add("addressLine1", address.addressLine1)
        keywords.Add("addressLine2", address.addressLine2)
        keywords.Add("cityTown", address.cityTown)
        keywords.Add("stateProvince", address.stateProvince)
        keywords.Add("postalCode", address.postalCode)
        keywords.Add("countryCode", address.countryCode)
        keywords.Add("company", address.company)
        keywords.Add("name", address.name)
        keywords.Add("phone", address.phone)
        keywords.Add("email", address.email)

        Dim value As New callaliaRequest.Getresponse
        value = sendRequest(keywords, "validateAddress")

        Return value

    End Function

    ''' <summary>
    ''' Address fields used by validateAddress; all are strings except isResidential.
    ''' </summary>
    Public Structure shippingAddress
        Dim addressLine1 As String
        Dim addressLine2 As String
        Dim cityTown As String
        Dim stateProvince As String
        Dim postalCode As String
        Dim countryCode As String
        Dim company As String
        Dim name As String
        Dim phone As String
        Dim email As String
        Dim isResidential As Integer
    End Structure

    ''' <summary>
    ''' orderId is sent as orderIds, one string value for the orderDetail action, and the
    ''' orderDetail section comes back in data.
    ''' </summary>
    Public Function orderProcess(orderId As String) As Getresponse

        Dim keywords As New Dictionary(Of String, String)
        keywords.Add("action", "orderDetail")
        keywords.Add("orderIds", orderId)

        Dim value As New callaliaRequest.Getresponse
        value = sendRequest(keywords, "orderDetail")

        Return value

    End Function

    ''' <summary>
    ''' Shared post-and-unwrap helper. keywords must include the "action" entry, and action names
    ''' the section to extract from data. Success gives status True, the server msg, and data set to
    ''' that section's JSON text. A server-reported failure gives status False with the whole data
    ''' node and errorCode. A reply that is not a JSON object ends in the outer catch, which puts
    ''' the raw reply in msg.
    ''' </summary>
    Public Function sendRequest(keywords As Dictionary(Of String, String), action As String) As Getresponse

        Dim res As String
        Dim web As New Web()
        Dim request As New Request()
        Dim req As New Dictionary(Of String, String)
        req = request.RequestData(keywords)

        res = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Try
            Dim list As New Object
            ' If res is plain text, HTML or a JSON array, deserialising or the cast to JObject
            ' throws, and the outer catch builds the "invalid Json String" response.
            list = CType(JsonConvert.DeserializeObject(res), JObject)

            If list("status") = True Then

                ' If data or the action's section is missing, item(action) is Nothing and ToString
                ' throws. This catch swallows that exception, so the method ends with a default
                ' Getresponse: status False, with msg and data left as Nothing.
                Try
                    Dim daata As New callaliaRequest.Getresponse
                    daata.status = True
                    daata.msg = list.item("msg").ToString
                    daata.data = list("data").item(action).ToString

                    Return daata
                Catch ex As Exception

                End Try

            Else
                Dim daata As New callaliaRequest.Getresponse
                daata.status = False
                daata.msg = list.item("msg").ToString
                daata.data = list("data").ToString
                ' Failure replies must include errorCode. If it is absent, ToString on Nothing
                ' throws and the outer catch reports the reply as invalid JSON instead.
                daata.errorCode = list("errorCode").ToString
                Return daata
            End If
        Catch ex As Exception
            Dim daata As New callaliaRequest.Getresponse
            daata.status = False
            ' vbCr puts the raw server text on its own line after the label when the message is
            ' shown.
            daata.msg = "invalid Json String:" & vbCr & res
            daata.data = ""
            daata.errorCode = ""
            Return daata
        End Try


    End Function


End Class
