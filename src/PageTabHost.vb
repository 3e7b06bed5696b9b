Friend NotInheritable Class PageTabHost
    Public Shared Function Apply(system As OperatingSystem) As String
        Return system.VersionString
    End Function
End Class
