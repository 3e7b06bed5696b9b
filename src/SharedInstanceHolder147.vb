Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Friend NotInheritable Class SharedInstanceHolder147
    Friend Shared Function c10979748b38de911641157d6c7fb43f4(column As GridColumn) As GridColumnSummaryItem
        Return column.SummaryItem
    End Function
End Class
