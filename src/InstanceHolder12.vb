Friend NotInheritable Class InstanceHolder12
    Public Shared Sub Run()
        Debugger.Break()
    End Sub
    Public Shared Sub Pause()
        Debugger.Break()
    End Sub
    Public Shared Sub Invoke()
        Debugger.Break()
    End Sub
    Public Shared Sub Execute()
        Debugger.Break()
    End Sub
End Class
