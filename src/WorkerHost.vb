Friend NotInheritable Class WorkerHost
    Friend Shared Sub Invoke(options As Object, value As Boolean)
        options.AllowFocus = value
    End Sub
End Class
