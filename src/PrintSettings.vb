Friend NotInheritable Class PrintSettings
    Public Shared Function GetField(row As DataRow, columnIndex As Integer) As Object
        Return row(columnIndex)
    End Function
    Public Shared Function Invoke(row As DataRow, columnIndex As Integer) As Object
        Return row(columnIndex)
    End Function
    Public Shared Function Apply(row As DataRow, columnIndex As Integer) As Object
        Return row(columnIndex)
    End Function
    Public Shared Function GetValue(row As DataRow, columnIndex As Integer) As Object
        Return row(columnIndex)
    End Function
    Public Shared Function GetItem(row As DataRow, columnIndex As Integer) As Object
        Return row(columnIndex)
    End Function
    Public Shared Function GetCell(row As DataRow, columnIndex As Integer) As Object
        Return row(columnIndex)
    End Function
End Class
