' Stand-in for DevExpress Data (not available here): the sort order and summary kind enums the grid views use.
Namespace Global.DevExpress.Data

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum SummaryItemType
        Sum
        Min
        Max
        Count
        Average
        Custom
        None
    End Enum

End Namespace
