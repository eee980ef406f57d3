' Stand-in for DevExpress.XtraGrid (DevExpress WinForms suite): the smallest working GridControl and GridView
' that the editors group's SearchLookUpEdit calls (its drop-down grid). The grid group owns these types and
' builds the real ones; the lead keeps theirs at merge.

Namespace DevExpress.XtraGrid

    ''' <summary>Shows the rows of DataSource in a DataGridView; MainView answers about them.</summary>
    Partial Public Class GridControl
        Inherits Control

        Private ReadOnly _dgv As New DataGridView()
        Private _mainView As Views.Base.BaseView
        Private _dataSource As Object

        Public Sub New()
            _dgv.Dock = DockStyle.Fill
            _dgv.ReadOnly = True
            _dgv.AllowUserToAddRows = False
            _dgv.AllowUserToDeleteRows = False
            _dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            _dgv.MultiSelect = False
            _dgv.RowHeadersVisible = False
            _dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Controls.Add(_dgv)
            AddHandler _dgv.CellClick,
                Sub(s, e)
                    Dim gv = TryCast(_mainView, Views.Grid.GridView)
                    If gv IsNot Nothing AndAlso e.RowIndex >= 0 Then
                        Dim p = _dgv.PointToClient(Control.MousePosition)
                        gv.RaiseRowClick(New Views.Grid.RowClickEventArgs(New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0), e.RowIndex))
                    End If
                End Sub
        End Sub

        Friend ReadOnly Property Rows As DataGridView
            Get
                Return _dgv
            End Get
        End Property

        Public Property MainView As Views.Base.BaseView
            Get
                Return _mainView
            End Get
            Set(value As Views.Base.BaseView)
                _mainView = value
                If value IsNot Nothing Then value.GridControl = Me
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                _dgv.DataSource = value
            End Set
        End Property

        ''' <summary>The rows of DataSource.</summary>
        Friend Function GetList() As IList
            If _dataSource Is Nothing Then Return Nothing
            Return TryCast(ListBindingHelper.GetList(_dataSource), IList)
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Partial Public Class BaseView
        Inherits Component

        Public Property GridControl As GridControl
    End Class

    Partial Public Class ColumnView
        Inherits BaseView
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Partial Public Class RowClickEventArgs
        Inherits DevExpress.Utils.DXMouseEventArgs

        Public Sub New(e As MouseEventArgs, rowHandle As Integer)
            MyBase.New(e)
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle As Integer
    End Class

    Public Delegate Sub RowClickEventHandler(sender As Object, e As RowClickEventArgs)

    Partial Public Class GridView
        Inherits Base.ColumnView

        Public Event RowClick As RowClickEventHandler

        Friend Sub RaiseRowClick(e As RowClickEventArgs)
            RaiseEvent RowClick(Me, e)
        End Sub

        Public Property FocusedRowHandle As Integer
            Get
                If GridControl Is Nothing OrElse GridControl.Rows.CurrentRow Is Nothing Then Return -2147483648
                Return GridControl.Rows.CurrentRow.Index
            End Get
            Set(value As Integer)
                If GridControl Is Nothing OrElse value < 0 OrElse value >= GridControl.Rows.Rows.Count Then Return
                GridControl.Rows.CurrentCell = GridControl.Rows.Rows(value).Cells(0)
            End Set
        End Property

        Public Function GetRow(rowHandle As Integer) As Object
            Dim list = If(GridControl Is Nothing, Nothing, GridControl.GetList())
            If list Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= list.Count Then Return Nothing
            Return list(rowHandle)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim row = TryCast(GetRow(rowHandle), DataRowView)
            Return If(row Is Nothing, Nothing, row.Row)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim row = GetRow(rowHandle)
            If row Is Nothing Then Return Nothing
            Dim prop = TypeDescriptor.GetProperties(row).Find(fieldName, True)
            Return If(prop Is Nothing, Nothing, prop.GetValue(row))
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Export

    ''' <summary>Export settings of a rich text (RepositoryItemRichTextEdit.OptionsExport); kept, not used.</summary>
    Partial Public Class RichEditDocumentExportOptions
        Public ReadOnly Property Rtf As New RtfDocumentExporterOptions
    End Class

    Partial Public Class RtfDocumentExporterOptions
        Public Property ExportTheme As Boolean
    End Class
End Namespace
