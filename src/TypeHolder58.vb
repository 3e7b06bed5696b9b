Friend NotInheritable Class TypeHolder58
    Friend Shared Sub SetColumnName(column As DataColumn, name As String)
        column.ColumnName = name
    End Sub
End Class
