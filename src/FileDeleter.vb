Friend NotInheritable Class FileDeleter
    Public Shared Sub Delete(path As String)
        IO.File.Delete(path)
    End Sub
End Class
