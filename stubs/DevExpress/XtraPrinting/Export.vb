' Stand-in for DevExpress.XtraPrinting (DevExpress WinForms suite): the options an export to an Excel file is
' made with (the grids' ExportToXlsx reads them).

Namespace DevExpress.XtraPrinting

    Public MustInherit Class ExportOptionsBase
    End Class

    Public Class XlExportOptionsBase
        Inherits ExportOptionsBase

        ''' <summary>Name of the worksheet the data goes to.</summary>
        Public Property SheetName As String = "Sheet"
        ''' <summary>True exports the values alone, without the look of the cells.</summary>
        Public Property RawDataMode As Boolean
        Public Property ShowGridLines As Boolean = True
    End Class

    Public Class XlsxExportOptions
        Inherits XlExportOptionsBase
    End Class

    Public Class XlsxExportOptionsEx
        Inherits XlsxExportOptions

        Public Property AllowFixedColumnHeaderPanel As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowLookupValues As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowSortingAndFiltering As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class
End Namespace
