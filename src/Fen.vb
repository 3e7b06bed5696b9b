Friend NotInheritable Class Fen
    Public Shared Function Invoke(column As DevExpress.XtraGrid.Columns.GridColumn) As Object
        Return column.Tag
    End Function
End Class
