Friend NotInheritable Class SharedHolder025
    Friend Shared Function [Call](text As String, value As String, startIndex As Integer) As Integer
        Return text.IndexOf(value, startIndex)
    End Function
    Friend Shared Function IndexOfFrom(text As String, value As String, startIndex As Integer) As Integer
        Return text.IndexOf(value, startIndex)
    End Function
End Class
