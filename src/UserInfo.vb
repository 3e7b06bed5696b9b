Friend NotInheritable Class UserInfo
    Friend Shared Function GetName() As String
        Return Environment.UserName
    End Function
End Class
