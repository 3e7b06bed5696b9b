Friend NotInheritable Class ProtectedHolder132
    Public Shared Sub Invoke(table As DataTable, name As String)
        table.TableName = name
    End Sub
    Public Shared Sub Execute(table As DataTable, name As String)
        table.TableName = name
    End Sub
End Class
