Friend NotInheritable Class InstanceHolder70
    Public Shared Function Convert2(value As Object) As Integer
        Return CInt(value)
    End Function
    Public Shared Function Invoke(value As Object) As Integer
        Return CInt(value)
    End Function
End Class
