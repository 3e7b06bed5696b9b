Friend NotInheritable Class FileSizeHelper
    Public Shared Function GetLength(file As IO.FileInfo) As Long
        Return file.Length
    End Function
End Class
