Friend NotInheritable Class PhotoHolder127
    Public Shared Sub [Call](timer As Timer, value As Boolean)
        timer.Enabled = value
    End Sub
    Public Shared Sub Run(timer As Timer, value As Boolean)
        timer.Enabled = value
    End Sub
    Public Shared Sub SetEnabled(timer As Timer, value As Boolean)
        timer.Enabled = value
    End Sub
    Public Shared Sub ApplyFlag(timer As Timer, value As Boolean)
        timer.Enabled = value
    End Sub
    Public Shared Sub Apply(timer As Timer, value As Boolean)
        timer.Enabled = value
    End Sub
End Class
