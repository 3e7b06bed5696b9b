Friend NotInheritable Class EmptyTableHolder
    Public Shared ReadOnly Value As DataTable
End Class
