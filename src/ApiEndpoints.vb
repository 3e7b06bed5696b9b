Friend NotInheritable Class ApiEndpoints
    Public Shared Function Invoke(value As Double) As String
        Return CStr(value)
    End Function
    Public Shared Function Format(value As Double) As String
        Return CStr(value)
    End Function
End Class
