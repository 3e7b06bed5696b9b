Friend NotInheritable Class PrinterQueues
    Public Shared Sub [Call](timer As Timer)
        timer.Start()
    End Sub
    Public Shared Sub Run(timer As Timer)
        timer.Start()
    End Sub
    Public Shared Sub Start(timer As Timer)
        timer.Start()
    End Sub
    Public Shared Sub Apply(timer As Timer)
        timer.Start()
    End Sub
    Public Shared Sub Present(timer As Timer)
        timer.Start()
    End Sub
End Class
