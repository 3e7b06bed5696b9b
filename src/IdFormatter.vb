Friend NotInheritable Class IdFormatter
    Public Shared Function Invoke(value As Long) As String
        Return CStr(value)
    End Function
    Public Shared Function Format(value As Long) As String
        Return CStr(value)
    End Function
End Class
