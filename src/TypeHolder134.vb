Friend NotInheritable Class TypeHolder134
    Friend Shared Sub Invoke(target As Object, visible As Boolean)
        target.Visible = visible
    End Sub
    Friend Shared Sub SetVisibility(target As Object, visible As Boolean)
        target.Visible = visible
    End Sub
End Class
