Friend NotInheritable Class RowFieldSetter
    Public Shared Sub SetField(row As DataRow, columnName As String, value As Object)
        row(columnName) = value
    End Sub
    Public Shared Sub Apply(row As DataRow, columnName As String, value As Object)
        row(columnName) = value
    End Sub
    Public Shared Sub SetItem(row As DataRow, columnName As String, value As Object)
        row(columnName) = value
    End Sub
End Class
