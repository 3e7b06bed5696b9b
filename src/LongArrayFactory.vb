Friend NotInheritable Class LongArrayFactory
    Public Shared Function CreateArray(length As Integer) As Long()
        Return New Long(length - 1) {}
    End Function
End Class
