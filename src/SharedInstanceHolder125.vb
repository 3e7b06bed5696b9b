Friend NotInheritable Class SharedInstanceHolder125
    Friend Shared Sub Apply(target As Object, enabled As Boolean)
        target.Enabled = enabled
    End Sub
    Friend Shared Sub Invoke(target As Object, enabled As Boolean)
        target.Enabled = enabled
    End Sub
    Friend Shared Sub SetFlag(target As Object, enabled As Boolean)
        target.Enabled = enabled
    End Sub
End Class
