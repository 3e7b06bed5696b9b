Friend NotInheritable Class ProtectedHolder32
    Public Shared Sub [Call](timer As Timer)
        timer.Stop()
    End Sub
    Public Shared Sub Run(timer As Timer)
        timer.Stop()
    End Sub
End Class
