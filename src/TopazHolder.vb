Friend NotInheritable Class TopazHolder
    Friend Shared Sub SetText(target As Object, value As String)
        target.Tag = value
    End Sub
    Friend Shared Sub c10979748b38de911641157d6c7fb43f4(target As Object, value As String)
        target.Tag = value
    End Sub
End Class
