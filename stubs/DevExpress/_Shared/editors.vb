' Stand-in for DevExpress.XtraRichEdit.Export (DevExpress WinForms suite): the export settings that the editors
' group's RepositoryItemRichTextEdit.OptionsExport holds.

Namespace DevExpress.XtraRichEdit.Export

    ''' <summary>Export settings of a rich text (RepositoryItemRichTextEdit.OptionsExport); kept, not used.</summary>
    Partial Public Class RichEditDocumentExportOptions
        Public ReadOnly Property Rtf As New RtfDocumentExporterOptions
    End Class

    Partial Public Class RtfDocumentExporterOptions
        Public Property ExportTheme As Boolean
    End Class
End Namespace
