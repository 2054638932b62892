' Stand-in for DevExpress.Data enums used by the grid and lookup columns.

Namespace DevExpress.Data
    Public Enum CacheRowValuesMode
        [Default]
        CacheAll
        Disabled
    End Enum

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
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
End Namespace
