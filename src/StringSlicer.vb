Friend NotInheritable Class StringSlicer
    Friend Shared Function Invoke(text As String, startIndex As Integer, length As Integer) As String
        Return text.Substring(startIndex, length)
    End Function
    Friend Shared Function Slice(text As String, startIndex As Integer, length As Integer) As String
        Return text.Substring(startIndex, length)
    End Function
    Friend Shared Function Substring(text As String, startIndex As Integer, length As Integer) As String
        Return text.Substring(startIndex, length)
    End Function
End Class
