' Stand-in for DevExpress.LookAndFeel (DevExpress WinForms suite): skin and paint-style settings, accepted and
' kept; the stand-in draws with plain WinForms.

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum

    Public Class UserLookAndFeel
        Private Shared _default As UserLookAndFeel

        Public Sub New()
        End Sub

        Public Sub New(ownerControl As Object)
            Me.OwnerControl = ownerControl
        End Sub

        Public ReadOnly Property OwnerControl As Object

        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                If _default Is Nothing Then _default = New UserLookAndFeel(Nothing)
                Return _default
            End Get
        End Property

        Public Property SkinName As String = "DevExpress Style"
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
        Public Property SkinMaskColor As Color = Color.Empty
        Public Property SkinMaskColor2 As Color = Color.Empty

        Public ReadOnly Property ActiveSkinName As String
            Get
                ' This getter returns this object's own SkinName even when UseDefaultLookAndFeel
                ' is True. In DevExpress, the active skin then comes from the default look and
                ' feel.
                Return SkinName
            End Get
        End Property

        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
            Style = LookAndFeelStyle.Skin
            UseDefaultLookAndFeel = False
        End Sub

        Public Sub SetDefaultStyle()
            UseDefaultLookAndFeel = True
        End Sub

        Public Sub Assign(source As UserLookAndFeel)
            If source Is Nothing Then Return
            SkinName = source.SkinName
            Style = source.Style
            UseDefaultLookAndFeel = source.UseDefaultLookAndFeel
        End Sub
    End Class

    ''' <summary>The application's default look and feel (a designer component).</summary>
    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class
End Namespace
