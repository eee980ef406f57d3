' Stand-in for DevExpress.Data (DevExpress WinForms suite): the enums of the data layer that grid columns and summaries use.

Namespace DevExpress.Data

    Public Enum SummaryItemType
        Sum
        Min
        Max
        Count
        Average
        Custom
        None
    End Enum

    Public Enum UnboundColumnType
        Bound
        [Integer]
        [Decimal]
        [DateTime]
        [String]
        [Boolean]
        [Object]
    End Enum

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum SummaryMode
        AllRows
        Selection
        Mixed
    End Enum
End Namespace
