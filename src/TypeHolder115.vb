Friend NotInheritable Class TypeHolder115
    Friend Shared Sub Invoke(target As Object, visible As Boolean)
        target.Visible = visible
    End Sub
    Friend Shared Sub SetFlag(target As Object, visible As Boolean)
        target.Visible = visible
    End Sub
End Class
