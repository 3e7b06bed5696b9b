Friend NotInheritable Class SharedInstanceHolder030
    Friend Shared Sub Apply(target As Control)
        target.SuspendLayout()
    End Sub
    Friend Shared Sub Invoke(target As Control)
        target.SuspendLayout()
    End Sub
End Class
