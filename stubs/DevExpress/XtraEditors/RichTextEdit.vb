' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit (DevExpress WinForms suite): a rich
' text cell editor; its editor hosts a WinForms RichTextBox that shows RTF (or plain text).

Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>Shows (and edits) a rich text: EditValue is RTF text or plain text.</summary>
    Public Class RichTextEdit
        Inherits BaseEdit

        Private ReadOnly _box As RichTextBox
        Private _syncing As Boolean

        Public Sub New()
            _box = New RichTextBox()
            _box.Dock = DockStyle.Fill
            _box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Controls.Add(_box)
            ForwardInput(_box)
            TabStop = False
            AddHandler _box.TextChanged,
                Sub(s, e)
                    If _syncing Then Return
                    ' With the Html document format this stub still stores the box's RTF, and an
                    ' HTML value is later shown as plain text, while DevExpress keeps the value in
                    ' the chosen format.
                    SetEditValue(If(Properties.DocumentFormat = RichTextEditDocumentFormat.PlainText, _box.Text, _box.Rtf), False)
                End Sub
            Size = New Size(100, 96)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRichTextEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemRichTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRichTextEdit)
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "RichTextEdit"
            End Get
        End Property

        Protected Overrides Sub OnEditValueSet()
            If _box Is Nothing Then Return
            _syncing = True
            Try
                Dim text = Convert.ToString(EditValue)
                If text.TrimStart().StartsWith("{\rtf", StringComparison.Ordinal) Then
                    Try
                        _box.Rtf = text
                    Catch ex As ArgumentException
                        _box.Text = text
                    End Try
                Else
                    _box.Text = text
                End If
            Finally
                _syncing = False
            End Try
        End Sub

        Protected Friend Overrides Sub OnPropertiesChanged()
            If _box IsNot Nothing Then _box.ReadOnly = Properties.ReadOnly
            MyBase.OnPropertiesChanged()
        End Sub
    End Class

    Public Enum RichTextEditDocumentFormat
        Rtf
        PlainText
        Html
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemRichTextEdit
        Inherits RepositoryItem

        Public Property MaxHeight As Integer
        Public Property ShowCaretInReadOnly As Boolean = True
        Public Property DocumentFormat As RichTextEditDocumentFormat = RichTextEditDocumentFormat.Rtf
        Public Property CustomHeight As Integer
        Public Property OptionsExport As New DevExpress.XtraRichEdit.Export.RichEditDocumentExportOptions

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "RichTextEdit"
            End Get
        End Property

        ''' <summary>The plain text of a rich text value (grid cells show it).</summary>
        Public Overrides Function GetDisplayText(format As DevExpress.Utils.FormatInfo, editValue As Object) As String
            ' Grid cells get only the plain text here, while DevExpress draws the formatted rich
            ' text.
            Dim text = Convert.ToString(editValue)
            If Not text.TrimStart().StartsWith("{\rtf", StringComparison.Ordinal) Then Return text
            Try
                Using box As New RichTextBox()
                    box.Rtf = text
                    Return box.Text
                End Using
            Catch ex As Exception
                Return text
            End Try
        End Function

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New RichTextEdit()
        End Function
    End Class
End Namespace
