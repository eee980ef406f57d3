' Declares the form's controls and the private fields that hold its working state: a refresh
' button, a shipment tab, an order-log tab with a grid and its columns, a layout panel, a warning
' label and an auto-print check box; WithEvents lets handlers attach to each control through
' Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class scanPrint
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents refrehshOrderBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents shipmentTc As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents shipmentPg As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents OrderShipment1 As orderShipment
    Friend WithEvents orderLogPg As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents orderLogGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView7 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents orderIdGv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ctGv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn65 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn66 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents operatorGC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Cases1 As cases
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents requoreWarningLabel As Label
    Friend WithEvents autoPrintCb As CheckBox
    Friend WithEvents GridColumn67 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Class-level Dim fields are Private. Until assigned, the strings and DataTables are Nothing,
    ''' weight and PageCount are zero, and showErroRow is False.
    ''' </summary>
    Dim lastKeyword As String
    Dim tempCode As String
    ''' <summary>
    ''' An unassigned Date holds DateTime.MinValue, so any comparison made before assignment sees
    ''' the earliest possible date.
    ''' </summary>
    Dim exitTime As Date
    Dim MainOrderId As String
    Dim availabelServiceList As DataTable
    Dim currentOrderId As String
    Dim orderLogsDt As DataTable
    Dim weight As Double
    Dim reportOidRange As String
    Dim carrierList As DataTable
    Dim StoreName As String

    Dim ThisStoreName As String
    ''' <summary>
    ''' Only a reference to a thread is kept here; this declaration does not start one.
    ''' </summary>
    Dim BulkPrintThread As Threading.Thread
    Dim PageCount As Integer
    Dim showErroRow As Boolean

End Class
