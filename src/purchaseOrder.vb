' Declares the controls of a DevExpress XtraForm and a few private and public state fields, as one
' part of a designer-generated partial class. The controls fall into three group panels of text,
' memo and date editors, two search-lookup pickers with their own popup grid views, two data
' grids, three buttons and a WinForms context menu. Every control field is declared WithEvents, so
' a method in any part of the class can handle its events with a Handles clause. The state fields
' carry values between event handlers for the life of the form instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class purchaseOrder
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Designer container for components that must be disposed with the form; like every reference
    ''' field here it is Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach these controls directly, not only this
    ''' form.
    ''' </summary>
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents poIdText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents operatorTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents poNumberTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents poDateDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents vNoteTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents vPhoneTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents venderAddrTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents repNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A SearchLookUpEdit shows its choices in a popup grid, here the GridView declared on the next
    ''' line; the three GridColumn fields after it are typed only, and these declarations do not
    ''' attach them to any view.
    ''' </summary>
    Friend WithEvents vendorSearch As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EnName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CnName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A second search-lookup picker, paired the same way with GridView1 and GridColumn1 to
    ''' GridColumn3.
    ''' </summary>
    Friend WithEvents SearchLookUpEdit1 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rAddrTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each GridControl displays through a GridView, so oGoodsDgv pairs with GridView2 and
    ''' shipmentDgv with GridView3.
    ''' </summary>
    Friend WithEvents oGoodsDgv As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents shipmentDgv As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are in-place editors that grid columns can use to show or edit cell values,
    ''' such as pictures or multi-line text.
    ''' </summary>
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents creteTime As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vcompanyTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents wangwangBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents importFromAli As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    ''' <summary>
    ''' The context menu and its two items are standard WinForms types rather than DevExpress ones.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' A Dim at class level makes a Private field; this Integer starts at 0 until code assigns it.
    ''' </summary>
    Dim vendorId As Integer
    ''' <summary>
    ''' Private DataTable reference, Nothing until created or assigned, so code must check it before
    ''' reading rows.
    ''' </summary>
    Dim orderNoteDt As DataTable
    ''' <summary>
    ''' Public String field, so code outside the form can set it before or after showing the form;
    ''' it starts as Nothing, not an empty string.
    ''' </summary>
    Public poid As String
    Dim itemSIdStr As String
    Dim splitItemId As String
    ''' <summary>
    ''' Also public and Nothing by default, so any reader must handle the case where no caller set
    ''' it.
    ''' </summary>
    Public Formmodel As String
    Dim verifyRefNum As String

End Class
