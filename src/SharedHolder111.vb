Friend NotInheritable Class SharedHolder111
    Friend Shared Sub SetFlag(target As Object, enabled As Boolean)
        target.Enabled = enabled
    End Sub
End Class
