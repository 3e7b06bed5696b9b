Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Friend NotInheritable Class SharedInstanceHolder147
    Friend Shared Function GetSummaryItem(column As GridColumn) As GridColumnSummaryItem
        Return column.SummaryItem
    End Function
End Class
