Friend NotInheritable Class DefaultHolder10
    Public Shared Function Convert(value As Integer) As String
        Return CStr(value)
    End Function
End Class
