Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.OleDb
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BatchItemsEntry
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ExportExcelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents poIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' This field starts as an empty table, so Refresh can clear its rows before the first search
    ''' assigns the table the server returns.
    ''' </summary>
    Private BatchListDt As New DataTable
    ''' <summary>
    ''' This field starts as Nothing, not as an empty string, and stays that way until a value is
    ''' assigned.
    ''' </summary>
    Private BatchId As String

    ''' <summary>
    ''' Visual Basic initialises Integer fields to 0, so page and MaxPage are both 0 until first
    ''' assigned. Any arithmetic or comparison on them must treat 0 as a possible value.
    ''' </summary>
    Private page As Integer
    Private MaxPage As Integer
    ''' <summary>
    ''' This field is a separate table from BatchListDt. It starts as an empty table, which
    ''' Entry_Shown gives its columns.
    ''' </summary>
    Private EntryItemDt As New DataTable

End Class
