Friend NotInheritable Class PlatformCheck
    Public Shared Function IsMatch() As Boolean
        Return Environment.Is64BitOperatingSystem
    End Function
End Class
