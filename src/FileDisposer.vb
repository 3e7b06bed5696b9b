Friend NotInheritable Class FileDisposer
    Public Shared Sub Apply(writer As IO.StreamWriter)
        writer.Dispose()
    End Sub
    Public Shared Sub Release(writer As IO.StreamWriter)
        writer.Dispose()
    End Sub
End Class
