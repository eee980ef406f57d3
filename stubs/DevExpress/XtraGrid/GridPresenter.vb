' Stand-in for the painting and input handling of DevExpress.XtraGrid views (DevExpress WinForms suite): shows a
' ColumnView in a WinForms DataGridView (virtual mode) and turns the DataGridView's events into the view's events.

Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraGrid

    ''' <summary>The DataGridView a view is shown in.</summary>
    Friend Class GridDataGridView
        Inherits DataGridView

        ''' <summary>
        ''' GridPresenter shows a ColumnView through this DataGridView in virtual mode. Cells read
        ''' their values on demand, with View.Rows mapping a display row to a list index. An edit
        ''' goes back through CellValidating, where ValidatingEditor may replace the value, and then
        ''' CellValuePushed posts it. The _syncing counter mutes the grid's handlers while the
        ''' presenter changes the grid itself, and BeginPaint/EndPaint around each paint let row
        ''' styles be asked once per row. In-place editing uses the DataGridView's own cells; a
        ''' BaseEdit from the repository item only serves as the view's ActiveEditor.
        ''' </summary>
        Friend Presenter As GridPresenter
        Private Const WM_CONTEXTMENU As Integer = &H7B

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Presenter?.BeginPaint()
            Try
                MyBase.OnPaint(e)
            Finally
                Presenter?.EndPaint()
            End Try
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If (keyData And Keys.KeyCode) = Keys.Enter AndAlso IsCurrentCellInEditMode Then
                EndEdit()
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
            If e.KeyCode = Keys.Enter AndAlso Not IsCurrentCellInEditMode Then Return True
            Return MyBase.ProcessDataGridViewKey(e)
        End Function

        Protected Overrides Sub WndProc(ByRef m As Message)
            ' The context menu is shown by the presenter after PopupMenuShowing.
            If m.Msg = WM_CONTEXTMENU Then Return
            MyBase.WndProc(m)
        End Sub
    End Class

    ''' <summary>The strip under the rows that shows the columns' summaries (ShowFooter).</summary>
    Friend Class GridFooterPanel
        Inherits Panel

        Friend Presenter As GridPresenter

        Public Sub New()
            DoubleBuffered = True
            Height = 22
            Dock = DockStyle.Bottom
            BackColor = SystemColors.Control
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Presenter?.PaintFooter(e.Graphics, ClientRectangle)
        End Sub
    End Class

    Friend Enum CellKind
        Text
        Check
        Image
        Button
        Link
    End Enum

    ''' <summary>Shows one ColumnView in a DataGridView and keeps both in step.</summary>
    Friend Class GridPresenter
        Friend ReadOnly View As ColumnView
        Friend ReadOnly Owner As GridControl
        Friend ReadOnly Panel As New Panel With {.Dock = DockStyle.Fill}
        Friend ReadOnly Grid As New GridDataGridView
        Private ReadOnly _footer As New GridFooterPanel
        Private ReadOnly _colMap As New List(Of GridColumn)
        Private ReadOnly _kinds As New List(Of CellKind)
        Private _syncing As Integer
        Private _refreshScheduled As Boolean
        Private _paintDepth As Integer
        Private ReadOnly _rowStyleCache As New Dictionary(Of Integer, Tuple(Of AppearanceObject, Boolean))
        Private ReadOnly _imageCache As New System.Runtime.CompilerServices.ConditionalWeakTable(Of Byte(), Image)
        Private _pendingValue As Object
        Private _editDirty As Boolean
        Private _editStartText As String
        Private _hasPendingValue As Boolean
        Private _lastMouse As MouseEventArgs = New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0)
        Private _detached As Boolean

        Public Sub New(owner As GridControl, view As ColumnView)
            Me.Owner = owner
            Me.View = view
            Grid.Presenter = Me
            _footer.Presenter = Me
            With Grid
                .Dock = DockStyle.Fill
                .VirtualMode = True
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .AutoGenerateColumns = False
                .RowHeadersWidth = 24
                .BackgroundColor = SystemColors.Window
                .BorderStyle = BorderStyle.None
                .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                .StandardTab = True
            End With
            Panel.Controls.Add(Grid)
            Panel.Controls.Add(_footer)
            AddHandler Grid.CellValueNeeded, AddressOf OnCellValueNeeded
            AddHandler Grid.CellValuePushed, AddressOf OnCellValuePushed
            AddHandler Grid.CellFormatting, AddressOf OnCellFormatting
            AddHandler Grid.CellPainting, AddressOf OnCellPainting
            AddHandler Grid.CellParsing, AddressOf OnCellParsing
            AddHandler Grid.CellValidating, AddressOf OnCellValidating
            AddHandler Grid.CellBeginEdit, AddressOf OnCellBeginEdit
            AddHandler Grid.CellEndEdit, AddressOf OnCellEndEdit
            AddHandler Grid.EditingControlShowing, AddressOf OnEditingControlShowing
            AddHandler Grid.CurrentCellDirtyStateChanged, AddressOf OnCurrentCellDirtyStateChanged
            AddHandler Grid.CurrentCellChanged, AddressOf OnCurrentCellChanged
            AddHandler Grid.RowValidating, AddressOf OnRowValidating
            AddHandler Grid.SelectionChanged, AddressOf OnSelectionChanged
            AddHandler Grid.ColumnHeaderMouseClick, AddressOf OnColumnHeaderMouseClick
            AddHandler Grid.ColumnWidthChanged, AddressOf OnColumnWidthChanged
            AddHandler Grid.ColumnDisplayIndexChanged, AddressOf OnColumnDisplayIndexChanged
            AddHandler Grid.CellMouseClick, AddressOf OnCellMouseClick
            AddHandler Grid.CellClick, AddressOf OnCellClick
            AddHandler Grid.CellContentClick, AddressOf OnCellContentClick
            AddHandler Grid.DataError, AddressOf OnDataError
            AddHandler Grid.MouseDown, AddressOf OnMouseDown
            AddHandler Grid.MouseUp, AddressOf OnMouseUp
            AddHandler Grid.MouseMove, AddressOf OnMouseMove
            AddHandler Grid.MouseWheel, AddressOf OnMouseWheel
            AddHandler Grid.MouseEnter, AddressOf OnMouseEnter
            AddHandler Grid.MouseLeave, AddressOf OnMouseLeave
            AddHandler Grid.Click, AddressOf OnClick
            AddHandler Grid.DoubleClick, AddressOf OnDoubleClick
            AddHandler Grid.KeyDown, AddressOf OnKeyDown
            AddHandler Grid.KeyUp, AddressOf OnKeyUp
            AddHandler Grid.KeyPress, AddressOf OnKeyPress
            AddHandler Grid.Enter, AddressOf OnGridEnter
            AddHandler Grid.Leave, AddressOf OnGridLeave
            AddHandler Grid.Scroll, Sub(s, e) _footer.Invalidate()
            view.Presenter = Me
            OnLayoutChanged()
        End Sub

        Friend Sub Detach()
            _detached = True
            If View.Presenter Is Me Then View.Presenter = Nothing
            Panel.Parent?.Controls.Remove(Panel)
            Panel.Dispose()
        End Sub

        Private ReadOnly Property Syncing As Boolean
            Get
                Return _syncing > 0
            End Get
        End Property

        Friend Sub BeginPaint()
            _paintDepth += 1
            View.InPaint = True
            _rowStyleCache.Clear()
        End Sub

        Friend Sub EndPaint()
            _paintDepth -= 1
            If _paintDepth <= 0 Then
                _paintDepth = 0
                View.InPaint = False
            End If
        End Sub

#Region "Layout"

        Private Shared Function KindOf(c As GridColumn, t As Type) As CellKind
            Dim item = c.ColumnEdit
            If item IsNot Nothing Then
                If TypeOf item Is RepositoryItemCheckEdit Then Return CellKind.Check
                If TypeOf item Is RepositoryItemPictureEdit OrElse TypeOf item Is RepositoryItemImageEdit Then Return CellKind.Image
                If TypeOf item Is RepositoryItemHyperLinkEdit Then Return CellKind.Link
                ' Matches RepositoryItemButtonEdit exactly. An item of a class derived from it
                ' therefore gets a plain text column and shows no buttons in this stub, while
                ' DevExpress draws the derived editor's buttons too.
                If item.GetType() Is GetType(RepositoryItemButtonEdit) Then Return CellKind.Button
                Return CellKind.Text
            End If
            If t Is GetType(Boolean) Then Return CellKind.Check
            If t Is GetType(Byte()) OrElse GetType(Image).IsAssignableFrom(t) Then Return CellKind.Image
            Return CellKind.Text
        End Function

        ''' <summary>Rebuilds the DataGridView's columns from the view's visible columns, then its rows.</summary>
        Friend Sub OnLayoutChanged()
            If _detached Then Return
            _syncing += 1
            Try
                If Grid.IsCurrentCellInEditMode Then Grid.CancelEdit()
                Grid.RowCount = 0
                Grid.Columns.Clear()
                _colMap.Clear()
                _kinds.Clear()
                If View.CheckBoxSelectorCore() Then
                    Dim selWidth = TryCast(View, DevExpress.XtraGrid.Views.Grid.GridView)?.OptionsSelection.CheckBoxSelectorColumnWidth
                    Dim sel As New DataGridViewCheckBoxColumn With {.HeaderText = "", .Name = "__selector", .SortMode = DataGridViewColumnSortMode.NotSortable,
                        .Resizable = DataGridViewTriState.False, .AutoSizeMode = DataGridViewAutoSizeColumnMode.None, .Frozen = True}
                    sel.Width = If(selWidth.GetValueOrDefault() > 0, selWidth.Value, 30)
                    Grid.Columns.Add(sel)
                    _colMap.Add(Nothing)
                    _kinds.Add(CellKind.Check)
                End If
                For Each c In View.VisibleColumns
                    Dim kind = KindOf(c, View.GetColumnType(c))
                    Dim dc As DataGridViewColumn
                    Select Case kind
                        Case CellKind.Check
                            dc = New DataGridViewCheckBoxColumn With {.ThreeState = False}
                        Case CellKind.Image
                            Dim ic As New DataGridViewImageColumn With {.ImageLayout = DataGridViewImageCellLayout.Zoom}
                            ic.DefaultCellStyle.NullValue = Nothing
                            dc = ic
                        Case CellKind.Button
                            dc = New DataGridViewButtonColumn()
                        Case CellKind.Link
                            dc = New DataGridViewLinkColumn()
                        Case Else
                            dc = New DataGridViewTextBoxColumn()
                    End Select
                    dc.Name = If(c.Name <> "", c.Name, c.FieldName)
                    dc.HeaderText = c.GetCaption()
                    dc.Tag = c
                    dc.Width = Math.Max(5, c.Width)
                    dc.FillWeight = Math.Max(1, c.Width)
                    dc.MinimumWidth = Math.Max(2, Math.Min(c.MinWidth, c.Width))
                    dc.SortMode = DataGridViewColumnSortMode.Programmatic
                    dc.ValueType = GetType(Object)
                    If c.Fixed = FixedStyle.Left Then dc.Frozen = True
                    If kind = CellKind.Text AndAlso (TypeOf c.ColumnEdit Is RepositoryItemMemoEdit) Then dc.DefaultCellStyle.WrapMode = DataGridViewTriState.True
                    ApplyAppearance(dc.HeaderCell.Style, c.AppearanceHeader)
                    If c.AppearanceHeader.Options.UseTextOptions OrElse c.AppearanceHeader.TextOptions.HAlignment <> HorzAlignment.Default Then
                        dc.HeaderCell.Style.Alignment = ToAlignment(c.AppearanceHeader.TextOptions.HAlignment, c.AppearanceHeader.TextOptions.VAlignment)
                    End If
                    Grid.Columns.Add(dc)
                    _colMap.Add(c)
                    _kinds.Add(kind)
                Next
                ApplyOptionsCore()
                UpdateSortGlyphs()
            Finally
                _syncing -= 1
            End Try
            OnRowsChanged()
        End Sub

        Friend Sub ApplyOptions()
            If _detached Then Return
            _syncing += 1
            Try
                ApplyOptionsCore()
            Finally
                _syncing -= 1
            End Try
            Grid.Invalidate()
            _footer.Invalidate()
        End Sub

        Private Sub ApplyOptionsCore()
            Grid.ColumnHeadersVisible = View.ShowColumnHeadersCore()
            Grid.RowHeadersVisible = View.ShowIndicatorCore()
            _footer.Visible = View.ShowFooterCore()
            Dim multi = View.MultiSelectEnabled()
            Grid.MultiSelect = multi
            Dim mode = If(View.CellSelectCore(), DataGridViewSelectionMode.CellSelect, DataGridViewSelectionMode.FullRowSelect)
            If Grid.SelectionMode <> mode Then
                Try
                    Grid.SelectionMode = mode
                Catch ex As InvalidOperationException
                End Try
            End If
            Grid.AllowUserToResizeColumns = View.AllowColumnResizingCore()
            Grid.AllowUserToOrderColumns = View.AllowColumnMovingCore()
            Grid.ScrollBars = View.ScrollBarsCore()
            Dim rh = View.RowHeightCore()
            If View.RowAutoHeightCore() Then
                Grid.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
                Grid.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            Else
                Grid.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
                Grid.DefaultCellStyle.WrapMode = DataGridViewTriState.False
                Grid.RowTemplate.Height = If(rh > 0, rh, Math.Max(20, Grid.Font.Height + 7))
            End If
            Grid.AutoSizeColumnsMode = If(View.ColumnAutoWidthCore(), DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            Dim editable = View.IsEditableView()
            For i = 0 To Grid.Columns.Count - 1
                Dim c = _colMap(i)
                If c Is Nothing OrElse _kinds(i) = CellKind.Check Then
                    ' Check boxes (and the selector) are toggled by ToggleCheck, not by the DataGridView.
                    Grid.Columns(i).ReadOnly = True
                Else
                    Grid.Columns(i).ReadOnly = Not (editable AndAlso c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly)
                End If
            Next
            Dim row = View.GetRowAppearance()
            If row IsNot Nothing Then ApplyAppearance(Grid.DefaultCellStyle, row)
            Dim header = View.GetHeaderAppearance()
            If header IsNot Nothing Then ApplyAppearance(Grid.ColumnHeadersDefaultCellStyle, header)
        End Sub

        Private Shared Sub ApplyAppearance(style As DataGridViewCellStyle, a As AppearanceObject)
            If a Is Nothing Then Return
            If Not a.BackColor.IsEmpty Then style.BackColor = a.BackColor
            If Not a.ForeColor.IsEmpty Then style.ForeColor = a.ForeColor
            If a.HasFont Then style.Font = a.Font
        End Sub

        Private Shared Function ToAlignment(h As HorzAlignment, v As VertAlignment) As DataGridViewContentAlignment
            Dim col = If(h = HorzAlignment.Center, 1, If(h = HorzAlignment.Far, 2, 0))
            Dim row = If(v = VertAlignment.Top, 0, If(v = VertAlignment.Bottom, 2, 1))
            Dim table = {DataGridViewContentAlignment.TopLeft, DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.TopRight,
                         DataGridViewContentAlignment.MiddleLeft, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.MiddleRight,
                         DataGridViewContentAlignment.BottomLeft, DataGridViewContentAlignment.BottomCenter, DataGridViewContentAlignment.BottomRight}
            Return table(row * 3 + col)
        End Function

        Friend Sub UpdateSortGlyphs()
            For i = 0 To Grid.Columns.Count - 1
                Dim c = _colMap(i)
                If c Is Nothing Then Continue For
                Grid.Columns(i).HeaderCell.SortGlyphDirection = If(c.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending, SortOrder.Ascending,
                    If(c.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.None))
            Next
        End Sub

        ''' <summary>The data changed: rebuild the rows once the current event is over.</summary>
        Friend Sub ScheduleRefresh()
            If _refreshScheduled OrElse _detached Then Return
            If Grid.IsHandleCreated AndAlso Not Grid.IsDisposed Then
                _refreshScheduled = True
                Grid.BeginInvoke(New MethodInvoker(Sub()
                                                       _refreshScheduled = False
                                                       View.RefreshIfDirty()
                                                   End Sub))
            Else
                View.RefreshIfDirty()
            End If
        End Sub

        ''' <summary>The view's row list changed: show it.</summary>
        Friend Sub OnRowsChanged()
            If _detached Then Return
            _syncing += 1
            Try
                If Grid.IsCurrentCellInEditMode Then Grid.CancelEdit()
                Dim n = If(Grid.ColumnCount = 0, 0, View.Rows.Count)
                If Grid.RowCount <> n Then
                    If n < Grid.RowCount Then Grid.CurrentCell = Nothing
                    Grid.RowCount = n
                End If
                Grid.Invalidate()
            Finally
                _syncing -= 1
            End Try
            SyncFocus()
            SyncSelection()
            UpdateFooter()
        End Sub

        Friend Sub InvalidateRows()
            If Not _detached Then Grid.Invalidate()
        End Sub

        Friend Sub InvalidateRow(rowHandle As Integer)
            If _detached Then Return
            If rowHandle >= 0 AndAlso rowHandle < Grid.RowCount Then Grid.InvalidateRow(rowHandle) Else Grid.Invalidate()
        End Sub

        Friend Sub UpdateFooter()
            If Not _detached AndAlso _footer.Visible Then _footer.Invalidate()
        End Sub

        Friend Sub PaintFooter(g As Graphics, bounds As Rectangle)
            Using pen As New Pen(SystemColors.ControlDark)
                g.DrawLine(pen, 0, 0, bounds.Width, 0)
            End Using
            Dim offset = Grid.Left
            For i = 0 To Grid.Columns.Count - 1
                Dim c = _colMap(i)
                If c Is Nothing OrElse c.Summary.Count = 0 Then Continue For
                Dim r = Grid.GetColumnDisplayRectangle(i, False)
                If r.Width <= 0 Then Continue For
                Dim text = String.Join(" ", c.Summary.Select(Function(s) s.GetDisplayText()).Where(Function(s) s <> ""))
                Dim cell As New Rectangle(r.X + offset + 2, 3, r.Width - 4, bounds.Height - 6)
                ControlPaint.DrawBorder3D(g, cell, Border3DStyle.SunkenOuter)
                TextRenderer.DrawText(g, text, Grid.Font, cell, SystemColors.ControlText, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            Next
        End Sub

        Friend Sub BestFit(c As GridColumn)
            Dim i = _colMap.IndexOf(c)
            If i < 0 Then Return
            Dim mode = Grid.AutoSizeColumnsMode
            Try
                If mode = DataGridViewAutoSizeColumnsMode.Fill Then Return
                Grid.AutoResizeColumn(i, DataGridViewAutoSizeColumnMode.AllCells)
                c.SetWidthFromUser(Grid.Columns(i).Width)
            Catch ex As Exception
            End Try
        End Sub

#End Region

#Region "Focus and selection"

        Friend Sub SyncFocus()
            If _detached Then Return
            _syncing += 1
            Try
                Dim h = View.Rows.Count
                Dim focused = View.FocusedRowHandle
                If focused < 0 OrElse focused >= Grid.RowCount OrElse Grid.ColumnCount = 0 Then Return
                Dim ci = _colMap.IndexOf(View.FocusedColumn)
                If ci < 0 Then ci = If(Grid.CurrentCell IsNot Nothing, Grid.CurrentCell.ColumnIndex, FirstVisibleColumn())
                If ci < 0 Then Return
                If Grid.CurrentCell Is Nothing OrElse Grid.CurrentCell.RowIndex <> focused OrElse Grid.CurrentCell.ColumnIndex <> ci Then
                    Try
                        Grid.CurrentCell = Grid.Rows(focused).Cells(ci)
                    Catch ex As Exception
                    End Try
                End If
            Finally
                _syncing -= 1
            End Try
            If View.MultiSelectEnabled() Then SyncSelection()
        End Sub

        Private Function FirstVisibleColumn() As Integer
            For i = 0 To Grid.Columns.Count - 1
                If Grid.Columns(i).Visible Then Return i
            Next
            Return -1
        End Function

        Friend Sub SyncSelection()
            If _detached OrElse Not View.MultiSelectEnabled() OrElse View.CellSelectCore() Then Return
            _syncing += 1
            Try
                For i = 0 To Grid.RowCount - 1
                    Dim want = View.IsListRowSelected(View.Rows(i))
                    Dim isSel = (Grid.Rows.GetRowState(i) And DataGridViewElementStates.Selected) <> 0
                    If want <> isSel Then Grid.Rows(i).Selected = want
                Next
            Finally
                _syncing -= 1
            End Try
            If View.CheckBoxSelectorCore() Then Grid.InvalidateColumn(0)
        End Sub

        Private Sub OnCurrentCellChanged(sender As Object, e As EventArgs)
            If Syncing Then Return
            Dim cc = Grid.CurrentCell
            If cc Is Nothing Then Return
            If cc.ColumnIndex >= 0 AndAlso cc.ColumnIndex < _colMap.Count AndAlso _colMap(cc.ColumnIndex) IsNot Nothing Then
                View.SetFocusedColumnCore(_colMap(cc.ColumnIndex), False)
            End If
            If cc.RowIndex >= 0 Then View.SetFocusedRowCore(cc.RowIndex, False)
            Owner.SetFocusedViewFromPresenter(Me)
        End Sub

        Private Sub OnRowValidating(sender As Object, e As DataGridViewCellCancelEventArgs)
            If Syncing Then Return
            If Not View.ValidateCurrentRow() Then e.Cancel = True
        End Sub

        Private Sub OnSelectionChanged(sender As Object, e As EventArgs)
            If Syncing OrElse Not View.MultiSelectEnabled() Then Return
            Dim rowHandles As New HashSet(Of Integer)
            If View.CellSelectCore() Then
                For Each c As DataGridViewCell In Grid.SelectedCells
                    rowHandles.Add(c.RowIndex)
                Next
            Else
                For Each r As DataGridViewRow In Grid.SelectedRows
                    rowHandles.Add(r.Index)
                Next
            End If
            View.SetSelectionFromDisplay(rowHandles)
            If View.CheckBoxSelectorCore() Then Grid.InvalidateColumn(0)
        End Sub

        Friend ReadOnly Property PageSize As Integer
            Get
                Return Math.Max(1, Grid.DisplayedRowCount(False))
            End Get
        End Property

        Friend ReadOnly Property TopRowIndex As Integer
            Get
                Return Math.Max(0, Grid.FirstDisplayedScrollingRowIndex)
            End Get
        End Property

        Friend Sub SetTopRowIndex(value As Integer)
            If value >= 0 AndAlso value < Grid.RowCount Then
                Try
                    Grid.FirstDisplayedScrollingRowIndex = value
                Catch ex As Exception
                End Try
            End If
        End Sub

        Friend Sub MakeRowVisible(rowHandle As Integer)
            If rowHandle < 0 OrElse rowHandle >= Grid.RowCount Then Return
            If Grid.Rows.GetRowState(rowHandle).HasFlag(DataGridViewElementStates.Displayed) Then Return
            SetTopRowIndex(rowHandle)
        End Sub

        Friend Sub CopyToClipboard()
            Try
                Dim content = Grid.GetClipboardContent()
                If content IsNot Nothing Then Clipboard.SetDataObject(content)
            Catch ex As Exception
            End Try
        End Sub

#End Region

#Region "Cell values and look"

        Private Function ColumnAt(index As Integer) As GridColumn
            If index < 0 OrElse index >= _colMap.Count Then Return Nothing
            Return _colMap(index)
        End Function

        Private Function ListIndexAt(rowIndex As Integer) As Integer
            If rowIndex < 0 OrElse rowIndex >= View.Rows.Count Then Return -1
            Return View.Rows(rowIndex)
        End Function

        Friend Shared Function ToBool(v As Object) As Boolean
            If v Is Nothing OrElse IsDBNull(v) Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim()
                If s = "" Then Return False
                Dim b As Boolean
                If Boolean.TryParse(s, b) Then Return b
                Dim d As Double
                If Double.TryParse(s, d) Then Return d <> 0
                Return False
            End If
            Try
                Return Convert.ToDouble(v) <> 0
            Catch ex As Exception
                Return False
            End Try
        End Function

        Private Function ToImage(v As Object) As Image
            If v Is Nothing OrElse IsDBNull(v) Then Return Nothing
            Dim img = TryCast(v, Image)
            If img IsNot Nothing Then Return img
            Dim bytes = TryCast(v, Byte())
            If bytes IsNot Nothing AndAlso bytes.Length > 0 Then
                Dim cached As Image = Nothing
                If _imageCache.TryGetValue(bytes, cached) Then Return cached
                Try
                    Using ms As New IO.MemoryStream(bytes)
                        cached = New Bitmap(Image.FromStream(ms))
                    End Using
                Catch ex As Exception
                    cached = Nothing
                End Try
                _imageCache.Add(bytes, cached)
                Return cached
            End If
            Return Nothing
        End Function

        Private Sub OnCellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim li = ListIndexAt(e.RowIndex)
            If li < 0 Then Return
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then
                e.Value = View.IsListRowSelected(li)
                Return
            End If
            Dim raw = View.GetListValue(li, c)
            Select Case _kinds(e.ColumnIndex)
                Case CellKind.Check
                    e.Value = ToBool(raw)
                Case CellKind.Image
                    e.Value = ToImage(raw)
                ' The whole cell is drawn as one push button carrying the display text, or the
                ' first button's caption, or "...". A DevExpress ButtonEdit instead shows its text
                ' and its buttons side by side.
                Case CellKind.Button
                    Dim t = View.GetDisplayText(li, c, raw)
                    If t = "" Then t = FirstButtonCaption(c.ColumnEdit)
                    e.Value = If(t = "", "...", t)
                Case Else
                    e.Value = View.GetDisplayText(li, c, raw)
            End Select
        End Sub

        Private Shared Function FirstButton(item As RepositoryItem) As Object
            Try
                Dim buttons As Object = CObj(item).Buttons
                If buttons IsNot Nothing AndAlso buttons.Count > 0 Then Return buttons(0)
            Catch ex As Exception
            End Try
            Return Nothing
        End Function

        Private Shared Function FirstButtonCaption(item As RepositoryItem) As String
            Dim b = FirstButton(item)
            If b Is Nothing Then Return ""
            Try
                Return CStr(CObj(b).Caption)
            Catch ex As Exception
                Return ""
            End Try
        End Function

        ''' <summary>The row's look: row appearance, even/odd rows, RowStyle (asked once per row and paint).</summary>
        Private Function RowAppearance(rowIndex As Integer) As Tuple(Of AppearanceObject, Boolean)
            Dim cached As Tuple(Of AppearanceObject, Boolean) = Nothing
            If _rowStyleCache.TryGetValue(rowIndex, cached) Then Return cached
            Dim a As New AppearanceObject()
            Dim eo = If(rowIndex Mod 2 = 0, View.GetEvenRowAppearance(), View.GetOddRowAppearance())
            CopyAppearance(eo, a)
            Dim high = False
            If View.HasRowStyle() Then
                Dim e As New RowStyleEventArgs(rowIndex, a, If(View.IsRowSelected(rowIndex), GridRowCellState.Selected, GridRowCellState.Default))
                View.OnRowStyleCore(e)
                high = e.HighPriority
            End If
            cached = Tuple.Create(a, high)
            _rowStyleCache(rowIndex) = cached
            Return cached
        End Function

        Private Shared Sub CopyAppearance(src As AppearanceObject, dst As AppearanceObject)
            If src Is Nothing Then Return
            If Not src.BackColor.IsEmpty Then dst.BackColor = src.BackColor
            If Not src.ForeColor.IsEmpty Then dst.ForeColor = src.ForeColor
            If src.HasFont Then dst.Font = src.Font
            If src.TextOptions.HAlignment <> HorzAlignment.Default Then dst.TextOptions.HAlignment = src.TextOptions.HAlignment
            If src.TextOptions.VAlignment <> VertAlignment.Default Then dst.TextOptions.VAlignment = src.TextOptions.VAlignment
            If src.TextOptions.WordWrap <> WordWrap.Default Then dst.TextOptions.WordWrap = src.TextOptions.WordWrap
        End Sub

        Private Sub OnCellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 Then Return
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            Dim ra = RowAppearance(e.RowIndex)
            Dim a As New AppearanceObject()
            CopyAppearance(ra.Item1, a)
            CopyAppearance(c.AppearanceCell, a)
            If View.HasRowCellStyle() Then
                Dim ce As New RowCellStyleEventArgs(e.RowIndex, c, If(View.IsRowSelected(e.RowIndex), GridRowCellState.Selected, GridRowCellState.Default), a)
                View.OnRowCellStyleCore(ce)
            End If
            If Not a.BackColor.IsEmpty Then
                e.CellStyle.BackColor = a.BackColor
                If ra.Item2 Then e.CellStyle.SelectionBackColor = a.BackColor
            End If
            If Not a.ForeColor.IsEmpty Then
                e.CellStyle.ForeColor = a.ForeColor
                If ra.Item2 Then e.CellStyle.SelectionForeColor = a.ForeColor
            End If
            If a.HasFont Then e.CellStyle.Font = a.Font
            If a.TextOptions.HAlignment <> HorzAlignment.Default OrElse a.TextOptions.VAlignment <> VertAlignment.Default Then
                e.CellStyle.Alignment = ToAlignment(a.TextOptions.HAlignment, a.TextOptions.VAlignment)
            End If
            If a.TextOptions.WordWrap = WordWrap.Wrap Then e.CellStyle.WrapMode = DataGridViewTriState.True
        End Sub

        Private Function MergesWith(rowA As Integer, rowB As Integer, c As GridColumn) As Boolean
            If rowA < 0 OrElse rowB < 0 OrElse rowA >= View.Rows.Count OrElse rowB >= View.Rows.Count Then Return False
            Dim va = View.GetListValue(View.Rows(rowA), c)
            Dim vb = View.GetListValue(View.Rows(rowB), c)
            Dim e As New CellMergeEventArgs(rowA, rowB, c, va, vb)
            e.Merge = ColumnView.CompareValues(va, vb) = 0 AndAlso Not (va Is Nothing OrElse IsDBNull(va))
            If View.OnCellMergeCore(e) Then Return e.Merge
            Return e.Merge
        End Function

        Private Sub OnCellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 Then Return
            If e.ColumnIndex < 0 Then
                PaintIndicator(e)
                Return
            End If
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            Dim li = ListIndexAt(e.RowIndex)
            If li < 0 Then Return
            Dim selected = (e.State And DataGridViewElementStates.Selected) <> 0
            Dim mergedAbove = False, mergedBelow = False
            If View.AllowCellMergeCore() AndAlso c.OptionsColumn.AllowMerge <> DefaultBoolean.False AndAlso _kinds(e.ColumnIndex) = CellKind.Text Then
                mergedAbove = MergesWith(e.RowIndex - 1, e.RowIndex, c)
                mergedBelow = MergesWith(e.RowIndex, e.RowIndex + 1, c)
            End If
            Dim raw = View.GetListValue(li, c)
            Dim text = If(_kinds(e.ColumnIndex) = CellKind.Text, CStr(If(TypeOf e.FormattedValue Is String, e.FormattedValue, View.GetDisplayText(li, c, raw))), "")
            Dim back = If(selected, e.CellStyle.SelectionBackColor, e.CellStyle.BackColor)
            Dim fore = If(selected, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor)
            Dim a As New AppearanceObject With {.BackColor = back, .ForeColor = fore, .Font = e.CellStyle.Font}
            Dim cellInfo As New GridCellInfo(e.RowIndex, c, e.CellBounds, raw)
            Dim tev As DevExpress.XtraEditors.ViewInfo.TextEditViewInfo = Nothing
            If _kinds(e.ColumnIndex) = CellKind.Text Then
                tev = New DevExpress.XtraEditors.ViewInfo.TextEditViewInfo(c.ColumnEdit)
                tev.Bounds = e.CellBounds
                tev.EditValue = raw
                tev.DisplayText = text
                cellInfo.ViewInfo = tev
            End If
            Dim custom = False
            If View.HasCustomDrawCell() Then
                Dim args As New RowCellCustomDrawEventArgs(e.Graphics, e.CellBounds, a, e.RowIndex, c, raw, text, cellInfo)
                args.DefaultDrawAction = Sub() e.Paint(e.ClipBounds, DataGridViewPaintParts.All)
                View.OnCustomDrawCellCore(args)
                If args.Handled Then
                    e.Handled = True
                    Return
                End If
                custom = args.DisplayText <> text OrElse a.BackColor <> back OrElse a.ForeColor <> fore OrElse a.Font IsNot e.CellStyle.Font OrElse
                         (tev IsNot Nothing AndAlso tev.ContextImage IsNot Nothing)
                text = args.DisplayText
            End If
            If Not custom AndAlso Not mergedAbove AndAlso Not mergedBelow Then Return
            ' Draw the cell here: background and border, the context image, then the text.
            Using b As New SolidBrush(a.BackColor)
                e.Graphics.FillRectangle(b, e.CellBounds)
            End Using
            e.Paint(e.ClipBounds, DataGridViewPaintParts.Border)
            If mergedBelow Then
                Using b As New SolidBrush(a.BackColor)
                    e.Graphics.FillRectangle(b, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Width - 1, 1)
                End Using
            End If
            If Not mergedAbove Then
                If _kinds(e.ColumnIndex) <> CellKind.Text Then
                    e.Paint(e.ClipBounds, DataGridViewPaintParts.ContentForeground)
                Else
                    Dim r = e.CellBounds
                    r.Inflate(-2, -1)
                    If tev IsNot Nothing AndAlso tev.ContextImage IsNot Nothing Then
                        Dim img = tev.ContextImage
                        Dim ih = Math.Min(img.Height, r.Height)
                        Dim iw = If(img.Height > 0, CInt(img.Width * ih / img.Height), img.Width)
                        e.Graphics.DrawImage(img, New Rectangle(r.Left, r.Top + (r.Height - ih) \ 2, iw, ih))
                        r = New Rectangle(r.Left + iw + 3, r.Top, Math.Max(0, r.Width - iw - 3), r.Height)
                    End If
                    Dim flags = TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix
                    Select Case e.CellStyle.Alignment
                        Case DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.BottomCenter
                            flags = flags Or TextFormatFlags.HorizontalCenter
                        Case DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.BottomRight
                            flags = flags Or TextFormatFlags.Right
                    End Select
                    If e.CellStyle.WrapMode = DataGridViewTriState.True Then flags = flags Or TextFormatFlags.WordBreak Else flags = flags Or TextFormatFlags.VerticalCenter
                    TextRenderer.DrawText(e.Graphics, text, If(a.HasFont, a.Font, e.CellStyle.Font), r, a.ForeColor, flags)
                End If
            End If
            e.Handled = True
        End Sub

        Private Sub PaintIndicator(e As DataGridViewCellPaintingEventArgs)
            If Not View.HasCustomDrawRowIndicator() Then Return
            Dim a As New AppearanceObject With {.BackColor = e.CellStyle.BackColor, .ForeColor = e.CellStyle.ForeColor, .Font = e.CellStyle.Font}
            Dim args As New RowIndicatorCustomDrawEventArgs(e.Graphics, e.CellBounds, a, e.RowIndex)
            args.DefaultDrawAction = Sub() e.Paint(e.ClipBounds, DataGridViewPaintParts.All)
            View.OnCustomDrawRowIndicatorCore(args)
            If args.Handled Then
                e.Handled = True
            ElseIf args.Info.DisplayText <> "" Then
                e.Paint(e.ClipBounds, DataGridViewPaintParts.Background Or DataGridViewPaintParts.Border)
                TextRenderer.DrawText(e.Graphics, args.Info.DisplayText, e.CellStyle.Font, e.CellBounds, a.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter)
                e.Handled = True
            End If
        End Sub

#End Region

#Region "Editing"

        Friend ReadOnly Property IsEditing As Boolean
            Get
                Return Grid.IsCurrentCellInEditMode
            End Get
        End Property

        Friend ReadOnly Property EditingValue As Object
            Get
                If Not Grid.IsCurrentCellInEditMode OrElse Grid.CurrentCell Is Nothing Then Return Nothing
                Return Grid.CurrentCell.EditedFormattedValue
            End Get
        End Property

        Friend Sub ShowEditor()
            If Grid.CurrentCell IsNot Nothing Then Grid.BeginEdit(True)
        End Sub

        Friend Sub CancelEditor()
            If Grid.IsCurrentCellInEditMode Then Grid.CancelEdit()
            Grid.EndEdit()
        End Sub

        Friend Sub CloseEditor()
            If Grid.IsCurrentCellInEditMode Then
                Grid.CommitEdit(DataGridViewDataErrorContexts.Commit)
                Grid.EndEdit()
            End If
        End Sub

        Friend Function PostEditor() As Boolean
            If Not Grid.IsCurrentCellInEditMode Then Return True
            Return Grid.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Function

        Private Function CanEdit(c As GridColumn) As Boolean
            If c Is Nothing Then Return True
            Return View.IsEditableView() AndAlso c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly
        End Function

        Private Shared Function CreateEditor(item As RepositoryItem) As DevExpress.XtraEditors.BaseEdit
            Try
                If item IsNot Nothing Then
                    Dim ed = item.CreateEditor()
                    If ed IsNot Nothing Then Return ed
                End If
            Catch ex As Exception
            End Try
            Return New DevExpress.XtraEditors.BaseEdit()
        End Function

        Private Sub OnCellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            If Not CanEdit(c) OrElse Control.MouseButtons = MouseButtons.Right OrElse Not View.RaiseShowingEditor() Then
                e.Cancel = True
                Return
            End If
            Dim item = View.GetCustomRowCellEdit(e.RowIndex, c, c.ColumnEdit)
            item = View.GetCustomEditorForEditing(e.RowIndex, c, item)
            Dim raw = View.GetListValue(ListIndexAt(e.RowIndex), c)
            Dim ed = CreateEditor(item)
            ed.SetGridOldEditValue(raw)
            Try
                ed.EditValue = raw
            Catch ex As Exception
            End Try
            View.ActiveEditorCore = ed
            _hasPendingValue = False
            _editDirty = False
            _editStartText = Nothing
        End Sub

        Private Sub OnEditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
            Dim c = If(Grid.CurrentCell Is Nothing, Nothing, ColumnAt(Grid.CurrentCell.ColumnIndex))
            If c IsNot Nothing AndAlso _kinds(Grid.CurrentCell.ColumnIndex) = CellKind.Text Then
                ' Edit the value itself, not its display text.
                Dim raw = View.GetListValue(ListIndexAt(Grid.CurrentCell.RowIndex), c)
                If raw IsNot Nothing AndAlso Not IsDBNull(raw) AndAlso c.DisplayFormat.FormatString <> "" Then
                    e.Control.Text = Convert.ToString(raw)
                End If
            End If
            _editStartText = e.Control.Text
            View.RaiseShownEditor()
        End Sub

        Private Sub OnCellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
            View.RaiseHiddenEditor()
            View.ActiveEditorCore = Nothing
        End Sub

        Private Sub OnCurrentCellDirtyStateChanged(sender As Object, e As EventArgs)
            If Grid.IsCurrentCellDirty Then _editDirty = True
        End Sub

        Private Sub OnCellParsing(sender As Object, e As DataGridViewCellParsingEventArgs)
            If _kinds.Count > e.ColumnIndex AndAlso _kinds(e.ColumnIndex) = CellKind.Text Then
                e.Value = If(e.Value Is Nothing, "", e.Value.ToString())
                e.ParsingApplied = True
            End If
        End Sub

        ''' <summary>True when the cell being edited holds a value other than the one it started with.</summary>
        Private Function EditChanged(formattedValue As Object) As Boolean
            If Grid.IsCurrentCellDirty OrElse _editDirty Then Return True
            If _editStartText Is Nothing Then Return False
            Return Not String.Equals(Convert.ToString(formattedValue), _editStartText, StringComparison.Ordinal)
        End Function

        Private Sub OnCellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs)
            If Syncing OrElse Not Grid.IsCurrentCellInEditMode OrElse Not EditChanged(e.FormattedValue) Then Return
            _editDirty = True
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            Dim value As Object = e.FormattedValue
            If _kinds(e.ColumnIndex) = CellKind.Check Then value = ToBool(value)
            Dim args As New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(value)
            If Not View.RaiseValidatingEditor(args) Then
                Grid.Rows(e.RowIndex).ErrorText = args.ErrorText
                MessageBox.Show(If(args.ErrorText <> "", args.ErrorText, "Invalid value"), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                e.Cancel = True
                Return
            End If
            Grid.Rows(e.RowIndex).ErrorText = ""
            _pendingValue = args.Value
            _hasPendingValue = Not Object.Equals(args.Value, value)
        End Sub

        Private Sub OnCellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs)
            If Syncing OrElse Not (_editDirty OrElse EditChanged(e.Value)) Then Return
            _editDirty = False
            _editStartText = Nothing
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then
                If ToBool(e.Value) Then View.SelectRow(e.RowIndex) Else View.UnselectRow(e.RowIndex)
                Return
            End If
            Dim value = e.Value
            If _kinds(e.ColumnIndex) = CellKind.Check Then
                value = ToBool(value)
                Dim t = View.GetColumnType(c)
                If t IsNot GetType(Boolean) AndAlso t IsNot GetType(Object) Then value = ColumnView.ConvertForColumn(value, t)
            End If
            If _hasPendingValue Then value = _pendingValue
            _hasPendingValue = False
            Dim err As String = Nothing
            If Not View.PostValueFromEditor(e.RowIndex, c, value, err) AndAlso err IsNot Nothing Then
                MessageBox.Show(err, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

        Private Sub OnDataError(sender As Object, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            e.Cancel = True
        End Sub

#End Region

#Region "Mouse and keyboard"

        ''' <summary>A point of the DataGridView in the coordinates of the GridControl.</summary>
        Friend Function ToOwner(pt As Point) As Point
            If Grid.IsHandleCreated AndAlso Owner.IsHandleCreated Then Return Owner.PointToClient(Grid.PointToScreen(pt))
            Dim p = pt
            Dim c As Control = Grid
            While c IsNot Nothing AndAlso c IsNot Owner
                p.Offset(c.Left, c.Top)
                c = c.Parent
            End While
            Return p
        End Function

        Friend Function FromOwner(pt As Point) As Point
            If Grid.IsHandleCreated AndAlso Owner.IsHandleCreated Then Return Grid.PointToClient(Owner.PointToScreen(pt))
            Dim zero = ToOwner(Point.Empty)
            Return New Point(pt.X - zero.X, pt.Y - zero.Y)
        End Function

        Private Function ToOwnerArgs(e As MouseEventArgs) As DXMouseEventArgs
            Dim p = ToOwner(e.Location)
            Return New DXMouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta)
        End Function

        Friend Function CalcHitInfo(ownerPoint As Point) As GridHitInfo
            Dim info As New GridHitInfo() With {.HitPoint = ownerPoint, .View = View}
            Dim p = FromOwner(ownerPoint)
            If Not Grid.ClientRectangle.Contains(p) Then
                If _footer.Visible AndAlso _footer.Bounds.Contains(New Point(p.X + Grid.Left, p.Y + Grid.Top)) Then
                    info.HitTest = GridHitTest.Footer
                End If
                Return info
            End If
            Dim ht = Grid.HitTest(p.X, p.Y)
            Select Case ht.Type
                Case DataGridViewHitTestType.Cell
                    info.RowHandle = ht.RowIndex
                    info.Column = ColumnAt(ht.ColumnIndex)
                    info.HitTest = If(info.Column Is Nothing, GridHitTest.RowIndicator, GridHitTest.RowCell)
                Case DataGridViewHitTestType.RowHeader
                    info.RowHandle = ht.RowIndex
                    info.HitTest = GridHitTest.RowIndicator
                Case DataGridViewHitTestType.ColumnHeader
                    info.Column = ColumnAt(ht.ColumnIndex)
                    info.HitTest = GridHitTest.Column
                Case DataGridViewHitTestType.TopLeftHeader
                    info.HitTest = GridHitTest.ColumnPanel
                Case DataGridViewHitTestType.HorizontalScrollBar
                    info.HitTest = GridHitTest.HScrollBar
                Case DataGridViewHitTestType.VerticalScrollBar
                    info.HitTest = GridHitTest.VScrollBar
                Case Else
                    info.HitTest = GridHitTest.EmptyRow
            End Select
            Return info
        End Function

        Private Sub OnMouseDown(sender As Object, e As MouseEventArgs)
            _lastMouse = e
            Dim oe = ToOwnerArgs(e)
            View.RaiseMouseDown(oe)
            Owner.RaiseMouseDownFromView(oe)
        End Sub

        Private Sub OnMouseUp(sender As Object, e As MouseEventArgs)
            _lastMouse = e
            Dim oe = ToOwnerArgs(e)
            View.RaiseMouseUp(oe)
            Owner.RaiseMouseUpFromView(oe)
            If e.Button = MouseButtons.Right Then
                ' A right click focuses the row under the pointer, then asks for the menu.
                Dim ht = Grid.HitTest(e.X, e.Y)
                If ht.RowIndex >= 0 AndAlso ht.ColumnIndex >= 0 AndAlso Not View.IsRowSelected(ht.RowIndex) Then
                    Try
                        If Grid.IsCurrentCellInEditMode Then Grid.EndEdit()
                        Grid.CurrentCell = Grid.Rows(ht.RowIndex).Cells(ht.ColumnIndex)
                    Catch ex As Exception
                    End Try
                End If
                Dim hit = CalcHitInfo(oe.Location)
                Dim menuType = If(hit.InRow, GridMenuType.Row, If(hit.InColumn, GridMenuType.Column, If(hit.HitTest = GridHitTest.Footer, GridMenuType.Summary, GridMenuType.User)))
                Dim args As New PopupMenuShowingEventArgs(menuType, hit, oe.Location)
                View.OnPopupMenuShowingCore(args)
                ' Only the GridControl's own ContextMenuStrip can appear, at the pointer, for
                ' every menu type. DevExpress also has built-in menus, such as the column header
                ' and footer menus, which this stub never shows.
                If args.Allow AndAlso Owner.ContextMenuStrip IsNot Nothing Then
                    Owner.ContextMenuStrip.Show(Grid, e.Location)
                End If
            End If
        End Sub

        Private Sub OnMouseMove(sender As Object, e As MouseEventArgs)
            Dim oe = ToOwnerArgs(e)
            View.RaiseMouseMove(oe)
            Owner.RaiseMouseMoveFromView(oe)
        End Sub

        Private Sub OnMouseWheel(sender As Object, e As MouseEventArgs)
            View.RaiseMouseWheel(ToOwnerArgs(e))
        End Sub

        Private Sub OnMouseEnter(sender As Object, e As EventArgs)
            View.RaiseMouseEnter(e)
        End Sub

        Private Sub OnMouseLeave(sender As Object, e As EventArgs)
            View.RaiseMouseLeave(e)
        End Sub

        ''' <summary>A click (or Space) on a check box cell: the selector selects the row; a CheckEdit cell flips its value.</summary>
        Private Sub ToggleCheck(rowIndex As Integer, columnIndex As Integer)
            Dim c = ColumnAt(columnIndex)
            If c Is Nothing Then
                View.InvertRowSelection(rowIndex)
                Grid.InvalidateRow(rowIndex)
                Return
            End If
            If Not CanEdit(c) OrElse Not View.RaiseShowingEditor() Then Return
            Dim li = ListIndexAt(rowIndex)
            Dim raw = View.GetListValue(li, c)
            Dim value As Object = Not ToBool(raw)
            Dim t = View.GetColumnType(c)
            If t IsNot GetType(Boolean) AndAlso t IsNot GetType(Object) Then value = ColumnView.ConvertForColumn(value, t)
            Dim args As New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(value)
            If Not View.RaiseValidatingEditor(args) Then Return
            Dim ed = CreateEditor(c.ColumnEdit)
            ed.SetGridOldEditValue(raw)
            View.ActiveEditorCore = ed
            Try
                Dim err As String = Nothing
                If Not View.PostValueFromEditor(rowIndex, c, args.Value, err) AndAlso err IsNot Nothing Then
                    MessageBox.Show(err, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Finally
                View.ActiveEditorCore = Nothing
            End Try
            Grid.InvalidateRow(rowIndex)
        End Sub

        Private Sub OnCellClick(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            If _lastMouse.Button <> MouseButtons.Left Then Return
            If _kinds(e.ColumnIndex) = CellKind.Check Then
                ToggleCheck(e.RowIndex, e.ColumnIndex)
                Return
            End If
            Dim c = ColumnAt(e.ColumnIndex)
            If c IsNot Nothing AndAlso _kinds(e.ColumnIndex) = CellKind.Text AndAlso CanEdit(c) AndAlso Not Grid.IsCurrentCellInEditMode AndAlso
               Control.ModifierKeys = Keys.None Then
                Grid.BeginEdit(True)
            End If
        End Sub

        Private Sub OnCellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.RowIndex < 0 Then Return
            Dim me2 As New MouseEventArgs(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Dim r = Grid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
            Dim gridPoint As New Point(r.X + e.X, r.Y + e.Y)
            If e.ColumnIndex < 0 Then gridPoint = New Point(e.X, Grid.GetRowDisplayRectangle(e.RowIndex, False).Y + e.Y)
            Dim oe = ToOwnerArgs(New MouseEventArgs(e.Button, e.Clicks, gridPoint.X, gridPoint.Y, 0))
            Dim hit = CalcHitInfo(oe.Location)
            Dim c = ColumnAt(e.ColumnIndex)
            If c IsNot Nothing Then
                Dim li = ListIndexAt(e.RowIndex)
                View.OnRowCellClickCore(New RowCellClickEventArgs(oe, e.RowIndex, c, View.GetListValue(li, c), hit))
                If c.ColumnEdit IsNot Nothing AndAlso e.Button = MouseButtons.Left Then c.ColumnEdit.RaiseGridClick(c.ColumnEdit, oe)
            End If
            View.OnRowClickCore(New RowClickEventArgs(oe, e.RowIndex, hit))
        End Sub

        Private Sub OnCellContentClick(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            Select Case _kinds(e.ColumnIndex)
                Case CellKind.Button
                    If Not (View.IsEditableViewAllowed() AndAlso c.OptionsColumn.AllowEdit) Then Return
                    Dim item = TryCast(c.ColumnEdit, RepositoryItemButtonEdit)
                    If item Is Nothing Then Return
                    Dim raw = View.GetListValue(ListIndexAt(e.RowIndex), c)
                    Dim ed = CreateEditor(item)
                    ed.SetGridOldEditValue(raw)
                    Try
                        ed.EditValue = raw
                    Catch ex As Exception
                    End Try
                    View.ActiveEditorCore = ed
                    Try
                        ' The cell is a single button, so the event always reports the item's
                        ' first EditorButton, even when the item defines several. DevExpress
                        ' reports the button that was actually pressed.
                        item.RaiseGridButtonClick(ed, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(TryCast(FirstButton(item), DevExpress.XtraEditors.Controls.EditorButton)))
                    Finally
                        View.ActiveEditorCore = Nothing
                    End Try
                Case CellKind.Link
                    Dim text = Convert.ToString(Grid.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue)
                    ' The cell text is started as a process straight away, with no OpenLink event
                    ' first. In DevExpress, a handler of that event can change the link or stop it
                    ' from opening.
                    If text <> "" Then
                        Try
                            Process.Start(text)
                        Catch ex As Exception
                        End Try
                    End If
            End Select
        End Sub

        Private Sub OnClick(sender As Object, e As EventArgs)
            Dim oe = ToOwnerArgs(_lastMouse)
            View.RaiseClick(oe)
            Owner.RaiseClickFromView(oe)
        End Sub

        Private Sub OnDoubleClick(sender As Object, e As EventArgs)
            Dim oe = ToOwnerArgs(_lastMouse)
            View.RaiseDoubleClick(oe)
            Owner.RaiseDoubleClickFromView(oe)
        End Sub

        Private Sub OnColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.Button <> MouseButtons.Left Then Return
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then
                If View.CheckBoxSelectorCore() AndAlso e.ColumnIndex = 0 Then
                    If View.SelectedRowsCount = View.RowCount Then View.ClearSelection() Else View.SelectAll()
                End If
                Return
            End If
            If Not View.AllowSortCore() OrElse c.OptionsColumn.AllowSort = DefaultBoolean.False Then Return
            ' Each left click flips between ascending and descending, and Shift keeps the other
            ' columns' sorting. Ctrl+click does not clear a column's sort here as it does in
            ' DevExpress.
            Dim newOrder = If(c.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Data.ColumnSortOrder.Descending, DevExpress.Data.ColumnSortOrder.Ascending)
            View.BeginSort()
            Try
                If (Control.ModifierKeys And Keys.Shift) = 0 Then
                    For Each other In View.Columns
                        If other IsNot c AndAlso other.GroupIndex < 0 Then other.SortOrder = DevExpress.Data.ColumnSortOrder.None
                    Next
                End If
                c.SortOrder = newOrder
            Finally
                View.EndSort()
            End Try
        End Sub

        Private Sub OnColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            _footer.Invalidate()
            If Syncing Then Return
            Dim c = ColumnAt(e.Column.Index)
            If c Is Nothing Then Return
            c.SetWidthFromUser(e.Column.Width)
            If Control.MouseButtons <> MouseButtons.None OrElse Grid.AutoSizeColumnsMode <> DataGridViewAutoSizeColumnsMode.Fill Then
                View.OnColumnWidthChangedCore(c)
            End If
        End Sub

        Private Sub OnColumnDisplayIndexChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If Syncing Then Return
            _syncing += 1
            Try
                Dim ordered = Grid.Columns.Cast(Of DataGridViewColumn)().OrderBy(Function(x) x.DisplayIndex).
                    Select(Function(x) ColumnAt(x.Index)).Where(Function(x) x IsNot Nothing).ToList()
                For i = 0 To ordered.Count - 1
                    ordered(i).SetVisibleIndexRaw(i)
                Next
            Finally
                _syncing -= 1
            End Try
        End Sub

        Private Sub OnKeyDown(sender As Object, e As KeyEventArgs)
            View.RaiseKeyDown(e)
            If Not e.Handled Then Owner.RaiseKeyDownFromView(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Space AndAlso e.Modifiers = Keys.None AndAlso Grid.CurrentCell IsNot Nothing AndAlso
               Not Grid.IsCurrentCellInEditMode AndAlso _kinds(Grid.CurrentCell.ColumnIndex) = CellKind.Check Then
                ToggleCheck(Grid.CurrentCell.RowIndex, Grid.CurrentCell.ColumnIndex)
                e.Handled = True
            End If
        End Sub

        Private Sub OnKeyUp(sender As Object, e As KeyEventArgs)
            View.RaiseKeyUp(e)
            If Not e.Handled Then Owner.RaiseKeyUpFromView(e)
        End Sub

        Private Sub OnKeyPress(sender As Object, e As KeyPressEventArgs)
            View.RaiseKeyPress(e)
            If Not e.Handled Then Owner.RaiseKeyPressFromView(e)
        End Sub

        Private Sub OnGridEnter(sender As Object, e As EventArgs)
            Owner.SetFocusedViewFromPresenter(Me)
            View.RaiseGotFocus(e)
        End Sub

        Private Sub OnGridLeave(sender As Object, e As EventArgs)
            View.RaiseLostFocus(e)
        End Sub

#End Region
    End Class
End Namespace
