Friend NotInheritable Class DateMath
    Public Shared Function Compute(value As Date) As Integer
        Return value.Hour
    End Function
End Class
