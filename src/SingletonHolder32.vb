Friend NotInheritable Class SingletonHolder32
    Friend Shared Function Apply(row As DataRow, columnName As String) As Object
        Return row(columnName)
    End Function
    Friend Shared Function Execute(row As DataRow, columnName As String) As Object
        Return row(columnName)
    End Function
    Friend Shared Function Field(row As DataRow, columnName As String) As Object
        Return row(columnName)
    End Function
    Friend Shared Function GetField(row As DataRow, columnName As String) As Object
        Return row(columnName)
    End Function
    Friend Shared Function GetItem(row As DataRow, columnName As String) As Object
        Return row(columnName)
    End Function
    Friend Shared Function GetValue(row As DataRow, columnName As String) As Object
        Return row(columnName)
    End Function
    Friend Shared Function Invoke(row As DataRow, columnName As String) As Object
        Return row(columnName)
    End Function
    Friend Shared Function InvokeOn(row As DataRow, columnName As String) As Object
        Return row(columnName)
    End Function
End Class
