' Stand-in for DevExpress.XtraGrid.Columns and the grid's summary items (DevExpress WinForms suite): the columns a
' view shows, their options and footer summaries.

Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    ''' <summary>
    ''' Column and footer-summary classes for a grid view. Once a GridColumnCollection puts a
    ''' GridColumn into a ColumnView, the column reports changes to its field, caption, width,
    ''' editor, unbound settings, sort and group values to that view, and hands visibility moves to
    ''' it as well. The collection keeps a column in one view at a time: inserting takes it out of
    ''' any other view, and removing or clearing sets its view to Nothing. A summary item finds its
    ''' view through the column that owns it and asks that view for its value over the rows it shows
    ''' now.
    ''' </summary>
    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowFocus As Boolean = True
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMerge As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property FixedWidth As Boolean
        Public Property ShowCaption As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowFilter As Boolean = True
        Public Property AllowAutoFilter As Boolean = True
    End Class

    ''' <summary>A column of a grid view: which field it shows, how, and where.</summary>
    Public Class GridColumn
        Inherits System.ComponentModel.Component

        Private _fieldName As String = ""
        Private _caption As String = ""
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Private _columnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Private _sortOrder As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.None
        Private _groupIndex As Integer = -1
        Private _unboundType As DevExpress.Data.UnboundColumnType = DevExpress.Data.UnboundColumnType.Bound
        Private _unboundExpression As String = ""
        Friend View As ColumnView
        Friend AutoCreated As Boolean
        Friend SortIndexValue As Integer = -1

        Public Sub New()
            Summary = New GridColumnSummaryItemCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property CustomizationCaption As String = ""
        Public Property ShowButtonMode As ShowButtonModeEnum = ShowButtonModeEnum.Default
        Public Property MinWidth As Integer = 20
        Public Property MaxWidth As Integer
        Public Property Image As Image
        Public Property ImageOptions As Object
        Public Property Fixed As FixedStyle = FixedStyle.None
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property GroupFormat As New FormatInfo
        Public ReadOnly Property Summary As GridColumnSummaryItemCollection

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Changed(True)
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed(False)
            End Set
        End Property

        ''' <summary>The text the header shows: the caption, or the field name split into words.</summary>
        Public Function GetCaption() As String
            If _caption <> "" Then Return _caption
            Return SplitName(_fieldName)
        End Function

        Friend Shared Function SplitName(name As String) As String
            If String.IsNullOrEmpty(name) Then Return ""
            Dim sb As New System.Text.StringBuilder()
            For i = 0 To name.Length - 1
                Dim c = name(i)
                If i = 0 Then
                    sb.Append(Char.ToUpper(c))
                ElseIf c = "_"c Then
                    sb.Append(" "c)
                ElseIf Char.IsUpper(c) AndAlso Not Char.IsUpper(name(i - 1)) AndAlso name(i - 1) <> "_"c Then
                    sb.Append(" "c).Append(c)
                Else
                    sb.Append(c)
                End If
            Next
            Return sb.ToString()
        End Function

        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                If value Then
                    VisibleIndex = Integer.MaxValue
                Else
                    VisibleIndex = -1
                End If
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                If value < -1 Then value = -1
                If View Is Nothing OrElse View.IsInitializingColumns Then
                    _visibleIndex = value
                    Return
                End If
                View.MoveColumn(Me, value)
            End Set
        End Property

        Friend Sub SetVisibleIndexRaw(value As Integer)
            _visibleIndex = value
        End Sub

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                If value < 1 Then value = 1
                If _width = value Then Return
                _width = value
                Changed(False)
            End Set
        End Property

        Friend Sub SetWidthFromUser(value As Integer)
            _width = Math.Max(1, value)
        End Sub

        ''' <summary>
        ''' This always returns the stored Width. In DevExpress the actual width can differ from
        ''' Width, for example when the view stretches columns to fill its width.
        ''' </summary>
        Public ReadOnly Property VisibleWidth As Integer
            Get
                Return _width
            End Get
        End Property

        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _columnEdit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _columnEdit = value
                Changed(False)
            End Set
        End Property

        ''' <summary>
        ''' This returns only the assigned ColumnEdit, so it is Nothing when none was set.
        ''' DevExpress instead returns a default editor chosen for the column's data type.
        ''' </summary>
        Public Property RealColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _columnEdit
            End Get
            Private Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
            End Set
        End Property

        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As DevExpress.Data.ColumnSortOrder)
                If _sortOrder = value Then Return
                _sortOrder = value
                If value = DevExpress.Data.ColumnSortOrder.None Then
                    SortIndexValue = -1
                ElseIf SortIndexValue < 0 Then
                    SortIndexValue = If(View Is Nothing, 0, View.NextSortIndex())
                End If
                View?.OnSortChanged()
            End Set
        End Property

        Public Property SortIndex As Integer
            Get
                Return If(_sortOrder = DevExpress.Data.ColumnSortOrder.None, -1, SortIndexValue)
            End Get
            Set(value As Integer)
                SortIndexValue = value
                If value < 0 Then
                    _sortOrder = DevExpress.Data.ColumnSortOrder.None
                ElseIf _sortOrder = DevExpress.Data.ColumnSortOrder.None Then
                    _sortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                End If
                View?.OnSortChanged()
            End Set
        End Property

        Public Property SortMode As DevExpress.XtraGrid.ColumnSortMode = DevExpress.XtraGrid.ColumnSortMode.Default

        ''' <summary>Grouping: the stand-in shows a flat list sorted by the group columns first.</summary>
        Public Property GroupIndex As Integer
            Get
                Return _groupIndex
            End Get
            Set(value As Integer)
                _groupIndex = value
                View?.OnSortChanged()
            End Set
        End Property

        Public Property UnboundType As DevExpress.Data.UnboundColumnType
            Get
                Return _unboundType
            End Get
            Set(value As DevExpress.Data.UnboundColumnType)
                _unboundType = value
                Changed(True)
            End Set
        End Property

        Public Property UnboundExpression As String
            Get
                Return _unboundExpression
            End Get
            Set(value As String)
                _unboundExpression = If(value, "")
                Changed(True)
            End Set
        End Property

        Public ReadOnly Property IsUnbound As Boolean
            Get
                Return _unboundType <> DevExpress.Data.UnboundColumnType.Bound
            End Get
        End Property

        ''' <summary>The first summary item (the footer summary of the column).</summary>
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                If Summary.Count = 0 Then Summary.Add(New GridColumnSummaryItem())
                Return Summary(0)
            End Get
        End Property

        Public ReadOnly Property SummaryText As String
            Get
                If Summary.Count = 0 Then Return ""
                Return Summary(0).GetDisplayText()
            End Get
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                If View Is Nothing Then Return -1
                Return View.Columns.IndexOf(Me)
            End Get
        End Property

        Public ReadOnly Property ColumnType As Type
            Get
                If View Is Nothing Then Return GetType(Object)
                Return View.GetColumnType(Me)
            End Get
        End Property

        Public Sub BestFit()
            View?.BestFitColumn(Me)
        End Sub

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function

        Private Sub Changed(dataChanged As Boolean)
            If View Is Nothing Then Return
            View.OnColumnChanged(Me, dataChanged)
        End Sub
    End Class

    ''' <summary>The columns of a view; Item(fieldName) finds a column by its field name.</summary>
    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly _view As ColumnView

        Public Sub New(view As ColumnView)
            _view = view
        End Sub

        Public ReadOnly Property View As ColumnView
            Get
                Return _view
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            If fieldName Is Nothing Then Return Nothing
            For Each c In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.Ordinal) Then Return c
            Next
            For Each c In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function ColumnByName(name As String) As GridColumn
            For Each c In Me
                If c.Name = name Then Return c
            Next
            Return Nothing
        End Function

        Public Sub AddRange(columns As GridColumn())
            _view.BeginColumnsChange()
            Try
                For Each c In columns
                    Add(c)
                Next
            Finally
                _view.EndColumnsChange()
            End Try
        End Sub

        Public Overloads Function Add() As GridColumn
            Dim c As New GridColumn()
            Add(c)
            Return c
        End Function

        Public Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn With {.FieldName = fieldName, .Name = "col" & fieldName}
            Add(c)
            Return c
        End Function

        Public Function AddVisible(fieldName As String) As GridColumn
            Dim c = AddField(fieldName)
            c.Visible = True
            Return c
        End Function

        Public Function AddVisible(fieldName As String, caption As String) As GridColumn
            Dim c = AddField(fieldName)
            c.Caption = caption
            c.Visible = True
            Return c
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            If item Is Nothing OrElse Contains(item) Then Return
            If item.View IsNot Nothing AndAlso item.View IsNot _view Then item.View.Columns.Remove(item)
            MyBase.InsertItem(index, item)
            item.View = _view
            _view.OnColumnAdded(item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim c = Me(index)
            MyBase.RemoveItem(index)
            c.View = Nothing
            _view.OnColumnRemoved(c)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            _view.OnColumnRemoved(Nothing)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As GridColumn)
            RemoveItem(index)
            InsertItem(index, item)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid

    Public Enum ColumnSortMode
        [Default]
        Value
        DisplayText
        Custom
    End Enum

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    ''' <summary>A summary (sum, count, max...) of a field over the view's rows.</summary>
    Public Class GridSummaryItem
        Private _summaryType As DevExpress.Data.SummaryItemType = DevExpress.Data.SummaryItemType.None
        Friend Owner As Columns.GridColumn

        Public Sub New()
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            _summaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub

        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object

        Public Property SummaryType As DevExpress.Data.SummaryItemType
            Get
                Return _summaryType
            End Get
            Set(value As DevExpress.Data.SummaryItemType)
                _summaryType = value
                Owner?.View?.OnSummaryChanged()
            End Set
        End Property

        ''' <summary>The value over the rows the view shows now.</summary>
        Public ReadOnly Property SummaryValue As Object
            Get
                Dim v = Owner?.View
                If v Is Nothing Then Return Nothing
                Dim field = If(FieldName <> "", FieldName, Owner.FieldName)
                Return v.CalcSummary(_summaryType, field)
            End Get
        End Property

        Public Function GetDisplayText() As String
            If _summaryType = DevExpress.Data.SummaryItemType.None Then Return ""
            Dim value = SummaryValue
            If value Is Nothing Then Return ""
            Dim fmt = DisplayFormat
            If String.IsNullOrEmpty(fmt) Then
                Select Case _summaryType
                    Case DevExpress.Data.SummaryItemType.Count : fmt = "{0}"
                    Case DevExpress.Data.SummaryItemType.Sum : fmt = "SUM={0}"
                    Case DevExpress.Data.SummaryItemType.Max : fmt = "MAX={0}"
                    Case DevExpress.Data.SummaryItemType.Min : fmt = "MIN={0}"
                    Case DevExpress.Data.SummaryItemType.Average : fmt = "AVG={0}"
                    Case Else : fmt = "{0}"
                End Select
            End If
            Try
                If fmt.Contains("{") Then Return String.Format(fmt, value)
                If TypeOf value Is IFormattable Then Return CType(value, IFormattable).ToString(fmt, Nothing)
            Catch ex As FormatException
            End Try
            Return value.ToString()
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, showInGroupColumnFooter As Columns.GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
        End Sub

        Public Property ShowInGroupColumnFooter As Columns.GridColumn
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumnSummaryItem)

        Private ReadOnly _column As Columns.GridColumn

        Public Sub New(column As Columns.GridColumn)
            _column = column
        End Sub

        Public Sub AddRange(items As GridSummaryItem())
            For Each it In items
                Dim ci = TryCast(it, GridColumnSummaryItem)
                If ci Is Nothing Then
                    ci = New GridColumnSummaryItem(it.SummaryType, it.FieldName, it.DisplayFormat)
                End If
                Add(ci)
            Next
        End Sub

        Public Overloads Function Add(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String) As GridColumnSummaryItem
            Dim it As New GridColumnSummaryItem(summaryType, fieldName, displayFormat)
            Add(it)
            Return it
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumnSummaryItem)
            MyBase.InsertItem(index, item)
            item.Owner = _column
            _column.View?.OnSummaryChanged()
        End Sub
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridGroupSummaryItem)

        Public Sub AddRange(items As GridSummaryItem())
            For Each it In items
                Dim gi = TryCast(it, GridGroupSummaryItem)
                If gi IsNot Nothing Then Add(gi)
            Next
        End Sub
    End Class
End Namespace
