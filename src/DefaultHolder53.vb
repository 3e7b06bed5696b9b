Friend NotInheritable Class DefaultHolder53
    Public Shared Function Invoke() As OperatingSystem
        Return Environment.OSVersion
    End Function
End Class
