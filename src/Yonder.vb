Friend NotInheritable Class Yonder
    Friend Shared Sub Invoke(target As Control)
        target.SuspendLayout()
    End Sub
End Class
