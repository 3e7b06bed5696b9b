Friend NotInheritable Class IntConverter
    Public Shared Function Convert(value As Object) As Integer
        Return CInt(value)
    End Function
End Class
