Friend NotInheritable Class DefaultHolder38
    Public Shared Function ToDate(value As Date?) As Date
        Return value.Value
    End Function
    Public Shared Function Invoke(value As Date?) As Date
        Return value.Value
    End Function
End Class
