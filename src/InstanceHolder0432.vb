Friend NotInheritable Class InstanceHolder0432
    Public Shared Function GetDirectory() As String
        Return Application.StartupPath
    End Function
    Public Shared Function Invoke() As String
        Return Application.StartupPath
    End Function
    Public Shared Function [Call]() As String
        Return Application.StartupPath
    End Function
    Public Shared Function GetValue() As String
        Return Application.StartupPath
    End Function
    Public Shared Function GetFolder() As String
        Return Application.StartupPath
    End Function
    Public Shared Function GetAppFolder() As String
        Return Application.StartupPath
    End Function
    Public Shared Function GetBasePath() As String
        Return Application.StartupPath
    End Function
    Public Shared Function Execute() As String
        Return Application.StartupPath
    End Function
End Class
