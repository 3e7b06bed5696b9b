' Stands in for DevExpress.Data: the enums and event data the grid uses.
Namespace DevExpress.Data
    Public Enum UnboundColumnType
        Bound
        [Integer]
        [Decimal]
        DateTime
        [String]
        [Boolean]
        [Object]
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

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum CustomSummaryProcess
        Start
        Calculate
        Finalize
    End Enum

    Public Class CustomSummaryEventArgs
        Inherits EventArgs
        Public Property RowHandle As Integer
        Public Property Item As Object
        Public Property IsTotalSummary As Boolean = True
        Public Property SummaryProcess As CustomSummaryProcess
        Public Property FieldValue As Object
        Public Property TotalValue As Object
    End Class

    Public Class RowDeletedEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class
End Namespace
