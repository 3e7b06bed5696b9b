Friend NotInheritable Class StringFormatter
    Friend Shared Function Invoke(format As String, arg0 As Object, arg1 As Object) As String
        Return String.Format(format, arg0, arg1)
    End Function
End Class
