Friend NotInheritable Class ProtectedHolder32
    Public Shared Sub [Call](control As Control)
        control.BringToFront()
    End Sub
    Public Shared Sub Run(control As Control)
        control.BringToFront()
    End Sub
End Class
