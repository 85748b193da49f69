' Stand-in for the DevExpress Data controls used by SyteLio (see README).
Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum SummaryItemType
        Sum = 0
        Min = 1
        Max = 2
        Count = 3
        Average = 4
        Custom = 5
        None = 6
    End Enum

    Public Enum UnboundColumnType
        Bound = 0
        [Integer] = 1
        [Decimal] = 2
        [DateTime] = 3
        [String] = 4
        [Boolean] = 5
        [Object] = 6
    End Enum

End Namespace

Namespace DevExpress.Data.Mask

    ''' <summary>Names a mask kind in MaskSettings (stored only).</summary>
    Partial Public Class MaskManager
    End Class

    Partial Public Class DateTimeMaskManager
        Inherits MaskManager
    End Class

    Partial Public Class RegExpMaskManager
        Inherits MaskManager
    End Class

End Namespace
