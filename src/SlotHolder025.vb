Imports DevExpress.XtraGrid.Columns

Friend NotInheritable Class SlotHolder025
    Friend Shared Function GetText(column As GridColumn) As String
        Return column.FieldName
    End Function
    Friend Shared Function Invoke(column As GridColumn) As String
        Return column.FieldName
    End Function
    Friend Shared Function GetFieldName(column As GridColumn) As String
        Return column.FieldName
    End Function
End Class
