' Stand-in for the event arguments of DevExpress.XtraGrid views and DevExpress.Data (DevExpress WinForms suite).

Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.Data

    Public Class SelectionChangedEventArgs
        Inherits EventArgs

        Public Sub New()
            Me.New(System.ComponentModel.CollectionChangeAction.Refresh, DevExpress.XtraGrid.GridControl.InvalidRowHandle)
        End Sub

        Public Sub New(action As System.ComponentModel.CollectionChangeAction, controllerRow As Integer)
            Me.Action = action
            Me.ControllerRow = controllerRow
        End Sub

        Public ReadOnly Property Action As System.ComponentModel.CollectionChangeAction
        Public ReadOnly Property ControllerRow As Integer
    End Class

    Public Delegate Sub SelectionChangedEventHandler(sender As Object, e As SelectionChangedEventArgs)
End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub

        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class

    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevFocusedColumn As GridColumn, focusedColumn As GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn
            Me.FocusedColumn = focusedColumn
        End Sub

        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
    End Class

    Public Delegate Sub FocusedColumnChangedEventHandler(sender As Object, e As FocusedColumnChangedEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    Public Class RowFilterEventArgs
        Inherits EventArgs

        Public Sub New(listSourceRow As Integer, visible As Boolean)
            Me.ListSourceRow = listSourceRow
            Me.Visible = visible
        End Sub

        Public ReadOnly Property ListSourceRow As Integer
        Public Property Visible As Boolean
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub RowFilterEventHandler(sender As Object, e As RowFilterEventArgs)

    Public Class CustomColumnDataEventArgs
        Inherits EventArgs

        Public Sub New(column As GridColumn, listSourceRowIndex As Integer, value As Object, isGetData As Boolean, row As Object)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Value = value
            Me.IsGetData = isGetData
            Me.Row = row
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public Property Value As Object
        Public ReadOnly Property IsGetData As Boolean
        Public ReadOnly Property Row As Object

        Public ReadOnly Property IsSetData As Boolean
            Get
                Return Not IsGetData
            End Get
        End Property
    End Class

    Public Delegate Sub CustomColumnDataEventHandler(sender As Object, e As CustomColumnDataEventArgs)

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs

        Public Sub New(column As GridColumn, listSourceRowIndex As Integer, value As Object, displayText As String)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Value = value
            Me.DisplayText = displayText
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class

    Public Delegate Sub CustomColumnDisplayTextEventHandler(sender As Object, e As CustomColumnDisplayTextEventArgs)

    Public Class RowObjectEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class

    Public Delegate Sub RowObjectEventHandler(sender As Object, e As RowObjectEventArgs)

    Public Class ValidateRowEventArgs
        Inherits RowObjectEventArgs

        Public Sub New(rowHandle As Integer, row As Object)
            MyBase.New(rowHandle, row)
        End Sub

        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

    Public Delegate Sub ValidateRowEventHandler(sender As Object, e As ValidateRowEventArgs)

    Public Class ColumnEventArgs
        Inherits EventArgs

        Public Sub New(column As GridColumn)
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As GridColumn
    End Class

    Public Delegate Sub ColumnEventHandler(sender As Object, e As ColumnEventArgs)

    ''' <summary>A cell of a row: its handle, column and value.</summary>
    Public Class CustomRowCellEventArgs
        Inherits EventArgs

        Private ReadOnly _view As ColumnView

        Public Sub New(rowHandle As Integer, column As GridColumn)
            Me.RowHandle = rowHandle
            Me.Column = column
            If column IsNot Nothing Then _view = column.View
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn

        Public ReadOnly Property CellValue As Object
            Get
                If _view Is Nothing Then Return Nothing
                Return _view.GetRowCellValue(RowHandle, Column)
            End Get
        End Property
    End Class

    ''' <summary>Arguments of the CustomDraw* events: draw on Graphics within Bounds and set Handled, or change
    ''' the appearance and let the grid draw.</summary>
    Public Class CustomDrawEventArgs
        Inherits EventArgs

        Friend DefaultDrawAction As Action

        Public Sub New(graphics As Graphics, bounds As Rectangle, appearance As DevExpress.Utils.AppearanceObject)
            Me.Graphics = graphics
            Me.Bounds = bounds
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public Property Handled As Boolean

        ''' <summary>Draws the element the usual way now (then Handled is set).</summary>
        Public Sub DefaultDraw()
            ' Nothing is drawn here unless DefaultDrawAction has been set, yet Handled still
            ' becomes True, so a handler that calls DefaultDraw may leave its element blank in
            ' this stub. In DevExpress, DefaultDraw paints the element with the grid's own painter
            ' and then marks the event handled.
            DefaultDrawAction?.Invoke()
            Handled = True
        End Sub
    End Class

    Public Class RowCellCustomDrawEventArgs
        Inherits CustomDrawEventArgs

        Public Sub New(graphics As Graphics, bounds As Rectangle, appearance As DevExpress.Utils.AppearanceObject, rowHandle As Integer,
                       column As GridColumn, cellValue As Object, displayText As String, cell As Object)
            MyBase.New(graphics, bounds, appearance)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.DisplayText = displayText
            Me.Cell = cell
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property DisplayText As String
        ''' <summary>The cell's view info (a GridCellInfo).</summary>
        Public ReadOnly Property Cell As Object
    End Class

    Public Delegate Sub RowCellCustomDrawEventHandler(sender As Object, e As RowCellCustomDrawEventArgs)
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class RowClickEventArgs
        Inherits DevExpress.Utils.DXMouseEventArgs

        Public Sub New(me2 As MouseEventArgs, rowHandle As Integer, hitInfo As ViewInfo.GridHitInfo)
            MyBase.New(me2.Button, me2.Clicks, me2.X, me2.Y, me2.Delta)
            Me.RowHandle = rowHandle
            Me.HitInfo = hitInfo
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property HitInfo As ViewInfo.GridHitInfo
    End Class

    Public Delegate Sub RowClickEventHandler(sender As Object, e As RowClickEventArgs)

    Public Class RowCellClickEventArgs
        Inherits RowClickEventArgs

        Public Sub New(me2 As MouseEventArgs, rowHandle As Integer, column As GridColumn, cellValue As Object, hitInfo As ViewInfo.GridHitInfo)
            MyBase.New(me2, rowHandle, hitInfo)
            Me.Column = column
            Me.CellValue = cellValue
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
    End Class

    Public Delegate Sub RowCellClickEventHandler(sender As Object, e As RowCellClickEventArgs)

    Public Class RowStyleEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, appearance As DevExpress.Utils.AppearanceObject, state As ViewInfo.GridRowCellState)
            Me.RowHandle = rowHandle
            Me.Appearance = appearance
            Me.State = state
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public ReadOnly Property State As ViewInfo.GridRowCellState
        ''' <summary>True: the colours apply to the focused and selected row too.</summary>
        Public Property HighPriority As Boolean
    End Class

    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)

    Public Class RowCellStyleEventArgs
        Inherits DevExpress.XtraGrid.Views.Base.CustomRowCellEventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, state As ViewInfo.GridRowCellState, appearance As DevExpress.Utils.AppearanceObject)
            MyBase.New(rowHandle, column)
            Me.State = state
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property State As ViewInfo.GridRowCellState
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
    End Class

    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)

    Public Class CustomRowCellEditEventArgs
        Inherits DevExpress.XtraGrid.Views.Base.CustomRowCellEventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, repositoryItem As DevExpress.XtraEditors.Repository.RepositoryItem)
            MyBase.New(rowHandle, column)
            Me.RepositoryItem = repositoryItem
        End Sub

        Public Property RepositoryItem As DevExpress.XtraEditors.Repository.RepositoryItem
    End Class

    Public Delegate Sub CustomRowCellEditEventHandler(sender As Object, e As CustomRowCellEditEventArgs)

    Public Enum GridMenuType
        User
        Summary
        Column
        Group
        Row
        AutoFilter
    End Enum

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs

        Public Sub New(menuType As GridMenuType, hitInfo As ViewInfo.GridHitInfo, point As Point)
            Me.MenuType = menuType
            Me.HitInfo = hitInfo
            Me.Point = point
        End Sub

        Public ReadOnly Property MenuType As GridMenuType
        Public ReadOnly Property HitInfo As ViewInfo.GridHitInfo
        Public ReadOnly Property Point As Point
        ''' <summary>False: no menu is shown.</summary>
        Public Property Allow As Boolean = True
        Public Property Menu As Object
    End Class

    Public Delegate Sub PopupMenuShowingEventHandler(sender As Object, e As PopupMenuShowingEventArgs)

    Public Class CellMergeEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle1 As Integer, rowHandle2 As Integer, column As GridColumn, cellValue1 As Object, cellValue2 As Object)
            Me.RowHandle1 = rowHandle1
            Me.RowHandle2 = rowHandle2
            Me.Column = column
            Me.CellValue1 = cellValue1
            Me.CellValue2 = cellValue2
        End Sub

        Public ReadOnly Property RowHandle1 As Integer
        Public ReadOnly Property RowHandle2 As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue1 As Object
        Public ReadOnly Property CellValue2 As Object
        Public Property Merge As Boolean
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub CellMergeEventHandler(sender As Object, e As CellMergeEventArgs)

    Public Class IndicatorObjectInfoArgs
        Public Property DisplayText As String = ""
        Public Property ImageIndex As Integer = -1
        Public Property Bounds As Rectangle
    End Class

    Public Class RowIndicatorCustomDrawEventArgs
        Inherits DevExpress.XtraGrid.Views.Base.CustomDrawEventArgs

        Public Sub New(graphics As Graphics, bounds As Rectangle, appearance As DevExpress.Utils.AppearanceObject, rowHandle As Integer)
            MyBase.New(graphics, bounds, appearance)
            Me.RowHandle = rowHandle
            Info.Bounds = bounds
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Info As New IndicatorObjectInfoArgs
    End Class

    Public Delegate Sub RowIndicatorCustomDrawEventHandler(sender As Object, e As RowIndicatorCustomDrawEventArgs)

    Public Class InitNewRowEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle As Integer
    End Class

    Public Delegate Sub InitNewRowEventHandler(sender As Object, e As InitNewRowEventArgs)

    Public Class EditFormValidateEditorEventArgs
        Inherits DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs

        Public Sub New(column As GridColumn, value As Object)
            MyBase.New(value)
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As GridColumn
    End Class
End Namespace
