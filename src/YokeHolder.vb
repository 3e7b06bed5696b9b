Friend NotInheritable Class YokeHolder
    Friend Shared Function GetFile(directory As String, fileName As String) As System.IO.FileInfo
        Return New System.IO.FileInfo(System.IO.Path.Combine(directory, fileName))
    End Function
End Class
