Imports DevExpress.XtraGrid.Columns

Friend NotInheritable Class SharedHolder068
    Friend Shared Function Find(columns As GridColumnCollection, fieldName As String) As GridColumn
        Return columns(fieldName)
    End Function
    Friend Shared Function Invoke(columns As GridColumnCollection, fieldName As String) As GridColumn
        Return columns(fieldName)
    End Function
End Class
