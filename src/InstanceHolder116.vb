Friend NotInheritable Class InstanceHolder116
    Public Shared Sub Apply(writer As IO.TextWriter, text As String)
        writer.Write(text)
    End Sub
End Class
