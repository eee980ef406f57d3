' Holds the per-instance state of an order form built on a DevExpress XtraForm: data tables for
' order items, fulfillment, search, printing, notes, cancellations, shipping logs, carriers and
' feedback, plus loading flags, image-adjustment values and working file paths. The constructor
' builds the designer controls, and Dispose releases them before handing off to the base form.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices


Imports Cognex.DataMan.SDK
Imports Cognex.DataMan.SDK.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Imports eBay.Service
Imports eBay.Service.Call
Imports eBay.Service.Core
Imports eBay.Service.Core.Sdk
Imports eBay.Service.Core.Soap
Imports Kaliko.ImageLibrary
Imports Microsoft.Win32
Imports NOKOPrinting

Imports VectSharp
Imports DevExpress.XtraPrinting
Imports HtmlAgilityPack

Partial Public Class order
    Inherits DevExpress.XtraEditors.XtraForm

    Implements INotifyPropertyChanged

    'Windows フォーム デザイナーで必要です。

    Dim orderItemsListDt As New DataTable, fulfillListDt As New DataTable, SearchItemDt As New DataTable
    Dim address As New callaliaRequest.shippingAddress
    Dim isloading As Boolean = False
    Dim PrintDt As New DataTable
    Dim orderDt As New DataTable


    ''' <summary>
    ''' Both are public integers starting at 0, so code outside the form can read or set them
    ''' directly.
    ''' </summary>
    Public onHold As Integer = 0
    Public expedite As Integer = 0

    ''' <summary>
    ''' Starts at 1, not 0.
    ''' </summary>
    Dim PageId As Integer = 1
    Dim sellerNoteDt As New DataTable
    Dim customInfoDt As New DataTable
    Dim orderInfoOb As Object = New Object
    Dim cancellationDt As New DataTable

    Dim loadedOrderStatus As Boolean = False
    Dim orgPkg As New ConstStr.orignalPackageInfo
    Dim shippingLog As New DataTable
    Dim carrierList As New DataTable
    Dim forceOpenCarrierList As Boolean = False
    Dim goodArray As New DataTable
    Dim feedbackDt As New DataTable

    Dim currentCustomItemSku As String = ""
    Dim currentOrderItemId As String = ""
    Dim loadSkuImg As Boolean = False
    Dim customImageLoaded As Boolean = False
    Dim buyerRotate As Double = 0
    Dim adjustX As Integer = 0
    Dim adjustY As Integer = 0

    Dim monitorFile As Boolean = False
    Dim editFile As Boolean = False
    ''' <summary>
    ''' These working paths are absolute locations on drive D; moving the working folder means
    ''' editing these literals.
    ''' </summary>
    Dim designerTempFile As String = "D:\dtf\tempPsd.psd"
    Dim editFilePathOld As String = "d:\dtf\tempRevise.tif"
    Dim calculatedYNum As Integer = 0
    Dim ImageIdSelected As Integer = 0


    ''' <summary>
    ''' Forward slashes are accepted as separators by Windows file APIs, so these folders resolve
    ''' like their backslash forms.
    ''' </summary>
    Dim folderPathRemoveBg As String = "d:/dtf/removeBg/"
    Dim folderPickWish As String = "d:/dtf/pickwish/"
    Dim folderPickWishResolution As String = "d:/dtf/pickwishResolution/"
    Dim intialOrderdetail As Boolean = False

    ''' <summary>
    ''' VB runs the field initializers above before this body, so every table and flag exists before
    ''' InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit dispose, while the base dispose
        ' runs in both cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
