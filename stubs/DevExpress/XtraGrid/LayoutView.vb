' Stand-in for DevExpress.XtraGrid.Views.Layout (DevExpress WinForms suite): LayoutView, a card view; the stand-in shows
' its rows like a table view, with the same data behaviour.

Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Layout

    Public Class LayoutViewOptionsView
        Inherits ColumnViewOptionsView

        Public Property ShowCardCaption As Boolean = True
        Public Property ShowHeaderPanel As Boolean = True
        Public Property ShowCardExpandButton As Boolean = True
        Public Property ShowCardLines As Boolean = True
        ''' <summary>
        ''' These three are plain Object here and take any value unchecked, whereas DevExpress types
        ''' them as the enums CardsAlignment, LayoutViewMode and LayoutCardArrangeRule; nothing in
        ''' this stub reads them.
        ''' </summary>
        Public Property CardsAlignment As Object
        Public Property ViewMode As Object
        Public Property CardArrangeRule As Object
    End Class

    Public Class LayoutView
        Inherits ColumnView

        Public Sub New()
        End Sub

        Public Sub New(grid As GridControl)
            Me.GridControl = grid
        End Sub

        Protected Overrides Function CreateOptionsView() As ColumnViewOptionsView
            Return New LayoutViewOptionsView()
        End Function

        Public Shadows ReadOnly Property OptionsView As LayoutViewOptionsView
            Get
                Return DirectCast(OptionsViewCore, LayoutViewOptionsView)
            End Get
        End Property

        Public Property TemplateCard As LayoutViewCard
        Public Property CardMinSize As Size
        Public Property CardHorzInterval As Integer = 2
        Public Property CardVertInterval As Integer = 2
        Public Property CardCaptionFormat As String = ""
    End Class

    ''' <summary>The template of a LayoutView's cards.</summary>
    Public Class LayoutViewCard
        Inherits DevExpress.XtraLayout.LayoutControlGroup
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>A DevExpress.Utils.GroupElementLocation value; kept as given.</summary>
        Public Property HeaderButtonsLocation As Object

        Private Sub CardBeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Private Sub CardEndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
