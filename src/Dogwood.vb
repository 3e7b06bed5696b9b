Friend NotInheritable Class Dogwood
    Public Shared Function Create(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, showInColumn As DevExpress.XtraGrid.Columns.GridColumn, displayFormat As String) As DevExpress.XtraGrid.GridGroupSummaryItem
        Return New DevExpress.XtraGrid.GridGroupSummaryItem(summaryType, fieldName, showInColumn, displayFormat)
    End Function
End Class
