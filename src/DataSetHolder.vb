Friend NotInheritable Class DataSetHolder
    Public Shared Function Map() As DataSet
        Return New DataSet()
    End Function
End Class
