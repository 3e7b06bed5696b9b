Friend NotInheritable Class InstanceHolder262
    Public Shared Function UpperBound(array As Array, rank As Integer) As Integer
        Return UBound(array, rank)
    End Function
    Public Shared Function Invoke(array As Array, rank As Integer) As Integer
        Return UBound(array, rank)
    End Function
End Class
