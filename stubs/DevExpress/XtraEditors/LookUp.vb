' Stand-in for DevExpress.XtraEditors (DevExpress WinForms suite): the lookup editors (SearchLookUpEdit and its
' bases) and their settings. EditValue is the ValueMember of a row of Properties.DataSource; the box shows that
' row's DisplayMember; the drop-down window shows the rows in a GridControl (MainView = Properties.View) with a
' find box, and a click on a row picks it.

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>Base of the lookup editors: shows the display text of the row whose value is EditValue.</summary>
    Public Class LookUpEditBase
        Inherits PopupBaseEdit

        Private _showingNull As Boolean

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEditBase()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property

        Protected Overrides ReadOnly Property UpdatesValueWhileTyping As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>The display text of the current row ("" when no row has the EditValue).</summary>
        Public Overrides Property Text As String
            Get
                If MaskBox Is Nothing Then Return MyBase.Text
                Return Properties.GetDisplayTextByKeyValue(EditValue)
            End Get
            Set(value As String)
                If MaskBox Is Nothing Then
                    MyBase.Text = value
                    Return
                End If
                Dim index = Properties.GetIndexByDisplayText(value)
                If index >= 0 Then EditValue = Properties.GetKeyValue(index)
            End Set
        End Property

        Protected Overrides Function FormatEditValue(value As Object) As String
            Dim text = Properties.GetDisplayTextByKeyValue(value)
            _showingNull = (text = "" AndAlso Properties.NullText <> "" AndAlso (value Is Nothing OrElse IsDBNull(value) OrElse Properties.GetIndexByKeyValue(value) < 0))
            If _showingNull Then Return Properties.NullText
            Return text
        End Function

        Protected Overrides Function ParseText(text As String) As Object
            Return EditValue
        End Function

        Protected Overrides Sub OnEditValueSet()
            MyBase.OnEditValueSet()
            ApplyProperties()
        End Sub

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If MaskBox Is Nothing OrElse TryCast(MyBase.Properties, RepositoryItemLookUpEditBase) Is Nothing Then Return
            MaskBox.ReadOnly = True
            If _showingNull Then MaskBox.ForeColor = SystemColors.GrayText
        End Sub

        ''' <summary>The row (a DataRowView for a DataTable) whose value is EditValue, or Nothing.</summary>
        Public Function GetSelectedDataRow() As Object
            Return Properties.GetRowByKeyValue(EditValue)
        End Function

        ''' <summary>A field of the row whose value is EditValue.</summary>
        Public Function GetColumnValue(fieldName As String) As Object
            Dim row = GetSelectedDataRow()
            If row Is Nothing Then Return Nothing
            Return RepositoryItemLookUpEditBase.GetFieldValue(row, fieldName)
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse Properties.ReadOnly Then Return
            ' typing opens the drop-down window with the typed text in its find box
            PendingSearchText = e.KeyChar.ToString()
            e.Handled = True
            ShowPopup()
        End Sub

        ''' <summary>Text typed into the closed editor, handed to the drop-down's find box.</summary>
        Protected Property PendingSearchText As String = ""

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse IsPopupOpen OrElse Properties.ReadOnly Then Return
            ' Ctrl+0, which also clears the value in DevExpress, does nothing in this stub.
            If (e.KeyCode = Keys.Delete OrElse (e.KeyCode = Keys.Back)) AndAlso Properties.AllowNullInput <> Utils.DefaultBoolean.False AndAlso
               e.Control Then
                EditValue = Nothing
                e.Handled = True
            End If
        End Sub
    End Class

    ''' <summary>Base of the lookups whose drop-down shows a grid view (Properties.View).</summary>
    Public Class GridLookUpEditBase
        Inherits LookUpEditBase

        Private _pickedValue As Object
        Private _picked As Boolean

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemGridLookUpEditBase()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemGridLookUpEditBase)
            End Get
        End Property

        ''' <summary>True when the drop-down has a find box (SearchLookUpEdit).</summary>
        Protected Overridable ReadOnly Property ShowsFindPanel As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Function CreatePopupContent() As Control
            Dim grid = Properties.GetPopupGrid()
            If grid Is Nothing Then Return Nothing
            _picked = False
            Properties.ActiveEditor = Me
            Dim panel As New Panel()
            panel.BackColor = SystemColors.Window
            grid.Dock = DockStyle.Fill
            panel.Controls.Add(grid)
            If ShowsFindPanel Then
                Dim findPanel As New Panel() With {.Dock = DockStyle.Top, .Height = 26, .Padding = New Padding(3)}
                Dim find As New TextBox() With {.Dock = DockStyle.Fill, .Name = "FindBox"}
                findPanel.Controls.Add(find)
                panel.Controls.Add(findPanel)
                AddHandler find.TextChanged, Sub(s, e) Properties.ApplyFindText(find.Text)
                AddHandler find.KeyDown,
                    Sub(s, e)
                        If e.KeyCode = Keys.Down Then
                            e.Handled = True
                            grid.Focus()
                        End If
                    End Sub
                panel.Tag = find
            End If
            Return panel
        End Function

        Protected Overrides Function GetPopupSize(content As Control) As Size
            Dim s = Properties.PopupFormSize
            Dim w = Math.Max(Width, If(s.Width > 0, s.Width, 360))
            Dim h = If(s.Height > 0, s.Height, 260)
            Dim min = Properties.PopupFormMinSize
            Return New Size(Math.Max(w, min.Width), Math.Max(h, min.Height))
        End Function

        Protected Overrides Sub OnPopupShown(content As Control)
            Dim find = TryCast(content.Tag, TextBox)
            If find IsNot Nothing Then
                find.Focus()
                If PendingSearchText <> "" Then
                    find.Text = PendingSearchText
                    find.SelectionStart = find.Text.Length
                End If
            Else
                Properties.GetPopupGrid().Focus()
            End If
            PendingSearchText = ""
        End Sub

        ''' <summary>Called by the settings when a row of the open drop-down is clicked: that row's value is picked.</summary>
        Friend Sub PickRow(rowHandle As Integer)
            Dim view = Properties.View
            If view Is Nothing OrElse rowHandle < 0 Then Return
            _pickedValue = view.GetRowCellValue(rowHandle, Properties.ValueMember)
            _picked = True
            BeginInvoke(New MethodInvoker(AddressOf ClosePopup))
        End Sub

        Protected Overrides Function GetPopupValue(content As Control) As Object
            If _picked Then Return _pickedValue
            ' Enter or closing with the keyboard: the focused row
            Dim view = Properties.View
            If view IsNot Nothing AndAlso view.FocusedRowHandle >= 0 Then Return view.GetRowCellValue(view.FocusedRowHandle, Properties.ValueMember)
            Return EditValue
        End Function

        Protected Overrides Sub OnPopupClosed(content As Control)
            Dim grid = Properties.GetPopupGrid()
            If grid IsNot Nothing AndAlso content.Controls.Contains(grid) Then content.Controls.Remove(grid)
            Properties.ApplyFindText("")
            Properties.ActiveEditor = Nothing
            _picked = False
        End Sub
    End Class

    ''' <summary>A lookup whose drop-down shows the rows in a grid with a find box.</summary>
    Public Class SearchLookUpEdit
        Inherits GridLookUpEditBase

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSearchLookUpEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSearchLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSearchLookUpEdit)
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "SearchLookUpEdit"
            End Get
        End Property

        Protected Overrides ReadOnly Property ShowsFindPanel As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The settings of a lookup: DataSource, ValueMember (EditValue), DisplayMember (shown text), NullText.</summary>
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBaseAutoSearchEdit

        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""

        Public Sub New()
            NullText = "[EditValue is null]"
        End Sub

        ''' <summary>
        ''' These three settings, like PopupFilterMode, AutoComplete and ImmediatePopup2 further
        ''' down, are stored but never read in this stub, so setting them changes nothing, unlike
        ''' DevExpress, where they change the lookup's behaviour.
        ''' </summary>
        Public Property BestFitMode As BestFitMode = BestFitMode.None
        Public Property ThrowExceptionOnInvalidLookUpEditValueType As Boolean
        Public Property AcceptEditorTextAsNewValue As Utils.DefaultBoolean = Utils.DefaultBoolean.Default

        Public Overridable Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                OnDataSourceChanged()
                OnPropertiesChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Protected Overridable Sub OnDataSourceChanged()
        End Sub

        ''' <summary>The rows of the data source (DataRowViews for a DataTable).</summary>
        Friend Function GetRows() As IList
            If _dataSource Is Nothing Then Return Nothing
            Try
                Return TryCast(ListBindingHelper.GetList(_dataSource), IList)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        ''' <summary>A field of a row (a DataRowView, a DataRow or any object with that property).</summary>
        Friend Shared Function GetFieldValue(row As Object, fieldName As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(fieldName) Then Return row
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then
                If drv.Row.Table.Columns.Contains(fieldName) Then Return drv(fieldName)
                Return Nothing
            End If
            Dim dr = TryCast(row, DataRow)
            If dr IsNot Nothing Then
                If dr.Table.Columns.Contains(fieldName) Then Return dr(fieldName)
                Return Nothing
            End If
            Dim prop = TypeDescriptor.GetProperties(row).Find(fieldName, True)
            If prop Is Nothing Then Return Nothing
            Return prop.GetValue(row)
        End Function

        ''' <summary>
        ''' Here, keys of different types still match when both are numeric and equal as Decimal, or
        ''' else when their text is equal: Integer 5 matches Long 5 and the string "5". In
        ''' DevExpress, a key whose type differs from the ValueMember column finds no row.
        ''' </summary>
        Private Shared Function SameKey(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) OrElse b Is Nothing OrElse IsDBNull(b) Then Return False
            If Object.Equals(a, b) Then Return True
            If a.GetType() IsNot b.GetType() Then
                Try
                    If IsNumeric(a) AndAlso IsNumeric(b) Then Return CDec(a) = CDec(b)
                Catch ex As Exception
                End Try
                Return String.Equals(a.ToString(), b.ToString(), StringComparison.Ordinal)
            End If
            Return False
        End Function

        ''' <summary>The index of the row whose ValueMember is the key, or -1.</summary>
        Public Function GetIndexByKeyValue(keyValue As Object) As Integer
            Dim rows = GetRows()
            If rows Is Nothing OrElse keyValue Is Nothing OrElse IsDBNull(keyValue) Then Return -1
            For i = 0 To rows.Count - 1
                If SameKey(GetFieldValue(rows(i), _valueMember), keyValue) Then Return i
            Next
            Return -1
        End Function

        Friend Function GetIndexByDisplayText(text As String) As Integer
            Dim rows = GetRows()
            If rows Is Nothing OrElse text Is Nothing Then Return -1
            For i = 0 To rows.Count - 1
                If Convert.ToString(GetFieldValue(rows(i), _displayMember)) = text Then Return i
            Next
            Return -1
        End Function

        Public Function GetKeyValue(index As Integer) As Object
            Dim rows = GetRows()
            If rows Is Nothing OrElse index < 0 OrElse index >= rows.Count Then Return Nothing
            Return GetFieldValue(rows(index), _valueMember)
        End Function

        Public Function GetDataSourceRowByKeyValue(keyValue As Object) As Object
            Return GetRowByKeyValue(keyValue)
        End Function

        Public Function GetRowByKeyValue(keyValue As Object) As Object
            Dim i = GetIndexByKeyValue(keyValue)
            If i < 0 Then Return Nothing
            Return GetRows()(i)
        End Function

        Public Function GetDisplayValueByKeyValue(keyValue As Object) As Object
            Dim row = GetRowByKeyValue(keyValue)
            If row Is Nothing Then Return Nothing
            Return GetFieldValue(row, _displayMember)
        End Function

        ''' <summary>The text shown for a key: the DisplayMember of its row ("" when there is none).</summary>
        Friend Function GetDisplayTextByKeyValue(keyValue As Object) As String
            If keyValue Is Nothing OrElse IsDBNull(keyValue) Then Return ""
            Dim row = GetRowByKeyValue(keyValue)
            If row Is Nothing Then Return ""
            Dim v = GetFieldValue(row, _displayMember)
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If Not DisplayFormat.IsEmpty Then Return DisplayFormat.GetDisplayText(v)
            Return v.ToString()
        End Function

        Public Overrides Function GetDisplayText(format As Utils.FormatInfo, editValue As Object) As String
            Dim text = GetDisplayTextByKeyValue(editValue)
            If text = "" AndAlso (editValue Is Nothing OrElse IsDBNull(editValue)) Then Return NullText
            Return text
        End Function

        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim src = TryCast(item, RepositoryItemLookUpEditBase)
            If src Is Nothing OrElse src Is Me Then Return
            _dataSource = src._dataSource : _displayMember = src._displayMember : _valueMember = src._valueMember
            OnDataSourceChanged()
        End Sub

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New LookUpEditBase()
        End Function
    End Class

    ''' <summary>The settings of a grid lookup: the grid view its drop-down shows (View / PopupView).</summary>
    Public Class RepositoryItemGridLookUpEditBase
        Inherits RepositoryItemLookUpEditBase

        Private _view As DevExpress.XtraGrid.Views.Base.ColumnView
        Private _grid As DevExpress.XtraGrid.GridControl
        Private _filteredView As DataView

        Public Property PopupFilterMode As PopupFilterMode = PopupFilterMode.Default

        ''' <summary>The repository items that the drop-down grid's columns use.</summary>
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public Property AutoComplete As Boolean = True
        Public Property ImmediatePopup2 As Boolean

        ''' <summary>The editor whose drop-down is open now.</summary>
        Friend Property ActiveEditor As GridLookUpEditBase

        Public Property PopupView As DevExpress.XtraGrid.Views.Base.ColumnView
            Get
                If _view Is Nothing Then PopupView = CreateDefaultView()
                Return _view
            End Get
            Set(value As DevExpress.XtraGrid.Views.Base.ColumnView)
                If value Is _view Then Return
                Dim oldGrid = TryCast(_view, DevExpress.XtraGrid.Views.Grid.GridView)
                If oldGrid IsNot Nothing Then RemoveHandler oldGrid.RowClick, AddressOf OnViewRowClick
                _view = value
                Dim gv = TryCast(value, DevExpress.XtraGrid.Views.Grid.GridView)
                If gv IsNot Nothing Then AddHandler gv.RowClick, AddressOf OnViewRowClick
                ' The drop-down's rows are picked, not edited.
                If value IsNot Nothing Then value.OptionsBehavior.Editable = False
                If _grid IsNot Nothing AndAlso value IsNot Nothing Then _grid.MainView = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The grid view of the drop-down (a GridView).</summary>
        Public Property View As DevExpress.XtraGrid.Views.Grid.GridView
            Get
                Return TryCast(PopupView, DevExpress.XtraGrid.Views.Grid.GridView)
            End Get
            Set(value As DevExpress.XtraGrid.Views.Grid.GridView)
                PopupView = value
            End Set
        End Property

        Protected Overridable Function CreateDefaultView() As DevExpress.XtraGrid.Views.Base.ColumnView
            Return New DevExpress.XtraGrid.Views.Grid.GridView()
        End Function

        Protected Overrides Sub OnDataSourceChanged()
            MyBase.OnDataSourceChanged()
            _filteredView = Nothing
            If _grid IsNot Nothing Then
                _grid.DataSource = DataSource
            ElseIf DataSource IsNot Nothing Then
                GetPopupGrid()
            End If
        End Sub

        ''' <summary>
        ''' The grid of the drop-down, made once and kept (also while closed, so that View answers about the rows of
        ''' DataSource): MainView is View, DataSource is DataSource.
        ''' </summary>
        Friend Function GetPopupGrid() As DevExpress.XtraGrid.GridControl
            If _grid Is Nothing OrElse _grid.IsDisposed Then
                _grid = New DevExpress.XtraGrid.GridControl()
                _grid.BindingContext = New BindingContext()
                _grid.MainView = PopupView
                _grid.DataSource = DataSource
            End If
            Return _grid
        End Function

        ''' <summary>Shows only the rows that have the text in a field (a DataTable source); "" shows all again.</summary>
        Friend Sub ApplyFindText(text As String)
            If _grid Is Nothing Then Return
            text = If(text, "").Trim()
            Dim table As DataTable = Nothing
            If TypeOf DataSource Is DataTable Then
                table = DirectCast(DataSource, DataTable)
            ElseIf TypeOf DataSource Is DataView Then
                table = DirectCast(DataSource, DataView).Table
            End If
            ' Only a DataTable or DataView source is filtered here. For any other list the find
            ' box leaves every row shown, unlike DevExpress, whose find panel filters any bound
            ' source.
            If table Is Nothing Then Return
            If text = "" Then
                If _filteredView IsNot Nothing Then
                    _filteredView = Nothing
                    _grid.DataSource = DataSource
                End If
                Return
            End If
            Dim escaped = text.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]")
            Dim parts As New List(Of String)
            ' The text is sought in every column of the table, including columns the view hides,
            ' whereas DevExpress searches the view's visible columns by default.
            For Each col As DataColumn In table.Columns
                parts.Add(String.Format("CONVERT([{0}], 'System.String') LIKE '%{1}%'", col.ColumnName.Replace("]", "\]"), escaped))
            Next
            If _filteredView Is Nothing Then
                _filteredView = New DataView(table)
                If TypeOf DataSource Is DataView Then _filteredView.RowFilter = DirectCast(DataSource, DataView).RowFilter
            End If
            Dim baseFilter = If(TypeOf DataSource Is DataView, DirectCast(DataSource, DataView).RowFilter, "")
            Dim filter = "(" & String.Join(" OR ", parts) & ")"
            If baseFilter <> "" Then filter = "(" & baseFilter & ") AND " & filter
            Try
                _filteredView.RowFilter = filter
            Catch ex As Exception
                Return
            End Try
            If _grid.DataSource IsNot _filteredView Then _grid.DataSource = _filteredView
        End Sub

        Private Sub OnViewRowClick(sender As Object, e As EventArgs)
            Dim editor = ActiveEditor
            If editor Is Nothing OrElse Not editor.IsPopupOpen Then Return
            Dim args = TryCast(e, DevExpress.XtraGrid.Views.Grid.RowClickEventArgs)
            If args Is Nothing Then Return
            editor.PickRow(args.RowHandle)
        End Sub

        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim src = TryCast(item, RepositoryItemGridLookUpEditBase)
            If src Is Nothing OrElse src Is Me Then Return
            PopupView = src.PopupView
        End Sub

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New GridLookUpEditBase()
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _grid IsNot Nothing Then
                _grid.Dispose()
                _grid = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Enum PopupFilterMode
        [Default]
        StartsWith
        Contains
    End Enum

    Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemGridLookUpEditBase

        ''' <summary>
        ''' No Clear or Add New button is drawn in the drop-down, whatever these are set to.
        ''' DevExpress's SearchLookUpEdit shows a Clear button there by default.
        ''' </summary>
        Public Property ShowClearButton As Boolean = True
        Public Property ShowAddNewButton As Boolean

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "SearchLookUpEdit"
            End Get
        End Property

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New SearchLookUpEdit()
        End Function
    End Class
End Namespace
