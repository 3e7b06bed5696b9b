Friend NotInheritable Class SlotHolder013
    Friend Shared Sub Apply(target As Object, enabled As Boolean)
        target.Enabled = enabled
    End Sub
    Friend Shared Sub Invoke(target As Object, enabled As Boolean)
        target.Enabled = enabled
    End Sub
    Friend Shared Sub SetEnabled(target As Object, enabled As Boolean)
        target.Enabled = enabled
    End Sub
    Friend Shared Sub SetState(target As Object, enabled As Boolean)
        target.Enabled = enabled
    End Sub
End Class
