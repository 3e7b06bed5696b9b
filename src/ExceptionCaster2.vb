Friend NotInheritable Class ExceptionCaster2
    Public Shared Function ToException(value As Object) As Exception
        Return DirectCast(value, Exception)
    End Function
End Class
