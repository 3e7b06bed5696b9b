Friend NotInheritable Class PaperSizes
    Public Shared Function GetPath(path As String) As String
        Return IO.Path.GetFullPath(path)
    End Function
End Class
