Friend NotInheritable Class CsvWriter
    Public Shared Sub WriteLine(writer As IO.StreamWriter, text As String)
        writer.WriteLine(text)
    End Sub
End Class
