Friend NotInheritable Class TypeHolder127
    Friend Shared Sub SetDataType(column As DataColumn, type As Type)
        column.DataType = type
    End Sub
End Class
