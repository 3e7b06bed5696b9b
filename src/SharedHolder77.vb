Friend NotInheritable Class SharedHolder77
    Friend Shared Function Invoke(path As String, append As Boolean) As System.IO.StreamWriter
        Return New System.IO.StreamWriter(path, append)
    End Function
    Friend Shared Function OpenWriter(path As String, append As Boolean) As System.IO.StreamWriter
        Return New System.IO.StreamWriter(path, append)
    End Function
End Class
