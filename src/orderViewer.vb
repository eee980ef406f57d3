' Declares the controls and state fields of an order-viewing DevExpress user control, as the
' designer half of a partial class. The Friend WithEvents controls let any part of the class
' attach event handlers with Handles clauses. The Private DataTables and string fields hold
' per-order data so that it persists across calls on the same instance.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports SellerCloudRestClient
Imports DevExpress.Spreadsheet

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class orderViewer
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SplitMainOrderIDTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents refreshBtn As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Each DockPanel here is declared next to a ControlContainer and one custom CallaLia control,
    ''' in the same order for all four panels.
    ''' </summary>
    Friend WithEvents cancelPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer4 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents OrderCancellationRequest1 As CallaLia.orderCancellationRequest
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents SkuInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents skuInfoPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer5 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SkuInfo1 As CallaLia.skuInfo
    Friend WithEvents explorerPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer6 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents Explorer1 As CallaLia.explorer
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents OrderFile1 As CallaLia.orderFile
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ListBoxControl rather than a TextEdit, so it can list several entries at once.
    ''' </summary>
    Friend WithEvents orderListTxt As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents Cases1 As CallaLia.cases
    Friend WithEvents holdOrderPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer7 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents HoldOrder1 As CallaLia.holdOrder
    Friend WithEvents holdTxt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pReadyBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OrderShipment1 As CallaLia.orderShipment
    Friend WithEvents deleteBtn As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Instance fields, so the error text and the count persist between calls on the same control.
    ''' </summary>
    Private errMsg As String
    Private MsgCount As Integer

    ''' <summary>
    ''' One declaration gives all four DataTables Private scope; each starts as Nothing until
    ''' assigned.
    ''' </summary>
    Private orderGoodsDt, shipmentsDt, sellerNotesDt, orderLogsDt As DataTable
    ''' <summary>
    ''' A Dim at class level is Private in Visual Basic, matching the surrounding fields.
    ''' </summary>
    Dim messageId As String
    Private afterSaleDt As DataTable
    Private platformGoodsDt As DataTable
    Private returncaseDt As DataTable
    Private cancellationDt As DataTable
    ''' <summary>
    ''' The array stays Nothing until it is assigned, so its Length cannot be read before then.
    ''' </summary>
    Private orderIdList() As String
    Private parrentForm As System.Windows.Forms.Form


    Private buyerOrdersDt As DataTable
    ''' <summary>
    ''' Despite the plural name, this holds a single String value.
    ''' </summary>
    Private currentOrderIds As String
    Private mainOrderId As String



End Class
