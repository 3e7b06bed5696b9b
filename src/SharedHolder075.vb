Friend NotInheritable Class SharedHolder075
    Friend Shared Sub Invoke(target As Control)
        target.Refresh()
    End Sub
End Class
