Friend NotInheritable Class DirectoryHelper
    Public Shared Function CreateDirectory(path As String) As IO.DirectoryInfo
        Return IO.Directory.CreateDirectory(path)
    End Function
    Public Shared Function Create(path As String) As IO.DirectoryInfo
        Return IO.Directory.CreateDirectory(path)
    End Function
End Class
