' Declares the per-form state of a partial form class: data tables, flags and counters that the
' class's other members read and write. It also has a constructor that builds the designer's
' controls, and a Dispose override that frees the component container before handing off to the
' base form.
Imports Kaliko.ImageLibrary
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports System.ComponentModel
Imports System.Net.Http
Imports eBay.Service
Imports PoyntPOSBridge
Imports Newtonsoft.Json.Linq
Imports System.Net.Http.Headers
Imports Cognex.DataMan.SDK
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors.Repository
Imports Cognex.DataMan.SDK.Discovery
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraCharts
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports System.Media
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Partial Public Class scanPrint
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim orderIdListDt As New DataTable
    Dim OrderGoodsDt As New DataTable
    Dim sellerNoteDt As New DataTable
    Dim orderStatusId As Integer = 1
    Public beep As Boolean = True
    Dim loaded As Boolean = False
    Dim orgnalPkg As New orignalPackageInfo
    Dim shipments As New DataTable
    Dim printReport As New DataTable
    Dim s As New speak()
    Dim forceOpenCarrierList As Boolean = False
    Dim goodArray As New DataTable
    Dim TrackNumber As String = ""
    Dim lockPrint As Boolean = False
    Dim PrintDt As New DataTable
    Dim bulkOrderDt As New DataTable
    Dim bulkPanelIsShow As Boolean = False
    Dim carrierDt As New DataTable
    Dim rateDt As New DataTable
    Dim TrackingRequiredCt As Integer = 0
    Dim stopActive As Boolean = False
    Dim PageId As Integer = 1
    ''' <summary>
    ''' Shared means one value is used by every instance of this form, and it starts as True.
    ''' </summary>
    Public Shared showScaleweight As Boolean = True


    Dim feedbackDt As New DataTable
    Dim goodsDt As New DataTable

    ''' <summary>
    ''' InitializeComponent has to run first so that the designer controls exist before any other
    ''' code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call disposes the managed components, and only when the
        ' designer created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on every path.
        MyBase.Dispose(disposing)
    End Sub

End Class
