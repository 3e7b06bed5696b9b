Friend NotInheritable Class SharedHolder1402
    Friend Shared Function Invoke(text As String, value As Char) As Integer
        Return text.IndexOf(value)
    End Function
End Class
