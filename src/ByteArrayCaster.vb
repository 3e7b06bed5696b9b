Friend NotInheritable Class ByteArrayCaster
    Public Shared Function Cast(value As Object) As Byte()
        Return DirectCast(value, Byte())
    End Function
End Class
