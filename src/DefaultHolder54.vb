Friend NotInheritable Class DefaultHolder54
    Public Shared Function ToNullable(value As Date) As Date?
        Return New Date?(value)
    End Function
End Class
