' Stand-in for types of other DevExpress namespaces (DevExpress WinForms suite) that the grid group (DevExpress.XtraGrid)
' needs: the smallest working versions, declared Partial so that the owners' full classes merge with them.
' Members whose names start with "Grid" (RaiseGridButtonClick, RaiseGridClick, SetGridOldEditValue) are the grid's own
' hooks into these classes and stay after the merge.

Namespace DevExpress.Utils

    ''' <summary>Mouse arguments that the grid's views pass to Click/DoubleClick/MouseDown handlers.</summary>
    Partial Public Class DXMouseEventArgs
        Inherits MouseEventArgs

        Public Sub New(buttons As MouseButtons, clicks As Integer, x As Integer, y As Integer, delta As Integer)
            MyBase.New(buttons, clicks, x, y, delta)
        End Sub

        Public Property Handled As Boolean
    End Class

    Partial Public Class ToolTipController
        Inherits System.ComponentModel.Component
    End Class
End Namespace

Namespace DevExpress.XtraEditors

    Partial Public Class BaseEdit
        Private _gridOldEditValue As Object

        ''' <summary>The value the editor had when editing began.</summary>
        Public ReadOnly Property OldEditValue As Object
            Get
                Return _gridOldEditValue
            End Get
        End Property

        Friend Sub SetGridOldEditValue(value As Object)
            _gridOldEditValue = value
        End Sub
    End Class

    Partial Public Class SplitGroupPanel
        Inherits Panel
    End Class

    ''' <summary>Two panels side by side or one above the other (the base of GridSplitContainer).</summary>
    Partial Public Class SplitContainerControl
        Inherits Control

        Private ReadOnly _split As New SplitContainer With {.Dock = DockStyle.Fill}
        Private ReadOnly _panel1 As New SplitGroupPanel With {.Dock = DockStyle.Fill}
        Private ReadOnly _panel2 As New SplitGroupPanel With {.Dock = DockStyle.Fill}

        Public Sub New()
            _split.Panel1.Controls.Add(_panel1)
            _split.Panel2.Controls.Add(_panel2)
            _split.Panel2Collapsed = True
            Controls.Add(_split)
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            _split.Bounds = ClientRectangle
        End Sub

        Public ReadOnly Property Panel1 As SplitGroupPanel
            Get
                Return _panel1
            End Get
        End Property

        Public ReadOnly Property Panel2 As SplitGroupPanel
            Get
                Return _panel2
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls

    Partial Public Class EditorButton
    End Class

    Partial Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Private ReadOnly _button As EditorButton

        Public Sub New(button As EditorButton)
            _button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
            Get
                Return _button
            End Get
        End Property
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Delegate Sub BaseContainerValidateEditorEventHandler(sender As Object, e As BaseContainerValidateEditorEventArgs)

    ''' <summary>The value an editor is about to post; a handler may reject it (Valid = False) or change it.</summary>
    Partial Public Class BaseContainerValidateEditorEventArgs
        Inherits System.ComponentModel.CancelEventArgs

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object
        Public Property ErrorText As String = ""

        Public Property Valid As Boolean
            Get
                Return Not Cancel
            End Get
            Set(v As Boolean)
                Cancel = Not v
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository

    Partial Public Class RepositoryItem
        Public Event Click As EventHandler

        Friend Sub RaiseGridClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
    End Class

    Partial Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
    End Class

    Partial Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Partial Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
    End Class

    Partial Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
    End Class

    Partial Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public Event ButtonClick As DevExpress.XtraEditors.Controls.ButtonPressedEventHandler

        Friend Sub RaiseGridButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
    End Class

    Partial Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
    End Class

    Partial Public Class RepositoryItemBlobBaseEdit
        Inherits RepositoryItemPopupBase
    End Class

    Partial Public Class RepositoryItemImageEdit
        Inherits RepositoryItemBlobBaseEdit
    End Class

    Partial Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
    End Class

    ''' <summary>The repository items a control (a grid) keeps for its cells.</summary>
    Partial Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            For Each it In items
                Add(it)
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.ViewInfo

    Partial Public Class BaseEditViewInfo
        Public Sub New(item As DevExpress.XtraEditors.Repository.RepositoryItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Bounds As Rectangle
        Public Property EditValue As Object
        Public Property DisplayText As String = ""

        Public Overridable Sub CalcViewInfo()
        End Sub
    End Class

    Partial Public Class TextEditViewInfo
        Inherits BaseEditViewInfo

        Public Sub New(item As DevExpress.XtraEditors.Repository.RepositoryItem)
            MyBase.New(item)
        End Sub

        ''' <summary>An image drawn at the left of the text.</summary>
        Public Property ContextImage As Image
    End Class
End Namespace

Namespace DevExpress.XtraPrinting

    Partial Public Class XlsxExportOptions
        Public Property SheetName As String = "Sheet"
        Public Property RawDataMode As Boolean
    End Class

    Partial Public Class XlsxExportOptionsEx
        Inherits XlsxExportOptions

        Public Property AllowFixedColumnHeaderPanel As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowLookupValues As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowSortingAndFiltering As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class
End Namespace

Namespace DevExpress.XtraLayout

    ''' <summary>A group of layout items (the base of a LayoutView's card template).</summary>
    Partial Public Class LayoutControlGroup
        Public Property Name As String = ""
    End Class
End Namespace
