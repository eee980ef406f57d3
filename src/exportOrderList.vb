' Declares the fields for the controls of a DevExpress XtraForm: grid columns and a memo editor,
' two dock panels each with a control container, text editors, buttons, labels, a combo box, a
' check box, a context menu with two items, and one integer field. The class is Partial, so other
' declarations of the same class can build these controls and handle their events through these
' fields. The DesignerGenerated attribute marks the class as Windows Forms designer code, so the
' designer may regenerate these declarations.
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class exportOrderList
    Inherits DevExpress.XtraEditors.XtraForm

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field is Friend WithEvents, so code in the same assembly can reach the control, and
    ''' methods can attach to its events with Handles clauses; assigning a new object to a field
    ''' moves those handlers to that object.
    ''' </summary>
    Friend WithEvents RepositoryItemMemoEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents customReportBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents customIdCardId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ccTax As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' IdCardSearch and addItem are DockPanel controls; a DevExpress dock panel shows its content
    ''' through a ControlContainer, which is why each panel has a matching ControlContainer field.
    ''' </summary>
    Friend WithEvents IdCardSearch As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer2 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents idCardGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents isReporctCb As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 删除改行ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents weightCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents subBC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents subCC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TaxAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents deleteReportBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents addItem As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer3 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents addItemBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents addItemQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents addItemSkuTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents 增加商品ToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' At class level, Dim makes pagesize a private instance field; it holds 0 until some code
    ''' assigns it.
    ''' </summary>
    Dim pagesize As Integer

End Class
