Friend NotInheritable Class TimestampCapture
    Friend Shared Function Invoke(value As Date) As Date
        Return value.Date
    End Function
    Friend Shared Function Normalize(value As Date) As Date
        Return value.Date
    End Function
End Class
