' Partial declaration of a DevExpress form that holds the designer-created controls: grid columns,
' memo and text editors, buttons, and a context menu with two items. It also holds one string
' field.
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json.Linq
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class newOrders
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets this class's methods handle these controls' events through Handles clauses,
    ''' and Friend exposes the controls to the rest of the assembly.
    ''' </summary>
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mallAddressTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents enableBtn As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Context menu that owns the two tool strip items declared next.
    ''' </summary>
    Friend WithEvents orderGoodsCms As ContextMenuStrip
    Friend WithEvents 删除ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 增加ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents oldTrack As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents subOrderReset As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' A class-level Dim makes this a private field, and it stays Nothing until some code assigns
    ''' it.
    ''' </summary>
    Dim oldValue As String

End Class
