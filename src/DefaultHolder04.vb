Friend NotInheritable Class DefaultHolder04
    Public Shared Function Invoke(value As Decimal) As String
        Return CStr(value)
    End Function
End Class
