Friend NotInheritable Class ListItemAccessor
    Public Shared Function GetItem(Of T)(list As List(Of T), index As Integer) As T
        Return list(index)
    End Function
End Class
