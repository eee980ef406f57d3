' Declares part of a DevExpress XtraForm, holding designer fields for a dock container, a skuInfo
' control and a grid column, plus private per-instance counters and an AddColorItemToProduct
' reference.
Imports System.ComponentModel
Imports DevExpress.XtraBars.Ribbon
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductList
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SkuInfo1 As skuInfo
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Integer fields start at zero until assigned.
    ''' </summary>
    Private PageCount As Integer
    Private TotalRecordCount As Integer
    Private ProductCount As Integer
    Private  addcolorForm As AddColorItemToProduct

End Class
