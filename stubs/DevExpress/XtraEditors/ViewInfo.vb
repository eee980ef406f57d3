' Stand-in for DevExpress.XtraEditors.ViewInfo and the conditional-format rules (DevExpress WinForms suite):
' what an editor (or a grid cell drawn by one) shows, and rules that pick an appearance for a value.

Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.ViewInfo

    ''' <summary>What an editor or an editor-drawn grid cell shows: its bounds, value and text.</summary>
    Public Class BaseEditViewInfo
        Public Sub New(item As RepositoryItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As RepositoryItem
        Public Property Bounds As Rectangle
        Public Property EditValue As Object
        Public Property DisplayText As String = ""
        Public Property Appearance As New AppearanceObject
        Public Property Focused As Boolean

        ''' <summary>Works out the layout again after a setting changed (the text follows the context image).</summary>
        Public Overridable Sub CalcViewInfo()
            If Item IsNot Nothing AndAlso DisplayText = "" Then DisplayText = Item.GetDisplayText(EditValue)
        End Sub

        Public Overridable Sub CalcViewInfo(g As Graphics)
            CalcViewInfo()
        End Sub
    End Class

    ''' <summary>What a text editor (or a text cell) shows; ContextImage is drawn before the text.</summary>
    Public Class TextEditViewInfo
        Inherits BaseEditViewInfo

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Public Property ContextImage As Image

        ''' <summary>Where the text goes: after the context image, if there is one.</summary>
        Public ReadOnly Property TextBounds As Rectangle
            Get
                If ContextImage Is Nothing Then Return Bounds
                Dim w = ContextImage.Width + 3
                Return New Rectangle(Bounds.Left + w, Bounds.Top, Math.Max(0, Bounds.Width - w), Bounds.Height)
            End Get
        End Property

        Public ReadOnly Property ContextImageBounds As Rectangle
            Get
                If ContextImage Is Nothing Then Return Rectangle.Empty
                Dim h = Math.Min(ContextImage.Height, Bounds.Height)
                Return New Rectangle(Bounds.Left + 1, Bounds.Top + (Bounds.Height - h) \ 2, ContextImage.Width, h)
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>Base of the conditional-format rules of a grid (GridFormatRule.Rule).</summary>
    Public MustInherit Class FormatConditionRuleBase
        Public Property Tag As Object
    End Class

    Public MustInherit Class FormatConditionRuleAppearanceBase
        Inherits FormatConditionRuleBase

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property PredefinedName As String = ""
    End Class

    Public Enum FormatCondition
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    ''' <summary>A rule that applies its Appearance when a value meets the Condition (against Value1/Value2).</summary>
    Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleAppearanceBase

        Public Property Condition As FormatCondition = FormatCondition.None
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Expression As String = ""
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The repository items of a grid, a bar manager or a lookup's drop-down grid.</summary>
    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            If items Is Nothing Then Return
            For Each i In items
                If i IsNot Nothing AndAlso Not Contains(i) Then Add(i)
            Next
        End Sub

        Public Overloads Function Add(editorTypeName As String) As RepositoryItem
            Dim item As RepositoryItem
            Select Case editorTypeName
                Case "TextEdit" : item = New RepositoryItemTextEdit()
                Case "MemoEdit" : item = New RepositoryItemMemoEdit()
                Case "ButtonEdit" : item = New RepositoryItemButtonEdit()
                Case "CheckEdit" : item = New RepositoryItemCheckEdit()
                Case "ComboBoxEdit" : item = New RepositoryItemComboBox()
                Case "PictureEdit" : item = New RepositoryItemPictureEdit()
                Case Else : item = New RepositoryItem()
            End Select
            Add(item)
            Return item
        End Function
    End Class
End Namespace
