Friend NotInheritable Class ObjectArrayFactory
    Public Shared Function CreateObjectArray(length As Integer) As Object()
        Return New Object(length - 1) {}
    End Function
End Class
