Friend NotInheritable Class SharedHolder24
    Friend Shared Function GetNewLine() As String
        Return Environment.NewLine
    End Function
    Friend Shared Function GetToken() As String
        Return Environment.NewLine
    End Function
End Class
