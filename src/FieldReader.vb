Friend NotInheritable Class FieldReader
    Public Shared Function Invoke(text As String, start As Integer, length As Integer) As String
        Return Mid(text, start, length)
    End Function
    Public Shared Function Substring(text As String, start As Integer, length As Integer) As String
        Return Mid(text, start, length)
    End Function
    Public Shared Function Read(text As String, start As Integer, length As Integer) As String
        Return Mid(text, start, length)
    End Function
    Public Shared Function Cut(text As String, start As Integer, length As Integer) As String
        Return Mid(text, start, length)
    End Function
End Class
