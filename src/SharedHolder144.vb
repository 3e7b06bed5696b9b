Friend NotInheritable Class SharedHolder144
    Friend Shared Sub Apply(target As Object, visible As Boolean)
        target.Visible = visible
    End Sub
    Friend Shared Sub Execute(target As Object, visible As Boolean)
        target.Visible = visible
    End Sub
    Friend Shared Sub Invoke(target As Object, visible As Boolean)
        target.Visible = visible
    End Sub
End Class
