Friend NotInheritable Class Ingot
    Public Shared Function Types() As Type()
        Return Type.EmptyTypes
    End Function
End Class
