Imports DevExpress.Data
Imports DevExpress.XtraGrid

Friend NotInheritable Class Upland
    Friend Shared Function Create(summaryType As SummaryItemType, fieldName As String, displayFormat As String) As GridColumnSummaryItem
        Return New GridColumnSummaryItem(summaryType, fieldName, displayFormat)
    End Function
End Class
