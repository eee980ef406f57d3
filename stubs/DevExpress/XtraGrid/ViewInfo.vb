' Stand-in for DevExpress.XtraGrid.Views.Grid.ViewInfo (DevExpress WinForms suite): where a point falls in a grid
' (CalcHitInfo) and the information about a cell being drawn.

Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    Public Enum GridHitTest
        None
        EmptyRow
        Row
        RowCell
        RowIndicator
        RowEdge
        RowPreview
        RowDetail
        RowGroupButton
        GroupPanel
        GroupPanelColumn
        Column
        ColumnEdge
        ColumnButton
        ColumnPanel
        ColumnFilterButton
        Footer
        RowFooter
        FilterPanel
        HScrollBar
        VScrollBar
        MasterTabPageHeader
        CellButton
        RowGroupCheckSelector
    End Enum

    <Flags>
    Public Enum GridRowCellState
        [Default] = 0
        Focused = 1
        Selected = 2
        FocusedCell = 4
        FocusedAndGridFocused = 8
        GridFocused = 16
        Dirty = 32
        Hot = 64
        Pressed = 128
        Even = 256
        Odd = 512
    End Enum

    ''' <summary>What is under a point of the grid: a row (RowHandle), a cell (Column), a header...</summary>
    Public Class GridHitInfo
        Public Property HitPoint As Point
        Public Property HitTest As GridHitTest = GridHitTest.None
        Public Property RowHandle As Integer = DevExpress.XtraGrid.GridControl.InvalidRowHandle
        Public Property Column As GridColumn
        Public Property View As DevExpress.XtraGrid.Views.Base.BaseView

        Public ReadOnly Property InRow As Boolean
            Get
                Return HitTest = GridHitTest.RowCell OrElse HitTest = GridHitTest.RowIndicator OrElse HitTest = GridHitTest.Row OrElse
                       HitTest = GridHitTest.RowEdge OrElse HitTest = GridHitTest.RowPreview OrElse HitTest = GridHitTest.CellButton
            End Get
        End Property

        Public ReadOnly Property InRowCell As Boolean
            Get
                Return HitTest = GridHitTest.RowCell OrElse HitTest = GridHitTest.CellButton
            End Get
        End Property

        Public ReadOnly Property InDataRow As Boolean
            Get
                Return InRow AndAlso RowHandle >= 0
            End Get
        End Property

        Public ReadOnly Property InGroupRow As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property InColumn As Boolean
            Get
                Return HitTest = GridHitTest.Column OrElse HitTest = GridHitTest.ColumnEdge OrElse HitTest = GridHitTest.ColumnFilterButton
            End Get
        End Property

        Public ReadOnly Property InColumnPanel As Boolean
            Get
                Return InColumn OrElse HitTest = GridHitTest.ColumnPanel OrElse HitTest = GridHitTest.ColumnButton
            End Get
        End Property

        Public ReadOnly Property InGroupPanel As Boolean
            Get
                Return HitTest = GridHitTest.GroupPanel OrElse HitTest = GridHitTest.GroupPanelColumn
            End Get
        End Property

        Public ReadOnly Property InFooter As Boolean
            Get
                Return HitTest = GridHitTest.Footer
            End Get
        End Property

        Public ReadOnly Property InFilterPanel As Boolean
            Get
                Return HitTest = GridHitTest.FilterPanel
            End Get
        End Property

        Public ReadOnly Property IsValid As Boolean
            Get
                Return HitTest <> GridHitTest.None
            End Get
        End Property
    End Class

    ''' <summary>A cell being drawn: its row, column, value, bounds and the view info of its editor.</summary>
    Public Class GridCellInfo
        Public Sub New(rowHandle As Integer, column As GridColumn, bounds As Rectangle, cellValue As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Bounds = bounds
            Me.CellValue = cellValue
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public Property Bounds As Rectangle
        Public Property CellValue As Object
        Public Property State As GridRowCellState
        Public Property ViewInfo As DevExpress.XtraEditors.ViewInfo.BaseEditViewInfo

        Public ReadOnly Property CellValueRect As Rectangle
            Get
                Return Bounds
            End Get
        End Property
    End Class
End Namespace
