Friend NotInheritable Class DefaultHolder03
    Public Shared Sub Write(text As String)
        Console.WriteLine(text)
    End Sub
    Public Shared Sub Invoke(text As String)
        Console.WriteLine(text)
    End Sub
End Class
