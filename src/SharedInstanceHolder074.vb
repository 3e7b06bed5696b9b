Friend NotInheritable Class SharedInstanceHolder074
    Friend Shared Sub Apply(target As Object, value As Boolean)
        target.ShowCaption = value
    End Sub
End Class
