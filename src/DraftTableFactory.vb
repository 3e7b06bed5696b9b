Friend NotInheritable Class DraftTableFactory
    Public Shared Function Create() As DataTable
        Return New DataTable()
    End Function
End Class
