Friend NotInheritable Class SextantHolder
    Friend Shared Function GetExecutablePath() As String
        Return Application.ExecutablePath
    End Function
    Friend Shared Function Invoke() As String
        Return Application.ExecutablePath
    End Function
    Friend Shared Function GetFolderKind() As String
        Return Application.ExecutablePath
    End Function
End Class
