Friend NotInheritable Class InstanceHolder44
    Public Shared Sub Create(ByRef target As Guid, value As String)
        target = New Guid(value)
    End Sub
End Class
