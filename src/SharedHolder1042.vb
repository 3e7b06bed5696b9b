Friend NotInheritable Class SharedHolder1042
    Friend Shared Function Invoke(typeName As String) As Type
        Return Type.GetType(typeName)
    End Function
    Friend Shared Function ResolveType(typeName As String) As Type
        Return Type.GetType(typeName)
    End Function
End Class
