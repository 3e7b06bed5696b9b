Friend NotInheritable Class PlatformCheck
    Public Shared Function Is64BitOperatingSystem() As Boolean
        Return Environment.Is64BitOperatingSystem
    End Function
End Class
