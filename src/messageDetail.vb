' Declares a DevExpress XtraForm whose fields hold references to its controls: buttons, memo and
' text editors, a search lookup with its grid view and columns, paging buttons and labels, a
' docked panel, a web browser and an image collection. It also holds a few string and integer
' fields for per-instance state. Because the controls are declared WithEvents, handler methods can
' attach to them with Handles clauses.
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class messageDetail
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods subscribe to a control's events with Handles clauses, and assigning
    ''' a new instance to one of these fields moves those subscriptions to the new control.
    ''' </summary>
    Friend WithEvents noteSubmitBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents addnoteTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents noteOrderIdList As CheckedListBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents quickReplySl As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemMemoEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents manageQrBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents templateRBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents WebBrowser1 As Windows.Forms.WebBrowser
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents singleMarkBtn As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The page size comes from a TextEdit, so it arrives as text and must be converted to a number
    ''' before it can size a page.
    ''' </summary>
    Friend WithEvents TxtPageSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnLast As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PageStr As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPre As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnFirst As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents unreadBtn As CheckBox
    Friend WithEvents skuInfoPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer3 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SkuInfo1 As skuInfo
    Friend WithEvents transBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents OrderViewer1 As orderViewer

    ''' <summary>
    ''' These fields are Public, so code outside the class can read and set them. As Strings they
    ''' stay Nothing until assigned, so any reader must allow for that.
    ''' </summary>
    Public messageId, platform, buyerUserName, storeId As String
    ''' <summary>
    ''' Dim at class level makes these fields Private to the class. Both start as Nothing until
    ''' something assigns them.
    ''' </summary>
    Dim RecipientID, senderId As String

    ''' <summary>
    ''' This field is Private and starts at 0 until assigned, so any division or page count that
    ''' uses it must handle the zero case.
    ''' </summary>
    Dim PageCount As Integer
End Class
