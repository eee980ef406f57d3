' Stand-in for DevExpress.XtraGrid.Views.Base.ColumnView (DevExpress WinForms suite): a view made of columns over the
' rows of a data source. Row rowHandles are the positions of the shown rows (after filtering and sorting).

Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public Class ColumnView
        Inherits BaseView

        Private ReadOnly _columns As GridColumnCollection
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _bindingList As IBindingList
        Private _props As PropertyDescriptorCollection
        Private ReadOnly _propCache As New Dictionary(Of String, PropertyDescriptor)(StringComparer.OrdinalIgnoreCase)
        Friend DataList As IList
        Friend Rows As New List(Of Integer)
        Private _rowsDirty As Boolean
        Private _rebuilding As Boolean
        Private _focused As Integer = DevExpress.XtraGrid.GridControl.InvalidRowHandle
        Private _focusedColumn As GridColumn
        Private ReadOnly _selected As New HashSet(Of Object)
        Private ReadOnly _unbound As New Dictionary(Of GridColumn, Dictionary(Of Object, Object))
        Private ReadOnly _expressions As New Dictionary(Of String, UnboundExpressionEvaluator)
        Private _columnsChange As Integer
        Private _sortLock As Integer
        Private _activeFilter As String = ""
        Private _activeFilterEnabled As Boolean = True
        Private _rowModified As Boolean
        Private _lastRowCount As Integer
        Friend Presenter As GridPresenter
        Friend InPaint As Boolean
        Friend ActiveEditorCore As DevExpress.XtraEditors.BaseEdit

        Protected Friend ReadOnly OptionsBehaviorCore As ColumnViewOptionsBehavior
        Protected Friend ReadOnly OptionsSelectionCore As ColumnViewOptionsSelection
        Protected Friend ReadOnly OptionsViewCore As ColumnViewOptionsView

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event FocusedColumnChanged As FocusedColumnChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CellValueChanging As CellValueChangedEventHandler
        Public Event CustomRowFilter As RowFilterEventHandler
        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
        Public Event SelectionChanged As DevExpress.Data.SelectionChangedEventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event ShownEditor As EventHandler
        Public Event HiddenEditor As EventHandler
        Public Event ValidateRow As ValidateRowEventHandler
        Public Event RowUpdated As RowObjectEventHandler
        Public Event ValidatingEditor As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventHandler
        Public Event InitNewRow As DevExpress.XtraGrid.Views.Grid.InitNewRowEventHandler
        Public Event ColumnFilterChanged As EventHandler
        Public Event StartSorting As EventHandler
        Public Event EndSorting As EventHandler
        Public Event CustomRowCellEditForEditing As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventHandler

        Public Sub New()
            _columns = New GridColumnCollection(Me)
            OptionsBehaviorCore = CreateOptionsBehavior()
            OptionsSelectionCore = CreateOptionsSelection()
            OptionsViewCore = CreateOptionsView()
            OptionsBehaviorCore.Owner = Me
            OptionsSelectionCore.Owner = Me
            OptionsViewCore.Owner = Me
            OptionsFilter.Owner = Me
            OptionsFind.Owner = Me
        End Sub

        Protected Overridable Function CreateOptionsBehavior() As ColumnViewOptionsBehavior
            Return New ColumnViewOptionsBehavior()
        End Function

        Protected Overridable Function CreateOptionsSelection() As ColumnViewOptionsSelection
            Return New ColumnViewOptionsSelection()
        End Function

        Protected Overridable Function CreateOptionsView() As ColumnViewOptionsView
            Return New ColumnViewOptionsView()
        End Function

        Public ReadOnly Property OptionsBehavior As ColumnViewOptionsBehavior
            Get
                Return OptionsBehaviorCore
            End Get
        End Property

        Public ReadOnly Property OptionsSelection As ColumnViewOptionsSelection
            Get
                Return OptionsSelectionCore
            End Get
        End Property

        Public ReadOnly Property OptionsView As ColumnViewOptionsView
            Get
                Return OptionsViewCore
            End Get
        End Property

        Public ReadOnly Property OptionsFilter As New ColumnViewOptionsFilter
        Public ReadOnly Property OptionsFind As New ColumnViewOptionsFind
        Public ReadOnly Property OptionsClipboard As New ColumnViewOptionsClipboard
        Public ReadOnly Property FormatRules As New GridFormatRuleCollection

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                Return _columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            End Get
        End Property

        ''' <summary>The data source the view shows (set through its GridControl).</summary>
        Public ReadOnly Property DataSource As Object
            Get
                Return _dataSource
            End Get
        End Property

        ''' <summary>
        ''' DevExpress exposes the view's data controller as a separate object, while this stub
        ''' returns the view itself, so members used through DataController are the view's own.
        ''' </summary>
        Public ReadOnly Property DataController As ColumnView
            Get
                Return Me
            End Get
        End Property

#Region "Columns"

        Friend ReadOnly Property IsInitializingColumns As Boolean
            Get
                Return IsInitializing OrElse _columnsChange > 0 OrElse (GridControl IsNot Nothing AndAlso GridControl.IsInitializing)
            End Get
        End Property

        Friend Sub BeginColumnsChange()
            _columnsChange += 1
        End Sub

        Friend Sub EndColumnsChange()
            _columnsChange -= 1
            If _columnsChange = 0 Then
                NormalizeVisibleIndexes()
                OnLayoutChangedCore()
            End If
        End Sub

        Friend Sub OnColumnAdded(c As GridColumn)
            If IsInitializingColumns Then Return
            If c.VisibleIndex >= 0 Then
                Dim target = c.VisibleIndex
                c.SetVisibleIndexRaw(-1)
                MoveColumn(c, target)
            Else
                OnLayoutChangedCore()
            End If
        End Sub

        Friend Sub OnColumnRemoved(c As GridColumn)
            If c IsNot Nothing AndAlso c Is _focusedColumn Then _focusedColumn = Nothing
            If IsInitializingColumns Then Return
            NormalizeVisibleIndexes()
            OnLayoutChangedCore()
        End Sub

        Friend Sub OnColumnChanged(c As GridColumn, dataChanged As Boolean)
            If dataChanged Then
                SyncLock _propCache
                    _propCache.Clear()
                End SyncLock
                _expressions.Clear()
            End If
            If IsInitializingColumns Then Return
            OnLayoutChangedCore()
        End Sub

        ''' <summary>Shows the column at the given position among the visible columns (-1 hides it).</summary>
        Friend Sub MoveColumn(c As GridColumn, index As Integer)
            Dim visible = _columns.Where(Function(x) x.Visible AndAlso x IsNot c).OrderBy(Function(x) x.VisibleIndex).ToList()
            If index >= 0 Then
                If index > visible.Count Then index = visible.Count
                visible.Insert(index, c)
            Else
                c.SetVisibleIndexRaw(-1)
            End If
            For i = 0 To visible.Count - 1
                visible(i).SetVisibleIndexRaw(i)
            Next
            OnLayoutChangedCore()
        End Sub

        Private Sub NormalizeVisibleIndexes()
            Dim visible = _columns.Where(Function(x) x.Visible).Select(Function(x, i) New With {.C = x, .I = i}).
                OrderBy(Function(p) p.C.VisibleIndex).ThenBy(Function(p) p.I).Select(Function(p) p.C).ToList()
            For i = 0 To visible.Count - 1
                visible(i).SetVisibleIndexRaw(i)
            Next
        End Sub

        Protected Overrides Sub OnEndInit()
            NormalizeVisibleIndexes()
            If DataList IsNot Nothing AndAlso _columns.Count = 0 AndAlso OptionsBehavior.AutoPopulateColumns Then PopulateColumnsCore()
            RebuildRows(True)
            OnLayoutChangedCore()
        End Sub

        ''' <summary>Makes a column for every field of the data source.</summary>
        Public Sub PopulateColumns()
            PopulateColumnsCore()
            OnLayoutChangedCore()
        End Sub

        Public Sub PopulateColumns(dataSource As Object)
            Dim list = ResolveList(dataSource, "")
            PopulateColumnsFrom(If(list Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(list)))
            OnLayoutChangedCore()
        End Sub

        Private Sub PopulateColumnsCore()
            PopulateColumnsFrom(_props)
        End Sub

        Private Sub PopulateColumnsFrom(props As PropertyDescriptorCollection)
            BeginColumnsChange()
            Try
                For Each c In _columns.Where(Function(x) x.AutoCreated).ToList()
                    _columns.Remove(c)
                Next
                If props Is Nothing Then Return
                Dim i = _columns.Where(Function(x) x.Visible).Count()
                For Each pd As PropertyDescriptor In props
                    If GetType(IList).IsAssignableFrom(pd.PropertyType) AndAlso pd.PropertyType IsNot GetType(Byte()) Then Continue For
                    If _columns.ColumnByFieldName(pd.Name) IsNot Nothing Then Continue For
                    Dim c As New GridColumn With {.FieldName = pd.Name, .Name = "col" & pd.Name}
                    c.AutoCreated = True
                    c.SetVisibleIndexRaw(i)
                    i += 1
                    _columns.Add(c)
                Next
            Finally
                EndColumnsChange()
            End Try
        End Sub

        Public Function GetVisibleColumn(visibleIndex As Integer) As GridColumn
            Dim v = VisibleColumns
            If visibleIndex < 0 OrElse visibleIndex >= v.Count Then Return Nothing
            Return v(visibleIndex)
        End Function

        Friend Function GetColumnType(c As GridColumn) As Type
            If c.IsUnbound Then
                Select Case c.UnboundType
                    Case DevExpress.Data.UnboundColumnType.Integer : Return GetType(Integer)
                    Case DevExpress.Data.UnboundColumnType.Decimal : Return GetType(Decimal)
                    Case DevExpress.Data.UnboundColumnType.DateTime : Return GetType(DateTime)
                    Case DevExpress.Data.UnboundColumnType.String : Return GetType(String)
                    Case DevExpress.Data.UnboundColumnType.Boolean : Return GetType(Boolean)
                    Case Else : Return GetType(Object)
                End Select
            End If
            Dim pd = FindProperty(c.FieldName)
            If pd Is Nothing Then Return GetType(Object)
            Return pd.PropertyType
        End Function

        Friend Sub BestFitColumn(c As GridColumn)
            Presenter?.BestFit(c)
        End Sub

        Public Sub BestFitColumns()
            For Each c In VisibleColumns
                Presenter?.BestFit(c)
            Next
        End Sub

        ''' <summary>
        ''' This stub ignores applyAutoWidth and only best-fits the visible columns, whereas in
        ''' DevExpress the argument decides whether column auto width is applied after the best fit.
        ''' </summary>
        Public Sub BestFitColumns(applyAutoWidth As Boolean)
            BestFitColumns()
        End Sub

#End Region

#Region "Data"

        Friend Shared Function ResolveList(ds As Object, member As String) As IList
            If ds Is Nothing Then Return Nothing
            Dim dset = TryCast(ds, DataSet)
            If dset IsNot Nothing AndAlso String.IsNullOrEmpty(member) Then
                If dset.Tables.Count = 0 Then Return Nothing
                Return dset.Tables(0).DefaultView
            End If
            Try
                Dim l = TryCast(ListBindingHelper.GetList(ds, If(member, "")), IList)
                If l IsNot Nothing Then Return l
            Catch ex As Exception
            End Try
            Dim en = TryCast(ds, IEnumerable)
            If en IsNot Nothing AndAlso Not TypeOf ds Is String Then
                Dim l As New List(Of Object)
                For Each o In en
                    l.Add(o)
                Next
                Return l
            End If
            Return Nothing
        End Function

        ''' <summary>Binds the view to a data source (called by its GridControl).</summary>
        Friend Sub SetDataSource(ds As Object, member As String)
            Dim prevFocused = _focused
            If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf OnListChanged
            _dataSource = ds
            _dataMember = If(member, "")
            DataList = ResolveList(ds, _dataMember)
            _bindingList = TryCast(DataList, IBindingList)
            If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf OnListChanged
            ReadProperties()
            _selected.Clear()
            _unbound.Clear()
            If Not IsInitializingColumns AndAlso DataList IsNot Nothing AndAlso OptionsBehavior.AutoPopulateColumns AndAlso
                (_columns.Count = 0 OrElse _columns.All(Function(c) c.AutoCreated)) Then
                PopulateColumnsCore()
            End If
            RebuildRows(False)
            _focused = If(Rows.Count > 0, 0, DevExpress.XtraGrid.GridControl.InvalidRowHandle)
            OnLayoutChangedCore()
            RaiseDataSourceChanged()
            If Rows.Count > 0 OrElse prevFocused <> _focused Then
                RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prevFocused, _focused))
            End If
            CheckRowCount()
        End Sub

        Private Sub ReadProperties()
            SyncLock _propCache
                _propCache.Clear()
            End SyncLock
            _props = Nothing
            If DataList Is Nothing Then Return
            Try
                _props = ListBindingHelper.GetListItemProperties(DataList)
            Catch ex As Exception
                _props = Nothing
            End Try
        End Sub

        Friend Function FindProperty(fieldName As String) As PropertyDescriptor
            If String.IsNullOrEmpty(fieldName) OrElse _props Is Nothing Then Return Nothing
            SyncLock _propCache
                Dim pd As PropertyDescriptor = Nothing
                If _propCache.TryGetValue(fieldName, pd) Then Return pd
                pd = _props.Find(fieldName, False)
                If pd Is Nothing Then pd = _props.Find(fieldName, True)
                _propCache(fieldName) = pd
                Return pd
            End SyncLock
        End Function

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.PropertyDescriptorAdded OrElse
               e.ListChangedType = ListChangedType.PropertyDescriptorDeleted OrElse
               e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                ReadProperties()
                If _columns.Count = 0 OrElse _columns.All(Function(c) c.AutoCreated) Then PopulateColumnsCore()
                _rowsDirty = True
                OnLayoutChangedCore()
                Return
            End If
            If e.ListChangedType = ListChangedType.ItemChanged AndAlso Not HasSortOrFilter() Then
                Presenter?.InvalidateRows()
                Presenter?.UpdateFooter()
                Return
            End If
            _rowsDirty = True
            Presenter?.ScheduleRefresh()
        End Sub

        Private Function HasSortOrFilter() As Boolean
            If _activeFilter <> "" Then Return True
            If CustomRowFilterEvent IsNot Nothing Then Return True
            Return _columns.Any(Function(c) c.SortOrder <> DevExpress.Data.ColumnSortOrder.None OrElse c.GroupIndex >= 0)
        End Function

        ''' <summary>Brings the row list up to date if the data changed since it was built.</summary>
        Friend Sub EnsureRows()
            If _rowsDirty AndAlso Not _rebuilding AndAlso Not InPaint Then RebuildRows(True)
        End Sub

        Friend Sub RefreshIfDirty()
            If _rowsDirty Then RebuildRows(True)
        End Sub

        ''' <summary>Works out which rows show, and in which order; keeps the focus on the same data row.</summary>
        Friend Sub RebuildRows(keepFocus As Boolean)
            If _rebuilding Then Return
            _rebuilding = True
            Dim focusedKey As Object = Nothing
            Dim oldFocused = _focused
            Try
                If keepFocus AndAlso _focused >= 0 AndAlso _focused < Rows.Count Then focusedKey = RowKeyAt(Rows(_focused))
                Dim result As New List(Of Integer)
                If DataList IsNot Nothing Then
                    Dim n = DataList.Count
                    Dim filterRows As HashSet(Of DataRow) = Nothing
                    If _activeFilterEnabled AndAlso _activeFilter <> "" Then filterRows = EvaluateFilter(_activeFilter)
                    For i = 0 To n - 1
                        Dim visible = True
                        If filterRows IsNot Nothing Then
                            Dim drv = TryCast(SafeItem(i), DataRowView)
                            If drv IsNot Nothing AndAlso Not filterRows.Contains(drv.Row) Then visible = False
                        End If
                        If CustomRowFilterEvent IsNot Nothing Then
                            Dim fe As New RowFilterEventArgs(i, visible)
                            RaiseEvent CustomRowFilter(Me, fe)
                            If fe.Handled Then visible = fe.Visible
                        End If
                        If visible Then result.Add(i)
                    Next
                    Dim sortCols = _columns.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).
                        Concat(_columns.Where(Function(c) c.GroupIndex < 0 AndAlso c.SortOrder <> DevExpress.Data.ColumnSortOrder.None).OrderBy(Function(c) c.SortIndexValue)).ToList()
                    If sortCols.Count > 0 Then
                        Dim keys As New Dictionary(Of Integer, Object())
                        For Each r In result
                            keys(r) = sortCols.Select(Function(c) GetListValue(r, c)).ToArray()
                        Next
                        Dim desc = sortCols.Select(Function(c) c.SortOrder = DevExpress.Data.ColumnSortOrder.Descending).ToArray()
                        result.Sort(Function(a, b)
                                        Dim ka = keys(a), kb = keys(b)
                                        For k = 0 To ka.Length - 1
                                            Dim cmp = CompareValues(ka(k), kb(k))
                                            If cmp <> 0 Then Return If(desc(k), -cmp, cmp)
                                        Next
                                        Return a.CompareTo(b)
                                    End Function)
                    End If
                End If
                Rows = result
                _rowsDirty = False
                If focusedKey IsNot Nothing Then
                    Dim nh = -1
                    For h = 0 To Rows.Count - 1
                        If Object.Equals(RowKeyAt(Rows(h)), focusedKey) Then nh = h : Exit For
                    Next
                    If nh < 0 Then nh = Math.Min(oldFocused, Rows.Count - 1)
                    _focused = If(nh >= 0, nh, DevExpress.XtraGrid.GridControl.InvalidRowHandle)
                ElseIf _focused >= Rows.Count OrElse (_focused < 0 AndAlso Rows.Count > 0) Then
                    _focused = If(Rows.Count > 0, If(_focused >= Rows.Count, Rows.Count - 1, 0), DevExpress.XtraGrid.GridControl.InvalidRowHandle)
                ElseIf Rows.Count = 0 Then
                    _focused = DevExpress.XtraGrid.GridControl.InvalidRowHandle
                End If
            Finally
                _rebuilding = False
            End Try
            Presenter?.OnRowsChanged()
            If oldFocused <> _focused AndAlso keepFocus Then
                RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(oldFocused, _focused))
            End If
            CheckRowCount()
        End Sub

        Private Sub CheckRowCount()
            If Rows.Count <> _lastRowCount Then
                _lastRowCount = Rows.Count
                OnRowCountChangedCore()
            End If
        End Sub

        Friend Overridable Sub OnRowCountChangedCore()
        End Sub

        ''' <summary>
        ''' This stub applies ActiveFilterString only when the bound list is a DataView. For any
        ''' other list source, or when the DataView cannot parse the converted string, it returns
        ''' Nothing and no row is hidden. DevExpress filters any list source by its criteria.
        ''' </summary>
        Private Function EvaluateFilter(filter As String) As HashSet(Of DataRow)
            Dim dv = TryCast(DataList, DataView)
            If dv Is Nothing Then Return Nothing
            Try
                Dim f As New DataView(dv.Table, CriteriaToRowFilter(filter), "", DataViewRowState.CurrentRows)
                Dim hs As New HashSet(Of DataRow)
                For Each r As DataRowView In f
                    hs.Add(r.Row)
                Next
                Return hs
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        ''' <summary>Turns the common criteria functions into DataView filter syntax.</summary>
        Friend Shared Function CriteriaToRowFilter(criteria As String) As String
            ' Only Contains, StartsWith and EndsWith over a bracketed field and a quoted string
            ' are rewritten, into LIKE patterns. Every other criteria-language construct reaches
            ' DataView filter syntax unchanged, so it works here only when both syntaxes happen to
            ' agree. DevExpress parses the full criteria language.
            Dim s = criteria
            s = System.Text.RegularExpressions.Regex.Replace(s, "Contains\(\s*(\[[^\]]+\])\s*,\s*'((?:[^']|'')*)'\s*\)", "$1 LIKE '%$2%'", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            s = System.Text.RegularExpressions.Regex.Replace(s, "StartsWith\(\s*(\[[^\]]+\])\s*,\s*'((?:[^']|'')*)'\s*\)", "$1 LIKE '$2%'", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            s = System.Text.RegularExpressions.Regex.Replace(s, "EndsWith\(\s*(\[[^\]]+\])\s*,\s*'((?:[^']|'')*)'\s*\)", "$1 LIKE '%$2'", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return s
        End Function

        Friend Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim an = a Is Nothing OrElse IsDBNull(a), bn = b Is Nothing OrElse IsDBNull(b)
            If an AndAlso bn Then Return 0
            If an Then Return -1
            If bn Then Return 1
            Try
                If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return CType(a, IComparable).CompareTo(b)
                If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is String AndAlso Not TypeOf b Is String Then
                    Return Convert.ToDouble(a).CompareTo(Convert.ToDouble(b))
                End If
            Catch ex As Exception
            End Try
            Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture)
        End Function

        Private Function SafeItem(listIndex As Integer) As Object
            If DataList Is Nothing OrElse listIndex < 0 OrElse listIndex >= DataList.Count Then Return Nothing
            Try
                Return DataList(listIndex)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Private Shared Function RowKey(item As Object) As Object
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then Return drv.Row
            Return item
        End Function

        Private Function RowKeyAt(listIndex As Integer) As Object
            Return RowKey(SafeItem(listIndex))
        End Function

        ''' <summary>The value of a column in a row of the data source (by its index in the list).</summary>
        Friend Function GetListValue(listIndex As Integer, c As GridColumn) As Object
            If c Is Nothing Then Return Nothing
            Dim item = SafeItem(listIndex)
            If item Is Nothing Then Return Nothing
            Dim pd = If(c.IsUnbound, Nothing, FindProperty(c.FieldName))
            If pd IsNot Nothing Then
                Try
                    Return pd.GetValue(item)
                Catch ex As Exception
                    Return Nothing
                End Try
            End If
            Return GetUnboundValue(listIndex, item, c)
        End Function

        Private Function GetUnboundValue(listIndex As Integer, item As Object, c As GridColumn) As Object
            Dim stored As Object = Nothing
            Dim store As Dictionary(Of Object, Object) = Nothing
            If _unbound.TryGetValue(c, store) Then store.TryGetValue(RowKey(item), stored)
            If c.UnboundExpression <> "" Then
                Dim ev As UnboundExpressionEvaluator = Nothing
                If Not _expressions.TryGetValue(c.UnboundExpression, ev) Then
                    ev = New UnboundExpressionEvaluator(c.UnboundExpression)
                    _expressions(c.UnboundExpression) = ev
                End If
                stored = ev.Evaluate(Function(field) GetFieldValue(listIndex, field))
                stored = ConvertUnbound(stored, c.UnboundType)
            End If
            If CustomUnboundColumnDataEvent IsNot Nothing Then
                Dim e As New CustomColumnDataEventArgs(c, listIndex, stored, True, item)
                RaiseEvent CustomUnboundColumnData(Me, e)
                stored = e.Value
            End If
            Return stored
        End Function

        Private Shared Function ConvertUnbound(v As Object, t As DevExpress.Data.UnboundColumnType) As Object
            If v Is Nothing OrElse IsDBNull(v) Then Return v
            Try
                Select Case t
                    Case DevExpress.Data.UnboundColumnType.Decimal : Return Convert.ToDecimal(v)
                    Case DevExpress.Data.UnboundColumnType.Integer : Return Convert.ToInt32(v)
                    Case DevExpress.Data.UnboundColumnType.String : Return Convert.ToString(v)
                    Case DevExpress.Data.UnboundColumnType.Boolean : Return Convert.ToBoolean(v)
                    Case DevExpress.Data.UnboundColumnType.DateTime : Return Convert.ToDateTime(v)
                End Select
            Catch ex As Exception
            End Try
            Return v
        End Function

        ''' <summary>The value of a field (a column's field, or any field of the data source) in a list row.</summary>
        Friend Function GetFieldValue(listIndex As Integer, fieldName As String) As Object
            Dim item = SafeItem(listIndex)
            If item Is Nothing Then Return Nothing
            Dim c = _columns.ColumnByFieldName(fieldName)
            If c IsNot Nothing AndAlso c.IsUnbound Then Return GetUnboundValue(listIndex, item, c)
            Dim pd = FindProperty(fieldName)
            If pd IsNot Nothing Then
                Try
                    Return pd.GetValue(item)
                Catch ex As Exception
                    Return Nothing
                End Try
            End If
            If c IsNot Nothing Then Return GetUnboundValue(listIndex, item, c)
            Return Nothing
        End Function

        Friend Function ListIndexOf(rowHandle As Integer) As Integer
            If rowHandle < 0 OrElse rowHandle >= Rows.Count Then Return -1
            Return Rows(rowHandle)
        End Function

        Friend Function CalcSummary(kind As DevExpress.Data.SummaryItemType, fieldName As String) As Object
            EnsureRows()
            Select Case kind
                Case DevExpress.Data.SummaryItemType.Count
                    Return Rows.Count
                Case DevExpress.Data.SummaryItemType.None, DevExpress.Data.SummaryItemType.Custom
                    Return Nothing
            End Select
            Dim values As New List(Of Object)
            For Each r In Rows
                Dim v = GetFieldValue(r, fieldName)
                If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso Not (TypeOf v Is String AndAlso CStr(v) = "") Then values.Add(v)
            Next
            Select Case kind
                Case DevExpress.Data.SummaryItemType.Sum, DevExpress.Data.SummaryItemType.Average
                    Dim sum As Decimal = 0
                    Dim n = 0
                    For Each v In values
                        Dim d As Decimal
                        If TypeOf v Is IConvertible AndAlso Decimal.TryParse(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then
                            sum += d
                            n += 1
                        End If
                    Next
                    If kind = DevExpress.Data.SummaryItemType.Sum Then Return sum
                    If n = 0 Then Return Nothing
                    Return sum / n
                Case DevExpress.Data.SummaryItemType.Max, DevExpress.Data.SummaryItemType.Min
                    If values.Count = 0 Then Return Nothing
                    Dim best = values(0)
                    For Each v In values
                        Dim cmp = CompareValues(v, best)
                        If (kind = DevExpress.Data.SummaryItemType.Max AndAlso cmp > 0) OrElse (kind = DevExpress.Data.SummaryItemType.Min AndAlso cmp < 0) Then best = v
                    Next
                    Return best
            End Select
            Return Nothing
        End Function

        Friend Sub OnSummaryChanged()
            Presenter?.UpdateFooter()
        End Sub

#End Region

#Region "Rows and cells"

        Public ReadOnly Property RowCount As Integer
            Get
                EnsureRows()
                Return Rows.Count
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            EnsureRows()
            Return rowHandle >= 0 AndAlso rowHandle < Rows.Count
        End Function

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle)
        End Function

        ''' <summary>
        ''' This stub builds no group rows: columns with a GroupIndex only take part in sorting, so
        ''' this always gives False. In DevExpress a grouped view has group rows, with negative
        ''' handles, for which IsGroupRow gives True.
        ''' </summary>
        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return False
        End Function

        Public Function IsNewItemRow(rowHandle As Integer) As Boolean
            Return rowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle
        End Function

        Public Function IsFilterRow(rowHandle As Integer) As Boolean
            Return rowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle
        End Function

        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            EnsureRows()
            Return ListIndexOf(rowHandle)
        End Function

        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            EnsureRows()
            Dim h = Rows.IndexOf(dataSourceIndex)
            Return If(h >= 0, h, DevExpress.XtraGrid.GridControl.InvalidRowHandle)
        End Function

        ''' <summary>
        ''' With no group rows in this stub, a row handle and its visible index are the same number.
        ''' In a grouped DevExpress view they differ, because group rows also take visible
        ''' positions.
        ''' </summary>
        Public Function GetVisibleIndex(rowHandle As Integer) As Integer
            Return If(IsValidRowHandle(rowHandle), rowHandle, -1)
        End Function

        Public Function GetVisibleRowHandle(rowVisibleIndex As Integer) As Integer
            Return If(IsValidRowHandle(rowVisibleIndex), rowVisibleIndex, DevExpress.XtraGrid.GridControl.InvalidRowHandle)
        End Function

        Public Function GetRow(rowHandle As Integer) As Object
            EnsureRows()
            Return SafeItem(ListIndexOf(rowHandle))
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim item = GetRow(rowHandle)
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then Return drv.Row
            Return TryCast(item, DataRow)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            EnsureRows()
            Return GetListValue(ListIndexOf(rowHandle), column)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            EnsureRows()
            Return GetFieldValue(ListIndexOf(rowHandle), fieldName)
        End Function

        Public Function GetListSourceRowCellValue(listSourceRowIndex As Integer, column As GridColumn) As Object
            Return GetListValue(listSourceRowIndex, column)
        End Function

        Public Function GetListSourceRowCellValue(listSourceRowIndex As Integer, fieldName As String) As Object
            Return GetFieldValue(listSourceRowIndex, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            EnsureRows()
            If column Is Nothing Then Return ""
            Dim li = ListIndexOf(rowHandle)
            Return GetDisplayText(li, column, GetListValue(li, column))
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Dim c = _columns.ColumnByFieldName(fieldName)
            If c Is Nothing Then
                Dim v = GetRowCellValue(rowHandle, fieldName)
                Return FormatValue(Nothing, v)
            End If
            Return GetRowCellDisplayText(rowHandle, c)
        End Function

        Public Function GetFocusedRowCellDisplayText(column As GridColumn) As String
            Return GetRowCellDisplayText(FocusedRowHandle, column)
        End Function

        Public Function GetFocusedRowCellDisplayText(fieldName As String) As String
            Return GetRowCellDisplayText(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedDisplayText() As String
            Return GetRowCellDisplayText(FocusedRowHandle, FocusedColumn)
        End Function

        ''' <summary>The text a cell shows: the value through the column's format, then CustomColumnDisplayText.</summary>
        Friend Function GetDisplayText(listIndex As Integer, column As GridColumn, value As Object) As String
            Dim text = FormatValue(column, value)
            If CustomColumnDisplayTextEvent IsNot Nothing Then
                Dim e As New CustomColumnDisplayTextEventArgs(column, listIndex, value, text)
                RaiseEvent CustomColumnDisplayText(Me, e)
                text = e.DisplayText
            End If
            Return If(text, "")
        End Function

        Friend Shared Function FormatValue(column As GridColumn, value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is Byte() OrElse TypeOf value Is Image Then Return ""
            If column IsNot Nothing Then
                If column.DisplayFormat.FormatString <> "" Then Return column.DisplayFormat.GetDisplayText(value)
                If column.ColumnEdit IsNot Nothing AndAlso column.ColumnEdit.DisplayFormat.FormatString <> "" Then
                    Return column.ColumnEdit.DisplayFormat.GetDisplayText(value)
                End If
            End If
            If TypeOf value Is DateTime Then
                Dim d = CDate(value)
                Return d.ToString("d")
            End If
            Return value.ToString()
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            EnsureRows()
            If column Is Nothing Then Return
            Dim li = ListIndexOf(rowHandle)
            If li < 0 Then Return
            SetListValue(li, column, value)
            _rowModified = True
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
            Presenter?.InvalidateRow(rowHandle)
            Presenter?.UpdateFooter()
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim c = _columns.ColumnByFieldName(fieldName)
            If c IsNot Nothing Then
                SetRowCellValue(rowHandle, c, value)
                Return
            End If
            EnsureRows()
            Dim li = ListIndexOf(rowHandle)
            If li < 0 Then Return
            SetFieldValue(SafeItem(li), fieldName, value)
            Presenter?.InvalidateRow(rowHandle)
        End Sub

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Public Sub SetFocusedValue(value As Object)
            SetRowCellValue(FocusedRowHandle, FocusedColumn, value)
        End Sub

        Private Sub SetListValue(listIndex As Integer, column As GridColumn, value As Object)
            Dim item = SafeItem(listIndex)
            If item Is Nothing Then Return
            Dim pd = If(column.IsUnbound, Nothing, FindProperty(column.FieldName))
            If pd Is Nothing Then
                Dim store As Dictionary(Of Object, Object) = Nothing
                If Not _unbound.TryGetValue(column, store) Then
                    store = New Dictionary(Of Object, Object)
                    _unbound(column) = store
                End If
                store(RowKey(item)) = value
                If CustomUnboundColumnDataEvent IsNot Nothing Then
                    RaiseEvent CustomUnboundColumnData(Me, New CustomColumnDataEventArgs(column, listIndex, value, False, item))
                End If
                Return
            End If
            SetFieldValue(item, column.FieldName, value)
        End Sub

        Private Sub SetFieldValue(item As Object, fieldName As String, value As Object)
            If item Is Nothing Then Return
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                Dim col = drv.Row.Table.Columns(fieldName)
                If col Is Nothing Then Return
                drv.Row(col) = ConvertForColumn(value, col.DataType)
                Return
            End If
            Dim pd = FindProperty(fieldName)
            If pd Is Nothing OrElse pd.IsReadOnly Then Return
            pd.SetValue(item, ConvertForColumn(value, pd.PropertyType))
        End Sub

        Friend Shared Function ConvertForColumn(value As Object, t As Type) As Object
            If value Is Nothing Then Return If(t.IsValueType AndAlso Nullable.GetUnderlyingType(t) Is Nothing, CObj(DBNull.Value), Nothing)
            If IsDBNull(value) Then Return value
            Dim target = If(Nullable.GetUnderlyingType(t), t)
            If target Is GetType(Object) OrElse target.IsInstanceOfType(value) Then Return value
            If TypeOf value Is String AndAlso CStr(value).Trim() = "" AndAlso target IsNot GetType(String) Then Return DBNull.Value
            If target Is GetType(Byte()) AndAlso TypeOf value Is Image Then
                Using ms As New IO.MemoryStream()
                    CType(value, Image).Save(ms, Drawing.Imaging.ImageFormat.Png)
                    Return ms.ToArray()
                End Using
            End If
            Try
                If target Is GetType(Boolean) AndAlso TypeOf value Is String Then
                    Dim s = CStr(value).Trim()
                    If s = "1" Then Return True
                    If s = "0" Then Return False
                End If
                If TypeOf value Is Boolean AndAlso target IsNot GetType(String) AndAlso GetType(IConvertible).IsAssignableFrom(target) Then
                    Return Convert.ChangeType(If(CBool(value), 1, 0), target)
                End If
                Return Convert.ChangeType(value, target)
            Catch ex As Exception
                Return value
            End Try
        End Function

        ''' <summary>An edit made in a cell of the grid: validates it, writes it to the data and raises the events.</summary>
        Friend Function PostValueFromEditor(rowHandle As Integer, column As GridColumn, value As Object, ByRef errorText As String) As Boolean
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(rowHandle, column, value))
            If ActiveEditorCore IsNot Nothing Then ActiveEditorCore.EditValue = value
            Try
                SetRowCellValue(rowHandle, column, value)
            Catch ex As Exception
                errorText = ex.Message
                Return False
            End Try
            Return True
        End Function

        Friend Function RaiseValidatingEditor(args As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) As Boolean
            RaiseEvent ValidatingEditor(Me, args)
            Return args.Valid
        End Function

        Friend Sub RaiseCellValueChanging(rowHandle As Integer, column As GridColumn, value As Object)
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        Friend Function RaiseShowingEditor() As Boolean
            Dim e As New CancelEventArgs()
            RaiseEvent ShowingEditor(Me, e)
            Return Not e.Cancel
        End Function

        Friend Sub RaiseShownEditor()
            RaiseEvent ShownEditor(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseHiddenEditor()
            RaiseEvent HiddenEditor(Me, EventArgs.Empty)
        End Sub

        Friend Function GetCustomEditorForEditing(rowHandle As Integer, column As GridColumn, item As DevExpress.XtraEditors.Repository.RepositoryItem) As DevExpress.XtraEditors.Repository.RepositoryItem
            If CustomRowCellEditForEditingEvent Is Nothing Then Return item
            Dim e As New DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs(rowHandle, column, item)
            RaiseEvent CustomRowCellEditForEditing(Me, e)
            Return e.RepositoryItem
        End Function

        ''' <summary>Checks the focused row before the focus leaves it; False keeps the focus there.</summary>
        Friend Function ValidateCurrentRow() As Boolean
            If Not _rowModified Then Return True
            Dim h = _focused
            If ValidateRowEvent IsNot Nothing Then
                Dim e As New ValidateRowEventArgs(h, GetRow(h))
                RaiseEvent ValidateRow(Me, e)
                If Not e.Valid Then
                    MessageBox.Show(If(e.ErrorText <> "", e.ErrorText, "Invalid row"), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
            _rowModified = False
            Dim drv = TryCast(GetRow(h), DataRowView)
            If drv IsNot Nothing AndAlso drv.IsEdit Then drv.EndEdit()
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(h, GetRow(h)))
            Return True
        End Function

        Public Function UpdateCurrentRow() As Boolean
            Presenter?.CloseEditor()
            Return ValidateCurrentRow()
        End Function

        Public Sub CancelUpdateCurrentRow()
            _rowModified = False
        End Sub

        ''' <summary>
        ''' This stub commits the new DataRowView at once with EndEdit and focuses it under an
        ''' ordinary row handle. DevExpress instead focuses the new item row
        ''' (GridControl.NewItemRowHandle) and keeps the row open for editing until it is posted or
        ''' cancelled.
        ''' </summary>
        Public Sub AddNewRow()
            EnsureRows()
            Dim bl = TryCast(DataList, IBindingList)
            If bl Is Nothing OrElse Not bl.AllowNew Then Return
            Dim item = bl.AddNew()
            Dim drv = TryCast(item, DataRowView)
            Try
                If drv IsNot Nothing Then drv.EndEdit()
            Catch ex As Exception
            End Try
            RebuildRows(False)
            Dim li = DataList.IndexOf(item)
            Dim h = Rows.IndexOf(li)
            If h >= 0 Then
                FocusedRowHandle = h
                RaiseEvent InitNewRow(Me, New DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs(h))
            End If
        End Sub

        Public Sub DeleteRow(rowHandle As Integer)
            EnsureRows()
            Dim li = ListIndexOf(rowHandle)
            If li < 0 Then Return
            DeleteListItems({SafeItem(li)})
        End Sub

        Public Sub DeleteSelectedRows()
            EnsureRows()
            Dim items = GetSelectedRows().Select(Function(h) SafeItem(ListIndexOf(h))).Where(Function(o) o IsNot Nothing).ToList()
            DeleteListItems(items)
        End Sub

        Private Sub DeleteListItems(items As IEnumerable(Of Object))
            For Each item In items.ToList()
                Dim drv = TryCast(item, DataRowView)
                If drv IsNot Nothing Then
                    drv.Delete()
                ElseIf DataList IsNot Nothing AndAlso Not DataList.IsFixedSize AndAlso Not DataList.IsReadOnly Then
                    DataList.Remove(item)
                End If
                _selected.Remove(RowKey(item))
            Next
            RebuildRows(True)
        End Sub

        Public Overrides Sub RefreshData()
            RebuildRows(True)
            Presenter?.InvalidateRows()
        End Sub

        Public Sub RefreshRow(rowHandle As Integer)
            Presenter?.InvalidateRow(rowHandle)
        End Sub

        Public Sub RefreshRowCell(rowHandle As Integer, column As GridColumn)
            Presenter?.InvalidateRow(rowHandle)
        End Sub

        Public Overrides Sub Invalidate()
            Presenter?.InvalidateRows()
        End Sub

        Public Sub InvalidateRow(rowHandle As Integer)
            Presenter?.InvalidateRow(rowHandle)
        End Sub

        Public Sub InvalidateRowCell(rowHandle As Integer, column As GridColumn)
            Presenter?.InvalidateRow(rowHandle)
        End Sub

        Public Function LocateByValue(fieldName As String, value As Object) As Integer
            EnsureRows()
            For h = 0 To Rows.Count - 1
                If Object.Equals(GetFieldValue(Rows(h), fieldName), value) OrElse
                   (value IsNot Nothing AndAlso Convert.ToString(GetFieldValue(Rows(h), fieldName)) = Convert.ToString(value)) Then Return h
            Next
            Return DevExpress.XtraGrid.GridControl.InvalidRowHandle
        End Function

        Public Function LocateByValue(startRowHandle As Integer, column As GridColumn, value As Object) As Integer
            EnsureRows()
            For h = Math.Max(0, startRowHandle) To Rows.Count - 1
                If Object.Equals(GetListValue(Rows(h), column), value) Then Return h
            Next
            Return DevExpress.XtraGrid.GridControl.InvalidRowHandle
        End Function

        Public Function FindRow(item As Object) As Integer
            EnsureRows()
            If DataList Is Nothing Then Return DevExpress.XtraGrid.GridControl.InvalidRowHandle
            For h = 0 To Rows.Count - 1
                Dim it = SafeItem(Rows(h))
                If Object.Equals(it, item) OrElse Object.Equals(RowKey(it), item) Then Return h
            Next
            Return DevExpress.XtraGrid.GridControl.InvalidRowHandle
        End Function

#End Region

#Region "Focus and selection"

        Public Property FocusedRowHandle As Integer
            Get
                EnsureRows()
                Return _focused
            End Get
            Set(value As Integer)
                EnsureRows()
                If Rows.Count = 0 Then Return
                If value >= Rows.Count Then value = Rows.Count - 1
                If value < 0 Then Return
                SetFocusedRowCore(value, True)
            End Set
        End Property

        ''' <summary>Moves the focus; fromUser = False when the grid itself moved it.</summary>
        Friend Sub SetFocusedRowCore(value As Integer, syncDisplay As Boolean)
            If value = _focused Then Return
            Dim prev = _focused
            _focused = value
            If Not MultiSelectEnabled() Then
                _selected.Clear()
                If value >= 0 Then _selected.Add(RowKeyAt(ListIndexOf(value)))
            End If
            If syncDisplay Then Presenter?.SyncFocus()
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, value))
        End Sub

        Public Property FocusedColumn As GridColumn
            Get
                If _focusedColumn Is Nothing Then
                    Dim v = VisibleColumns
                    If v.Count > 0 Then Return v(0)
                End If
                Return _focusedColumn
            End Get
            Set(value As GridColumn)
                SetFocusedColumnCore(value, True)
            End Set
        End Property

        Friend Sub SetFocusedColumnCore(value As GridColumn, syncDisplay As Boolean)
            If value Is _focusedColumn Then Return
            Dim prev = _focusedColumn
            _focusedColumn = value
            If syncDisplay Then Presenter?.SyncFocus()
            RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(prev, value))
        End Sub

        Public Property FocusedValue As Object
            Get
                Return GetRowCellValue(FocusedRowHandle, FocusedColumn)
            End Get
            Set(value As Object)
                SetRowCellValue(FocusedRowHandle, FocusedColumn, value)
            End Set
        End Property

        Public ReadOnly Property ActiveEditor As DevExpress.XtraEditors.BaseEdit
            Get
                Return ActiveEditorCore
            End Get
        End Property

        Public ReadOnly Property IsEditing As Boolean
            Get
                Return Presenter IsNot Nothing AndAlso Presenter.IsEditing
            End Get
        End Property

        Public ReadOnly Property EditingValue As Object
            Get
                If Presenter Is Nothing Then Return Nothing
                Return Presenter.EditingValue
            End Get
        End Property

        Public Sub ShowEditor()
            Presenter?.ShowEditor()
        End Sub

        Public Sub HideEditor()
            Presenter?.CancelEditor()
        End Sub

        Public Sub CloseEditor()
            Presenter?.CloseEditor()
        End Sub

        Public Function PostEditor() As Boolean
            If Presenter Is Nothing Then Return True
            Return Presenter.PostEditor()
        End Function

        Public Sub MoveFirst()
            FocusedRowHandle = 0
        End Sub

        Public Sub MoveLast()
            FocusedRowHandle = RowCount - 1
        End Sub

        Public Sub MoveNext()
            If FocusedRowHandle < RowCount - 1 Then FocusedRowHandle = FocusedRowHandle + 1
        End Sub

        Public Sub MovePrev()
            If FocusedRowHandle > 0 Then FocusedRowHandle = FocusedRowHandle - 1
        End Sub

        Public Sub MoveBy(delta As Integer)
            FocusedRowHandle = Math.Max(0, FocusedRowHandle + delta)
        End Sub

        Public Sub MoveNextPage()
            MoveBy(Math.Max(1, If(Presenter Is Nothing, 10, Presenter.PageSize)))
        End Sub

        Public Sub MovePrevPage()
            MoveBy(-Math.Max(1, If(Presenter Is Nothing, 10, Presenter.PageSize)))
        End Sub

        Public Sub MakeRowVisible(rowHandle As Integer)
            Presenter?.MakeRowVisible(rowHandle)
        End Sub

        ''' <summary>
        ''' The invalidate argument is ignored in this stub. Both overloads only ask the display to
        ''' scroll the row into view.
        ''' </summary>
        Public Sub MakeRowVisible(rowHandle As Integer, invalidate As Boolean)
            Presenter?.MakeRowVisible(rowHandle)
        End Sub

        Public Overridable ReadOnly Property IsMultiSelect As Boolean
            Get
                Return MultiSelectEnabled()
            End Get
        End Property

        Friend Overridable Function MultiSelectEnabled() As Boolean
            Return OptionsSelection.MultiSelect
        End Function

        Public Function GetSelectedRows() As Integer()
            EnsureRows()
            If Not MultiSelectEnabled() Then
                If _focused >= 0 AndAlso _focused < Rows.Count Then Return {_focused}
                Return New Integer() {}
            End If
            Dim result As New List(Of Integer)
            If _selected.Count > 0 Then
                For h = 0 To Rows.Count - 1
                    If _selected.Contains(RowKeyAt(Rows(h))) Then result.Add(h)
                Next
            End If
            Return result.ToArray()
        End Function

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            EnsureRows()
            If Not MultiSelectEnabled() Then Return rowHandle = _focused AndAlso rowHandle >= 0
            Dim li = ListIndexOf(rowHandle)
            Return li >= 0 AndAlso _selected.Contains(RowKeyAt(li))
        End Function

        Friend Function IsListRowSelected(listIndex As Integer) As Boolean
            Return _selected.Contains(RowKeyAt(listIndex))
        End Function

        Public Sub SelectRow(rowHandle As Integer)
            EnsureRows()
            Dim li = ListIndexOf(rowHandle)
            If li < 0 Then Return
            If Not MultiSelectEnabled() Then
                FocusedRowHandle = rowHandle
                Return
            End If
            If _selected.Add(RowKeyAt(li)) Then SelectionChangedCore(CollectionChangeAction.Add, rowHandle)
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            EnsureRows()
            Dim li = ListIndexOf(rowHandle)
            If li < 0 Then Return
            If _selected.Remove(RowKeyAt(li)) Then SelectionChangedCore(CollectionChangeAction.Remove, rowHandle)
        End Sub

        Public Sub SelectRange(startRowHandle As Integer, endRowHandle As Integer)
            EnsureRows()
            If Not MultiSelectEnabled() Then Return
            For h = Math.Max(0, Math.Min(startRowHandle, endRowHandle)) To Math.Min(Rows.Count - 1, Math.Max(startRowHandle, endRowHandle))
                _selected.Add(RowKeyAt(Rows(h)))
            Next
            SelectionChangedCore(CollectionChangeAction.Refresh, DevExpress.XtraGrid.GridControl.InvalidRowHandle)
        End Sub

        Public Sub SelectAll()
            EnsureRows()
            If Not MultiSelectEnabled() Then Return
            For Each li In Rows
                _selected.Add(RowKeyAt(li))
            Next
            SelectionChangedCore(CollectionChangeAction.Refresh, DevExpress.XtraGrid.GridControl.InvalidRowHandle)
        End Sub

        Public Sub ClearSelection()
            If _selected.Count = 0 Then Return
            _selected.Clear()
            If Not MultiSelectEnabled() Then Return
            SelectionChangedCore(CollectionChangeAction.Refresh, DevExpress.XtraGrid.GridControl.InvalidRowHandle)
        End Sub

        Public Sub InvertRowSelection(rowHandle As Integer)
            If IsRowSelected(rowHandle) Then UnselectRow(rowHandle) Else SelectRow(rowHandle)
        End Sub

        ''' <summary>The grid's own selection changed (mouse or keyboard): take it over.</summary>
        Friend Sub SetSelectionFromDisplay(rowHandles As IEnumerable(Of Integer))
            Dim newSet As New HashSet(Of Object)
            For Each h In rowHandles
                Dim li = ListIndexOf(h)
                If li >= 0 Then newSet.Add(RowKeyAt(li))
            Next
            If newSet.SetEquals(_selected) Then Return
            _selected.Clear()
            _selected.UnionWith(newSet)
            RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(CollectionChangeAction.Refresh, DevExpress.XtraGrid.GridControl.InvalidRowHandle))
        End Sub

        Private Sub SelectionChangedCore(action As CollectionChangeAction, rowHandle As Integer)
            Presenter?.SyncSelection()
            RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(action, rowHandle))
        End Sub

#End Region

#Region "Sorting and filtering"

        Friend Function NextSortIndex() As Integer
            Dim m = -1
            For Each c In _columns
                If c.SortOrder <> DevExpress.Data.ColumnSortOrder.None Then m = Math.Max(m, c.SortIndexValue)
            Next
            Return m + 1
        End Function

        Friend Sub OnSortChanged()
            If _sortLock > 0 OrElse IsInitializingColumns Then
                _rowsDirty = True
                Return
            End If
            RebuildRows(True)
            Presenter?.UpdateSortGlyphs()
        End Sub

        Public Sub BeginSort()
            _sortLock += 1
        End Sub

        Public Sub EndSort()
            If _sortLock > 0 Then _sortLock -= 1
            If _sortLock = 0 Then
                RaiseEvent StartSorting(Me, EventArgs.Empty)
                RebuildRows(True)
                Presenter?.UpdateSortGlyphs()
                RaiseEvent EndSorting(Me, EventArgs.Empty)
            End If
        End Sub

        Public Sub ClearSorting()
            BeginSort()
            For Each c In _columns
                If c.GroupIndex < 0 Then c.SortOrder = DevExpress.Data.ColumnSortOrder.None
            Next
            EndSort()
        End Sub

        Public Sub ClearGrouping()
            BeginSort()
            For Each c In _columns
                c.GroupIndex = -1
            Next
            EndSort()
        End Sub

        Public Property ActiveFilterString As String
            Get
                Return _activeFilter
            End Get
            Set(value As String)
                _activeFilter = If(value, "")
                RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
                If Not IsInitializingColumns Then RebuildRows(True) Else _rowsDirty = True
            End Set
        End Property

        Public Property ActiveFilterEnabled As Boolean
            Get
                Return _activeFilterEnabled
            End Get
            Set(value As Boolean)
                If _activeFilterEnabled = value Then Return
                _activeFilterEnabled = value
                If Not IsInitializingColumns Then RebuildRows(True) Else _rowsDirty = True
            End Set
        End Property

        Public ReadOnly Property ActiveFilter As ViewFilter
            Get
                Return New ViewFilter(Me)
            End Get
        End Property

        Public Sub ClearColumnsFilter()
            ActiveFilterString = ""
        End Sub

        ''' <summary>
        ''' In this stub the find text becomes the view's ActiveFilterString, replacing any filter
        ''' set there, and only visible bound columns of type String are searched. In DevExpress the
        ''' find panel filter is kept apart from ActiveFilterString, so both filters apply at once.
        ''' </summary>
        Public Sub ApplyFindFilter(text As String)
            If String.IsNullOrEmpty(text) Then
                ActiveFilterString = ""
                Return
            End If
            Dim esc = text.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]")
            Dim parts = VisibleColumns.Where(Function(c) Not c.IsUnbound AndAlso GetColumnType(c) Is GetType(String)).
                Select(Function(c) "[" & c.FieldName & "] LIKE '%" & esc & "%'").ToList()
            ActiveFilterString = If(parts.Count = 0, "", String.Join(" OR ", parts))
        End Sub

#End Region

#Region "Display"

        ''' <summary>The view's settings changed: what it shows is rebuilt (later, while initializing or updating).</summary>
        Friend Sub OnLayoutChangedCore()
            If IsInitializingColumns OrElse IsLockUpdate Then Return
            Presenter?.OnLayoutChanged()
        End Sub

        Public Overrides Sub LayoutChanged()
            OnLayoutChangedCore()
        End Sub

        Friend Overrides Sub OnOptionsChanged()
            If IsInitializingColumns OrElse IsLockUpdate Then Return
            Presenter?.ApplyOptions()
        End Sub

        Public Overrides Sub EndUpdate()
            MyBase.EndUpdate()
            If Not IsLockUpdate Then
                If _rowsDirty Then RebuildRows(True)
                Presenter?.ApplyOptions()
            End If
        End Sub

        ''' <summary>Options the display reads; GridView and LayoutView answer from their own options.</summary>
        Friend Overridable Function IsEditableView() As Boolean
            Return OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
        End Function

        Friend Overridable Function IsEditableViewAllowed() As Boolean
            Return OptionsBehavior.Editable
        End Function

        Friend Overridable Function ShowColumnHeadersCore() As Boolean
            Return True
        End Function

        Friend Overridable Function ShowIndicatorCore() As Boolean
            Return True
        End Function

        Friend Overridable Function ShowFooterCore() As Boolean
            Return False
        End Function

        Friend Overridable Function RowAutoHeightCore() As Boolean
            Return False
        End Function

        Friend Overridable Function ColumnAutoWidthCore() As Boolean
            Return True
        End Function

        Friend Overridable Function RowHeightCore() As Integer
            Return -1
        End Function

        Friend Overridable Function CellSelectCore() As Boolean
            Return False
        End Function

        Friend Overridable Function CheckBoxSelectorCore() As Boolean
            Return False
        End Function

        Friend Overridable Function AllowCellMergeCore() As Boolean
            Return False
        End Function

        Friend Overridable Function AllowSortCore() As Boolean
            Return True
        End Function

        Friend Overridable Function AllowColumnResizingCore() As Boolean
            Return True
        End Function

        Friend Overridable Function AllowColumnMovingCore() As Boolean
            Return True
        End Function

        Friend Overridable Function ScrollBarsCore() As ScrollBars
            Return ScrollBars.Both
        End Function

        ''' <summary>Hooks through which the display raises the grid view's own events.</summary>
        Friend Overridable Sub OnRowClickCore(e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs)
        End Sub

        Friend Overridable Sub OnRowCellClickCore(e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs)
        End Sub

        Friend Overridable Function HasCustomDrawCell() As Boolean
            Return False
        End Function

        Friend Overridable Sub OnCustomDrawCellCore(e As RowCellCustomDrawEventArgs)
        End Sub

        Friend Overridable Sub OnCustomDrawRowIndicatorCore(e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs)
        End Sub

        Friend Overridable Function HasCustomDrawRowIndicator() As Boolean
            Return False
        End Function

        Friend Overridable Sub OnRowStyleCore(e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs)
        End Sub

        Friend Overridable Sub OnRowCellStyleCore(e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs)
        End Sub

        Friend Overridable Function HasRowStyle() As Boolean
            Return False
        End Function

        Friend Overridable Function HasRowCellStyle() As Boolean
            Return False
        End Function

        Friend Overridable Sub OnPopupMenuShowingCore(e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs)
        End Sub

        Friend Overridable Function OnCellMergeCore(e As DevExpress.XtraGrid.Views.Grid.CellMergeEventArgs) As Boolean
            Return False
        End Function

        Friend Overridable Sub OnColumnWidthChangedCore(c As GridColumn)
        End Sub

        Friend Overridable Function GetCustomRowCellEdit(rowHandle As Integer, column As GridColumn, item As DevExpress.XtraEditors.Repository.RepositoryItem) As DevExpress.XtraEditors.Repository.RepositoryItem
            Return item
        End Function

        Friend Overridable Function GetEvenRowAppearance() As DevExpress.Utils.AppearanceObject
            Return Nothing
        End Function

        Friend Overridable Function GetOddRowAppearance() As DevExpress.Utils.AppearanceObject
            Return Nothing
        End Function

        Friend Overridable Function GetRowAppearance() As DevExpress.Utils.AppearanceObject
            Return Nothing
        End Function

        Friend Overridable Function GetHeaderAppearance() As DevExpress.Utils.AppearanceObject
            Return Nothing
        End Function

        ''' <summary>Where a point of the GridControl falls (row, cell, column header...).</summary>
        Public Function CalcHitInfo(pt As Point) As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            If Presenter Is Nothing Then Return New DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo() With {.HitPoint = pt, .View = Me}
            Return Presenter.CalcHitInfo(pt)
        End Function

        Public Function CalcHitInfo(x As Integer, y As Integer) As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            Return CalcHitInfo(New Point(x, y))
        End Function

        ''' <summary>
        ''' The group and master-detail methods from here on are empty in this stub, and
        ''' GetMasterRowExpanded always gives False. In DevExpress they expand or collapse group
        ''' rows and detail views.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub

        Public Sub CollapseAllGroups()
        End Sub

        Public Sub ExpandMasterRow(rowHandle As Integer)
        End Sub

        Public Sub CollapseMasterRow(rowHandle As Integer)
        End Sub

        Public Sub CollapseAllDetails()
        End Sub

        Public Function GetMasterRowExpanded(rowHandle As Integer) As Boolean
            Return False
        End Function

        Public Sub SetMasterRowExpanded(rowHandle As Integer, expand As Boolean)
        End Sub

        Public Sub TopRowChanged()
        End Sub

        Public Property TopRowIndex As Integer
            Get
                If Presenter Is Nothing Then Return 0
                Return Presenter.TopRowIndex
            End Get
            Set(value As Integer)
                Presenter?.SetTopRowIndex(value)
            End Set
        End Property

        Public Sub CopyToClipboard()
            Presenter?.CopyToClipboard()
        End Sub

        ''' <summary>
        ''' Only some column settings are copied: field name, caption, name, width, editor, unbound
        ''' type and expression, display format, AllowEdit, ReadOnly and visible index. Only
        ''' Editable, ReadOnly and MultiSelect are copied from the options. Sort order, grouping and
        ''' the other option settings are not carried over, unlike Assign in DevExpress.
        ''' </summary>
        Public Overrides Sub Assign(v As BaseView, copyEvents As Boolean)
            MyBase.Assign(v, copyEvents)
            Dim cv = TryCast(v, ColumnView)
            If cv Is Nothing Then Return
            BeginColumnsChange()
            Try
                _columns.Clear()
                For Each c In cv.Columns
                    Dim n As New GridColumn With {.FieldName = c.FieldName, .Caption = c.Caption, .Name = c.Name, .Width = c.Width,
                                                  .ColumnEdit = c.ColumnEdit, .UnboundType = c.UnboundType, .UnboundExpression = c.UnboundExpression}
                    n.DisplayFormat.FormatString = c.DisplayFormat.FormatString
                    n.DisplayFormat.FormatType = c.DisplayFormat.FormatType
                    n.OptionsColumn.AllowEdit = c.OptionsColumn.AllowEdit
                    n.OptionsColumn.ReadOnly = c.OptionsColumn.ReadOnly
                    n.SetVisibleIndexRaw(c.VisibleIndex)
                    _columns.Add(n)
                Next
            Finally
                EndColumnsChange()
            End Try
            OptionsBehavior.Editable = cv.OptionsBehavior.Editable
            OptionsBehavior.ReadOnly = cv.OptionsBehavior.ReadOnly
            OptionsSelection.MultiSelect = cv.OptionsSelection.MultiSelect
        End Sub

#End Region

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _bindingList IsNot Nothing Then
                RemoveHandler _bindingList.ListChanged, AddressOf OnListChanged
                _bindingList = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>The view's active filter (ActiveFilterString).</summary>
    Public Class ViewFilter
        Private ReadOnly _view As ColumnView

        Friend Sub New(view As ColumnView)
            _view = view
        End Sub

        ''' <summary>
        ''' In this stub Criteria is just the filter string. In DevExpress, ViewFilter.Criteria is a
        ''' CriteriaOperator object.
        ''' </summary>
        Public ReadOnly Property Criteria As String
            Get
                Return _view.ActiveFilterString
            End Get
        End Property

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return _view.ActiveFilterString = ""
            End Get
        End Property

        Public Sub Clear()
            _view.ActiveFilterString = ""
        End Sub

        Public Overrides Function ToString() As String
            Return _view.ActiveFilterString
        End Function
    End Class
End Namespace
