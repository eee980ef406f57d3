' Declares one part of a partial DevExpress XtraForm class: the form's controls and a few private
' string and thread fields, with no logic of its own. Each control is a Friend WithEvents field,
' so Handles clauses anywhere in the class can bind to its events, and other code in the same
' assembly can reach it. The Imports here apply only to this file, because Visual Basic scopes
' Imports per source file.
Imports System.Threading
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft.Json
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class returnManage
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' If a WithEvents field is reassigned at run time, its Handles-bound handlers detach from the
    ''' old control and attach to the new one, so swapping a control keeps its event wiring.
    ''' </summary>
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents hTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lenTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents wTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents carrierNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents shippingPriceTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents msgTransBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents comentTranBtn As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' This GroupBox and the TextBox below it come from Windows Forms rather than DevExpress, so
    ''' their properties and events follow the System.Windows.Forms API.
    ''' </summary>
    Friend WithEvents labelPnl As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents labelOrderIdTxt As System.Windows.Forms.TextBox
    Friend WithEvents loadLabelBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents caseIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents refundDetailGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents refundDetail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OrderViewer1 As orderViewer
    Friend WithEvents itemTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an in-place editor that grid columns point at, so one instance can
    ''' serve several columns, and changing it affects every column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents returnTypeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents typettt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImageUploader1 As imageUploader
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents saveFlagBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlagNote1 As flagNote
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents returnCtTxt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents getListBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents resetBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents viewCaseBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents esclateReturnReasonCb As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' ContextMenuStrip and ToolStripMenuItem are unqualified and resolve through the
    ''' System.Windows.Forms import at the top of this file.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ViewPDFToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' A class-level Dim declares a Private field, visible across every partial part of
    ''' returnManage, and each string field starts as Nothing until code assigns it.
    ''' </summary>
    Dim messageId As String
    Dim currentReturnId As String
    ''' <summary>
    ''' The count is held as a String, so it must be converted before any arithmetic, and it starts
    ''' as Nothing rather than zero.
    ''' </summary>
    Dim returnCount As String
    ''' <summary>
    ''' This field only holds a reference. Assigning a new thread does not stop one already running,
    ''' and Windows Forms controls must be updated from the UI thread, for example through Invoke.
    ''' </summary>
    Dim Thread1 As System.Threading.Thread

    ''' <summary>
    ''' As an instance field, this value lasts across calls on the same form until it is
    ''' overwritten.
    ''' </summary>
    Dim orderIdString As String

End Class
