Friend NotInheritable Class TopazHolder
    Friend Shared Sub SetTag(target As Object, value As String)
        target.Tag = value
    End Sub
End Class
