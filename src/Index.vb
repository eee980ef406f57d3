' Designer-generated half of a partial class for the main ribbon window. It declares the ribbon
' pages, page groups and buttons, a document manager with a tabbed view, a grid, a docked
' container and editor repository items. All controls are declared WithEvents, so event handlers
' in the other half of the class can attach with Handles clauses. The closing Dim fields are plain
' state: a message-template table, a scanner list, an error code, references to other forms, a
' timer and two page counters.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Index
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The ribbon that hosts every RibbonPage and RibbonPageGroup below. Buttons appear only when
    ''' their group is added to one of its pages.
    ''' </summary>
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPageCategory1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents AddProductButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ProductListButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Together with TabbedView1, shows child forms as tabs inside this window rather than as
    ''' separate top-level windows.
    ''' </summary>
    Friend WithEvents DocumentManager1 As DevExpress.XtraBars.Docking2010.DocumentManager
    Friend WithEvents TabbedView1 As DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage7 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' DevExpress utility that can capture and apply named layout workspaces for this form's
    ''' controls.
    ''' </summary>
    Friend WithEvents WorkspaceManager1 As DevExpress.Utils.WorkspaceManager
    Friend WithEvents RibbonPage8 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GalleryDropDown1 As DevExpress.XtraBars.Ribbon.GalleryDropDown
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Bar item that builds its menu from the form's docked windows and documents at run time.
    ''' </summary>
    Friend WithEvents BarDockingMenuItem1 As DevExpress.XtraBars.BarDockingMenuItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents zalritorMsgGrid As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' Content area of a dock panel; controls placed here move with the panel when it is docked,
    ''' floated or hidden.
    ''' </summary>
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents Textmessage1 As textmessage
    ''' <summary>
    ''' A standard WinForms ToolStripMenuItem, so it belongs to a ContextMenuStrip or MenuStrip, not
    ''' to the DevExpress bar manager.
    ''' </summary>
    Friend WithEvents ReplyMessage回复信息ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A ribbon item that holds an editor; its value is read through EditValue, and its editor type
    ''' comes from a repository item.
    ''' </summary>
    Friend WithEvents itemIdText As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem87 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Despite its name this is a RibbonPageGroup, a container for items, not a text editor holding
    ''' a value.
    ''' </summary>
    Friend WithEvents ebayItemIdTxt As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents importBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem88 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup50 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    ''' <summary>
    ''' Public, so other forms can read or replace this table directly. It is Nothing until
    ''' something assigns it.
    ''' </summary>
    Public messageTemplate As DataTable
    ''' <summary>
    ''' Dim at class level makes this a private field. The array stays Nothing until assigned, so
    ''' code must check for Nothing before reading Length.
    ''' </summary>
    Dim subcribedScanners() As String
    Private sbErrorCode As Integer
    Dim scanPrintForm As scanPrint
    Dim os As outScan
    Dim orderFrom As order
    Dim labelVerify As labelVerify
    ''' <summary>
    ''' Visual Basic names are case-insensitive, so inside this class this name means this field,
    ''' not the inherited ActiveControl property.
    ''' </summary>
    Dim activeControl As Control
    ''' <summary>
    ''' System.Threading.Timer runs its callback on a thread-pool thread, so any control access from
    ''' that callback must go through Invoke or BeginInvoke.
    ''' </summary>
    Dim taskTimer As System.Threading.Timer
    ''' <summary>
    ''' Both counters start at 0 until code sets them.
    ''' </summary>
    Dim pageId As Integer
    Dim searchPage As Integer
End Class
