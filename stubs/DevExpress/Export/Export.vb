' Stand-in for DevExpress.Export (DevExpress WinForms suite): the global export settings.

Namespace DevExpress.Export

    Public Enum ExportType
        [Default]
        DataAware
        WYSIWYG
    End Enum

    ''' <summary>Settings every export reads. The stand-in's grid export writes the rows as they are shown either way.</summary>
    Public NotInheritable Class ExportSettings
        Private Sub New()
        End Sub

        Public Shared Property DefaultExportType As ExportType = ExportType.Default
    End Class
End Namespace
