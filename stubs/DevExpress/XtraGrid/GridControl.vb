' Stand-in for DevExpress.XtraGrid.GridControl (DevExpress WinForms suite): the control that binds a data source and
' shows its MainView (in a DataGridView); with a detail level (LevelTree) the rows of the focused master row's
' relation show in a second grid below. Also GridLevelNode, the view collection, GridFormatRule and GridSplitContainer.

Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Keeps one main view and at most one detail view, each shown by its own GridPresenter.
    ''' BindViews builds the presenters, ArrangePanels places them (alone, or main above detail in a
    ''' horizontal SplitContainer) and BindData hands DataSource and DataMember to the main view.
    ''' After that, each change of the master's focused row refills the detail grid through
    ''' UpdateDetail. Between BeginInit and EndInit no binding happens, and EndInit binds once the
    ''' count is back at zero. Assigning any other view removes the GridView made by the constructor
    ''' from the view collection.
    ''' </summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = -2147483648
        Public Const NewItemRowHandle As Integer = -2147483647
        Public Const AutoFilterRowHandle As Integer = -2147483646

        Private _mainView As BaseView
        Private _defaultView As BaseView
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _initCount As Integer
        Private _updateCount As Integer
        Private _mainPresenter As GridPresenter
        Private _detailPresenter As GridPresenter
        Private _detailRelation As String = ""
        Private _split As SplitContainer
        Private _focusedView As BaseView
        Private ReadOnly _viewCollection As ViewRepositoryCollection
        Private ReadOnly _levelTree As GridLevelTree

        Public Sub New()
            _viewCollection = New ViewRepositoryCollection(Me)
            _levelTree = New GridLevelTree(Me)
            SetStyle(ControlStyles.Selectable Or ControlStyles.ContainerControl, True)
            Size = New Size(400, 200)
            Dim v As New Views.Grid.GridView()
            _defaultView = v
            MainView = v
        End Sub

        Public ReadOnly Property ViewCollection As ViewRepositoryCollection
            Get
                Return _viewCollection
            End Get
        End Property

        Public ReadOnly Property Views As ViewRepositoryCollection
            Get
                Return _viewCollection
            End Get
        End Property

        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        ''' <summary>
        ''' Always Nothing and read-only in this stub, while DevExpress lets a persistent repository
        ''' be assigned here.
        ''' </summary>
        Public ReadOnly Property ExternalRepository As Object = Nothing

        Public ReadOnly Property LevelTree As GridLevelTree
            Get
                Return _levelTree
            End Get
        End Property

        ''' <summary>A DevExpress.Utils.Menu.IDXMenuManager (a BarManager or RibbonControl); kept as given.</summary>
        Public Property MenuManager As Object
        Public Property ToolTipController As DevExpress.Utils.ToolTipController
        ''' <summary>
        ''' This stub shows no navigator when it is True, while DevExpress then shows its embedded
        ''' data navigator at the bottom of the grid.
        ''' </summary>
        Public Property UseEmbeddedNavigator As Boolean
        ''' <summary>
        ''' BindViews never reads this and only ever shows a relation that a level node names, as if
        ''' it were always True; in DevExpress, False also shows relations of the data that no level
        ''' defines.
        ''' </summary>
        Public Property ShowOnlyPredefinedDetails As Boolean
        Public Property UseDisabledStatePainter As Boolean = True

        Public ReadOnly Property IsInitializing As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                If value Is _mainView OrElse value Is Nothing Then Return
                Dim old = _mainView
                _mainView = value
                If old IsNot Nothing AndAlso old Is _defaultView AndAlso value IsNot _defaultView Then
                    _viewCollection.Remove(old)
                    old.SetGridControlCore(Nothing)
                    _defaultView = Nothing
                End If
                value.SetGridControlCore(Me)
                If Not _viewCollection.Contains(value) Then _viewCollection.Add(value)
                _focusedView = value
                If Not IsInitializing Then BindViews()
            End Set
        End Property

        Public Property DefaultView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                MainView = value
            End Set
        End Property

        Public Property FocusedView As BaseView
            Get
                Return If(_focusedView, _mainView)
            End Get
            Set(value As BaseView)
                _focusedView = value
            End Set
        End Property

        <DefaultValue(CType(Nothing, Object))>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If Not IsInitializing Then BindData()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                If Not IsInitializing Then BindData()
            End Set
        End Property

        Friend Sub RegisterView(v As BaseView)
            If Not _viewCollection.Contains(v) Then _viewCollection.Add(v)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then BindViews()
        End Sub

        Public Sub BeginUpdate()
            _updateCount += 1
            _mainView?.BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            If _updateCount > 0 Then
                _updateCount -= 1
                _mainView?.EndUpdate()
            End If
        End Sub

        Public Sub ForceInitialize()
            If IsInitializing Then Return
            If _mainPresenter Is Nothing Then BindViews()
        End Sub

        ''' <summary>Reads the data source again (after it changed without telling).</summary>
        Public Sub RefreshDataSource()
            Dim cv = TryCast(_mainView, ColumnView)
            If cv Is Nothing Then Return
            Dim list = ColumnView.ResolveList(_dataSource, _dataMember)
            If list IsNot cv.DataList Then
                BindData()
            Else
                cv.RebuildRows(True)
                cv.Invalidate()
                UpdateDetail()
            End If
        End Sub

        Public Overrides Sub Refresh()
            MyBase.Refresh()
            TryCast(_mainView, ColumnView)?.Invalidate()
        End Sub

        Public Function GetViewAt(pt As Point) As BaseView
            For Each p In {_detailPresenter, _mainPresenter}
                If p Is Nothing OrElse Not p.Panel.Visible Then Continue For
                Dim topLeft = p.ToOwner(Point.Empty)
                If New Rectangle(topLeft, p.Grid.Size).Contains(pt) Then Return p.View
            Next
            Return _mainView
        End Function

        ''' <summary>Shows the MainView (and a detail view, if a level of the tree names a relation of the data).</summary>
        Private Sub BindViews()
            If IsInitializing Then Return
            Dim cv = TryCast(_mainView, ColumnView)
            If _mainPresenter Is Nothing OrElse _mainPresenter.View IsNot cv Then
                If _mainPresenter IsNot Nothing Then
                    RemoveHandler _mainPresenter.View.FocusedRowChanged, AddressOf OnMasterFocusedRowChanged
                    _mainPresenter.Detach()
                End If
                _mainPresenter = Nothing
                If cv IsNot Nothing Then
                    _mainPresenter = New GridPresenter(Me, cv)
                    AddHandler cv.FocusedRowChanged, AddressOf OnMasterFocusedRowChanged
                End If
            End If
            Dim detailView As ColumnView = Nothing
            _detailRelation = ""
            ' Only top-level nodes are searched and the first with a ColumnView template and a
            ' relation name wins, so a second relation or a nested level is never shown. The
            ' detail appears in a separate grid below for the focused master row only, while
            ' DevExpress opens details inside the grid under each expanded master row and can show
            ' several relations and deeper levels.
            For Each node In _levelTree.Nodes
                If TypeOf node.LevelTemplate Is ColumnView AndAlso node.RelationName <> "" Then
                    detailView = DirectCast(node.LevelTemplate, ColumnView)
                    _detailRelation = node.RelationName
                    Exit For
                End If
            Next
            If _detailPresenter IsNot Nothing AndAlso _detailPresenter.View IsNot detailView Then
                _detailPresenter.Detach()
                _detailPresenter = Nothing
            End If
            If detailView IsNot Nothing AndAlso _detailPresenter Is Nothing Then _detailPresenter = New GridPresenter(Me, detailView)
            ArrangePanels()
            BindData()
        End Sub

        Private Sub ArrangePanels()
            SuspendLayout()
            Try
                If _split IsNot Nothing Then
                    _split.Panel1.Controls.Clear()
                    _split.Panel2.Controls.Clear()
                End If
                Controls.Clear()
                If _mainPresenter Is Nothing Then Return
                If _detailPresenter Is Nothing Then
                    Controls.Add(_mainPresenter.Panel)
                Else
                    If _split Is Nothing Then _split = New SplitContainer With {.Dock = DockStyle.Fill, .Orientation = Orientation.Horizontal}
                    _split.Panel1.Controls.Add(_mainPresenter.Panel)
                    _split.Panel2.Controls.Add(_detailPresenter.Panel)
                    Controls.Add(_split)
                    Try
                        _split.SplitterDistance = Math.Max(20, Height - Math.Min(_detailPresenter.View.DetailHeight, Height \ 2))
                    Catch ex As Exception
                    End Try
                End If
            Finally
                ResumeLayout(True)
            End Try
        End Sub

        Private Sub BindData()
            If IsInitializing Then Return
            Dim cv = TryCast(_mainView, ColumnView)
            If cv Is Nothing Then Return
            If _mainPresenter Is Nothing Then
                BindViews()
                Return
            End If
            cv.SetDataSource(_dataSource, _dataMember)
            UpdateDetail()
        End Sub

        Private Sub OnMasterFocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs)
            UpdateDetail()
        End Sub

        ''' <summary>The detail grid shows the children of the focused master row.</summary>
        Private Sub UpdateDetail()
            If _detailPresenter Is Nothing Then Return
            Dim cv = TryCast(_mainView, ColumnView)
            Dim children As Object = Nothing
            If cv IsNot Nothing Then
                Dim row = cv.GetRow(cv.FocusedRowHandle)
                Dim drv = TryCast(row, DataRowView)
                If drv IsNot Nothing Then
                    If drv.Row.Table.ChildRelations.Contains(_detailRelation) Then children = drv.CreateChildView(_detailRelation)
                ElseIf row IsNot Nothing Then
                    Dim pd = TypeDescriptor.GetProperties(row).Find(_detailRelation, True)
                    If pd IsNot Nothing Then children = pd.GetValue(row)
                End If
            End If
            _detailPresenter.View.SetDataSource(children, "")
        End Sub

        Friend Sub SetFocusedViewFromPresenter(p As GridPresenter)
            _focusedView = p.View
        End Sub

        Friend Sub RaiseMouseDownFromView(e As MouseEventArgs)
            OnMouseDown(e)
        End Sub

        Friend Sub RaiseMouseUpFromView(e As MouseEventArgs)
            OnMouseUp(e)
        End Sub

        Friend Sub RaiseMouseMoveFromView(e As MouseEventArgs)
            OnMouseMove(e)
        End Sub

        Friend Sub RaiseClickFromView(e As EventArgs)
            OnClick(e)
        End Sub

        Friend Sub RaiseDoubleClickFromView(e As EventArgs)
            OnDoubleClick(e)
        End Sub

        Friend Sub RaiseKeyDownFromView(e As KeyEventArgs)
            OnKeyDown(e)
        End Sub

        Friend Sub RaiseKeyUpFromView(e As KeyEventArgs)
            OnKeyUp(e)
        End Sub

        Friend Sub RaiseKeyPressFromView(e As KeyPressEventArgs)
            OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Dim p = If(TryCast(_focusedView, ColumnView)?.Presenter, _mainPresenter)
            If p IsNot Nothing AndAlso p.Grid.CanFocus Then p.Grid.Focus()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            PerformLayout()
        End Sub

#Region "Export"

        Public Sub ExportToXlsx(filePath As String)
            GridExporter.ExportXlsx(TryCast(_mainView, ColumnView), filePath, Nothing)
        End Sub

        Public Sub ExportToXlsx(filePath As String, options As DevExpress.XtraPrinting.XlsxExportOptions)
            GridExporter.ExportXlsx(TryCast(_mainView, ColumnView), filePath, options)
        End Sub

        Public Sub ExportToXlsx(stream As IO.Stream)
            GridExporter.ExportXlsx(TryCast(_mainView, ColumnView), stream, Nothing)
        End Sub

        Public Sub ExportToXlsx(stream As IO.Stream, options As DevExpress.XtraPrinting.XlsxExportOptions)
            GridExporter.ExportXlsx(TryCast(_mainView, ColumnView), stream, options)
        End Sub

        Public Sub ExportToCsv(filePath As String)
            GridExporter.ExportCsv(TryCast(_mainView, ColumnView), filePath)
        End Sub

        Public Sub ExportToText(filePath As String)
            GridExporter.ExportText(TryCast(_mainView, ColumnView), filePath)
        End Sub

        Public Sub ExportToHtml(filePath As String)
            GridExporter.ExportHtml(TryCast(_mainView, ColumnView), filePath)
        End Sub

#End Region

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                If _mainPresenter IsNot Nothing Then RemoveHandler _mainPresenter.View.FocusedRowChanged, AddressOf OnMasterFocusedRowChanged
                _mainPresenter?.Detach()
                _detailPresenter?.Detach()
                _mainPresenter = Nothing
                _detailPresenter = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>The views of a GridControl.</summary>
    Public Class ViewRepositoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)

        Private ReadOnly _grid As GridControl

        Friend Sub New(grid As GridControl)
            _grid = grid
        End Sub

        Public Sub AddRange(views As BaseView())
            For Each v In views
                If v IsNot Nothing AndAlso Not Contains(v) Then Add(v)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseView)
            MyBase.InsertItem(index, item)
            If item.GridControl IsNot _grid Then item.SetGridControlCore(_grid)
        End Sub
    End Class

    ''' <summary>A level of the grid's master-detail tree: the relation it shows and the view that shows it.</summary>
    Public Class GridLevelNode
        Private ReadOnly _nodes As GridLevelNodeCollection

        Public Sub New()
            _nodes = New GridLevelNodeCollection(Me)
        End Sub

        Public Property RelationName As String = ""
        Public Property LevelTemplate As BaseView
        Public Property Parent As GridLevelNode

        Public ReadOnly Property Nodes As GridLevelNodeCollection
            Get
                Return _nodes
            End Get
        End Property

        Public ReadOnly Property IsRootLevel As Boolean
            Get
                Return Parent Is Nothing
            End Get
        End Property

        Public ReadOnly Property HasChildren As Boolean
            Get
                Return _nodes.Count > 0
            End Get
        End Property
    End Class

    Public Class GridLevelTree
        Inherits GridLevelNode

        Private ReadOnly _grid As GridControl

        Friend Sub New(grid As GridControl)
            _grid = grid
        End Sub

        Public ReadOnly Property GridControl As GridControl
            Get
                Return _grid
            End Get
        End Property
    End Class

    Public Class GridLevelNodeCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridLevelNode)

        Private ReadOnly _owner As GridLevelNode

        Friend Sub New(owner As GridLevelNode)
            _owner = owner
        End Sub

        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes
                Add(n)
            Next
        End Sub

        Public Overloads Function Add(relationName As String, template As BaseView) As GridLevelNode
            Dim n As New GridLevelNode With {.RelationName = relationName, .LevelTemplate = template}
            Add(n)
            Return n
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridLevelNode)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
        End Sub
    End Class

    ''' <summary>A conditional format of a view (kept; the rule object is a DevExpress.XtraEditors.FormatConditionRuleBase).</summary>
    Public Class GridFormatRule
        Public Property Name As String = ""
        Public Property Column As Columns.GridColumn
        Public Property ColumnApplyTo As Columns.GridColumn
        Public Property ApplyToRow As Boolean
        Public Property Enabled As Boolean = True
        Public Property StopIfTrue As Boolean
        Public Property Tag As Object
        Public Property Rule As Object
    End Class

    Public Class GridFormatRuleCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridFormatRule)

        Public Sub AddRange(rules As GridFormatRule())
            For Each r In rules
                Add(r)
            Next
        End Sub
    End Class

    ''' <summary>A container whose first panel holds a grid (Grid); the second panel (a split view) stays hidden.</summary>
    Public Class GridSplitContainer
        Inherits DevExpress.XtraEditors.SplitContainerControl
        Implements ISupportInitialize

        Public Property Grid As GridControl
        Public Property SynchronizeViews As Boolean = True
        Public Property SynchronizeScrolling As Boolean = True

        ''' <summary>
        ''' Always False, since no split view exists in this stub.
        ''' </summary>
        Public ReadOnly Property IsSplitViewVisible As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Does nothing in this stub, while DevExpress splits the container and shows a second view
        ''' of the same grid. HideSplitView likewise does nothing, and SynchronizeViews and
        ''' SynchronizeScrolling have nothing to act on.
        ''' </summary>
        Public Sub ShowSplitView()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            PerformLayout()
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            PerformLayout()
        End Sub

        Public Sub HideSplitView()
        End Sub

        Public Sub Initialize()
        End Sub

        Private Sub GridSplitBeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub GridSplitEndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
