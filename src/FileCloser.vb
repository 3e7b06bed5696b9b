Friend NotInheritable Class FileCloser
    Public Shared Sub Close(writer As IO.StreamWriter)
        writer.Close()
    End Sub
End Class
