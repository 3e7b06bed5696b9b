Friend NotInheritable Class StringArrayFactory
    Friend Shared Function CreateArray(length As Integer) As String()
        Return New String(length - 1) {}
    End Function
End Class
