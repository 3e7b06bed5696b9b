Friend NotInheritable Class DefaultHolder23
    Public Shared Function LoadImage(path As String) As Image
        Return Image.FromFile(path)
    End Function
    Public Shared Function Execute(path As String) As Image
        Return Image.FromFile(path)
    End Function
End Class
