Friend NotInheritable Class DefaultHolder57
    Public Shared Function ToInt64(value As Object) As Long
        Return CLng(value)
    End Function
    Public Shared Function ToLong(value As Object) As Long
        Return CLng(value)
    End Function
End Class
