Friend NotInheritable Class SharedInstanceHolder090
    Friend Shared Function Invoke(text As String, oldChar As Char, newChar As Char) As String
        Return text.Replace(oldChar, newChar)
    End Function
End Class
