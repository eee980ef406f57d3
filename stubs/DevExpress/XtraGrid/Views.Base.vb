' Stand-in for DevExpress.XtraGrid.Views.Base (DevExpress WinForms suite): BaseView and ColumnView, the views a
' GridControl shows. ColumnView holds the data logic: the rows of the data source that pass the filters, in sort
' order (their positions are the row handles), the focused row, the selection, cell values and edits.

Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowButtonModeEnum
        [Default]
        ShowAlways
        ShowForFocusedRow
        ShowForFocusedCell
        ShowOnlyInEditor
    End Enum

    Public Enum ScrollVisibility
        Never
        Always
        Auto
    End Enum

    ''' <summary>Options kept as named values; a change tells the view, which applies it to what it shows.</summary>
    Public Class ViewBaseOptions
        Friend Owner As BaseView
        Private ReadOnly _values As New Dictionary(Of String, Object)

        Protected Function GetValue(Of T)(name As String, defaultValue As T) As T
            Dim v As Object = Nothing
            If _values.TryGetValue(name, v) Then Return CType(v, T)
            Return defaultValue
        End Function

        Protected Sub SetValue(name As String, value As Object)
            _values(name) = value
            Owner?.OnOptionsChanged()
        End Sub
    End Class

    Public Class ColumnViewOptionsBehavior
        Inherits ViewBaseOptions

        Public Property Editable As Boolean
            Get
                Return GetValue("Editable", True)
            End Get
            Set(value As Boolean)
                SetValue("Editable", value)
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return GetValue("ReadOnly", False)
            End Get
            Set(value As Boolean)
                SetValue("ReadOnly", value)
            End Set
        End Property

        Public Property AllowAddRows As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowDeleteRows As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        ''' <summary>A DevExpress.Utils.EditorShowMode value; kept as given.</summary>
        Public Property EditorShowMode As Object
        Public Property AutoPopulateColumns As Boolean = True
        Public Property AutoSelectAllInEditor As Boolean = True
        Public Property FocusLeaveOnTab As Boolean
        Public Property ImmediateUpdateRowPosition As Boolean = True
        Public Property CacheValuesOnRowUpdating As Object
    End Class

    Public Class ColumnViewOptionsSelection
        Inherits ViewBaseOptions

        Public Property MultiSelect As Boolean
            Get
                Return GetValue("MultiSelect", False)
            End Get
            Set(value As Boolean)
                SetValue("MultiSelect", value)
            End Set
        End Property

        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
    End Class

    Public Class ColumnViewOptionsView
        Inherits ViewBaseOptions

        Public Property ShowViewCaption As Boolean
        Public Property ShowFilterPanelMode As Object
        Public Property ShowButtonMode As ShowButtonModeEnum = ShowButtonModeEnum.Default
    End Class

    Public Class ColumnViewOptionsFilter
        Inherits ViewBaseOptions

        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowColumnMRUFilterList As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
        Public Property AllowFilterIncrementalSearch As Boolean = True
        Public Property ShowAllTableValuesInFilterPopup As Boolean
    End Class

    Public Class ColumnViewOptionsFind
        Inherits ViewBaseOptions

        Public Property AlwaysVisible As Boolean
        Public Property FindNullPrompt As String = ""
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowFindButton As Boolean = True
        Public Property ShowClearButton As Boolean = True
        Public Property FindDelay As Integer = 1000
        Public Property HighlightFindResults As Boolean = True
    End Class

    Public Class ViewPrintOptionsBase
        Inherits ViewBaseOptions

        Public Property AutoWidth As Boolean = True
        Public Property PrintHeader As Boolean = True
        Public Property PrintFooter As Boolean = True
        Public Property UsePrintStyles As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
    End Class

    Public Class ColumnViewOptionsClipboard
        Inherits ViewBaseOptions

        Public Property AllowCopy As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property CopyColumnHeaders As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    ''' <summary>The appearances a view keeps (rows, even and odd rows, headers...).</summary>
    Public Class BaseAppearanceCollection
        Private ReadOnly _items As New Dictionary(Of String, DevExpress.Utils.AppearanceObject)

        Protected Function GetAppearance(name As String) As DevExpress.Utils.AppearanceObject
            Dim a As DevExpress.Utils.AppearanceObject = Nothing
            If Not _items.TryGetValue(name, a) Then
                a = New DevExpress.Utils.AppearanceObject()
                _items(name) = a
            End If
            Return a
        End Function
    End Class

    ''' <summary>The base of every view: the control that shows it, its name, its mouse and keyboard events.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _gridControl As GridControl
        Private _initCount As Integer
        Private _updateCount As Integer

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event MouseMove As MouseEventHandler
        Public Event MouseEnter As EventHandler
        Public Event MouseLeave As EventHandler
        Public Event MouseWheel As MouseEventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event GotFocus As EventHandler
        Public Event LostFocus As EventHandler
        Public Event DataSourceChanged As EventHandler
        Public Event Layout As EventHandler

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ViewCaption As String = ""
        Public Property LevelName As String = ""
        Public Property DetailHeight As Integer = 350
        Public Property BorderStyle As Object
        Public Property PaintStyleName As String = ""

        ''' <summary>The control that shows this view (set by the designer, or when the view becomes a MainView).</summary>
        Public Property GridControl As GridControl
            Get
                Return _gridControl
            End Get
            Set(value As GridControl)
                If _gridControl Is value Then Return
                _gridControl = value
                If value IsNot Nothing Then value.RegisterView(Me)
            End Set
        End Property

        Friend Sub SetGridControlCore(value As GridControl)
            _gridControl = value
        End Sub

        Public ReadOnly Property IsInitializing As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        Public ReadOnly Property IsLockUpdate As Boolean
            Get
                Return _updateCount > 0
            End Get
        End Property

        Public Overridable ReadOnly Property IsDetailView As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property IsVisible As Boolean
            Get
                Return _gridControl IsNot Nothing AndAlso _gridControl.Visible
            End Get
        End Property

        Public Function IsFocusedView() As Boolean
            Return _gridControl IsNot Nothing AndAlso _gridControl.FocusedView Is Me
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then OnEndInit()
        End Sub

        Protected Overridable Sub OnEndInit()
        End Sub

        Public Overridable Sub BeginUpdate()
            _updateCount += 1
        End Sub

        Public Overridable Sub EndUpdate()
            If _updateCount > 0 Then _updateCount -= 1
            If _updateCount = 0 Then LayoutChanged()
        End Sub

        Public Sub CancelUpdate()
            If _updateCount > 0 Then _updateCount -= 1
        End Sub

        Public Overridable Sub BeginDataUpdate()
            BeginUpdate()
        End Sub

        Public Overridable Sub EndDataUpdate()
            EndUpdate()
        End Sub

        Public Overridable Sub LayoutChanged()
        End Sub

        Public Overridable Sub RefreshData()
        End Sub

        Public Overridable Sub Invalidate()
        End Sub

        Public Sub Focus()
            _gridControl?.Focus()
        End Sub

        Friend Overridable Sub OnOptionsChanged()
        End Sub

        ''' <summary>Copies the settings of another view of the same kind.</summary>
        Public Overridable Sub Assign(v As BaseView, copyEvents As Boolean)
            If v Is Nothing Then Return
            Name = v.Name
            ViewCaption = v.ViewCaption
            DetailHeight = v.DetailHeight
        End Sub

        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Friend Sub RaiseMouseDown(e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub

        Friend Sub RaiseMouseUp(e As MouseEventArgs)
            RaiseEvent MouseUp(Me, e)
        End Sub

        Friend Sub RaiseMouseMove(e As MouseEventArgs)
            RaiseEvent MouseMove(Me, e)
        End Sub

        Friend Sub RaiseMouseWheel(e As MouseEventArgs)
            RaiseEvent MouseWheel(Me, e)
        End Sub

        Friend Sub RaiseMouseEnter(e As EventArgs)
            RaiseEvent MouseEnter(Me, e)
        End Sub

        Friend Sub RaiseMouseLeave(e As EventArgs)
            RaiseEvent MouseLeave(Me, e)
        End Sub

        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub

        Friend Sub RaiseKeyUp(e As KeyEventArgs)
            RaiseEvent KeyUp(Me, e)
        End Sub

        Friend Sub RaiseKeyPress(e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
        End Sub

        Friend Sub RaiseGotFocus(e As EventArgs)
            RaiseEvent GotFocus(Me, e)
        End Sub

        Friend Sub RaiseLostFocus(e As EventArgs)
            RaiseEvent LostFocus(Me, e)
        End Sub

        Protected Sub RaiseDataSourceChanged()
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
