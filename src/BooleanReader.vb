Friend NotInheritable Class BooleanReader
    Public Shared Function Invoke(path As String) As Boolean
        Return IO.File.Exists(path)
    End Function
End Class
