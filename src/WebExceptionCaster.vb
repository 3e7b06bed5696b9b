Friend NotInheritable Class WebExceptionCaster
    Friend Shared Function Cast(exception As Exception) As System.Net.WebException
        Return CType(exception, System.Net.WebException)
    End Function
End Class
