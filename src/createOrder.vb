' Declares the controls and state fields of a DevExpress order-entry form, covering shipping fee,
' payment method, local pickup, receipt printing, discount reset, rounding, terminal test and
' line-item inputs.
Imports CallaLia.ConstStr

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class createOrder
    Inherits DevExpress.XtraEditors.XtraForm

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods attach to these controls with Handles clauses, and assigning a
    ''' different control to the field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents shippingFeeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents localPickCheck As CheckBox
    Friend WithEvents printReceiptCb As CheckBox
    Friend WithEvents resetDisBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RoundSaleBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label22 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents subTotalTxt As Label
    Friend WithEvents Label27 As Label
    ''' <summary>
    ''' The new order id is shown in a LinkLabel, so it can raise click events rather than only
    ''' displaying text.
    ''' </summary>
    Friend WithEvents newOrderIdTxt As LinkLabel
    Friend WithEvents OutputExcelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label4 As Label
    Friend WithEvents paymentMethodCb As ComboBox
    Friend WithEvents paymentTryAgainBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents stripConfirmBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents testTerminalBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents addALLProductsBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lineItemIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As Label

    Private aInfos As amazonOrderInfo
    ''' <summary>
    ''' Dim at class level makes these fields Private, and reference fields like this one stay
    ''' Nothing until assigned.
    ''' </summary>
    Dim storeList As DataTable

    Dim TotalOrderPrice As Double
    Dim orderIdNew As String


    Dim awaitOrderNumber As String
    ''' <summary>
    ''' Only this field is Public, so code outside the form can set the related order id directly.
    ''' </summary>
    Public relatedOrderId As String

    Dim errmsg As String
End Class
