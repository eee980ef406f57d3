' Stand-in for types of other DevExpress namespaces (DevExpress WinForms suite) that the grid group (DevExpress.XtraGrid)
' needs: the smallest working versions, declared Partial so that the owners' full classes merge with them.
' Members whose names start with "Grid" (RaiseGridButtonClick, RaiseGridClick, SetGridOldEditValue) are the grid's own
' hooks into these classes and stay after the merge.

Namespace DevExpress.Utils

    Partial Public Class ToolTipController
        Inherits System.ComponentModel.Component
    End Class
End Namespace

Namespace DevExpress.XtraEditors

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

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Partial Public Class RepositoryItem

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

End Namespace

Namespace DevExpress.XtraLayout

    ''' <summary>A group of layout items (the base of a LayoutView's card template).</summary>
    Partial Public Class LayoutControlGroup
        Public Property Name As String = ""
    End Class
End Namespace
