Friend NotInheritable Class ProtectedHolder97
    Public Shared Function GetLength(text As String) As Integer
        Return Len(text)
    End Function
    Public Shared Function TextLength(text As String) As Integer
        Return Len(text)
    End Function
    Public Shared Function Apply(text As String) As Integer
        Return Len(text)
    End Function
    Public Shared Function InvokeInstance(text As String) As Integer
        Return Len(text)
    End Function
    Public Shared Function Invoke(text As String) As Integer
        Return Len(text)
    End Function
End Class
