' Placeholders (bars group) for types of other groups that the bars, ribbon, gallery, docking and wait-form stand-ins
' name: the smallest working versions. Their owners declare the full classes (Partial too); the lead merges them.

Namespace DevExpress.Utils

    ''' <summary>A named built-in image (ImageUri.Uri); kept, not drawn.</summary>
    Partial Public Class DxImageUri
        Public Property Uri As String = ""
    End Class

    ''' <summary>A rich tooltip (GalleryItem.SuperTip).</summary>
    Partial Public Class SuperToolTip
    End Class

    ''' <summary>Appearances of an element in its normal, hovered, pressed and disabled states.</summary>
    Partial Public Class StateAppearances
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Pressed As New AppearanceObject
        Public ReadOnly Property Disabled As New AppearanceObject
    End Class
End Namespace

Namespace DevExpress.LookAndFeel

    ''' <summary>A control's skin settings (ProgressPanel.LookAndFeel); kept, skins are not drawn.</summary>
    Partial Public Class UserLookAndFeel
        Public Sub New(ownerControl As Object)
        End Sub

        Public Property SkinName As String = ""
    End Class
End Namespace

Namespace DevExpress.Utils.Menu

    ''' <summary>What shows an editor's context menu; BarManager and RibbonControl implement it (editors' MenuManager).</summary>
    Partial Public Interface IDXMenuManager
    End Interface
End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The repository items a bar manager or ribbon keeps (RepositoryItems.AddRange).</summary>
    Partial Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class
End Namespace
