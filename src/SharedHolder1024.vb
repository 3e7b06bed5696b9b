Friend NotInheritable Class SharedHolder1024
    Friend Shared Sub CopyFile(sourceFileName As String, destFileName As String, overwrite As Boolean)
        System.IO.File.Copy(sourceFileName, destFileName, overwrite)
    End Sub
End Class
