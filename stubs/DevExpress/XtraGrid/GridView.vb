' Stand-in for DevExpress.XtraGrid.Views.Grid (DevExpress WinForms suite): GridView, the table view, with its options,
' appearances and row/cell events.

Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum

    Public Enum DrawFocusRectStyle
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Enum GroupDrawMode
        [Default]
        Standard
        Office2003
        Office
    End Enum

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Class GridOptionsView
        Inherits ColumnViewOptionsView

        Public Property ShowGroupPanel As Boolean
            Get
                Return GetValue("ShowGroupPanel", True)
            End Get
            Set(value As Boolean)
                SetValue("ShowGroupPanel", value)
            End Set
        End Property

        Public Property ShowFooter As Boolean
            Get
                Return GetValue("ShowFooter", False)
            End Get
            Set(value As Boolean)
                SetValue("ShowFooter", value)
            End Set
        End Property

        Public Property ShowIndicator As Boolean
            Get
                Return GetValue("ShowIndicator", True)
            End Get
            Set(value As Boolean)
                SetValue("ShowIndicator", value)
            End Set
        End Property

        Public Property ShowColumnHeaders As Boolean
            Get
                Return GetValue("ShowColumnHeaders", True)
            End Get
            Set(value As Boolean)
                SetValue("ShowColumnHeaders", value)
            End Set
        End Property

        Public Property ColumnAutoWidth As Boolean
            Get
                Return GetValue("ColumnAutoWidth", True)
            End Get
            Set(value As Boolean)
                SetValue("ColumnAutoWidth", value)
            End Set
        End Property

        Public Property RowAutoHeight As Boolean
            Get
                Return GetValue("RowAutoHeight", False)
            End Get
            Set(value As Boolean)
                SetValue("RowAutoHeight", value)
            End Set
        End Property

        Public Property AllowCellMerge As Boolean
            Get
                Return GetValue("AllowCellMerge", False)
            End Get
            Set(value As Boolean)
                SetValue("AllowCellMerge", value)
            End Set
        End Property

        Public Property EnableAppearanceEvenRow As Boolean
            Get
                Return GetValue("EnableAppearanceEvenRow", False)
            End Get
            Set(value As Boolean)
                SetValue("EnableAppearanceEvenRow", value)
            End Set
        End Property

        Public Property EnableAppearanceOddRow As Boolean
            Get
                Return GetValue("EnableAppearanceOddRow", False)
            End Get
            Set(value As Boolean)
                SetValue("EnableAppearanceOddRow", value)
            End Set
        End Property

        Public Property ShowHorizontalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowVerticalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowGroupExpandCollapseButtons As Boolean = True
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowPreview As Boolean
        Public Property ShowChildrenInGroupPanel As Boolean
        Public Property ShowErrorPanel As DefaultBoolean = DefaultBoolean.Default
        Public Property NewItemRowPosition As NewItemRowPosition = NewItemRowPosition.None
        Public Property GroupDrawMode As GroupDrawMode = GroupDrawMode.Default
        Public Property BestFitMaxRowCount As Integer = -1
        Public Property AnimationType As Object
        Public Property HeaderFilterButtonShowMode As Object
        Public Property GroupFooterShowMode As Object
        Public Property WaitAnimationOptions As Object
        Public Property AllowHtmlDrawHeaders As Boolean
        Public Property AllowHtmlDrawGroups As Boolean = True
        Public Property ShowPreviewRowLines As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsBehavior
        Inherits ColumnViewOptionsBehavior

        Public Property AllowSortAnimation As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowPixelScrolling As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowFixedGroups As DefaultBoolean = DefaultBoolean.Default
        Public Property AutoExpandAllGroups As Boolean
        Public Property AllowIncrementalSearch As Boolean
        Public Property CopyToClipboardWithColumnHeaders As Boolean = True
        Public Property KeepFocusedRowOnUpdate As Boolean = True
        Public Property SmartVertScrollBar As Boolean = True
        Public Property AlignGroupSummaryInGroupRow As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsSelection
        Inherits ColumnViewOptionsSelection

        Public Property MultiSelectMode As GridMultiSelectMode
            Get
                Return GetValue("MultiSelectMode", GridMultiSelectMode.RowSelect)
            End Get
            Set(value As GridMultiSelectMode)
                SetValue("MultiSelectMode", value)
            End Set
        End Property

        Public Property CheckBoxSelectorColumnWidth As Integer
        Public Property ShowCheckBoxSelectorInColumnHeader As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowCheckBoxSelectorInGroupRow As DefaultBoolean = DefaultBoolean.Default
        Public Property ResetSelectionClickOutsideCheckboxSelector As Boolean
        Public Property EnableAppearanceFocusedRow2 As Boolean = True
        Public Property UseIndicatorForSelection As Boolean = True
        Public Property InvertSelection As Boolean
    End Class

    Public Class GridOptionsCustomization
        Inherits ViewBaseOptions

        Public Property AllowColumnMoving As Boolean
            Get
                Return GetValue("AllowColumnMoving", True)
            End Get
            Set(value As Boolean)
                SetValue("AllowColumnMoving", value)
            End Set
        End Property

        Public Property AllowColumnResizing As Boolean
            Get
                Return GetValue("AllowColumnResizing", True)
            End Get
            Set(value As Boolean)
                SetValue("AllowColumnResizing", value)
            End Set
        End Property

        Public Property AllowSort As Boolean
            Get
                Return GetValue("AllowSort", True)
            End Get
            Set(value As Boolean)
                SetValue("AllowSort", value)
            End Set
        End Property

        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowRowSizing As Boolean
        Public Property AllowChangeColumnParent As Boolean
        Public Property AllowChangeBandParent As Boolean
        ''' <summary>A DevExpress.Utils.Controls.SnapMode value; kept as given.</summary>
        Public Property CustomizationFormSnapMode As Object
        Public Property CustomizationFormSearchBoxVisible As Boolean
    End Class

    Public Class GridOptionsPrint
        Inherits ViewPrintOptionsBase

        Public Property PrintDetails As Boolean
        Public Property ExpandAllDetails As Boolean
        Public Property PrintGroupFooter As Boolean = True
        Public Property PrintHorzLines As Boolean = True
        Public Property PrintVertLines As Boolean = True
        Public Property PrintSelectedRowsOnly As Boolean
        Public Property PrintPreview As Boolean
        Public Property AllowMultilineHeaders As Boolean
    End Class

    Public Class GridOptionsMenu
        Inherits ViewBaseOptions

        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property ShowAutoFilterRowItem As Boolean = True
        Public Property ShowGroupSortSummaryItems As Boolean = True
        Public Property ShowAddNewSummaryItem As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowConditionalFormattingItem As Boolean
        Public Property ShowSplitItem As Boolean = True
    End Class

    Public Class GridOptionsEditForm
        Inherits ViewBaseOptions

        Public Property PopupEditFormWidth As Integer = 500
        Public Property EditFormColumnCount As Integer = 3
        Public Property ShowOnDoubleClick As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowOnEnterKey As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowOnF2Key As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsDetail
        Inherits ViewBaseOptions

        Public Property EnableMasterViewMode As Boolean = True
        Public Property ShowDetailTabs As Boolean = True
        Public Property AllowZoomDetail As Boolean = True
        Public Property AllowExpandEmptyDetails As Boolean
        Public Property SmartDetailExpand As Boolean = True
        Public Property SmartDetailHeight As Boolean
        Public Property DetailMode As Object
    End Class

    Public Class GridOptionsNavigation
        Inherits ViewBaseOptions

        Public Property AutoFocusNewRow As Boolean
        Public Property AutoMoveRowFocus As Boolean = True
        Public Property EnterMoveNextColumn As Boolean
        Public Property UseTabKey As Boolean = True
    End Class

    Public Class GridOptionsHint
        Inherits ViewBaseOptions

        Public Property ShowCellHints As Boolean = True
        Public Property ShowColumnHeaderHints As Boolean = True
        Public Property ShowFooterHints As Boolean = True
    End Class

    Public Class GridOptionsLayout
        Inherits ViewBaseOptions

        Public Property StoreAllOptions As Boolean
        Public Property StoreAppearance As Boolean
        Public Property StoreDataSettings As Boolean = True
        Public Property StoreVisualOptions As Boolean = True
    End Class

    Public Class GridOptionsImageLoad
        Inherits ViewBaseOptions

        Public Property AsyncLoad As Boolean
        Public Property AnimationType As Object
        Public Property RandomShow As Boolean
    End Class

    Public Class GridOptionsScrollAnnotations
        Inherits ViewBaseOptions

        Public Property ShowFocusedRow As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowSelectedRows As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowErrors As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowCustomAnnotations As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridViewAppearances
        Inherits BaseAppearanceCollection

        Public ReadOnly Property Row As AppearanceObject
            Get
                Return GetAppearance("Row")
            End Get
        End Property

        Public ReadOnly Property EvenRow As AppearanceObject
            Get
                Return GetAppearance("EvenRow")
            End Get
        End Property

        Public ReadOnly Property OddRow As AppearanceObject
            Get
                Return GetAppearance("OddRow")
            End Get
        End Property

        Public ReadOnly Property HeaderPanel As AppearanceObject
            Get
                Return GetAppearance("HeaderPanel")
            End Get
        End Property

        Public ReadOnly Property FocusedRow As AppearanceObject
            Get
                Return GetAppearance("FocusedRow")
            End Get
        End Property

        Public ReadOnly Property FocusedCell As AppearanceObject
            Get
                Return GetAppearance("FocusedCell")
            End Get
        End Property

        Public ReadOnly Property SelectedRow As AppearanceObject
            Get
                Return GetAppearance("SelectedRow")
            End Get
        End Property

        Public ReadOnly Property HideSelectionRow As AppearanceObject
            Get
                Return GetAppearance("HideSelectionRow")
            End Get
        End Property

        Public ReadOnly Property FooterPanel As AppearanceObject
            Get
                Return GetAppearance("FooterPanel")
            End Get
        End Property

        Public ReadOnly Property GroupPanel As AppearanceObject
            Get
                Return GetAppearance("GroupPanel")
            End Get
        End Property

        Public ReadOnly Property GroupRow As AppearanceObject
            Get
                Return GetAppearance("GroupRow")
            End Get
        End Property

        Public ReadOnly Property GroupFooter As AppearanceObject
            Get
                Return GetAppearance("GroupFooter")
            End Get
        End Property

        Public ReadOnly Property Empty As AppearanceObject
            Get
                Return GetAppearance("Empty")
            End Get
        End Property

        Public ReadOnly Property Preview As AppearanceObject
            Get
                Return GetAppearance("Preview")
            End Get
        End Property

        Public ReadOnly Property ViewCaption As AppearanceObject
            Get
                Return GetAppearance("ViewCaption")
            End Get
        End Property

        Public ReadOnly Property TopNewRow As AppearanceObject
            Get
                Return GetAppearance("TopNewRow")
            End Get
        End Property

        Public ReadOnly Property FilterPanel As AppearanceObject
            Get
                Return GetAppearance("FilterPanel")
            End Get
        End Property

        Public ReadOnly Property HorzLine As AppearanceObject
            Get
                Return GetAppearance("HorzLine")
            End Get
        End Property

        Public ReadOnly Property VertLine As AppearanceObject
            Get
                Return GetAppearance("VertLine")
            End Get
        End Property

        Public ReadOnly Property DetailTip As AppearanceObject
            Get
                Return GetAppearance("DetailTip")
            End Get
        End Property

        Public ReadOnly Property FixedLine As AppearanceObject
            Get
                Return GetAppearance("FixedLine")
            End Get
        End Property

        Public ReadOnly Property ColumnFilterButton As AppearanceObject
            Get
                Return GetAppearance("ColumnFilterButton")
            End Get
        End Property

        Public ReadOnly Property ColumnFilterButtonActive As AppearanceObject
            Get
                Return GetAppearance("ColumnFilterButtonActive")
            End Get
        End Property

        Public ReadOnly Property GroupButton As AppearanceObject
            Get
                Return GetAppearance("GroupButton")
            End Get
        End Property

        Public ReadOnly Property RowSeparator As AppearanceObject
            Get
                Return GetAppearance("RowSeparator")
            End Get
        End Property

        Public ReadOnly Property SelectedRow2 As AppearanceObject
            Get
                Return GetAppearance("SelectedRow2")
            End Get
        End Property

        Public ReadOnly Property CustomizationFormHint As AppearanceObject
            Get
                Return GetAppearance("CustomizationFormHint")
            End Get
        End Property
    End Class

    ''' <summary>The table view: rows and columns, shown by its GridControl in a DataGridView.</summary>
    Public Class GridView
        Inherits ColumnView

        Private _rowHeight As Integer = -1
        Private _horzScroll As ScrollVisibility = ScrollVisibility.Auto
        Private _vertScroll As ScrollVisibility = ScrollVisibility.Auto

        Public Event RowClick As RowClickEventHandler
        Public Event RowCellClick As RowCellClickEventHandler
        Public Event RowStyle As RowStyleEventHandler
        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event CustomDrawCell As RowCellCustomDrawEventHandler
        Public Event CustomDrawRowIndicator As RowIndicatorCustomDrawEventHandler
        Public Event PopupMenuShowing As PopupMenuShowingEventHandler
        Public Event CellMerge As CellMergeEventHandler
        Public Event RowCountChanged As EventHandler
        Public Event ColumnWidthChanged As ColumnEventHandler
        Public Event CustomRowCellEdit As CustomRowCellEditEventHandler

        Public Sub New()
        End Sub

        Public Sub New(grid As GridControl)
            Me.GridControl = grid
        End Sub

        Protected Overrides Function CreateOptionsBehavior() As ColumnViewOptionsBehavior
            Return New GridOptionsBehavior()
        End Function

        Protected Overrides Function CreateOptionsSelection() As ColumnViewOptionsSelection
            Return New GridOptionsSelection()
        End Function

        Protected Overrides Function CreateOptionsView() As ColumnViewOptionsView
            Return New GridOptionsView()
        End Function

        Public Shadows ReadOnly Property OptionsBehavior As GridOptionsBehavior
            Get
                Return DirectCast(OptionsBehaviorCore, GridOptionsBehavior)
            End Get
        End Property

        Public Shadows ReadOnly Property OptionsSelection As GridOptionsSelection
            Get
                Return DirectCast(OptionsSelectionCore, GridOptionsSelection)
            End Get
        End Property

        Public Shadows ReadOnly Property OptionsView As GridOptionsView
            Get
                Return DirectCast(OptionsViewCore, GridOptionsView)
            End Get
        End Property

        Public ReadOnly Property OptionsCustomization As GridOptionsCustomization = MakeOptions(New GridOptionsCustomization())
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsEditForm As New GridOptionsEditForm
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsHint As New GridOptionsHint
        Public ReadOnly Property OptionsLayout As New GridOptionsLayout
        Public ReadOnly Property OptionsImageLoad As New GridOptionsImageLoad
        Public ReadOnly Property OptionsScrollAnnotations As New GridOptionsScrollAnnotations
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property AppearancePrint As New GridViewAppearances
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection
        Public Property GroupFormat As String = "{0}: [#image]{1} {2}"
        Public Property GroupPanelText As String = ""
        Public Property NewItemRowText As String = ""
        Public Property IndicatorWidth As Integer = -1
        Public Property LevelIndent As Integer = -1
        Public Property PreviewFieldName As String = ""
        Public Property PreviewIndent As Integer = -1
        Public Property FixedLineWidth As Integer = 2
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property FooterPanelHeight As Integer = -1
        Public Property GroupRowHeight As Integer = -1
        Public Property HorzScrollStep As Integer = 3
        Public Property ScrollStyle As Object
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus
        Public Property ActiveFilterCriteria As Object
        Public Property FindFilterText As String
            Get
                Return _findText
            End Get
            Set(value As String)
                _findText = If(value, "")
                ApplyFindFilter(_findText)
            End Set
        End Property
        Private _findText As String = ""

        Private Function MakeOptions(Of T As ViewBaseOptions)(o As T) As T
            o.Owner = Me
            Return o
        End Function

        Public Property RowHeight As Integer
            Get
                Return _rowHeight
            End Get
            Set(value As Integer)
                _rowHeight = value
                OnOptionsChanged()
            End Set
        End Property

        Public Property HorzScrollVisibility As ScrollVisibility
            Get
                Return _horzScroll
            End Get
            Set(value As ScrollVisibility)
                _horzScroll = value
                OnOptionsChanged()
            End Set
        End Property

        Public Property VertScrollVisibility As ScrollVisibility
            Get
                Return _vertScroll
            End Get
            Set(value As ScrollVisibility)
                _vertScroll = value
                OnOptionsChanged()
            End Set
        End Property

        Public Function GetFocusedRowCellValueText(column As GridColumn) As String
            Return GetRowCellDisplayText(FocusedRowHandle, column)
        End Function

        ''' <summary>
        ''' Always gives False in this stub, whatever the row. In DevExpress it is True for a master
        ''' row that has detail data to expand.
        ''' </summary>
        Public Function IsMasterRow(rowHandle As Integer) As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Always gives Nothing in this stub. In DevExpress it gives the detail view that is open
        ''' for that master row and relation.
        ''' </summary>
        Public Function GetDetailView(rowHandle As Integer, relationIndex As Integer) As BaseView
            Return Nothing
        End Function

        ''' <summary>
        ''' Always gives 0 in this stub. In DevExpress a row's level is its depth in the group tree,
        ''' so rows under nested groups give 1, 2 and so on.
        ''' </summary>
        Public Function GetRowLevel(rowHandle As Integer) As Integer
            Return 0
        End Function

        ''' <summary>
        ''' Always gives 0 in this stub. In DevExpress a group row gives the number of rows directly
        ''' under it.
        ''' </summary>
        Public Function GetChildRowCount(rowHandle As Integer) As Integer
            Return 0
        End Function

        Public ReadOnly Property GroupCount As Integer
            Get
                Return Columns.Where(Function(c) c.GroupIndex >= 0).Count()
            End Get
        End Property

        ''' <summary>
        ''' Both customization methods have empty bodies in this stub, so no column customization
        ''' form opens or closes. In DevExpress they show and hide that form.
        ''' </summary>
        Public Sub ShowCustomization()
        End Sub

        Public Sub HideCustomization()
        End Sub

        ''' <summary>
        ''' Both find panel methods have empty bodies in this stub, so no find panel appears or
        ''' hides. In DevExpress they show and hide the search box above the rows. Setting
        ''' FindFilterText still filters here.
        ''' </summary>
        Public Sub ShowFindPanel()
        End Sub

        Public Sub HideFindPanel()
        End Sub

        ''' <summary>
        ''' Has an empty body in this stub, so no filter editor dialog opens. In DevExpress it opens
        ''' one for building ActiveFilterCriteria.
        ''' </summary>
        Public Sub ShowFilterEditor(defaultColumn As GridColumn)
        End Sub

        ''' <summary>
        ''' Both this and Print have empty bodies in this stub, so nothing is previewed or printed.
        ''' In DevExpress they open a print preview or send the view to the printer.
        ''' </summary>
        Public Sub ShowPrintPreview()
        End Sub

        Public Sub Print()
        End Sub

        ''' <summary>
        ''' Has an empty body in this stub, so the expanded argument is ignored. In DevExpress it
        ''' expands or collapses the given group row.
        ''' </summary>
        Public Sub SetRowExpanded(rowHandle As Integer, expanded As Boolean)
        End Sub

        ''' <summary>
        ''' Always gives True in this stub, even after SetRowExpanded with False. In DevExpress it
        ''' reports whether the given group row is expanded.
        ''' </summary>
        Public Function GetRowExpanded(rowHandle As Integer) As Boolean
            Return True
        End Function

        Friend Overrides Function IsEditableView() As Boolean
            Return OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
        End Function

        Friend Overrides Function ShowColumnHeadersCore() As Boolean
            Return OptionsView.ShowColumnHeaders
        End Function

        Friend Overrides Function ShowIndicatorCore() As Boolean
            Return OptionsView.ShowIndicator
        End Function

        Friend Overrides Function ShowFooterCore() As Boolean
            Return OptionsView.ShowFooter
        End Function

        Friend Overrides Function RowAutoHeightCore() As Boolean
            Return OptionsView.RowAutoHeight
        End Function

        Friend Overrides Function ColumnAutoWidthCore() As Boolean
            Return OptionsView.ColumnAutoWidth
        End Function

        Friend Overrides Function RowHeightCore() As Integer
            Return _rowHeight
        End Function

        Friend Overrides Function CellSelectCore() As Boolean
            Return OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode = GridMultiSelectMode.CellSelect
        End Function

        Friend Overrides Function CheckBoxSelectorCore() As Boolean
            Return OptionsSelection.MultiSelect AndAlso OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
        End Function

        Friend Overrides Function AllowCellMergeCore() As Boolean
            Return OptionsView.AllowCellMerge
        End Function

        Friend Overrides Function AllowSortCore() As Boolean
            Return OptionsCustomization.AllowSort
        End Function

        Friend Overrides Function AllowColumnResizingCore() As Boolean
            Return OptionsCustomization.AllowColumnResizing
        End Function

        Friend Overrides Function AllowColumnMovingCore() As Boolean
            Return OptionsCustomization.AllowColumnMoving
        End Function

        Friend Overrides Function ScrollBarsCore() As ScrollBars
            Dim h = _horzScroll <> ScrollVisibility.Never
            Dim v = _vertScroll <> ScrollVisibility.Never
            If h AndAlso v Then Return ScrollBars.Both
            If h Then Return ScrollBars.Horizontal
            If v Then Return ScrollBars.Vertical
            Return ScrollBars.None
        End Function

        Friend Overrides Sub OnRowClickCore(e As RowClickEventArgs)
            RaiseEvent RowClick(Me, e)
        End Sub

        Friend Overrides Sub OnRowCellClickCore(e As RowCellClickEventArgs)
            RaiseEvent RowCellClick(Me, e)
        End Sub

        Friend Overrides Function HasCustomDrawCell() As Boolean
            Return CustomDrawCellEvent IsNot Nothing
        End Function

        Friend Overrides Sub OnCustomDrawCellCore(e As RowCellCustomDrawEventArgs)
            RaiseEvent CustomDrawCell(Me, e)
        End Sub

        Friend Overrides Function HasCustomDrawRowIndicator() As Boolean
            Return CustomDrawRowIndicatorEvent IsNot Nothing
        End Function

        Friend Overrides Sub OnCustomDrawRowIndicatorCore(e As RowIndicatorCustomDrawEventArgs)
            RaiseEvent CustomDrawRowIndicator(Me, e)
        End Sub

        Friend Overrides Function HasRowStyle() As Boolean
            Return RowStyleEvent IsNot Nothing
        End Function

        Friend Overrides Sub OnRowStyleCore(e As RowStyleEventArgs)
            RaiseEvent RowStyle(Me, e)
        End Sub

        Friend Overrides Function HasRowCellStyle() As Boolean
            Return RowCellStyleEvent IsNot Nothing
        End Function

        Friend Overrides Sub OnRowCellStyleCore(e As RowCellStyleEventArgs)
            RaiseEvent RowCellStyle(Me, e)
        End Sub

        Friend Overrides Sub OnPopupMenuShowingCore(e As PopupMenuShowingEventArgs)
            RaiseEvent PopupMenuShowing(Me, e)
        End Sub

        Friend Overrides Function OnCellMergeCore(e As CellMergeEventArgs) As Boolean
            RaiseEvent CellMerge(Me, e)
            Return e.Handled
        End Function

        Friend Overrides Sub OnRowCountChangedCore()
            RaiseEvent RowCountChanged(Me, EventArgs.Empty)
        End Sub

        Friend Overrides Sub OnColumnWidthChangedCore(c As GridColumn)
            RaiseEvent ColumnWidthChanged(Me, New ColumnEventArgs(c))
        End Sub

        Friend Overrides Function GetCustomRowCellEdit(rowHandle As Integer, column As GridColumn, item As DevExpress.XtraEditors.Repository.RepositoryItem) As DevExpress.XtraEditors.Repository.RepositoryItem
            If CustomRowCellEditEvent Is Nothing Then Return item
            Dim e As New CustomRowCellEditEventArgs(rowHandle, column, item)
            RaiseEvent CustomRowCellEdit(Me, e)
            Return e.RepositoryItem
        End Function

        Friend Overrides Function GetEvenRowAppearance() As AppearanceObject
            Return If(OptionsView.EnableAppearanceEvenRow, Appearance.EvenRow, Nothing)
        End Function

        Friend Overrides Function GetOddRowAppearance() As AppearanceObject
            Return If(OptionsView.EnableAppearanceOddRow, Appearance.OddRow, Nothing)
        End Function

        Friend Overrides Function GetRowAppearance() As AppearanceObject
            Return Appearance.Row
        End Function

        Friend Overrides Function GetHeaderAppearance() As AppearanceObject
            Return Appearance.HeaderPanel
        End Function

        ''' <summary>
        ''' Copies only six settings from another GridView beyond what the base Assign copies:
        ''' ShowGroupPanel, ShowFooter, ShowIndicator, ColumnAutoWidth, RowAutoHeight,
        ''' MultiSelectMode and RowHeight. Other option sets, appearances and properties such as
        ''' GroupFormat stay unchanged. In DevExpress Assign copies the view's full option and
        ''' appearance settings.
        ''' </summary>
        Public Overrides Sub Assign(v As BaseView, copyEvents As Boolean)
            MyBase.Assign(v, copyEvents)
            Dim gv = TryCast(v, GridView)
            If gv Is Nothing Then Return
            OptionsView.ShowGroupPanel = gv.OptionsView.ShowGroupPanel
            OptionsView.ShowFooter = gv.OptionsView.ShowFooter
            OptionsView.ShowIndicator = gv.OptionsView.ShowIndicator
            OptionsView.ColumnAutoWidth = gv.OptionsView.ColumnAutoWidth
            OptionsView.RowAutoHeight = gv.OptionsView.RowAutoHeight
            OptionsSelection.MultiSelectMode = gv.OptionsSelection.MultiSelectMode
            RowHeight = gv.RowHeight
        End Sub
    End Class
End Namespace
