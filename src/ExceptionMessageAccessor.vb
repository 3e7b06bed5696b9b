Friend NotInheritable Class ExceptionMessageAccessor
    Public Shared Function GetValue(ex As Exception) As Exception
        Return ex.InnerException
    End Function
End Class
